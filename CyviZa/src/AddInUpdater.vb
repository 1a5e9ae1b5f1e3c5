Imports System.Reflection

''' <summary>Provides functions to update this add-in via a website.</summary>
Public Class AddInUpdater

    Protected Const SETTINGS_FILE As String = "IsokorbGeneratorSettings.txt"
    Protected Const CHECK_INTERVAL As Int32 = 24 ' hours

    Protected VersionFileURI As Uri ' location of version file on web server
    Protected SetupFileURI As Uri ' location of setup file on web server
    Protected verThis As Version = My.Application.Info.Version
    Protected verLatest As Version = Nothing
    Protected bMute As Boolean = True

    Public ReadOnly Property LatestVersion() As Version
        Get
            Return verLatest
        End Get
    End Property

    ''' <summary>What to do with the update.</summary>
    Public Enum UpdateAction
        None
        Later
        Skip
        Update
    End Enum

    ''' <summary>Considers checks and user interaction to decide about updates.</summary>
    ''' 
    ''' <param name="ForceCheck">Check for updates immediately, ingoring defined interval for checks.</param>
    ''' 
    ''' <returns>The chosen update action.</returns>
    Public Function Update(Optional ByVal ForceCheck As Boolean = False) As UpdateAction

        Dim resp As UpdateAction = UpdateAction.None

        bMute = Not (ForceCheck)

        ' only proceed if time for next check exceeded
        Dim dtLast As DateTime = My.Settings.LastCheckForUpdate
        Dim dtNow As DateTime = System.DateTime.Now
        If (DateDiff(DateInterval.Hour, dtLast, dtNow) < CHECK_INTERVAL) And (False = ForceCheck) Then Return UpdateAction.None

        ' Get server settings.
        ReadSettings()

        ' Get version numbers.
        Try
            verLatest = GetLatestVersion()
        Catch ex As Exception
            If Not bMute Then Throw
            Return UpdateAction.None
        End Try

        ' Check for update.
        If (verThis.Major < verLatest.Major) OrElse ((verThis.Major = verLatest.Major) And (verThis.Minor < verLatest.Minor)) Then

            ' prepare to show result dialog
            Dim sLastSkipped As String = My.Settings.LastSkippedVersion.Trim()
            If sLastSkipped <> "" Then
                Dim verSkipped As Version = New Version(sLastSkipped)
                If (verSkipped.Major = verLatest.Major) And (verSkipped.Minor = verLatest.Minor) Then
                    ' user skipped this version
                    My.Settings.LastCheckForUpdate = dtNow
                    My.Settings.Save()
                    Return UpdateAction.Skip
                End If
            End If

            Dim dlg As UpdateDialog = New UpdateDialog(verThis, verLatest)
            dlg.ShowDialog()
            resp = dlg.Action

            ' react to user choice
            Select Case resp

                Case UpdateAction.Later, UpdateAction.None
                    ' Save updated check time.
                    My.Settings.LastCheckForUpdate = dtNow
                    My.Settings.Save()

                Case UpdateAction.Skip
                    ' save updated check time and skipped version
                    My.Settings.LastCheckForUpdate = dtNow
                    My.Settings.LastSkippedVersion = verLatest.ToString()
                    My.Settings.Save()

                Case UpdateAction.Update
                    ' save updated check time
                    My.Settings.LastCheckForUpdate = dtNow
                    My.Settings.Save()

                    ' Launch setup and exit application.
                    Try
                        System.Diagnostics.Process.Start(SetupFileURI.AbsoluteUri)
                    Catch ex As Exception
                        Throw New ApplicationException("Error updating the Add-in: " + ex.Message)
                    End Try

            End Select
        Else
            ' current
            My.Settings.LastCheckForUpdate = dtNow
            My.Settings.Save()
            resp = UpdateAction.None
        End If

        Return resp

    End Function ' Update

    ''' <summary>Reads the update server settings.</summary>
    ''' <exception cref="IO.FileNotFoundException">If setup file is not found.</exception>
    ''' <exception cref="ApplicationException">If error occurred when reading the setup file.</exception>
    Private Sub ReadSettings()
        ' Read update settings.
        Try
            ' Open file.
            Dim sFileName As String = prvGetResourceFilePath(SETTINGS_FILE)
            Dim ver, setup As String
            Using srSettings As IO.StreamReader = New IO.StreamReader(sFileName, System.Text.Encoding.Default)
                ' Read and trim input.
                ver = srSettings.ReadLine.Trim()
                setup = srSettings.ReadLine.Trim()
            End Using
            ' Save values.
            VersionFileURI = New Uri(ver)
            SetupFileURI = New Uri(setup)
        Catch ex As IO.FileNotFoundException
            If Not bMute Then Throw New IO.FileNotFoundException("Setup file is missing.")
        Catch ex As Exception
            If Not bMute Then Throw New ApplicationException("Error reading setup file.")
        End Try
    End Sub

    ''' <summary>Download the latest version number from the server.</summary>
    ''' <exception cref="System.FormatException">Thrown if configured version file cannot be parsed or the update server cannot be accessed.</exception>
    Private Function GetLatestVersion() As Version
        Dim verLatest As Version = Nothing
        Dim client As New System.Net.WebClient
        Try
            client.Credentials = System.Net.CredentialCache.DefaultCredentials
            client.Proxy = System.Net.WebRequest.DefaultWebProxy
            client.Proxy.Credentials = client.Credentials
            Dim stream As IO.Stream = client.OpenRead(VersionFileURI)
            Dim sData As String
            Using rdr As New IO.StreamReader(stream)
                sData = rdr.ReadToEnd()
            End Using
            verLatest = New Version(sData)
        Catch exF As FormatException
            Throw New FormatException("Version file has wrong format.")
        Catch exW As System.Net.WebException
            Throw New FormatException("Cannot access the update server: " + exW.Message)
        Catch ex As Exception
            Throw
        Finally
            client.Dispose()
        End Try
        Return verLatest
    End Function ' GetLatestVersion

    ''' <summary>Combine full path from resource folder and given file name.</summary>
    ''' <returns>Full resource file path.</returns>
    Private Function prvGetResourceFilePath(ByVal FileName As String) As String

        Dim AssemblyFile As IO.FileInfo = New IO.FileInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Dim AssemblyPath As String = AssemblyFile.DirectoryName

        Return IO.Path.Combine(AssemblyPath, FileName)

    End Function ' prvGetResourceFilePath

End Class
