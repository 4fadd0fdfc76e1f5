' A Windows Forms window that declares its controls, keeps its user-facing text in fields, and
' releases its component container when disposed. The controls are held as WithEvents fields so
' that event handlers using Handles clauses can attach to them. The messages are ordinary mutable
' fields rather than constants, so they can be reassigned at runtime. The values written here are
' the English wording. Dispose tears down the component container first and then always hands off
' to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Hotkeys_Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so any handler that names it in a Handles clause
    ''' is rewired whenever the field is assigned a new control.
    ''' </summary>
    Friend WithEvents Field_Settings_cmdMoreSoftware As System.Windows.Forms.LinkLabel
    Friend WithEvents Field_Settings_cmdHomepage As System.Windows.Forms.LinkLabel
    Friend WithEvents Field_Settings_cmdChanges As System.Windows.Forms.LinkLabel
    Friend WithEvents List_Import As System.Windows.Forms.ListBox
    Friend WithEvents Field_Keys_cmdEnable As System.Windows.Forms.CheckBox
    Friend WithEvents Field_Keys_imgImage As System.Windows.Forms.PictureBox
    Friend WithEvents Field_Home_lblLanguage As System.Windows.Forms.Label
    Friend WithEvents Field_Settings_Language As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Field_Settings_Language_lblTitle As System.Windows.Forms.Label
    Friend WithEvents List_Languages As System.Windows.Forms.ListBox
    Friend WithEvents Field_Settings_Language_imgLanguage As System.Windows.Forms.PictureBox
    Friend WithEvents Field_Settings_Languages_cmdChange As System.Windows.Forms.Button
    Friend WithEvents img_UK As System.Windows.Forms.PictureBox
    Friend WithEvents img_FR As System.Windows.Forms.PictureBox

#Region " Variables "

    ''' <summary>
    ''' The messages with a leading space are written to follow a number. For example, 3 &amp;
    ''' wHotkeys gives "3 Hotkeys Created", and wLanguage &amp; wEnglish gives "Language: English".
    ''' </summary>
    Private wHotkeys As String = " Hotkeys Created"
    Private wBackups As String = " Backups Taken"
    Private wLanguage As String = "Language: "
    Private wEnglish As String = "English"
    Private wFrench As String = "French"
    Private wHomeScreen As String = "Home Screen"
    Private wHotkeysScreen As String = "Your Hotkeys"
    Private wBackupsScreen As String = "Backup Utility"
    Private wSettingsScreen As String = "Settings Panel"
    Private wCreateScreen As String = "Create Key"
    Private wVersion As String = "Current Version: "
    Private wImportAlert As String = "Please note: Importing replaces your current hotkeys entirely, only proceed if you are willing to overwrite all saved hotkeys!"
    Private wBadLocation As String = "You did not select a valid location"
    ''' <summary>
    ''' The strings that begin with "&gt; " read as placeholder rows for an empty list rather than
    ''' as dialog messages.
    ''' </summary>
    Private wNoKeys As String = "> No Keys (Click Create)"
    Private wOpSuccess As String = "Operation successful"
    Private wEmptyBackup As String = "> Empty Backup"
    Private wNoBackups As String = "> No Backups (Click Create)"
    Private wNoSelBackup As String = "Please select a backup first"
    Private wKeyExists As String = "A Hotkey with this name already exists, please remove this first"
    Private wNameError As String = "You cannot name your Hotkey that, the name has already been used"
    Private wKeyError As String = "You cannot assign that Key Press to this Hotkey, the Key is already in use"
    Private wFillAllError As String = "Please fill in all of the textboxes on the screen before saving"
    Private wErrorOccured As String = "An error occured, please try again..."
    Private wAlreadyBackup As String = "A Backup has already been taken today, please remove this first"
    Private wNoKeyBackup As String = "There are no Hotkeys to back up yet"
    Private wLangBeta As String = "Please note, all languages other than English are experimental and may not be totally accurate"
    ''' <summary>
    ''' This string ends with "[Version: " and wClickMeToView begins with "]", so the two are meant
    ''' to surround a version string. For example, wUpdateAvailable &amp; "2.1" &amp; wClickMeToView
    ''' yields "...[Version: 2.1] Click Me to View".
    ''' </summary>
    Private wUpdateAvailable As String = "There is a new version of TordaRa Available [Version: "
    Private wClickMeToView As String = "] Click Me to View"
    Private wUptoDate As String = "TordaRa is Up to Date"
    Private wUnabletoUpdate As String = "TordaRa was unable to check for an update, please try again later"
#End Region

    ''' <summary>
    ''' InitializeComponent runs first, so the control fields are set before any other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization and components is left
            ' alone. It may also be Nothing if no component ever needed a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
