''' <summary>
''' Dialog that shows an example picture and a short caption for the joint type the caller assigns,
''' and closes from its button.
''' </summary>
Public Class ElnolorExamplesDialog

    Private Sub ElnolorExamplesDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Setting this swaps the picture and caption at once; the value itself is not stored, so it
    ''' cannot be read back.
    ''' </summary>
    Friend WriteOnly Property JointType() As Globals.JointTypeEnum
        Set(ByVal value As Globals.JointTypeEnum)
            ' A value matching none of the three cases leaves the current picture and caption
            ' unchanged.
            Select Case value
                Case Globals.JointTypeEnum.Beton2Beton
                    pictExample.Image = My.Resources.Resources.BB_450
                    Me.Text = "B2B"
                Case Globals.JointTypeEnum.Beton2Steel
                    pictExample.Image = My.Resources.Resources.BB_300
                    Me.Text = "B2S"
                Case Globals.JointTypeEnum.Steel2Steel
                    pictExample.Image = My.Resources.Resources.ixlavio_logo
                    Me.Text = "S2S"
            End Select
        End Set
    End Property

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
