''' <summary>
''' Holds the tool's shared global state and the file helpers that work under one fixed application
''' folder. Most helpers join Location_Application to a relative path, but oLog_Rename uses
''' Location_Keys, so its arguments are names inside the keys folder. oLog_Load reads a whole file
''' into the shared Log_Data field, which callers read afterwards. oDirectory_Create and
''' oDirectory_Delete swallow errors, while the move and log helpers let exceptions reach the
''' caller.
''' </summary>
Module Hotkeys_Control
    'Location Control
    Public Current_Group As String
    Public Location_Settings As String = "C:/Veldetia/Hotkeys/Settings/"
    ''' <summary>
    ''' Used as a full path by oLog_Rename, not joined to Location_Application.
    ''' </summary>
    Public Location_Keys As String = "C:/Veldetia/Hotkeys/Keys/"
    Public Location_Application As String = "C:/Veldetia/Hotkeys/"
    Public Location_Backups As String = "C:/Veldetia/Hotkeys/Backups/"
    'Language Control
    Public Current_Language As String
    'Graphics Control
    Public Graphics_ClosingField As String
    Public Graphics_OpeningField As String
    'Settings Control
    Public Settings_Startup As Boolean
    Public Settings_NewUser As Boolean
    Public Settings_Update As Boolean
    'Application Control
    Public Tutorial_Activity As Boolean
    Public Current_Version As String
    'Logging Control
    Public Key_Location As String
    Public Log_Data As String
    Public Current_Date As String
    Public Current_Hotkey_Name As String
    Public Current_Hotkey_Key As String

    Public Sub oDirectory_Create(ByVal Location As String)
        Try
            My.Computer.FileSystem.CreateDirectory(Location_Application + Location)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub oDirectory_Delete(ByVal Location As String)
        Try
            My.Computer.FileSystem.DeleteDirectory(Location_Application + Location, Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' If the delete throws, for example because the folder is absent, the catch still creates it.
    ''' The folder ends up existing and empty unless creation fails, and that failure is thrown.
    ''' </summary>
    Public Sub oDirectory_Replace(ByVal Location As String)
        Try
            My.Computer.FileSystem.DeleteDirectory(Location_Application + Location, Microsoft.VisualBasic.FileIO.DeleteDirectoryOption.DeleteAllContents)
            My.Computer.FileSystem.CreateDirectory(Location_Application + Location)
        Catch ex As Exception
            My.Computer.FileSystem.CreateDirectory(Location_Application + Location)
        End Try
    End Sub

    Public Sub oFile_Move(ByVal Move_From As String, ByVal Move_To As String)
        My.Computer.FileSystem.MoveFile(Location_Application + Move_From, Location_Application + Move_To)
    End Sub

    '----------Log File IO----------
    ''' <summary>
    ''' There is no Try, so a write that fails throws to the caller.
    ''' </summary>
    Public Sub oLog_Create(ByVal Location As String, ByVal Value As String)
        ' The False append flag overwrites any existing content.
        My.Computer.FileSystem.WriteAllText(Location_Application + Location, Value, False)
    End Sub

    Public Sub oLog_Replace(ByVal Location As String, ByVal Value As String)
        Try
            ' Deleting first lets the append-mode write start from an empty file. When the file is
            ' missing, the delete throws and the catch writes it instead.
            My.Computer.FileSystem.DeleteFile(Location_Application + Location)
            My.Computer.FileSystem.WriteAllText(Location_Application + Location, Value, True)
        Catch ex As Exception
            My.Computer.FileSystem.WriteAllText(Location_Application + Location, Value, True)
        End Try
    End Sub

    Public Sub oLog_Rename(ByVal Location As String, ByVal NewName As String)
        ' The copy runs before the delete, so if the copy throws (for example, the target exists),
        ' the original is kept.
        My.Computer.FileSystem.CopyFile(Location_Keys + Location, Location_Keys + NewName)
        My.Computer.FileSystem.DeleteFile(Location_Keys + Location)
    End Sub

    Public Sub oLog_Delete(ByVal Location As String)
        ' AllDialogs shows the shell's delete dialogs, and the file goes to the Recycle Bin rather
        ' than being erased.
        My.Computer.FileSystem.DeleteFile(Location_Application + Location, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
    End Sub

    Public Sub oLog_Load(ByVal Location As String)
        Dim Files As String
        Dim Read As New System.IO.StreamReader(Location_Application + Location)

        Files = Read.ReadToEnd
        Read.Close()
        ' Replaces any earlier Log_Data with the full file text.
        Log_Data = Files
    End Sub
End Module
