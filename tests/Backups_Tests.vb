''' <summary>
''' Drives the Backups screen of the main form by clicking its buttons, then checks the backup
''' folders on disk, the backup list, the Home count and the alert text each action leaves. Each
''' test starts the program, in some cases after writing hotkey or backup folders first. A backup is
''' expected in a folder named after the day it was taken, so the tests build that name from today's
''' date.
''' </summary>
Public Class Backups_Tests

    ''' <summary>
    ''' The invariant culture keeps the full month name in English on any machine, so the name
    ''' matches the folder the program creates.
    ''' </summary>
    Private ReadOnly Today As String = Date.Today.ToString("dd MMMM yyyy", Globalization.CultureInfo.InvariantCulture)

    <Fact>
    Public Sub Backup_Takes_Every_Key_Once_A_Day()
        Dim Main As Hotkeys_Main = Start_Program()
        Go_To(Main.Field_Menu_cmdBackups, "Backups")
        ' The first Create runs with no hotkeys, so it must be refused and must leave no folder
        ' for today.
        Main.Field_Backups_cmdCreate.PerformClick()
        Assert.Equal("There are no Hotkeys to back up yet", Alert_Text())
        Assert.False(Directory.Exists(Location_Backups & Today))

        Write_Key("Notes", "N", "/usr/bin/notes")
        Write_Key("Mail", "2", "/usr/bin/mail")
        Go_To(Main.Field_Menu_cmdKeys, "Keys")
        Go_To(Main.Field_Menu_cmdBackups, "Backups")
        Main.Field_Backups_cmdCreate.PerformClick()

        Assert.Equal("N", File.ReadAllText(Location_Backups & Today & "/Notes/Key.txt"))
        Assert.Equal("/usr/bin/mail", File.ReadAllText(Location_Backups & Today & "/Mail/Launch.txt"))
        Assert.Equal({Today}, Main.List_Backups.Items.Cast(Of String))
        ' oBackups_Refresh takes this count before any placeholder is added, so one folder gives 1
        ' followed by wBackups.
        Assert.Equal("1 Backups Taken", Main.Field_Home_mBackups.Text)

        ' A second Create on the same day is refused while today's folder exists.
        Main.Field_Backups_cmdCreate.PerformClick()
        Assert.Equal("A Backup has already been taken today, please remove this first", Alert_Text())
    End Sub

    <Fact>
    Public Sub Open_Restores_A_Removed_Key_And_Close_Shows_The_List()
        Dim Main As Hotkeys_Main = Start_Program(Sub()
                                                     Write_Key("Notes", "N", "/usr/bin/notes")
                                                     Write_Key("Mail", "2", "/usr/bin/mail")
                                                 End Sub)
        Go_To(Main.Field_Menu_cmdBackups, "Backups")
        Main.Field_Backups_cmdCreate.PerformClick()
        Go_To(Main.Field_Menu_cmdKeys, "Keys")
        ' Mail is deleted after the backup, so restoring Mail succeeds while restoring Notes,
        ' which is still present, is refused.
        Main.List_Keys.Text = "Mail"
        Main.Field_Keys_cmdDelete.PerformClick()
        Go_To(Main.Field_Menu_cmdBackups, "Backups")

        Main.List_Backups.Text = Today
        Double_Click(Main.List_Backups)
        Assert.True(Main.Field_Backups_pOpen.Visible)
        ' Sorting keeps the check from depending on the order the names are listed in.
        Assert.Equal({"Mail", "Notes"}, Main.List_ViewBackup.Items.Cast(Of String).OrderBy(Function(Name) Name))

        Main.List_ViewBackup.Text = "Notes"
        Main.Field_Backups_pLeft_cmdRestore.PerformClick()
        Assert.Equal("A Hotkey with this name already exists, please remove this first", Alert_Text())

        Main.List_ViewBackup.Text = "Mail"
        Main.Field_Backups_pLeft_cmdRestore.PerformClick()
        Assert.Equal("Operation successful", Alert_Text())
        Assert.Equal("/usr/bin/mail", Data_File("Keys/Mail/Launch.txt"))

        ' Closing the backup swaps the open panel back for the closed one.
        Main.Field_Backups_pLeft_cmdCloseBackup.PerformClick()
        Assert.True(Main.Field_Backups_pClosed.Visible)
        Assert.False(Main.Field_Backups_pOpen.Visible)
    End Sub

    <Fact>
    Public Sub Delete_Removes_The_Backup()
        Dim Main As Hotkeys_Main = Start_Program(Sub() Directory.CreateDirectory(Location_Backups & "05 March 2027/Notes"))
        ' The backup folder exists before the program starts, so the Home count already shows it
        ' without a visit to Backups.
        Assert.Equal("1 Backups Taken", Main.Field_Home_mBackups.Text)
        Go_To(Main.Field_Menu_cmdBackups, "Backups")

        Main.List_Backups.Text = "05 March 2027"
        Main.Field_Backups_cmdOpen.PerformClick()
        Assert.Equal({"Notes"}, Main.List_ViewBackup.Items.Cast(Of String))
        Main.Field_Backups_pLeft_cmdCloseBackup.PerformClick()
        Main.Field_Backups_cmdDelete.PerformClick()

        Assert.False(Directory.Exists(Location_Backups & "05 March 2027"))
        ' As in oBackups_Refresh, the count is taken before the placeholder is added, so an empty
        ' list shows 0 and exactly one placeholder line.
        Assert.Equal("0 Backups Taken", Main.Field_Home_mBackups.Text)
        Assert.Equal({"> No Backups (Click Create)"}, Main.List_Backups.Items.Cast(Of String))
    End Sub

End Class
