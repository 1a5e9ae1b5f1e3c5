''' <summary>
''' Shows the progress of an import: LOD450 sets ProgressMax and Progress, logs each step and enables
''' btnClose when the loop has ended.
''' </summary>
Public Class ImportDialog

    Public Property ProgressMax As Integer
        Get
            Return pbImport.Maximum
        End Get
        Set(value As Integer)
            pbImport.Maximum = value
        End Set
    End Property

    Public Property Progress As Integer
        Get
            Return pbImport.Value
        End Get
        Set(value As Integer)
            pbImport.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Appends the text to the log as a line of its own.
    ''' </summary>
    Public Sub Log(ByVal text As String)
        txtLog.AppendText(text.TrimEnd() & vbNewLine)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
