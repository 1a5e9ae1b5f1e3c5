''' <summary>
''' Runs the same selection flow as LOD450SelectorBB, but over the CALVANORElnolorBS table with
''' three list boxes. OnUserDataChanged has to run first, because it builds the LOD450SelectorLists
''' used by SelectMainType, SelectElnolor, the list clicks and btnSelect. Each pick refines the
''' lists, and btnSelect raises the selection and then restarts them for the current main type.
''' </summary>
Public Class LOD450SelectorBS
    Protected moLists As LOD450SelectorLists

    Protected Overrides Sub OnUserDataChanged()
        bsCALVANORElnolorBS.DataMember = "CALVANORElnolorBS"
        bsCALVANORElnolorBS.DataSource = dsElnolor
        ' The boxes, columns, tables and formats line up entry by entry, so only lsbHeight shows a
        ' mm suffix.
        moLists = New LOD450SelectorLists(bsCALVANORElnolorBS, {lsbStrong, lsbShear, lsbHeight}, {"Stongness", "Shear", "Height"},
                                          {dsElnolor.Stongness, dsElnolor.Shear, dsElnolor.Height}, {"{0}", "{0}", "{0} mm"})
    End Sub

    Public Overrides Sub SelectMainType(ByVal MainType As String)
        msMainType = MainType
        moLists.MainType = MainType
        moLists.FillFrom(0)
        moLists.ShowSelection(lblError, btnSelect)
    End Sub

    Public Overrides Sub SelectElnolor(ByVal MatNr As String)
        If moLists.ShowMatNr(MatNr) Then
            msMainType = moLists.MainType
            moLists.ShowSelection(lblError, btnSelect)
        End If
    End Sub

    ''' <summary>
    ''' Handles Click, which SetSelected calls do not raise.
    ''' </summary>
    Private Sub lsb_Click(sender As Object, e As EventArgs) Handles lsbStrong.Click, lsbShear.Click, lsbHeight.Click
        ' A click that leaves no selected value is ignored.
        If CType(sender, ListBox).SelectedValue Is Nothing Then Exit Sub
        moLists.Pick(CType(sender, ListBox))
        moLists.ShowSelection(lblError, btnSelect)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Dim selData As SelectionEventData = moLists.SelectionData()
        ' With no selection data, the click raises nothing.
        If selData Is Nothing Then Exit Sub
        btnSelect.Enabled = False

        RaiseSelectionEvent(Me, selData)

        ' The lists restart for the same main type, ready for the next pick.
        SelectMainType(msMainType)
    End Sub
End Class
