' Runs the main window's backup, settings and language features and connects its controls to them.
' Backups are folders named by date: oBackups_Generate builds Current_Date, oBackups_Create copies
' the keys folder into a folder of that name, and Open, Restore and Delete act on the folder
' chosen in List_Backups. Settings live in small text files read through oLog_Load into Log_Data
' and written with oLog_Replace, and the startup option also adds or removes a value under the
' current user's Run registry key. initiateTranslation sets every caption and w-prefixed message
' for Current_Language before it refreshes keys, backups and settings, so any w-text those
' refreshes use is already in the chosen language. Most event handlers only forward to these
' routines or to oGraphics_SwitchField.
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Hotkeys_Main
    Inherits System.Windows.Forms.Form

    'BACKUP FUNCTIONS 
#Region "Backup Functions"
    ''' <summary>
    ''' Builds Current_Date as a zero-padded day, the English month name and the year; day 5 of
    ''' month 3 gives "05 March " followed by the year. The month name is English whatever
    ''' Current_Language is, so backup folder names do not change with the language. oBackups_Create
    ''' relies on this having run first.
    ''' </summary>
    Private Sub oBackups_Generate()
        Dim mMonth As String = ""

        'FIND MONTH OF YEAR SAVED IN 
        Select Case Date.Today.Month
            Case Is = 1
                mMonth = "January"
            Case Is = 2
                mMonth = "February"
            Case Is = 3
                mMonth = "March"
            Case Is = 4
                mMonth = "April"
            Case Is = 5
                mMonth = "May"
            Case Is = 6
                mMonth = "June"
            Case Is = 7
                mMonth = "July"
            Case Is = 8
                mMonth = "August"
            Case Is = 9
                mMonth = "September"
            Case Is = 10
                mMonth = "October"
            Case Is = 11
                mMonth = "November"
            Case Is = 12
                mMonth = "December"
            Case Else
                Exit Sub
        End Select

        ' Padding keeps the day two characters wide: day 7 becomes "07", while day 12 stays "12".
        If Date.Today.Day < 10 Then
            Current_Date = "0" & Date.Today.Day & " " & mMonth & " " & Date.Today.Year
        Else
            Current_Date = Date.Today.Day & " " & mMonth & " " & Date.Today.Year
        End If
        ' Returns the backups screen to the closed view, which shows the list of backups rather
        ' than the contents of one backup.
        Field_Backups_pClosed.Visible = True
        Field_Backups_pOpen.Visible = False
        ' When a backup already exists for today, it is preselected.
        If List_Backups.Items.Contains(Current_Date) Then List_Backups.Text = Current_Date

    End Sub

    ''' <summary>
    ''' Allows one backup per day, because the folder name is only the date. The backup is also
    ''' refused when List_Keys holds the wNoKeys placeholder. If anything fails, the list is still
    ''' refreshed so it matches what is on disk.
    ''' </summary>
    Private Sub oBackups_Create()

        Try
            If List_Backups.Items.Contains(Current_Date) Then
                Display_Alert(wAlreadyBackup)
            ElseIf List_Keys.Items.Contains(wNoKeys) Then
                Display_Alert(wNoKeyBackup)
            Else 'IF A KEY IS PRESENT AND A BACKUP HASN'T YET BEEN TAKEN TODAY 
                ' The dated folder is created first, and the whole keys folder is then copied into
                ' it under Location_Backups.
                My.Computer.FileSystem.CreateDirectory("Backups/" & Current_Date)
                My.Computer.FileSystem.CopyDirectory(Location_Keys, Location_Backups & Current_Date)
                oBackups_Refresh()
            End If
        Catch ex As Exception
            oBackups_Refresh()
        End Try
    End Sub

    ''' <summary>
    ''' Fills List_ViewBackup with the key folder names inside the selected backup and switches to
    ''' the open view. A selection that contains "&gt;" is a placeholder entry such as wNoBackups,
    ''' not a folder, so it is rejected. Any exception is ignored, and the screen stays as it was.
    ''' </summary>
    Private Sub oBackups_Open()

        Try
            If List_Backups.Text = "" Or List_Backups.Text.Contains(">") Then
                Display_Alert(wNoSelBackup)
            Else
                ' GetDirectories returns full paths, and DirectoryInfo.Name below reduces each one
                ' to its last folder name, which is what the list shows.
                Dim VBackupSelected As String() = Directory.GetDirectories(Location_Backups & List_Backups.Text) ' ARRAY TO STORE ALL DIRECTORIES INSIDE SELECTED BACKUP
                Dim ViewBackupSelected As DirectoryInfo ' OBJECT TO ADD DIRECTORIES TO LISTBOX

                'CLEAR LISTBOX AND REPOPULATE 
                List_ViewBackup.Items.Clear()
                For Each match In VBackupSelected
                    ViewBackupSelected = New DirectoryInfo(match) 'FIND DIRECTORY NAME 
                    List_ViewBackup.Items.Add(ViewBackupSelected.Name)
                Next
                ' A backup that holds no key folders shows the wEmptyBackup placeholder.
                If List_ViewBackup.Items.Count = 0 Then List_ViewBackup.Items.Add(wEmptyBackup)
                ' The first row is selected so that Restore has a target, even when that row is
                ' the wEmptyBackup placeholder.
                List_ViewBackup.SelectedIndex = 0
                'SWITCH GRAPHICS AS NEEDED 
                Field_Backups_pClosed.Visible = False
                ' The open view is swapped in only after the list is filled, so a failure above
                ' never shows a half-filled panel.
                Field_Backups_pOpen.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same placeholder guard as oBackups_Open, then deletes the dated folder by a
    ''' relative path. The list is refreshed whether the delete succeeds or throws.
    ''' </summary>
    Private Sub oBackups_Delete()

        Try
            If List_Backups.Text.Contains(">") Or List_Backups.Text = "" Then
                Display_Alert(wNoSelBackup)
            Else
                oDirectory_Delete("Backups/" & List_Backups.Text)
                oBackups_Refresh()
            End If
        Catch ex As Exception
            oBackups_Refresh()
        End Try
    End Sub

    ''' <summary>
    ''' Copies one key folder from the open backup back into the keys folder under the same name.
    ''' The copy is refused when that name is already listed in List_Keys. When the wEmptyBackup
    ''' placeholder is selected, the source folder does not exist, so the copy throws and the catch
    ''' shows wErrorOccured.
    ''' </summary>
    Private Sub oBackups_Restore()

        Try
            If List_Keys.Items.Contains(List_ViewBackup.Text) Then
                Display_Alert(wKeyExists)
            Else
                My.Computer.FileSystem.CopyDirectory(Location_Backups & List_Backups.Text & "/" & List_ViewBackup.Text & "/", Location_Keys & List_ViewBackup.Text)
                Display_Alert(wOpSuccess)
            End If
        Catch ex As Exception
            oBackups_Refresh()
            Display_Alert(wErrorOccured)
        End Try
    End Sub

#End Region 'BACKUP FUNCTIONS COMPLETED

    'SETTINGS FUNCTIONS 
#Region "Settings Functions"
    ''' <summary>
    ''' Reads Startup.txt, Update.txt and Language.txt in that order, assigning each Log_Data on
    ''' before the next load overwrites it. oSettings_Save writes "True" or "False" to the first two
    ''' files. An exception on any file skips every step after it, so a bad Startup.txt also leaves
    ''' the update and language settings unchanged.
    ''' </summary>
    Private Sub oSettings_Refresh()

        Try
            oLog_Load("Settings/Startup.txt")
            Settings_Startup = Log_Data
            If Settings_Startup Then
                Field_Settings_Behaviours_bStartup.Checked = True
            Else
                Field_Settings_Behaviours_bStartup.Checked = False
            End If

            oLog_Load("Settings/Update.txt")
            Settings_Update = Log_Data
            If Settings_Update Then
                Field_Settings_Behaviours_bUpdating.Checked = True
            Else
                Field_Settings_Behaviours_bUpdating.Checked = False
            End If

            oLog_Load("Settings/Language.txt")
            Current_Language = Log_Data
            List_Languages.Text = Current_Language
            ' Any language other than "English" gets the French label, which matches the two cases
            ' initiateTranslation handles.
            If Current_Language = "English" Then
                Field_Home_lblLanguage.Text = wLanguage & wEnglish
            Else
                Field_Home_lblLanguage.Text = wLanguage & wFrench
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Applies the two checkboxes to memory, the registry and the setting files. If any step
    ''' throws, the settings are reloaded from disk so the checkboxes show what was actually saved.
    ''' </summary>
    Private Sub oSettings_Save()

        Try
            If Field_Settings_Behaviours_bStartup.Checked Then
                Settings_Startup = True
                ' The entry assembly's location is the path of the running executable, so that
                ' executable is what gets launched at logon.
                oSettings_StartupOn("TordaRa", System.Reflection.Assembly.GetEntryAssembly.Location)
                oLog_Replace("Settings/Startup.txt", "True")
            Else
                Settings_Startup = False
                oSettings_StartupOff("TordaRa")
                oLog_Replace("Settings/Startup.txt", "False")
            End If

            If Field_Settings_Behaviours_bUpdating.Checked Then
                Settings_Update = True
                oLog_Replace("Settings/Update.txt", "True")
            Else
                Settings_Update = False
                oLog_Replace("Settings/Update.txt", "False")
            End If
        Catch ex As Exception
            oSettings_Refresh()
            Display_Alert(wErrorOccured)
        End Try

    End Sub

    ''' <summary>
    ''' Values under the current user's Run key are launched when that user logs on; OpenSubKey is
    ''' opened writable (True) so SetValue is allowed. Exceptions are swallowed, so a failure here
    ''' does not stop oSettings_Save from writing Startup.txt.
    ''' </summary>
    Public Sub oSettings_StartupOn(ByVal name As String, ByVal path As String)

        Try
            Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            key.SetValue(name, path)
            key.Close()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' DeleteValue is called with throwOnMissingValue False, so turning startup off when the value
    ''' was never set raises no error.
    ''' </summary>
    Public Sub oSettings_StartupOff(ByVal name As String)

        Try
            Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
            key.DeleteValue(name, False)
            key.Close()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Copies the whole keys folder into a "Hotkeys" subfolder of the chosen location. Any failure,
    ''' such as a "Hotkeys" folder that is already there, gives an alert.
    ''' </summary>
    Private Sub oSettings_Export()

        Try
            Dim Dialog As New FolderBrowserDialog
            With Dialog
                ' Rooting the dialog at MyComputer lets the user pick any drive.
                .RootFolder = Environment.SpecialFolder.MyComputer
                .SelectedPath = "c:\"
                .Description = "Export Hotkeys Where?"

                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    'COPY SELECTION TO THE KEY BACKUP LOCATION 
                    My.Computer.FileSystem.CopyDirectory(Location_Keys, .SelectedPath & "/Hotkeys/")
                    Display_Alert(wOpSuccess)
                ElseIf Not (.SelectedPath = "") Then
                    Display_Alert(wBadLocation)
                End If
            End With
        Catch ex As Exception
            Display_Alert(wErrorOccured)
        End Try

    End Sub
    ''' <summary>
    ''' Replaces every key with the contents of Location. The confirmation comes first because the
    ''' current keys are deleted. Location is copied beside the keys before that delete, so a copy
    ''' that fails leaves the keys as they were and gives an alert.
    ''' </summary>
    Private Sub oSettings_Import(ByVal Location As String)

        Try
            If MsgBox(wImportAlert, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Location is staged in an Import folder beside the application first, so the
                ' current keys are deleted only after a complete copy exists.
                My.Computer.FileSystem.CopyDirectory(Location, Location_Application & "Import/")
                'DELETE ALL CURRENT KEYS 
                oDirectory_Delete("Keys/")
                ' Moving the staged folder into Location_Keys makes it the new keys folder, and
                ' the staging folder no longer exists afterwards.
                My.Computer.FileSystem.MoveDirectory(Location_Application & "Import/", Location_Keys)
                Display_Alert(wOpSuccess)
                'REPOPULATE KEYS LIST
                oKeys_Refresh()
            End If

        Catch ex As Exception
            ' The partial staging copy is removed so that a later import starts copying into a
            ' clean location.
            oDirectory_Delete("Import/")
            oKeys_Refresh()
            Display_Alert(wErrorOccured)
        End Try

    End Sub

    ''' <summary>
    ''' Downloads the latest version number from the vendor's site and alerts whether it differs
    ''' from Current_Version. Any failure of the download gives wUnabletoUpdate.
    ''' </summary>
    Private Sub oSettings_CheckUpdate()

        Try
            ' Trim strips surrounding whitespace and line breaks from the downloaded text, so that
            ' text can be compared exactly with Current_Version.
            Dim Latest_Version As String = New System.Net.WebClient().DownloadString("http://www.software-vendor.example/hotkeys_version.txt").Trim()
            ' This is a plain string comparison: any difference, including a lower number, is
            ' reported as an available update.
            If Latest_Version = Current_Version Then
                Display_Alert(wUptoDate)
            Else
                ' The balloon text begins with wUpdateAvailable, which is what
                ' Field_Taskbar_BalloonTipClicked looks for before it opens the homepage.
                Display_Alert(wUpdateAvailable & Latest_Version & wClickMeToView)
            End If
        Catch ex As Exception
            Display_Alert(wUnabletoUpdate)
        End Try

    End Sub

    'TRANSLATION FUNCTIONS 
    Private Sub oSettings_ChangeLanguage()

        ' Saves the picked language, makes it current and redoes every text. If the save throws,
        ' Current_Language keeps its old value.
        Try
            oLog_Replace("Settings/Language.txt", List_Languages.Text)
            Current_Language = List_Languages.Text
            initiateTranslation()
        Catch ex As Exception
        End Try
        ' After a successful change the pick equals Current_Language, so the button is disabled;
        ' after a failed save they still differ, and the button stays enabled.
        If Not (List_Languages.Text = Current_Language) Then
            Field_Settings_Languages_cmdChange.Enabled = True
        Else
            Field_Settings_Languages_cmdChange.Enabled = False
        End If

        ' wLangBeta is read after initiateTranslation has run, so this notice appears in the newly
        ' chosen language.
        Display_Alert(wLangBeta)
    End Sub
    ''' <summary>
    ''' Only "English" and "French" set texts. Any other value leaves the current texts in place but
    ''' still refreshes the keys, backups and settings views.
    ''' </summary>
    Public Sub initiateTranslation()

        Select Case Current_Language
            Case Is = "English"
                oTranslate_English()
            Case Is = "French"
                oTranslate_French()
        End Select

        oKeys_Refresh()
        oBackups_Refresh()
        oSettings_Refresh()

    End Sub

    ''' <summary>
    ''' Sets the control captions first, then the w-prefixed messages, then the screen title. The
    ''' title depends on the messages set just above it, so it has to come last.
    ''' </summary>
    Public Sub oTranslate_English()
        'TRANSLATES ALL TEXT IN FILE FOR APPLICATION 
        'HOME
        Field_Home_mVersion.Text = "Version 1.1.0"
        Field_Home_lblLanguage.Text = "Language: "
        Field_Home_cmdLanguage.Text = "Change Language"
        Field_Home_cmdDonate.Text = "Make a Donation"
        Field_Home_cmdFeedback.Text = "Submit Feedback"
        Field_Home_mVersion.Text = "Current Version: " & Current_Version
        'TITLE
        Field_Title_cmdTutorial.Text = "Tutorial"
        Field_Title_cmdActivate.Text = "Activate a Key"
        'KEYS
        Field_Keys_cmdEnable.Text = "Key Active"
        Field_Keys_cmdNew.Text = "Create"
        Field_Keys_cmdEdit.Text = "Edit"
        Field_Keys_cmdDelete.Text = "Remove"
        'BACKUPS 
        Field_Backups_cmdOpen.Text = "Open"
        Field_Backups_cmdDelete.Text = "Delete"
        Field_Backups_cmdOpen.Text = "Open"
        Field_Backups_cmdCreate.Text = "Create"
        'BACKUPS > OPEN 
        Field_Backups_pLeft_cmdCloseBackup.Text = "Close Backup"
        Field_Backups_pLeft_cmdRestore.Text = "Restore"
        'SETTINGS
        Field_Settings_Behaviours_bStartup.Text = "Auto Startup"
        Field_Settings_Behaviours_bUpdating.Text = "Auto Update"
        Field_Settings_Behaviours_mInfoA.Text = "Open TordaRa when computer turns on"
        Field_Settings_Behaviours_mInfoB.Text = "Check for updates when program launches"
        Field_Settings_Updates_mTitle.Text = "Check for an Update"
        Field_Settings_cmdHomepage.Text = "Visit Homepage"
        Field_Settings_cmdChanges.Text = "View Change Log"

        Field_Settings_cmdMoreSoftware.Text = "More Software"
        Field_Settings_Updates_cmdUpdate.Text = "Check Now"

        Field_Settings_Data_lblExport.Text = "Export your Hotkeys"
        Field_Settings_Data_lblImport.Text = "Import your Hotkeys"
        Field_Settings_Data_cmdExport.Text = "Export"
        Field_Settings_Data_cmdImport.Text = "Import"

        Field_Settings_Language_lblTitle.Text = "Select a Language"
        Field_Settings_Languages_cmdChange.Text = "Change Language"
        'INPUT
        Field_Create_lblName.Text = "Hotkey Name:"
        Field_Create_lblKey.Text = "Key Activation:"
        Field_Create_lblActive.Text = "Key Activity:"
        Field_Create_lblOpen.Text = "To Open:"
        Field_Create_cmdCancel.Text = "Cancel"
        Field_Create_cmdSave.Text = "Save Hotkey"
        'TASKBAR 
        Field_Taskbar_cmdActivate.Text = "Activate Hotkey"
        Field_Taskbar_cmdBackups.Text = "View Backups"
        Field_Taskbar_cmdHome.Text = "TordaRa"
        Field_Taskbar_cmdSettings.Text = "View Settings"
        Field_Taskbar_cmdKeys.Text = "View Hotkeys"
        Field_Taskbar_cmdExit.Text = "Exit Application"

        'LABELS 
        wHotkeys = " Hotkeys Created"
        wBackups = " Backups Taken"
        wLanguage = "Language: "
        wEnglish = "English"
        wFrench = "French"

        wHomeScreen = "Home Screen"
        wHotkeysScreen = "Your Hotkeys"
        wBackupsScreen = "Backup Utility"
        wSettingsScreen = "Settings Panel"
        wCreateScreen = "Create Key"

        wImportAlert = "Please note: Importing replaces your current hotkeys entirely, only proceed if you are willing to overwrite all saved hotkeys!"
        wBadLocation = "You did not select a valid location"
        wNoKeys = "> No Keys (Click Create)"
        wOpSuccess = "Operation successful"
        wEmptyBackup = "> Empty Backup"
        wNoBackups = "> No Backups (Click Create)"
        wNoSelBackup = "Please select a backup first"
        wKeyExists = "A Hotkey with this name already exists, please remove this first"
        wNameError = "You cannot name your Hotkey that, the name has already been used"
        wKeyError = "You cannot assign that Key Press to this Hotkey, the Key is already in use"
        wFillAllError = "Please fill in all of the textboxes on the screen before saving"
        wErrorOccured = "An error occured, please try again..."
        wAlreadyBackup = "A Backup has already been taken today, please remove this first"
        wNoKeyBackup = "There are no Hotkeys to back up yet"
        wLangBeta = "Please note, all languages other than English are experimental and may not be totally accurate"
        wUpdateAvailable = "There is a new version of TordaRa Available [Version: "
        wClickMeToView = "] Click Me to View"
        wUptoDate = "TordaRa is Up to Date"
        wUnabletoUpdate = "TordaRa was unable to check for an update, please try again later"
        ' Current_Group names the visible screen; a group that is not listed leaves the title as
        ' it was.
        Select Case Current_Group
            Case Is = "Home"
                Field_Content_Title_lblTitle.Text = wHomeScreen
            Case Is = "Keys"
                Field_Content_Title_lblTitle.Text = wHotkeysScreen
            Case Is = "Create"
                Field_Content_Title_lblTitle.Text = wCreateScreen
            Case Is = "Backups"
                Field_Content_Title_lblTitle.Text = wBackupsScreen
            Case Is = "Settings"
                Field_Content_Title_lblTitle.Text = wSettingsScreen
        End Select

    End Sub

    ''' <summary>
    ''' Mirrors oTranslate_English with French text. Field_Home_lblLanguage is not set here, because
    ''' oSettings_Refresh fills it afterwards from wLanguage and wFrench.
    ''' </summary>
    Public Sub oTranslate_French()

        'HOME
        Field_Home_mVersion.Text = "Version 1.1.0"
        Field_Home_cmdLanguage.Text = "Changer de langue"
        Field_Home_cmdDonate.Text = "Appuyer avec un don"
        Field_Home_cmdFeedback.Text = "Commentaires Mail"
        Field_Home_mVersion.Text = "Version actuelle: " & Current_Version
        'TITLE
        Field_Title_cmdActivate.Text = "Activer une clé"
        Field_Title_cmdTutorial.Text = "Tutoriel"
        'KEYS
        Field_Keys_cmdEnable.Text = "L'activité clé"
        Field_Keys_cmdNew.Text = "Créer"
        Field_Keys_cmdEdit.Text = "Vue"
        Field_Keys_cmdDelete.Text = "Supprimer"
        'BACKUPS 
        Field_Backups_cmdOpen.Text = "Vue"
        Field_Backups_cmdDelete.Text = "Supprimer"
        Field_Backups_cmdOpen.Text = "Vue"
        Field_Backups_cmdCreate.Text = "Créer"
        'BACKUPS > OPEN 
        Field_Backups_pLeft_cmdCloseBackup.Text = "Sortie de secours"
        Field_Backups_pLeft_cmdRestore.Text = "Restaurer"
        'SETTINGS
        Field_Settings_Behaviours_bStartup.Text = "Commencez par PC"
        Field_Settings_Behaviours_bUpdating.Text = "Vérifiez la version"
        Field_Settings_Behaviours_mInfoA.Text = "Lancement programme lorsque l'ordinateur se met en marche"
        Field_Settings_Behaviours_mInfoB.Text = "Les mises à jour en ligne quand le programme lance"
        Field_Settings_Updates_mTitle.Text = "Vérifier la mise à jour"
        Field_Settings_cmdHomepage.Text = "Visiter le site web"
        Field_Settings_cmdChanges.Text = "Changer de vue log"
        Field_Settings_cmdMoreSoftware.Text = "Plus de logiciel"
        Field_Settings_Updates_cmdUpdate.Text = "Mise à jour"

        Field_Settings_Data_lblExport.Text = "Exporter Hotkeys"
        Field_Settings_Data_lblImport.Text = "Importer Hotkeys"
        Field_Settings_Data_cmdExport.Text = "Exporter"
        Field_Settings_Data_cmdImport.Text = "Importer"

        Field_Settings_Language_lblTitle.Text = "Changer de langue"
        Field_Settings_Languages_cmdChange.Text = "Enregistrer Langue"
        'INPUT
        Field_Create_lblName.Text = "Nom Hotkey:"
        Field_Create_lblKey.Text = "Clé activation:"
        Field_Create_lblActive.Text = "Activité clé:"
        Field_Create_lblOpen.Text = "Pour ouvrir:"
        Field_Create_cmdCancel.Text = "Annuler"
        Field_Create_cmdSave.Text = "Enregistrer"
        'TASKBAR 
        Field_Taskbar_cmdActivate.Text = "Activer une clé"
        Field_Taskbar_cmdBackups.Text = "Sauvegardes vue"
        Field_Taskbar_cmdHome.Text = "TordaRa"
        Field_Taskbar_cmdSettings.Text = "Paramètres vue"
        Field_Taskbar_cmdKeys.Text = "Hotkeys vue"
        Field_Taskbar_cmdExit.Text = "Quitter l'application"

        'LABELS 
        wHotkeys = " Hotkeys sauvé"
        wBackups = " Sauvegardes sauvé"
        wLanguage = "Langue: "
        wEnglish = "Anglais"
        wFrench = "Francais"

        wHomeScreen = "Écran d'accueil"
        wHotkeysScreen = "Écran d'hotkeys"
        wBackupsScreen = "Sauvegardes"
        wSettingsScreen = "Paramètres"
        wCreateScreen = "Créer la clé"

        wImportAlert = "S'il vous plaît noter: Importation remplace votre hotkeys actuelle entièrement, avoir lieu que si vous êtes prêt à remplacer tous les raccourcis clavier sauvé!"
        wBadLocation = "Vous n'avez pas sélectionné un emplacement valide"
        wNoKeys = "> Aucun Keys (Cliquez sur Créer)"
        wOpSuccess = "Opération réussie"
        wEmptyBackup = "> Vide de sauvegarde"
        wNoBackups = "> Pas de sauvegardes (Cliquez sur Créer)"
        wNoSelBackup = "S'il vous plaît sélectionnez une première sauvegarde"
        wKeyExists = "Un raccourci clavier avec ce nom existe déjà, s'il vous plaît supprimer ce premier"
        wNameError = "Vous ne pouvez pas le nom de votre raccourci clavier que le nom a déjà été utilisé"
        wKeyError = "Vous ne pouvez pas attribuer à cette appuyez sur la touche à ce raccourci clavier, la touche est déjà utilisée"
        wFillAllError = "S'il vous plaît remplir tous les champs de saisie à l'écran avant d'enregistrer"
        wErrorOccured = "Une erreur s'est produite, s'il vous plaît essayer à nouveau ..."
        wAlreadyBackup = "Une sauvegarde a déjà été prise aujourd'hui, s'il vous plaît supprimer ce premier"
        wNoKeyBackup = "Il n'ya pas de raccourcis clavier pour sauvegarder encore"
        wLangBeta = "S'il vous plaît noter que toutes les autres langues que l'anglais sont expérimentaux et ne peuvent être totalement exactes"
        ' This French wUpdateAvailable is also the string the balloon click handler tests for, so
        ' the click check follows whichever language set the message.
        wUpdateAvailable = "Il ya une nouvelle version de TordaRa disponibles ["
        wClickMeToView = "] Cliquer ici pour voir"
        wUptoDate = "TordaRa est à jour"
        wUnabletoUpdate = "TordaRa n'a pas pu vérifier pour une mise à jour, s'il vous plaît essayer à nouveau plus tard"

        Select Case Current_Group
            Case Is = "Home"
                Field_Content_Title_lblTitle.Text = wHomeScreen
            Case Is = "Keys"
                Field_Content_Title_lblTitle.Text = wHotkeysScreen
            Case Is = "Create"
                Field_Content_Title_lblTitle.Text = wCreateScreen
            Case Is = "Backups"
                Field_Content_Title_lblTitle.Text = wBackupsScreen
            Case Is = "Settings"
                Field_Content_Title_lblTitle.Text = wSettingsScreen
        End Select

    End Sub

#End Region ' SETTINGS FUNCTION COMPLETED 

#Region "Hook Handles to All links and Buttons"
    ''' <summary>
    ''' Opens on the Home screen, then fills every text, list and setting for Current_Language, which
    ''' the splash has loaded.
    ''' </summary>
    Private Sub Hotkeys_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' initiateTranslation ends in oSettings_Refresh, which loads Settings_Update from
        ' Update.txt, so the check on the next line uses the saved setting.
        oGraphics_Reset()
        initiateTranslation()
        If Settings_Update Then oSettings_CheckUpdate()
    End Sub

    ''' <summary>
    ''' Alerts are shown in the tray icon's balloon, whose title and icon the designer sets. The
    ''' balloon click handler reads BalloonTipText back.
    ''' </summary>
    Public Sub Display_Alert(ByVal Message As String)
        ' 5000 ms is the timeout requested for the balloon.
        Field_Taskbar.BalloonTipText = Message
        Field_Taskbar.ShowBalloonTip(5000)
    End Sub

    Private Sub Field_Menu_cmdHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Menu_cmdHome.Click
        oGraphics_SwitchField("Home")
    End Sub

    Private Sub Field_Menu_cmdKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Menu_cmdKeys.Click
        oGraphics_SwitchField("Keys")
    End Sub

    Private Sub Field_Menu_cmdBackups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Menu_cmdBackups.Click
        oGraphics_SwitchField("Backups")
    End Sub

    Private Sub Field_Menu_cmdSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Menu_cmdSettings.Click
        oGraphics_SwitchField("Settings")
    End Sub

    Private Sub Field_Menu_cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Menu_cmdClose.Click
        oGraphics_Close()
    End Sub

    Private Sub Field_Title_cmdActivate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Field_Title_cmdActivate.LinkClicked
        ' The main window is hidden before Hotkeys_Input is shown.
        oGraphics_Hide()
        Hotkeys_Input.Show()
    End Sub

    Private Sub Field_Title_cmdTutorial_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Field_Title_cmdTutorial.LinkClicked
        System.Diagnostics.Process.Start("http://www.software-vendor.example/hotkeys_tutorial.html")
    End Sub

    Private Sub Field_Home_cmdCreate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        oGraphics_SwitchField("Create")
    End Sub

    Private Sub Field_Home_cmdLanguage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Field_Home_cmdLanguage.LinkClicked
        oGraphics_SwitchField("Settings")
        ' Opens the Settings screen with the tab at index 3 already selected.
        Field_Settings_TabControl.SelectedIndex = 3
    End Sub

    Private Sub Field_Home_cmdDonate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Field_Home_cmdDonate.LinkClicked
        System.Diagnostics.Process.Start("http://www.software-vendor.example/donate.html")
    End Sub

    Private Sub Field_Settings_cmdHomepage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Field_Settings_cmdHomepage.LinkClicked
        System.Diagnostics.Process.Start("http://www.software-vendor.example/hotkeys.html")
    End Sub

    Private Sub Field_Settings_cmdChanges_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Field_Settings_cmdChanges.LinkClicked
        System.Diagnostics.Process.Start("http://www.software-vendor.example/hotkeys_changelog.html")
    End Sub

    Private Sub Field_Settings_cmdMoreSoftware_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Field_Settings_cmdMoreSoftware.LinkClicked
        System.Diagnostics.Process.Start("http://www.software-vendor.example/software.html")
    End Sub

    Private Sub Field_Home_cmdFeedback_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Field_Home_cmdFeedback.LinkClicked
        System.Diagnostics.Process.Start("http://www.software-vendor.example/contact.html")
    End Sub

    'TASKBAR 
    Private Sub Taskbar_cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdExit.Click
        ' The tray icon is disposed before the exit, so it does not linger in the notification
        ' area after the process ends.
        Field_Taskbar.Dispose()
        Application.Exit()
    End Sub

    Private Sub Taskbar_cmdBackups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdBackups.Click
        oGraphics_Show()
        oGraphics_SwitchField("Backups")
    End Sub

    Private Sub Taskbar_cmdSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdSettings.Click
        oGraphics_Show()
        oGraphics_SwitchField("Settings")
    End Sub

    Private Sub Taskbar_cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oGraphics_Show()
        oGraphics_SwitchField("Create")
    End Sub

    Private Sub Taskbar_cmdActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdActivate.Click
        Hotkeys_Input.Show()
    End Sub

    Private Sub Taskbar_cmdHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdHome.Click
        oGraphics_Show()
    End Sub

    Private Sub Field_Taskbar_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Taskbar.BalloonTipClicked
        ' Only a balloon whose text contains the current wUpdateAvailable opens the homepage;
        ' clicks on other alerts do nothing.
        If Field_Taskbar.BalloonTipText.Contains(wUpdateAvailable) Then System.Diagnostics.Process.Start("www.software-vendor.example/hotkeys.html")
    End Sub

    Private Sub Field_Taskbar_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Taskbar.MouseDoubleClick
        ' A double-click on the tray icon hides the main window and shows Hotkeys_Input.
        Me.Hide()
        Hotkeys_Input.Show()
    End Sub

    Private Sub Field_Taskbar_cmdKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdKeys.Click
        oGraphics_Show()
        oGraphics_SwitchField("Keys")
    End Sub

    'SETTINGS 
    Private Sub Field_Settings_Updates_cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Settings_Updates_cmdUpdate.Click
        oSettings_CheckUpdate()
    End Sub

    Private Sub Field_Settings_Data_cmdExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Settings_Data_cmdExport.Click
        oSettings_Export()
    End Sub

    Private Sub Field_Settings_Data_cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Settings_Data_cmdImport.Click
        Dim Dialog As New FolderBrowserDialog
        Dialog.RootFolder = Environment.SpecialFolder.MyComputer
        Dialog.Description = "Import Hotkeys From Where?"
        ' On Cancel nothing happens; on OK oSettings_Import asks for confirmation before it
        ' replaces any keys.
        If Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then oSettings_Import(Dialog.SelectedPath)
    End Sub

    ''' <summary>
    ''' Change Language is enabled only while the pick differs from Current_Language, and the picked
    ''' language's flag is taken from the hidden img_UK and img_FR.
    ''' </summary>
    Private Sub List_Languages_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Languages.SelectedIndexChanged
        Field_Settings_Languages_cmdChange.Enabled = Not (List_Languages.Text = Current_Language)
        If List_Languages.Text = "French" Then
            Field_Settings_Language_imgLanguage.BackgroundImage = img_FR.BackgroundImage
        Else
            Field_Settings_Language_imgLanguage.BackgroundImage = img_UK.BackgroundImage
        End If
    End Sub

    Private Sub Field_Settings_Languages_cmdChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Settings_Languages_cmdChange.Click
        oSettings_ChangeLanguage()
    End Sub

    'BACKUPS 
    Private Sub Field_Backups_cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_cmdCreate.Click
        oBackups_Create()
    End Sub

    Private Sub Field_Backups_cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_cmdOpen.Click
        oBackups_Open()
    End Sub

    Private Sub List_Backups_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Backups.MouseDoubleClick
        oBackups_Open()
    End Sub

    Private Sub Field_Backups_pLeft_cmdRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_pLeft_cmdRestore.Click
        oBackups_Restore()
    End Sub

    ''' <summary>
    ''' oBackups_Refresh shows the closed panel, with the list of backups, again.
    ''' </summary>
    Private Sub Field_Backups_pLeft_cmdCloseBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_pLeft_cmdCloseBackup.Click
        oBackups_Refresh()
    End Sub

    Private Sub Field_Backups_cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_cmdDelete.Click
        oBackups_Delete()
    End Sub

    'CREATE 
    Private Sub Field_Create_cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Create_cmdSave.Click
        oKeys_Save()
    End Sub

    Private Sub Field_Create_cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Create_cmdCancel.Click
        oGraphics_Close()
    End Sub

    Private Sub Field_Create_cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Create_cmdBrowse.Click
        ' Only a confirmed pick overwrites the path in the text box.
        If Dialog_Open.ShowDialog = Windows.Forms.DialogResult.OK Then Field_Create_txtOpen.Text = Dialog_Open.FileName
    End Sub

    ''' <summary>
    ''' Fills the key list with the digits or the capital letters that Hotkeys_Input matches.
    ''' oKeys_Edit and oCreation_Refresh set the key after the filter, so the key they set stays.
    ''' </summary>
    Private Sub Field_Create_txtFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Create_txtFilter.SelectedIndexChanged
        ' Clearing the list also drops any previous key choice, so the key has to be set again
        ' after every change of filter.
        Field_Create_txtKey.Items.Clear()
        If Field_Create_txtFilter.Text = "Number" Then
            ' "Number" gives the ten items "0" to "9".
            For Key As Integer = 0 To 9
                Field_Create_txtKey.Items.Add(CStr(Key))
            Next
        Else
            ' Any other filter gives the 26 capital letters, because Asc("A") is 65 and Asc("Z")
            ' is 90.
            For Key As Integer = Asc("A") To Asc("Z")
                Field_Create_txtKey.Items.Add(Chr(Key))
            Next
        End If
    End Sub

    'KEYS 
    Private Sub Field_Keys_cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Keys_cmdNew.Click
        oGraphics_SwitchField("Create")
    End Sub

    Private Sub Field_Keys_cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Keys_cmdEdit.Click
        oKeys_Edit()
    End Sub

    Private Sub Field_Keys_cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Keys_cmdDelete.Click
        oKeys_Delete()
    End Sub
    Private Sub List_Keys_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Keys.MouseDoubleClick
        oKeys_Edit()
    End Sub

    Private Sub List_Keys_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Keys.SelectedIndexChanged
        Try

            ' Placeholder rows that contain ">", and an empty selection, disable the active toggle
            ' because they have no Active.txt.
            If List_Keys.Text.Contains(">") Or List_Keys.Text = "" Then
                Field_Keys_cmdEnable.Enabled = False
            Else
                Field_Keys_cmdEnable.Enabled = True
                ' Each key folder holds its own Active.txt. If that file cannot be read, the catch
                ' leaves the toggle's checked state as it was.
                oLog_Load("Keys/" & List_Keys.Text & "/Active.txt")

                If Log_Data Then
                    Field_Keys_cmdEnable.Checked = True
                Else
                    Field_Keys_cmdEnable.Checked = False
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region '!!COMPLETED 
End Class
