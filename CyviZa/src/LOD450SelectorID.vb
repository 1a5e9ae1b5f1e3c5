' Lets the user pick one row of the SIASIDock table in two steps: SelectMainType lists the
' distinct lengths for the stored main type, a length click lists that length's heights, and a
' height click narrows the binding source's filter. msMainType, the Length and Height tables and
' moSelectedElnolor are shared by every step. prvApplyCurrentFilter rebuilds the filter from the
' list selections and sets or clears the chosen row, which prvElnolorSelection turns into the
' button state and error label. SelectElnolor skips the lists and shows one row found by material
' number, and pressing the button reports the row and restarts at the length list.
Imports System.Windows.Forms

Public Class LOD450SelectorID

#Region " Properties "

    ''' <summary>
    ''' Row the select button reports; set by SelectElnolor or prvApplyCurrentFilter, and set to
    ''' Nothing whenever the filter does not settle on a row.
    ''' </summary>
    Protected moSelectedElnolor As ElnolorDataSet.SIASIDockRow

#End Region

#Region " Methods "

    ''' <summary>
    ''' Points bsSIASIDock at the SIASIDock table, so every later Filter string works on that table.
    ''' </summary>
    Protected Overrides Sub OnUserDataChanged()
        bsSIASIDock.DataMember = "SIASIDock"
        bsSIASIDock.DataSource = dsElnolor
    End Sub

    ''' <summary>
    ''' prvFillLength clears the lists again itself; clearing here also resets the error label
    ''' alongside them.
    ''' </summary>
    Public Overrides Sub SelectMainType(ByVal MainType As String)
        msMainType = MainType
        prvClearListItems()
        lblError.Text = ""
        prvFillLength()
    End Sub

    ''' <summary>
    ''' When no row has this MatNr nothing changes; otherwise the first match fills each list with
    ''' its single length and height, the filter is pinned to the MatNr, and the row is shown, which
    ''' may disable the button for error rows.
    ''' </summary>
    Public Overrides Sub SelectElnolor(ByVal MatNr As String)
        If dsElnolor.SIASIDock.Select(String.Format("MatNr='{0}'", MatNr)).Count > 0 Then
            bsSIASIDock.Filter = ""
            Dim drRow As DataRow = dsElnolor.SIASIDock.Select(String.Format("MatNr='{0}'", MatNr))(0)
            Dim drElnolor As ElnolorDataSet.SIASIDockRow = CType(drRow, ElnolorDataSet.SIASIDockRow)
            msMainType = drElnolor.MainType
            bsSIASIDock.Filter = String.Format("MatNr='{0}'", MatNr)
            prvFillSingleSelection(drElnolor)
            moSelectedElnolor = drElnolor
            prvElnolorSelection(drElnolor)
        Else

        End If

    End Sub

    ''' <summary>
    ''' Emptying these tables also empties the list boxes bound to them.
    ''' </summary>
    Private Sub prvClearListItems()
        dsElnolor.Length.Clear()
        dsElnolor.Height.Clear()
        prvResetBoldLabels()
    End Sub

    Private Sub prvFillLength()

        prvClearListItems()

        ' Distinct lengths in ascending order, e.g. rows with lengths 600, 400, 600 give 400 then
        ' 600.
        Dim moLength As IOrderedEnumerable(Of Integer) = From i As ElnolorDataSet.SIASIDockRow In dsElnolor.SIASIDock Where i.MainType = msMainType Select i.Length Distinct Order By Length

        For Each nLength As Integer In moLength
            Dim moLengthRow As ElnolorDataSet.LengthRow = dsElnolor.Length.NewLengthRow
            moLengthRow.Value = nLength
            moLengthRow.DisplayValue = nLength
            dsElnolor.Length.AddLengthRow(moLengthRow)
        Next
        lsbLenght.DisplayMember = "DisplayValue"
        lsbLenght.ValueMember = "Value"
        lsbLenght.DataSource = dsElnolor.Length
        lsbLenght.ClearSelected()
        lblLenght.Font = New System.Drawing.Font(lblLenght.Font, FontStyle.Bold)
        prvApplyCurrentFilter(False)

        ' A single length is selected at once, and the filter above then picks a row only if one
        ' row of the main type remains.
        Dim bAutoSelect As Boolean = dsElnolor.Length.Rows.Count = 1
        If bAutoSelect Then
            lsbLenght.SetSelected(0, True)
        Else
            lsbLenght.SetSelected(0, False)
        End If

    End Sub

    ''' <summary>
    ''' Each list gets exactly one entry taken from the given row, with the height shown as
    ''' "&lt;height&gt; mm".
    ''' </summary>
    Private Sub prvFillSingleSelection(ByVal Selected As ElnolorDataSet.SIASIDockRow)
        prvClearListItems()

        Dim moSingleLength As ElnolorDataSet.LengthRow = dsElnolor.Length.NewLengthRow
        moSingleLength.Value = Selected.Length
        moSingleLength.DisplayValue = Selected.Length
        dsElnolor.Length.AddLengthRow(moSingleLength)
        lsbLenght.DisplayMember = "DisplayValue"
        lsbLenght.ValueMember = "Value"
        lsbLenght.DataSource = dsElnolor.Length

        Dim moSingleHeight As ElnolorDataSet.HeightRow = dsElnolor.Height.NewHeightRow
        moSingleHeight.Value = Selected.Height
        moSingleHeight.DisplayValue = String.Format("{0} mm", Selected.Height)
        dsElnolor.Height.AddHeightRow(moSingleHeight)
        lsbHeight.DisplayMember = "DisplayValue"
        lsbHeight.ValueMember = "Value"
        lsbHeight.DataSource = dsElnolor.Height
    End Sub

    Private Sub prvApplyCurrentFilter(ByVal FinalCheck As Boolean)

        ' Only rows with Err=0 pass this filter, so rows with Err 1 or 2 reach the error message
        ' below only through SelectElnolor.
        Dim sFilter As String = String.Format("Err=0 And MainType ='{0}'", msMainType)
        ' The height goes in with the invariant culture, so 2.5 is written "Height =2.5" and never
        ' with a comma that would break the filter expression.
        If lsbLenght.SelectedValue IsNot Nothing Then
            Dim sSelectedLength As String = CStr(CInt(lsbLenght.SelectedValue))
            sFilter += String.Format(" And Length={0}", sSelectedLength)
        End If
        If lsbHeight.SelectedValue IsNot Nothing Then
            Dim dSelectedHeight As Double = CDbl(lsbHeight.SelectedValue)
            sFilter += String.Format(Globalization.CultureInfo.InvariantCulture, " And Height ={0}", dSelectedHeight)
        End If

        bsSIASIDock.Filter = sFilter
        ' A row is chosen when exactly one matches, or with FinalCheck when any match, taking the
        ' binding source's current row; e.g. three matches give no row when FinalCheck is False
        ' but the current one when it is True.
        If bsSIASIDock.Count > 0 AndAlso (bsSIASIDock.Count = 1 Or FinalCheck) Then
            Dim drCurrent As DataRowView = CType(bsSIASIDock.Current, DataRowView)
            Dim drElnolor As ElnolorDataSet.SIASIDockRow = CType(drCurrent.Row, ElnolorDataSet.SIASIDockRow)

            moSelectedElnolor = drElnolor
            prvElnolorSelection(moSelectedElnolor)
        Else
            moSelectedElnolor = Nothing
            prvElnolorSelection(moSelectedElnolor)
        End If
    End Sub

    ''' <summary>
    ''' Nothing disables the button and clears the label; a row whose Err is err_MissingRFA or
    ''' err_MatNr shows a message and also disables it.
    ''' </summary>
    Private Sub prvElnolorSelection(ByVal Selected As ElnolorDataSet.SIASIDockRow)
        If Not Selected Is Nothing Then
            btnSelect.Enabled = True
            If Selected.Err = Globals.UserDataErrorEnum.err_MissingRFA Or Selected.Err = Globals.UserDataErrorEnum.err_MatNr Then
                lblError.Text = "Type data not available yet..."
                btnSelect.Enabled = False
            Else
                lblError.Text = ""
                btnSelect.Enabled = True
            End If
        Else
            btnSelect.Enabled = False
            lblError.Text = ""
        End If
    End Sub

    Private Sub prvResetBoldLabels()
        ResetBoldLabel(lblLenght)
        ResetBoldLabel(lblHeight)
    End Sub
#End Region

#Region " Control Events "


    ''' <summary>
    ''' Heights are listed only when a length is actually selected.
    ''' </summary>
    Private Sub lsbLenght_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsbLenght.Click
        If lsbLenght.SelectedValue Is Nothing Then
        Else
            If Not prvFillHeight() Then
            End If
        End If
    End Sub


    ''' <summary>
    ''' Lists the distinct heights of the selected length in ascending order, filters first without
    ''' a final check, and returns True when exactly one height existed and was selected for the
    ''' caller.
    ''' </summary>
    Private Function prvFillHeight() As Boolean

        dsElnolor.Height.Clear()
        prvResetBoldLabels()

        Dim nLength As Integer = CInt(lsbLenght.SelectedValue)
        Dim moHeight As IOrderedEnumerable(Of Double) = From i As ElnolorDataSet.SIASIDockRow In dsElnolor.SIASIDock Where i.MainType = msMainType And i.Length = nLength Select i.Height Distinct Order By Height

        For Each nHeight As Double In moHeight
            Dim moNewHeight As ElnolorDataSet.HeightRow = dsElnolor.Height.NewHeightRow
            ' Value holds the height as stored, and DisplayValue the same with " mm" appended.
            moNewHeight.Value = nHeight
            moNewHeight.DisplayValue = String.Format("{0} mm", nHeight)
            dsElnolor.Height.AddHeightRow(moNewHeight)
        Next

        lsbHeight.DisplayMember = "DisplayValue"
        lsbHeight.ValueMember = "Value"
        lsbHeight.DataSource = dsElnolor.Height
        lsbHeight.ClearSelected()
        lblHeight.Font = New System.Drawing.Font(lblHeight.Font, FontStyle.Bold)
        prvApplyCurrentFilter(False)

        Dim bAutoSelect As Boolean = dsElnolor.Height.Rows.Count = 1
        If bAutoSelect Then
            lsbHeight.SetSelected(0, True)
        Else
            lsbHeight.SetSelected(0, False)
        End If

        ' E.g. if length 400 has only height 2.5, that height is selected and the final check
        ' picks the current matching row, with the bold labels reset.
        If bAutoSelect AndAlso lsbHeight.SelectedValue IsNot Nothing Then
            prvApplyCurrentFilter(True)
            prvResetBoldLabels()

        End If

        Return bAutoSelect

    End Function

    ''' <summary>
    ''' The final check here takes the current row even if several rows share the chosen length and
    ''' height.
    ''' </summary>
    Private Sub lsbHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsbHeight.Click
        If lsbHeight.SelectedValue IsNot Nothing Then
            prvApplyCurrentFilter(True)
            prvResetBoldLabels()

        End If
    End Sub

    ''' <summary>
    ''' Nothing is raised without a chosen row or when its MatNr is null; ImageFile is copied only
    ''' when present.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If moSelectedElnolor IsNot Nothing Then
            If moSelectedElnolor.IsMatNrNull Then Exit Sub
            Dim selData As New SelectionEventData
            With moSelectedElnolor
                selData.MatNumber = .MatNr
                selData.IKType = .Type
                selData.RFALibrary = .RFAFile
                If Not .IsImageFileNull Then selData.ImageFile = .ImageFile
            End With
            btnSelect.Enabled = False

            RaiseSelectionEvent(Me, selData)

            ' Refilling the lengths for the same main type clears both lists, and its filter pass
            ' keeps a row chosen only when one row of the main type remains.
            prvFillLength()
        End If
    End Sub

#End Region


End Class
