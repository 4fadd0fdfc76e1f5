Partial Class Hotkeys_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents Field_Taskbar_Menu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Field_Taskbar_cmdHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Border8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Field_Taskbar_cmdActivate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Border9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Field_Taskbar_cmdBackups As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Field_Taskbar_cmdSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Border10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Field_Taskbar_cmdExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Field_Backups_pOpen As System.Windows.Forms.Panel
    Friend WithEvents Field_Backups_View As System.Windows.Forms.ToolStrip
    Friend WithEvents Field_Backups_pLeft_cmdRestore As System.Windows.Forms.ToolStripButton
    Friend WithEvents Field_Backups_pLeft_cmdCloseBackup As System.Windows.Forms.ToolStripButton
    Friend WithEvents List_ViewBackup As System.Windows.Forms.ListBox
    Friend WithEvents Field_Backups_pClosed As System.Windows.Forms.Panel
    Friend WithEvents Field_Backups_Menu As System.Windows.Forms.ToolStrip
    Friend WithEvents Field_Backups_cmdCreate As System.Windows.Forms.ToolStripButton
    Friend WithEvents Field_Backups_cmdOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents Field_Backups_cmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents List_Backups As System.Windows.Forms.ListBox
    Friend WithEvents Field_Title_cmdActivate As System.Windows.Forms.LinkLabel
    Friend WithEvents Field_Home_mVersion As System.Windows.Forms.Label
    Friend WithEvents Dialog_Open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Field_Settings_Browser As System.Windows.Forms.WebBrowser
    Friend WithEvents Field_Taskbar_cmdKeys As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Border1 As System.Windows.Forms.Panel
    Friend WithEvents List_Keys As System.Windows.Forms.ListBox
    Friend WithEvents Border11 As System.Windows.Forms.Panel
    Friend WithEvents Field_Title_cmdTutorial As System.Windows.Forms.LinkLabel
    Friend WithEvents Field_Create_txtOpen As System.Windows.Forms.TextBox
    Friend WithEvents Field_Create_cmdBrowse As System.Windows.Forms.PictureBox
    Friend WithEvents Field_Create_lblOpen As System.Windows.Forms.Label
    Friend WithEvents Field_Create_lblName As System.Windows.Forms.Label
    Friend WithEvents Field_Create_txtName As System.Windows.Forms.TextBox
    Friend WithEvents Field_Create_cmdCancel As System.Windows.Forms.Button
    Friend WithEvents Field_Create_cmdSave As System.Windows.Forms.Button
    Friend WithEvents Field_Create_txtEnable As System.Windows.Forms.CheckBox
    Friend WithEvents Field_Create_lblActive As System.Windows.Forms.Label
    Friend WithEvents Field_Create_txtFilter As System.Windows.Forms.ComboBox
    Friend WithEvents Field_Create_txtKey As System.Windows.Forms.ComboBox
    Friend WithEvents Field_Create_lblKey As System.Windows.Forms.Label
    Friend WithEvents Field_Settings_Data As System.Windows.Forms.TabPage
    Friend WithEvents Field_Settings_Data_pLeft As System.Windows.Forms.GroupBox
    Friend WithEvents Field_Settings_Data_pRight As System.Windows.Forms.GroupBox
    Friend WithEvents Field_Settings_Data_cmdImport As System.Windows.Forms.Button
    Friend WithEvents Field_Settings_Data_lblImport As System.Windows.Forms.Label
    Friend WithEvents Field_Settings_Data_cmdExport As System.Windows.Forms.Button
    Friend WithEvents Field_Settings_Data_lblExport As System.Windows.Forms.Label
    Friend WithEvents pArchive As System.Windows.Forms.Panel
    Friend WithEvents List_Used_Name As System.Windows.Forms.ListBox
    Friend WithEvents List_Used_Keys As System.Windows.Forms.ListBox
    Friend WithEvents List_Active_Hotkey_Key As System.Windows.Forms.ListBox
    Friend WithEvents List_Active_Hotkey_Name As System.Windows.Forms.ListBox

End Class
