Imports System.Net
Imports CyviZa

''' <summary>The update check against a version file served from 127.0.0.1.</summary>
Public Class AddInUpdaterTests
    Implements IDisposable

    ''' <summary>
    ''' The settings file sits beside the add-in assembly. Field initializers run before the
    ''' constructor body, so shippedSettings holds the shipped text before the constructor
    ''' overwrites the file, and Dispose can write it back.
    ''' </summary>
    Private ReadOnly settingsPath As String = Path.Combine(Path.GetDirectoryName(GetType(AddInUpdater).Assembly.Location), "IsokorbGeneratorSettings.txt")
    Private ReadOnly shippedSettings As String = File.ReadAllText(settingsPath)
    Private ReadOnly settings As Global.CyviZa.My.MySettings = Global.CyviZa.My.MySettings.Default
    ''' <summary>
    ''' Serves the version file on the loopback port chosen in the constructor. requests counts the
    ''' answers it gives, which tells a check that reached the server from one that stopped early.
    ''' </summary>
    Private ReadOnly listener As New HttpListener
    Private requests As Integer
    ''' <summary>The add-in's own version as the updater reads it: the host program's.</summary>
    Private ReadOnly current As Version = Global.CyviZa.My.Application.Info.Version
    ''' <summary>
    ''' Starts equal to the running version's Major.Minor, so the server offers nothing newer until
    ''' a test assigns newer. For example, version 3.2.x gives "3.2" here and "4.1" for newer.
    ''' </summary>
    Private latest As String = String.Format("{0}.{1}", current.Major, current.Minor)
    Private ReadOnly newer As String = String.Format("{0}.1", current.Major + 1)

    Public Sub New()
        Dim port As Integer = FreePort()
        ' The version URL goes on the first line and the setup URL on the second, both on the port
        ' the listener takes next.
        File.WriteAllLines(settingsPath, {String.Format("http://127.0.0.1:{0}/version.txt", port), String.Format("http://127.0.0.1:{0}/setup.exe", port)})
        listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/", port))
        listener.Start()
        ' Only one accept is pending at a time. Serve re-arms it after each answer.
        listener.BeginGetContext(AddressOf Serve, Nothing)
        ' An old last-check time makes the interval check due, and an empty skipped version skips
        ' nothing. Each test starts from this state.
        settings.LastCheckForUpdate = New Date(2016, 10, 1)
        settings.LastSkippedVersion = ""
    End Sub

    ''' <summary>
    ''' Answers any path with the ASCII text of latest, whatever was asked.
    ''' </summary>
    Private Sub Serve(result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            ' EndGetContext throws once the listener is closed, by Dispose or by a test. Returning
            ' here ends the chain without re-arming it.
            context = listener.EndGetContext(result)
        Catch ex As Exception
            Return
        End Try
        requests += 1
        Dim body As Byte() = Text.Encoding.ASCII.GetBytes(latest)
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
        listener.BeginGetContext(AddressOf Serve, Nothing)
    End Sub

    ''' <summary>
    ''' Binding to port 0 lets the system pick a free port. The probe is stopped so that
    ''' HttpListener can bind that number.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Closing first ends the serving chain. Restoring the file leaves the shipped URLs for later
    ''' runs.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
        File.WriteAllText(settingsPath, shippedSettings)
    End Sub

    <Fact>
    Public Sub ChecksWithoutDialogGiveNoneOrSkip()
        ' A check made just now is inside the interval, so Update gives None without contacting
        ' the server, and requests stays 0.
        settings.LastCheckForUpdate = Date.Now
        Assert.Equal(AddInUpdater.UpdateAction.None, New AddInUpdater().Update())
        Assert.Equal(0, requests)

        ' With the old time stamp the check is due. One request is made, the served version equals
        ' the current one, and the time stamp moves to now.
        settings.LastCheckForUpdate = New Date(2016, 10, 1)
        Assert.Equal(AddInUpdater.UpdateAction.None, New AddInUpdater().Update())
        Assert.Equal(1, requests)
        Assert.True(settings.LastCheckForUpdate > Date.Now.AddMinutes(-1))

        ' A forced check of a newer version that was skipped before gives Skip with no dialog to
        ' drive.
        latest = newer
        settings.LastSkippedVersion = newer
        Assert.Equal(AddInUpdater.UpdateAction.Skip, New AddInUpdater().Update(True))
    End Sub

    <Fact>
    Public Sub UnreachableServerIsSilentUnlessForced()
        ' With the listener closed, the unforced check quietly gives None. The forced one surfaces
        ' a FormatException whose message starts with the server text.
        listener.Close()
        Assert.Equal(AddInUpdater.UpdateAction.None, New AddInUpdater().Update())
        Dim ex As Exception = Assert.Throws(Of FormatException)(Sub() Call New AddInUpdater().Update(True))
        Assert.StartsWith("Cannot access the update server", ex.Message)
    End Sub

    <Fact>
    Public Sub NewerVersionAsksTheUserAndKeepsWhatWasSkipped()
        latest = newer
        ' The unforced check gets Later. The forced check then offers the same version again, and
        ' Skip stores it in LastSkippedVersion.
        Using FormDriver.WhenShown(Of UpdateDialog)(Sub(dlg) dlg.btnLater.PerformClick())
            Assert.Equal(AddInUpdater.UpdateAction.Later, New AddInUpdater().Update())
        End Using
        Using FormDriver.WhenShown(Of UpdateDialog)(Sub(dlg) dlg.btnSkip.PerformClick())
            Assert.Equal(AddInUpdater.UpdateAction.Skip, New AddInUpdater().Update(True))
        End Using
        Assert.Equal(newer, settings.LastSkippedVersion)
    End Sub

    <Fact>
    Public Sub UpdateButtonShowsTheInstallNote()
        ' Current is 1.0 and newer is 2.3.1. The message shows two-part versions, so the third
        ' part of 2.3.1 does not appear.
        Dim dlg As New UpdateDialog(New Version(1, 0), New Version(2, 3, 1))
        Dim noteShown As Boolean
        ' Two steps on the same dialog. The first clicks Update; the second, on a later tick,
        ' records whether the install note panel is visible before closing.
        Using FormDriver.WhenShown(Of UpdateDialog)(Sub(d) d.btnUpdate.PerformClick(),
                                                    Sub(d)
                                                        noteShown = d.pnlUpdate.Visible
                                                        d.btnClose.PerformClick()
                                                    End Sub)
            dlg.ShowDialog()
        End Using
        Assert.True(noteShown)
        Assert.Equal(AddInUpdater.UpdateAction.Update, dlg.Action)
        Assert.Contains("version 1.0.", dlg.lblMessage.Text)
        Assert.Contains("version 2.3 ", dlg.lblMessage.Text)
    End Sub

End Class
