''' <summary>
''' Shows the current and latest versions and records the user's update choice, which callers read
''' through Action after the dialog closes. Skip and Later store their choice and close at once.
''' Update only swaps the action panel for the update panel, so the dialog closes later through
''' Close with Action left as Update.
''' </summary>
Public Class UpdateDialog

    Private verThis As Version
    Private verLatest As Version
    ''' <summary>
    ''' Stays None if the dialog is closed without pressing any button, for example through the
    ''' window's close box.
    ''' </summary>
    Private eAction As AddInUpdater.UpdateAction = AddInUpdater.UpdateAction.None

    Public ReadOnly Property Action As AddInUpdater.UpdateAction
        Get
            Action = eAction
        End Get
    End Property

    Public Sub New(ByVal CurrentVersion As Version, ByVal LatestVersion As Version)

        ' Initialize form
        InitializeComponent()

        ' Save versions
        verThis = CurrentVersion
        verLatest = LatestVersion
    End Sub

    ''' <summary>
    ''' The label text serves as the format string: 2.5.3 and 3.1 fill {0} and {1} as 2.5 and 3.1,
    ''' dropping build and revision.
    ''' </summary>
    Private Sub UpdateDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Update message string
        lblMessage.Text = String.Format(lblMessage.Text, String.Format("{0}.{1}", verThis.Major, verThis.Minor),
                                          String.Format("{0}.{1}", verLatest.Major, verLatest.Minor))
    End Sub

    Private Sub btnSkip_Click(sender As Object, e As EventArgs) Handles btnSkip.Click
        eAction = AddInUpdater.UpdateAction.Skip
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnLater_Click(sender As Object, e As EventArgs) Handles btnLater.Click
        eAction = AddInUpdater.UpdateAction.Later
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        eAction = AddInUpdater.UpdateAction.Update
        pnlUpdate.Visible = True
        pnlActions.Visible = False
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
