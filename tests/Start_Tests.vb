''' <summary>
''' Checks what the program writes and shows from its first start, how its menus slide between
''' screens, and how it leaves from the tray. Start_Program gives each test a new temporary working
''' directory. A test without a Prepare action therefore sees a first run, and one that writes
''' settings or keys in Prepare sees them at start. Go_To waits for each slide to settle, while the
''' slide test clicks once without waiting to catch a screen mid-move.
''' </summary>
Public Class Start_Tests

    <Fact>
    Public Sub First_Run_Creates_Settings_And_Shows_Home()
        Dim Main As Hotkeys_Main = Start_Program()

        ' A first run creates both data folders and default settings files.
        Assert.True(Directory.Exists(Location_Keys) And Directory.Exists(Location_Backups))
        Assert.Equal("False", Data_File("Settings/Startup.txt"))
        Assert.Equal("False", Data_File("Settings/Update.txt"))
        Assert.Equal("English", Data_File("Settings/Language.txt"))
        Assert.Equal("Home", Current_Group)
        Assert.Equal("0 Hotkeys Created", Main.Field_Home_mHotkeys.Text)
        Assert.Equal("0 Backups Taken", Main.Field_Home_mBackups.Text)
        Assert.Equal("Current Version: 1.2.0", Main.Field_Home_mVersion.Text)
        Assert.Equal("Language: English", Main.Field_Home_lblLanguage.Text)
    End Sub

    <Fact>
    Public Sub Saved_Key_And_French_Are_Shown_At_Start()
        Dim Main As Hotkeys_Main = Start_Program(Sub()
                                                     Write_Settings("False", "French")
                                                     Write_Key("Notes", "1", "/bin/true")
                                                 End Sub)

        Assert.Equal("1 Hotkeys sauvé", Main.Field_Home_mHotkeys.Text)
        Assert.Equal("Version actuelle: 1.2.0", Main.Field_Home_mVersion.Text)
        Assert.Equal("Langue: Francais", Main.Field_Home_lblLanguage.Text)
        Assert.Equal("Écran d'accueil", Main.Field_Content_Title_lblTitle.Text)
    End Sub

    <Fact>
    Public Sub Menus_Move_Between_Screens_And_Close_Steps_Back()
        Dim Main As Hotkeys_Main = Start_Program()

        ' A second choice while a slide still runs ends on that screen, the first one slid away.
        Main.Field_Menu_cmdKeys.PerformClick()
        ' A screen rests at X 360 when hidden and at 0 when shown, so an X below 360 means the
        ' Keys slide is under way.
        Wait_Until(Function() Main.Field_Keys.Location.X < 360)
        Go_To(Main.Field_Menu_cmdBackups, "Backups")
        Assert.Equal("Backup Utility", Main.Field_Content_Title_lblTitle.Text)
        Assert.Equal(360, Main.Field_Keys.Location.X)
        Go_To(Main.Field_Taskbar_cmdSettings, "Settings")
        Go_To(Main.Field_Menu_cmdKeys, "Keys")
        Go_To(Main.Field_Keys_cmdNew, "Create")
        Assert.Equal(0, Main.Field_Create.Location.X)

        ' Close steps back one screen at a time: from Create to Keys, from Keys to Home, and from
        ' Home it hides the window.
        Go_To(Main.Field_Menu_cmdClose, "Keys")
        Go_To(Main.Field_Menu_cmdClose, "Home")
        Main.Field_Menu_cmdClose.PerformClick()
        Assert.False(Main.Visible)

        Go_To(Main.Field_Taskbar_cmdHome, "Home")
        Assert.True(Main.Visible)
    End Sub

    <Fact>
    Public Sub Exit_Application_Releases_The_Tray_Icon()
        Dim Main As Hotkeys_Main = Start_Program()
        Dim Released As Boolean = False
        AddHandler Main.Field_Taskbar.Disposed, Sub() Released = True

        Main.Field_Taskbar_cmdExit.PerformClick()

        ' The flag is set during the click itself, so checking it straight after needs no wait.
        Assert.True(Released)
    End Sub

End Class
