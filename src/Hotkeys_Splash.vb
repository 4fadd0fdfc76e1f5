Public Class Hotkeys_Splash

    ''' <summary>
    ''' Runs once, after the splash has been shown for one timer interval. A missing Settings
    ''' folder marks a first run, which gets the designer's default settings so that
    ''' oSettings_Refresh can read all three files.
    ''' </summary>
    Private Sub Splash_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Splash_Timer.Tick
        Splash_Timer.Enabled = False
        Current_Version = "1.2.0"
        Settings_NewUser = Not My.Computer.FileSystem.DirectoryExists(Location_Settings)

        oDirectory_Create("Settings")
        oDirectory_Create("Keys")
        oDirectory_Create("Backups")
        If Settings_NewUser Then
            oLog_Create("Settings/Startup.txt", "False")
            oLog_Create("Settings/Update.txt", "False")
            oLog_Create("Settings/Language.txt", "English")
        End If

        oLog_Load("Settings/Language.txt")
        Current_Language = Log_Data

        ' The main form is the default instance that Hotkeys_Input also calls. With the
        ' AfterAllFormsClose shutdown style the program goes on running on it after this closes.
        Hotkeys_Main.Show()
        Me.Close()
    End Sub

End Class
