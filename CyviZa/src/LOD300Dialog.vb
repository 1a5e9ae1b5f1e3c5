Public Class LOD300Dialog
    Protected sIKMType As String = ""
    ''' <summary>
    ''' Created with the form, so SelectedElnolors is never Nothing; an empty list means no type was
    ''' chosen.
    ''' </summary>
    Protected lstSelectedElnolors As New List(Of ElnolorRFAPair)
    Protected rowSelectedCurrent As ElnolorDataSet.CALVANORElnolorRow

    ''' <summary>
    ''' A list of ElnolorRFAPair instances containing the selected
    ''' elnolor types for import.
    ''' </summary>
    ''' <value></value>
    ''' <returns>
    ''' A list of ElnolorRFAPair instances containing the selected
    ''' elnolor types for import.
    ''' </returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectedElnolors() As List(Of ElnolorRFAPair)
        Get
            ' The internal list itself is returned, not a copy.
            Return lstSelectedElnolors
        End Get
    End Property

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        lstSelectedElnolors.Clear()
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


End Class
