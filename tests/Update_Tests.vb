Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The vendor's site is the stand-in in stubs/VendorSite, reached as the HTTP proxy.
''' </summary>
Public Class Update_Tests
    Implements IDisposable

    Private Shared ReadOnly Site_Folder As String = Path.GetDirectoryName(GetType(Update_Tests).Assembly.Location)
    Private ReadOnly Site_Version As String = Path.Combine(Site_Folder, "www", "hotkeys_version.txt")
    Private ReadOnly Port As Integer
    Private Site As Process

    Public Sub New()
        ' Port 0 lets the system choose a free port. It is released at once so the site process
        ' can listen on it.
        Dim Free_Port As New TcpListener(IPAddress.Loopback, 0)
        Free_Port.Start()
        Port = CType(Free_Port.LocalEndpoint, IPEndPoint).Port
        Free_Port.Stop()
        ' Web requests by default go through this proxy, so the program's version check reaches
        ' the local site.
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", Port)
    End Sub

    Private Sub Start_Site(ByVal Version As String)
        File.WriteAllText(Site_Version, Version)
        Site = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Site_Folder, "VendorSite.exe") & """ " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Reading one output line waits for the site to print before any check is made.
        Site.StandardOutput.ReadLine()
    End Sub

    ''' <summary>
    ''' xUnit makes and disposes a new instance for each test, so each test's site is ended.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Site IsNot Nothing AndAlso Not Site.HasExited Then Site.Kill()
    End Sub

    <Fact>
    Public Sub Check_Now_Tells_Up_To_Date_New_Version_Or_Unable()
        Dim Main As Hotkeys_Main = Start_Program()
        Go_To(Main.Field_Menu_cmdSettings, "Settings")
        Main.Field_Settings_TabControl.SelectedTab = Main.Field_Settings_Updates

        ' No site runs yet, so the proxied request fails and the program reports it could not
        ' check.
        Main.Field_Settings_Updates_cmdUpdate.PerformClick()
        Assert.Equal("TordaRa was unable to check for an update, please try again later", Alert_Text())

        Start_Site("1.2.0")
        Main.Field_Settings_Updates_cmdUpdate.PerformClick()
        Assert.Equal("TordaRa is Up to Date", Alert_Text())

        ' The version file changes while the site keeps running, and the next check sees 1.3.0,
        ' newer than the program's 1.2.0.
        File.WriteAllText(Site_Version, "1.3.0")
        Main.Field_Settings_Updates_cmdUpdate.PerformClick()
        Assert.Equal("There is a new version of TordaRa Available [Version: 1.3.0] Click Me to View", Alert_Text())
    End Sub

    <Fact>
    Public Sub Start_Checks_When_Auto_Update_Is_On()
        Start_Site("1.3.0")
        ' Update set to "True" makes the start itself run the check.
        Start_Program(Sub() Write_Settings("True", "English"))

        Assert.Contains("[Version: 1.3.0]", Alert_Text())
    End Sub

End Class
