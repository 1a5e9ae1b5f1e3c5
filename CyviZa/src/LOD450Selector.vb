''' <summary>
''' The select methods and OnUserDataChanged do nothing here; derived panels override them.
''' </summary>
Public Class LOD450Selector


    ''' <summary>
    ''' Event wenn ein Elnolor ausgewählt wurde
    ''' </summary>
    Public Event ElnolorSelected(sender As LOD450Selector, e As SelectionEventData)

    ''' <summary>
    ''' DataSouce für Combobox des Hautypen (Siehe tabelle tblHau)
    ''' </summary>
    Public WriteOnly Property UserData As ElnolorDataSet
        Set(value As ElnolorDataSet)
            Me.dsElnolor = value
            ' Runs after the assignment so overrides of OnUserDataChanged see the new dataset,
            ' which replaces the designer's instance.
            OnUserDataChanged()
        End Set
    End Property
    
    ''' <summary>
    ''' Main Type selected
    ''' </summary>
    ''' <param name="MainType">Value of Columnn HauTyp</param>
    Public Overridable Sub SelectMainType(MainType As String)
        
    End Sub

    ''' <summary>
    ''' Bestimmten Elnolor auswaehlen
    ''' </summary>
    ''' <param name="MatNr">Material Number</param>
    Public Overridable Sub SelectElnolor(MatNr As String)
        
    End Sub

    ''' <summary>
    ''' Default behaviour on UserData assigned
    ''' </summary>
    Protected Overridable Sub OnUserDataChanged()

    End Sub
    
    Protected msMainType As String

    ''' <summary>
    ''' Invoke elnolor selected event
    ''' </summary>
    Protected Sub RaiseSelectionEvent(sender As LOD450Selector, e As SelectionEventData)
        ' Derived panels raise the event through here; with no handler attached, nothing happens.
        RaiseEvent ElnolorSelected(sender, e)
    End Sub

    
    ''' <summary>
    ''' Resets the style of a bold label back to non-bold (regular) style
    ''' </summary>
    Protected Sub ResetBoldLabel(lbl As Infragistics.Win.Misc.UltraLabel)
        lbl.Font = New System.Drawing.Font(lbl.Font, System.Drawing.FontStyle.Regular)
    End Sub
End Class


Public Class SelectionEventData
    Public Property MatNumber As String
    Public Property IKType As String
    Public Property RFALibrary As String
    Public Property ImageFile As String
    ''' <summary>
    ''' Starts empty, so handlers can enumerate Params without a Nothing check.
    ''' </summary>
    Public Property Params As List(Of Tuple(Of String, Double)) = New List(Of Tuple(Of String, Double))

End Class
