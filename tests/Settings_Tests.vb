Imports Microsoft.Win32

''' <summary>
''' Each test gets its own temporary working directory from Start_Program, so keys and settings
''' written in one test are gone in the next. The tests still share the open forms and the current
''' user's registry, which is why the assembly runs them one at a time.
''' </summary>
Public Class Settings_Tests

    Private Const Run_Key As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    <Fact>
    Public Sub Behaviours_Are_Saved_On_Leaving_And_Shown_At_The_Next_Start()
        ' Windows always has the Run key; Mono's registry only once it is made.
        Registry.CurrentUser.CreateSubKey(Run_Key).DeleteValue("TordaRa", False)
        ' The Run value was deleted just above, so the NotNull check below can only pass if the
        ' program writes it.
        Dim Main As Hotkeys_Main = Start_Program()
        Go_To(Main.Field_Menu_cmdSettings, "Settings")
        Main.Field_Settings_Behaviours_bStartup.Checked = True
        Main.Field_Settings_Behaviours_bUpdating.Checked = True
        ' The test expects the checkboxes to be saved when Settings is left for Home; the file
        ' checks come only after that move.
        Go_To(Main.Field_Menu_cmdHome, "Home")
        Assert.Equal("True", Data_File("Settings/Startup.txt"))
        Assert.Equal("True", Data_File("Settings/Update.txt"))
        Assert.NotNull(Registry.CurrentUser.OpenSubKey(Run_Key).GetValue("TordaRa"))

        ' Restart_Program keeps the same working directory, so the boxes must be read back from
        ' the files just written.
        Main = Restart_Program()
        Assert.True(Main.Field_Settings_Behaviours_bStartup.Checked)
        Assert.True(Main.Field_Settings_Behaviours_bUpdating.Checked)

        Go_To(Main.Field_Menu_cmdSettings, "Settings")
        Main.Field_Settings_Behaviours_bStartup.Checked = False
        Go_To(Main.Field_Menu_cmdHome, "Home")
        Assert.Equal("False", Data_File("Settings/Startup.txt"))
        ' Unchecking startup must also remove the Run value, not only write "False" to the file.
        Assert.Null(Registry.CurrentUser.OpenSubKey(Run_Key).GetValue("TordaRa"))
    End Sub

    <Fact>
    Public Sub Export_Copies_Every_Key_Into_The_Chosen_Folder()
        ' Prepare runs after the new working directory is made and before the splash, so these
        ' keys already exist when the program first loads.
        Dim Main As Hotkeys_Main = Start_Program(Sub()
                                                     Write_Key("Notes", "N", "/usr/bin/notes")
                                                     Write_Key("Mail", "2", "/usr/bin/mail")
                                                 End Sub)
        Dim Chosen As String = Directory.CreateDirectory("Exported").FullName
        Go_To(Main.Field_Menu_cmdSettings, "Settings")
        Main.Field_Settings_TabControl.SelectedTab = Main.Field_Settings_Data

        ' The folder answer must be armed before the click, because PerformClick blocks while the
        ' modal dialog is open. The timer's tick then picks the folder from inside that dialog.
        Answer_Folder(Chosen)
        Main.Field_Settings_Data_cmdExport.PerformClick()

        ' Each key is exported under a Hotkeys folder inside the chosen one, with the same per-key
        ' files that Write_Key makes.
        Assert.Equal("N", File.ReadAllText(Chosen & "/Hotkeys/Notes/Key.txt"))
        Assert.Equal("/usr/bin/mail", File.ReadAllText(Chosen & "/Hotkeys/Mail/Launch.txt"))
        Assert.Equal("Operation successful", Alert_Text())
    End Sub

    <Fact>
    Public Sub Import_Answered_Yes_Replaces_Every_Key()
        Dim Main As Hotkeys_Main = Start_Program(Sub() Write_Key("Notes", "N", "/usr/bin/notes"))
        ' Chosen ends in "/..", for example .../Exported/Hotkeys/Mail/.. for .../Exported.
        ' GetFullPath collapses it below, because Answer_Folder matches tree nodes one name at a
        ' time and no node is named "..".
        Dim Chosen As String = Directory.CreateDirectory("Exported/Hotkeys/Mail").FullName & "/.."
        File.WriteAllText("Exported/Hotkeys/Mail/Key.txt", "2")
        File.WriteAllText("Exported/Hotkeys/Mail/Launch.txt", "/usr/bin/mail")
        File.WriteAllText("Exported/Hotkeys/Mail/Active.txt", "True")
        Go_To(Main.Field_Menu_cmdSettings, "Settings")
        Main.Field_Settings_TabControl.SelectedTab = Main.Field_Settings_Data

        Answer_Folder(Path.GetFullPath(Chosen))
        ' Both answers are armed before the click, since the click does not return until the
        ' dialogs it opens have closed.
        Answer_Dialog(Sub(Question) Click_Button(Question, "Yes"))
        Main.Field_Settings_Data_cmdImport.PerformClick()

        ' Yes replaces rather than merges: Notes, which was there before, is gone from disk, from
        ' the list and from the count.
        Assert.Equal({"Mail"}, Directory.GetDirectories(Location_Keys).Select(Function(Folder) Path.GetFileName(Folder)))
        Assert.Equal({"Mail"}, Main.List_Keys.Items.Cast(Of String))
        Assert.Equal("1 Hotkeys Created", Main.Field_Home_mHotkeys.Text)

        ' The program's own folder can't be copied into itself: the import fails and keeps the keys.
        Answer_Folder(Path.GetFullPath(Location_Application))
        Answer_Dialog(Sub(Question) Click_Button(Question, "Yes"))
        Main.Field_Settings_Data_cmdImport.PerformClick()

        ' Mail's launch path is still on disk, so the failed copy left the keys as the first
        ' import made them.
        Assert.Equal("/usr/bin/mail", Data_File("Keys/Mail/Launch.txt"))
        Assert.Equal({"Mail"}, Main.List_Keys.Items.Cast(Of String))
        Assert.Equal("An error occured, please try again...", Alert_Text())
    End Sub

    <Fact>
    Public Sub Change_Language_Translates_Both_Windows_And_Is_Kept()
        Dim Main As Hotkeys_Main = Start_Program()
        Go_To(Main.Field_Menu_cmdSettings, "Settings")
        Main.Field_Settings_TabControl.SelectedTab = Main.Field_Settings_Language
        ' Change stays disabled while the chosen language is the saved one. Picking French enables
        ' it, saving disables it again, and picking English re-enables it.
        Assert.False(Main.Field_Settings_Languages_cmdChange.Enabled)

        Main.List_Languages.Text = "French"
        Assert.True(Main.Field_Settings_Languages_cmdChange.Enabled)
        ' Choosing in the list previews that language's flag before Change is clicked.
        Assert.Same(Main.img_FR.BackgroundImage, Main.Field_Settings_Language_imgLanguage.BackgroundImage)
        Main.Field_Settings_Languages_cmdChange.PerformClick()

        Assert.Equal("French", Data_File("Settings/Language.txt"))
        Assert.False(Main.Field_Settings_Languages_cmdChange.Enabled)
        Assert.Equal("Paramètres", Main.Field_Content_Title_lblTitle.Text)
        Assert.Equal("Langue: Francais", Main.Field_Home_lblLanguage.Text)
        ' The input window's title shows that the second window was translated too.
        Main.Field_Taskbar_cmdActivate.PerformClick()
        Assert.Equal("Combinaison utiliser maintenant", Input_Form().mTitle.Text)

        Main.List_Languages.Text = "English"
        Assert.True(Main.Field_Settings_Languages_cmdChange.Enabled)
        Assert.Same(Main.img_UK.BackgroundImage, Main.Field_Settings_Language_imgLanguage.BackgroundImage)
    End Sub

End Class
