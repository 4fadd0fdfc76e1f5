' Slides the form's screen panels in and out on a timer, switches between the home, hotkey,
' create, backup and settings screens, and keeps hotkeys as folders holding Key.txt, Launch.txt
' and Active.txt. oGraphics_SwitchField sets the panel names Graphics_OpeningField and
' Graphics_ClosingField, and each timer tick moves both panels one step through oGraphics_Actions
' until each reaches its end. oKeys_Refresh fills the Used lists that oKeys_Save checks for
' duplicates. oKeys_Edit must switch to the Create screen before filling its fields, because the
' switch clears them through oCreation_Refresh.
Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Partial Public Class Hotkeys_Main
    Inherits System.Windows.Forms.Form

#Region "Graphics"

    ''' <summary>
    ''' A slide moves only while both an opening and a closing panel are named; the timer stops
    ''' itself once the form is hidden, and oGraphics_Show starts it again.
    ''' </summary>
    Private Sub Graphics_Timer_Tick(sender As System.Object, e As System.EventArgs) Handles Graphics_Timer.Tick
        If Graphics_OpeningField <> "" And Graphics_ClosingField <> "" Then
            oGraphics_Actions()
        End If
        If Visible = False Then Graphics_Timer.Enabled = False
    End Sub

    ''' <summary>
    ''' Each call moves the incoming panel 20 pixels left and the outgoing one 20 pixels right. From
    ''' 360 that takes 18 calls; on the 19th the exact-position test matches and the name is
    ''' cleared. The tests use exact equality, so panels must start on the 0 and 360 positions that
    ''' oGraphics_Reset sets.
    ''' </summary>
    Private Sub oGraphics_Actions()
        Select Case Graphics_OpeningField
            Case "Home"
                If Field_Home.Location.X <> 0 Then
                    Field_Home.Location = New Point(Field_Home.Location.X - 20, Field_Home.Location.Y)
                Else
                    ' Current_Group changes only when the incoming panel has fully arrived, so a
                    ' slide still running reports the screen being left.
                    Current_Group = "Home"
                    Graphics_OpeningField = ""
                    Field_Content_Title_lblTitle.Text = wHomeScreen
                    Field_Content_Title_picLogo.Image = Field_Menu_cmdHome.Image
                End If
            Case "Keys"
                If Field_Keys.Location.X <> 0 Then
                    Field_Keys.Location = New Point(Field_Keys.Location.X - 20, Field_Keys.Location.Y)
                Else
                    Current_Group = "Keys"
                    Graphics_OpeningField = ""
                    Field_Content_Title_lblTitle.Text = wHotkeysScreen
                    Field_Content_Title_picLogo.Image = Field_Menu_cmdKeys.Image
                End If
            Case "Backups"
                If Field_Backups.Location.X <> 0 Then
                    Field_Backups.Location = New Point(Field_Backups.Location.X - 20, Field_Backups.Location.Y)
                Else
                    Current_Group = "Backups"
                    Graphics_OpeningField = ""
                    Field_Content_Title_lblTitle.Text = wBackupsScreen
                    Field_Content_Title_picLogo.Image = Field_Menu_cmdBackups.Image
                End If
            Case "Settings"
                If Field_Settings.Location.X <> 0 Then
                    Field_Settings.Location = New Point(Field_Settings.Location.X - 20, Field_Settings.Location.Y)
                Else
                    Current_Group = "Settings"
                    Graphics_OpeningField = ""
                    Field_Content_Title_lblTitle.Text = wSettingsScreen
                    Field_Content_Title_picLogo.Image = Field_Menu_cmdSettings.Image
                End If
            Case "Create"
                If Field_Create.Location.X <> 0 Then
                    Field_Create.Location = New Point(Field_Create.Location.X - 20, Field_Create.Location.Y)
                Else
                    Current_Group = "Create"
                    Graphics_OpeningField = ""
                    Field_Content_Title_lblTitle.Text = wCreateScreen
                    ' The Create screen reuses the hotkeys menu image as its title logo.
                    Field_Content_Title_picLogo.Image = Field_Menu_cmdKeys.Image
                    Field_Create_txtName.Focus()
                End If
        End Select

        Select Case Graphics_ClosingField
            Case "Home"
                If Field_Home.Location.X <> 360 Then
                    Field_Home.Location = New Point(Field_Home.Location.X + 20, Field_Home.Location.Y)
                Else
                    Graphics_ClosingField = ""
                End If
            Case "Keys"
                If Field_Keys.Location.X <> 360 Then
                    Field_Keys.Location = New Point(Field_Keys.Location.X + 20, Field_Keys.Location.Y)
                Else
                    Graphics_ClosingField = ""
                End If
            Case "Backups"
                If Field_Backups.Location.X <> 360 Then
                    Field_Backups.Location = New Point(Field_Backups.Location.X + 20, Field_Backups.Location.Y)
                Else
                    Graphics_ClosingField = ""
                End If
            Case "Settings"
                If Field_Settings.Location.X <> 360 Then
                    Field_Settings.Location = New Point(Field_Settings.Location.X + 20, Field_Settings.Location.Y)
                Else
                    Graphics_ClosingField = ""
                End If
            Case "Create"
                If Field_Create.Location.X <> 360 Then
                    Field_Create.Location = New Point(Field_Create.Location.X + 20, Field_Create.Location.Y)
                Else
                    Graphics_ClosingField = ""
                End If
        End Select
    End Sub

    Public Sub oGraphics_SwitchField(ByVal Field_Name)
        ' A slide that is still running is finished first, so Current_Group is the screen it
        ' brings in and no panel is left halfway.
        Do While Graphics_OpeningField <> "" Or Graphics_ClosingField <> ""
            oGraphics_Actions()
        Loop
        ' Choosing the screen already shown starts no slide but still runs that screen's refresh
        ' below.
        If Current_Group <> Field_Name Then
            Graphics_ClosingField = Current_Group
            Graphics_OpeningField = Field_Name
        End If
        ' Settings are saved whenever the Settings screen is the one sliding out.
        If Graphics_ClosingField = "Settings" Then
            oSettings_Save()
        End If
        ' The target screen's content is reloaded before its panel starts moving, so it slides in
        ' already filled.
        Select Case Field_Name
            Case "Keys"
                oKeys_Refresh()
            Case "Backups"
                oBackups_Refresh()
            Case "Settings"
                oSettings_Refresh()
                Field_Settings_TabControl.SelectedIndex = 0
                List_Languages.Text = Current_Language
            Case "Create"
                oCreation_Refresh()
        End Select
    End Sub

    Private Sub oGraphics_Reset()
        Field_Home.Location = New Point(0, 0)
        Field_Keys.Location = New Point(360, 0)
        Field_Backups.Location = New Point(360, 0)
        Field_Settings.Location = New Point(360, 0)
        Field_Create.Location = New Point(360, 0)
        ' A slide still running is dropped, so none goes on from these positions.
        Graphics_OpeningField = ""
        Graphics_ClosingField = ""

        Current_Group = "Home"
        Field_Content_Title_lblTitle.Text = wHomeScreen
        Field_Content_Title_picLogo.Image = Field_Menu_cmdHome.Image
    End Sub

    Public Sub oGraphics_Close()
        ' Closing steps back one level: Create returns to Keys, any other screen returns to Home,
        ' and only Home resets the panels and hides the form.
        If Current_Group = "Create" Then
            oGraphics_SwitchField("Keys")
        ElseIf Current_Group <> "Home" Then
            oGraphics_SwitchField("Home")
        Else
            oGraphics_Reset()
            Me.Hide()
        End If
    End Sub

    Public Sub oGraphics_Show()
        Me.Show()
        ShowInTaskbar = True
        WindowState = FormWindowState.Normal
        ' The timer is enabled here because the tick handler disables it while the form is hidden.
        Graphics_Timer.Enabled = True
    End Sub

    Public Sub oGraphics_Hide()
        ' Resetting before hiding makes the next show start on Home with no slide under way.
        oGraphics_Reset()
        Me.Hide()
    End Sub

#End Region

#Region "Keys"

    ''' <summary>
    ''' Each subfolder of Location_Keys is one hotkey named after the folder. oLog_Load puts the
    ''' file's text in Log_Data. The Active lists hold only enabled hotkeys, with name and key at
    ''' the same index; the Used lists hold every hotkey.
    ''' </summary>
    Public Sub oKeys_Refresh()
        Try
            Dim Folders() As String = Directory.GetDirectories(Location_Keys)
            List_Keys.Items.Clear()
            List_Active_Hotkey_Key.Items.Clear()
            List_Active_Hotkey_Name.Items.Clear()
            List_Used_Keys.Items.Clear()
            List_Used_Name.Items.Clear()

            For Each dirpath As String In Folders
                Dim folderInfo As New DirectoryInfo(dirpath)
                List_Keys.Items.Add(folderInfo.Name)

                oLog_Load("Keys/" & folderInfo.Name & "/Active.txt")
                ' Active.txt is written by oKeys_Save with CStr of a Boolean, so an enabled hotkey
                ' reads exactly "True".
                If Log_Data = "True" Then
                    List_Active_Hotkey_Name.Items.Add(folderInfo.Name)
                    List_Used_Name.Items.Add(folderInfo.Name)
                    oLog_Load("Keys/" & folderInfo.Name & "/Key.txt")
                    List_Active_Hotkey_Key.Items.Add(Log_Data)
                    List_Used_Keys.Items.Add(Log_Data)
                Else
                    List_Used_Name.Items.Add(folderInfo.Name)
                    oLog_Load("Keys/" & folderInfo.Name & "/Key.txt")
                    List_Used_Keys.Items.Add(Log_Data)
                End If
            Next

            ' The count is written before the placeholder is added, so an empty folder shows 0
            ' hotkeys.
            Field_Home_mHotkeys.Text = List_Keys.Items.Count & wHotkeys
            ' The placeholder keeps the list non-empty, so selecting index 0 on the next line does
            ' not throw.
            If List_Keys.Items.Count = 0 Then List_Keys.Items.Add(wNoKeys)

            List_Keys.SelectedIndex = 0
        Catch ex As Exception
            Display_Alert(wErrorOccured)
        End Try
    End Sub

    Private Sub oKeys_Edit()
        Try
            ' A selection that is empty or contains ">" is rejected before any folder is read.
            If List_Keys.Text.Contains(">") Or List_Keys.Text = "" Then
                Display_Alert("Please Select a Hotkey First")
            Else
                ' This switch runs oCreation_Refresh, which blanks the fields and
                ' Current_Hotkey_Name and Current_Hotkey_Key, so they are filled only afterwards.
                oGraphics_SwitchField("Create")
                Field_Create_txtName.Text = List_Keys.Text
                Current_Hotkey_Name = List_Keys.Text
                oLog_Load("Keys/" & List_Keys.Text & "/Key.txt")
                ' A key that is a single digit sets the filter to Number; anything else, such as
                ' "A", sets it to Letter.
                If Log_Data = "1" Or Log_Data = "2" Or Log_Data = "3" Or Log_Data = "4" Or Log_Data = "5" Or Log_Data = "6" Or Log_Data = "7" Or Log_Data = "8" Or Log_Data = "9" Or Log_Data = "0" Then
                    Field_Create_txtFilter.Text = "Number"
                Else
                    Field_Create_txtFilter.Text = "Letter"
                End If
                Field_Create_txtKey.Text = Log_Data
                Current_Hotkey_Key = Log_Data
                oLog_Load("Keys/" & List_Keys.Text & "/Launch.txt")
                Field_Create_txtOpen.Text = Log_Data
                oLog_Load("Keys/" & List_Keys.Text & "/Active.txt")
                ' CBool accepts the "True" or "False" written by oKeys_Save; any other text throws
                ' and the catch reloads the list.
                Field_Create_txtEnable.Checked = CBool(Log_Data)
            End If
        Catch ex As Exception
            oKeys_Refresh()
        End Try
    End Sub

    Private Sub oKeys_Save()
        Try
            ' A name that is already used is allowed only when it belongs to the hotkey being
            ' edited. The same rule applies to keys below. Both checks depend on the Used lists
            ' filled by oKeys_Refresh. Names are found without regard to case, as folder names are.
            If List_Used_Name.FindStringExact(Field_Create_txtName.Text) <> ListBox.NoMatches Then
                If Current_Hotkey_Name = Field_Create_txtName.Text Then
                Else
                    Display_Alert(wNameError)
                    Exit Sub
                End If
            End If

            ' Items.Contains compares strings by Equals, so unlike the name check, key matching is
            ' case-sensitive. Example: with "a" stored, a typed "A" passes this check.
            If List_Used_Keys.Items.Contains(Field_Create_txtKey.Text) Then
                ' For a new hotkey Current_Hotkey_Key is empty, so any key already stored is
                ' refused.
                If Current_Hotkey_Key = Field_Create_txtKey.Text Then
                Else
                    Display_Alert(wKeyError)
                    Exit Sub
                End If
            End If

            ' Empty fields are checked only after the duplicate checks, so a name or key clash is
            ' reported first.
            If Field_Create_txtName.Text = "" Or Field_Create_txtKey.Text = "" Or Field_Create_txtOpen.Text = "" Then
                Display_Alert(wFillAllError)
                Exit Sub
            End If

            ' Saving under an existing name overwrites its three files in place.
            oDirectory_Create("Keys/" & Field_Create_txtName.Text)
            oLog_Create("Keys/" & Field_Create_txtName.Text & "/Key.txt", Field_Create_txtKey.Text)
            oLog_Create("Keys/" & Field_Create_txtName.Text & "/Launch.txt", Field_Create_txtOpen.Text)
            oLog_Create("Keys/" & Field_Create_txtName.Text & "/Active.txt", CStr(Field_Create_txtEnable.Checked))
            ' An edit that renames the hotkey removes its old folder once the new one is written.
            If Current_Hotkey_Name <> "" And Current_Hotkey_Name <> Field_Create_txtName.Text Then oDirectory_Delete("Keys/" & Current_Hotkey_Name)

            ' Switching back to Keys reloads the lists, so the saved hotkey appears at once.
            oGraphics_SwitchField("Keys")
        Catch ex As Exception
            Display_Alert(wErrorOccured)
        End Try
    End Sub

    Private Sub oKeys_Delete()
        Try
            If List_Keys.Text.Contains(">") Or List_Keys.Text = "" Then
                Display_Alert("Please Select a Hotkey First")
            Else
                ' The whole hotkey folder is removed and the lists are reloaded from disk.
                oDirectory_Delete("Keys/" & List_Keys.Text)
                oKeys_Refresh()
            End If
        Catch ex As Exception
            ' The lists are reloaded even after a failure, so they match whatever the disk now
            ' holds.
            oKeys_Refresh()
            Display_Alert(wErrorOccured)
        End Try
    End Sub

#End Region

#Region "Create"

    ''' <summary>
    ''' Sets defaults for a new hotkey: enabled, Number filter and all fields empty. The cleared
    ''' Current_Hotkey_Name and Current_Hotkey_Key make oKeys_Save treat the entry as new and apply
    ''' its duplicate checks without exception.
    ''' </summary>
    Private Sub oCreation_Refresh()
        Field_Create_txtName.Text = ""
        Field_Create_txtKey.Text = ""
        Field_Create_txtOpen.Text = ""
        Field_Create_txtEnable.Checked = True
        Field_Create_txtFilter.Text = "Number"
        Field_Create_txtName.Focus()

        Current_Hotkey_Name = ""
        Current_Hotkey_Key = ""
    End Sub

#End Region

#Region "Backups"

    ''' <summary>
    ''' Each subfolder of Location_Backups becomes one backup entry.
    ''' </summary>
    Private Sub oBackups_Refresh()
        Try
            Dim Folders() As String = Directory.GetDirectories(Location_Backups)
            List_Backups.Items.Clear()

            For Each dirpath As String In Folders
                Dim folderInfo As New DirectoryInfo(dirpath)
                List_Backups.Items.Add(folderInfo.Name)
            Next

            ' oBackups_Generate runs after the list is filled and before the count is taken.
            oBackups_Generate()

            ' As with hotkeys, the count is taken before the placeholder is added, so having no
            ' backups shows 0.
            Field_Home_mBackups.Text = List_Backups.Items.Count & wBackups
            If List_Backups.Items.Count = 0 Then List_Backups.Items.Add(wNoBackups)
        Catch ex As Exception
            Display_Alert(wErrorOccured)
        End Try
    End Sub

#End Region

End Class
