Public Class LOD450SelectorSS
    Protected moSelectedElnolor As ElnolorDataSet.CALVANORElnolorSSRow


    Protected Overrides Sub OnUserDataChanged()
        Me.bsCALVANORElnolorSS.DataMember = "CALVANORElnolorSS"
        Me.bsCALVANORElnolorSS.DataSource = dsElnolor

    End Sub
    Public Overrides Sub SelectMainType(ByVal MainType As String)
        'drop caption and combo and textbox of subtype

        Me.msMainType = MainType ' Radiobutton selected

        prvReSetControls()

        Me.lblError.Text = ""

        prvFillStrengthTable()



    End Sub
    Public Overrides Sub SelectElnolor(ByVal MatNr As String)
        'called by external control
        'select L450 of MatNr from external control
        'use this to sync selection between external and internal controls (e.g. from catalog)

        Dim dR() As DataRow
        Dim rRow As ElnolorDataSet.CALVANORElnolorSSRow

        ' An unknown MatNr leaves filter and selection unchanged.
        If dsElnolor.CALVANORElnolorSS.Select(String.Format("MatNr='{0}'", MatNr)).Count > 0 Then
            bsCALVANORElnolorSS.Filter = ""

            dR = dsElnolor.CALVANORElnolorSS.Select(String.Format("MatNr='{0}'", MatNr))
            rRow = dR(0)
            Me.msMainType = rRow.MainType
            Me.bsCALVANORElnolorSS.Filter = String.Format("MatNr='{0}'", MatNr)

            prvFillSingleSelection(rRow)

            moSelectedElnolor = rRow

            '*reste* indien Hood loddrecht, en KST height-textbox


            If msMainType <> "KST" Then

                'vaste hoogte -> still select row in source table!

                Me.txtHeight.Enabled = False
                Me.prvElnolorSelection(rRow)
            Else
                'kst-> unieke Mat.-Nr is selected by user

                Me.txtHeight.Enabled = True


            End If
        Else
            'als elnolor niet in selectietabel voorkomt bij onderzok (op MatNr)
        End If

    End Sub

    ''' <summary>
    ''' Shows only the given row's strength, so the list always has one entry and it is selected.
    ''' </summary>
    Private Sub prvFillSingleSelection(ByVal Selected As ElnolorDataSet.CALVANORElnolorSSRow)
        'selected row is given by function call


        dsElnolor.Stongness.Clear()


        Dim newrow As ElnolorDataSet.StongnessRow = dsElnolor.Stongness.NewStongnessRow

        newrow.Value = Selected.Stongness
        newrow.DisplayValue = Selected.Stongness
        dsElnolor.Stongness.AddStongnessRow(newrow)


        lsbStrong.DisplayMember = "DisplayValue"
        lsbStrong.ValueMember = "Value"
        lsbStrong.DataSource = dsElnolor.Stongness
        lsbStrong.ClearSelected()
        If dsElnolor.Stongness.Rows.Count = 1 Then
            lsbStrong.SetSelected(0, True)

        Else
            lsbStrong.SetSelected(0, False)
        End If



    End Sub


    Private Sub prvElnolorSelection(ByVal Selected As ElnolorDataSet.CALVANORElnolorSSRow)
        'called when selection criteria are filled enough for unique selection

        If Selected IsNot Nothing Then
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

    Private Sub prvReSetControls()

        Me.txtHeight.Text = ""
        Me.txtHeight.Enabled = False

        prvResetBoldLabels()

    End Sub
    Private Sub prvResetBoldLabels()
        ResetBoldLabel(Me.lblStrong)

        ResetBoldLabel(lblHeight)

    End Sub
    Private Sub prvFillStrengthTable()

        Dim newrow As ElnolorDataSet.StongnessRow

        dsElnolor.Stongness.Clear()

        prvResetBoldLabels()

        'actually first call to fill table


        Dim lRows = From r As ElnolorDataSet.CALVANORElnolorSSRow In dsElnolor.CALVANORElnolorSS _
            Where r.MainType = Me.msMainType _
            Select r.Stongness Distinct Order By Stongness

        If lRows.Count = 0 Then Exit Sub


        ' The query is distinct per strength, so a strength shared by several MatNr is listed
        ' once.
        For Each l In lRows

            newrow = dsElnolor.Stongness.NewStongnessRow
            newrow.Value = l
            newrow.DisplayValue = l

            dsElnolor.Stongness.AddStongnessRow(newrow)
        Next

        lsbStrong.DisplayMember = "DisplayValue"
        lsbStrong.ValueMember = "Value"
        lsbStrong.DataSource = dsElnolor.Stongness
        lsbStrong.ClearSelected()


        'dirty programming but wadda..

        Me.lblStrong.Font = New Font(lblStrong.Font, FontStyle.Bold)


        ' No strength is selected yet, so this filters on main type only and picks the row at once
        ' if just one remains.
        prvApplyCurrentFilter(False)

        If dsElnolor.Stongness.Rows.Count = 1 Then
            lsbStrong.SetSelected(0, True)

        Else
            lsbStrong.SetSelected(0, False)
        End If


    End Sub

    ''' <summary>
    ''' Click is not raised by SetSelected, so the automatic selection of a single strength does not
    ''' refilter here.
    ''' </summary>
    Private Sub lsbStrong_Click(sender As Object, e As EventArgs) Handles lsbStrong.Click
        If lsbStrong.SelectedValue Is Nothing Then Exit Sub


        If msMainType <> "KST" Then


            ' Non-KST types have a fixed height, so the strength alone completes the choice.
            prvApplyCurrentFilter(True)

        Else
            'still other filters to apply: for KST height
            lblHeight.Font = New Font(lblHeight.Font, FontStyle.Bold)
            Me.txtHeight.Enabled = True

            ' For KST a row is only taken when the filter leaves exactly one, and the height still
            ' has to be entered.
            prvApplyCurrentFilter(False)

        End If
    End Sub
    ''' <summary>
    ''' Any non-blank text enables Select; the height itself is checked in btnSelect_Click.
    ''' </summary>
    Private Sub txtHeight_TextChanged(sender As Object, e As EventArgs) Handles txtHeight.TextChanged
        If txtHeight.Text.Trim <> "" Then
            'trivial style
            btnSelect.Enabled = True
        End If

    End Sub
    Private Sub prvApplyCurrentFilter(FinalCheck As Boolean)
        'called when selection criteria are filled enough for unique selection
        '21-9-2012

        Dim sFilter As String
        Dim rV As DataRowView
        Dim rElnolor As ElnolorDataSet.CALVANORElnolorSSRow

        ' Rows with Err other than 0 never pass this filter, so the Err message below only shows
        ' for rows chosen through SelectElnolor.
        sFilter = String.Format("Err = 0 And MainType ='{0}'", Me.msMainType)

        If lsbStrong.SelectedValue Is Nothing = False Then
            Dim sData As String

            ' The strength goes into the filter as an integer; CInt rounds any fraction.
            sData = CInt(lsbStrong.SelectedValue)

            sFilter &= String.Format(" And Stongness={0}", sData)
        End If


        Me.bsCALVANORElnolorSS.Filter = sFilter

        ' With FinalCheck a row is taken even when several remain, using the binding source's
        ' current row, which need not be unique.
        If bsCALVANORElnolorSS.Count > 0 AndAlso (bsCALVANORElnolorSS.Count = 1 Or FinalCheck = True) Then

            'single value of opening in table
            rV = bsCALVANORElnolorSS.Current
            rElnolor = CType(rV.Row, ElnolorDataSet.CALVANORElnolorSSRow)
            moSelectedElnolor = rElnolor
            prvElnolorSelection(moSelectedElnolor)

        Else

            'rest zero of rows
            moSelectedElnolor = Nothing
            prvElnolorSelection(moSelectedElnolor)

        End If

    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        'created 21-9-2012

        Dim iHeight As Integer = 0

        If Me.msMainType = "KST" Then

            Dim sValue As String = txtHeight.Text.Trim
            Dim isHeightOk As Boolean = True

            If Integer.TryParse(sValue, iHeight) = False Then
                'error
                lblError.Text = "Please enter height in mm."
                txtHeight.Focus()
                Exit Sub

            Else
                ' KST heights must be whole millimetres, a multiple of 10, at least 140 and not
                ' 150. So 140 and 160 pass, while 150, 155 and 130 are rejected.
                If iHeight Mod 10 <> 0 Then isHeightOk = False

                If iHeight < 140 Then isHeightOk = False

                If iHeight = 150 Then isHeightOk = False

                If isHeightOk = False Then
                    lblError.Text = "Allowed height values are 140, 160, 170, ... (step 10)"
                    txtHeight.Focus()
                    Exit Sub

                End If


            End If

        End If

        If moSelectedElnolor Is Nothing = False Then

            ' Without a MatNr no selection event is raised.
            If moSelectedElnolor.IsMatNrNull Then Exit Sub

            Dim SEventData As New SelectionEventData
            Dim row As ElnolorDataSet.CALVANORElnolorSSRow

            'selection, hoods always at fixed thickness
            row = moSelectedElnolor

            SEventData.MatNumber = row.MatNr
            If msMainType = "KST" Then
                ' The entered height is appended to the type name, e.g. height 160 gives
                ' "{Type}-H160".
                SEventData.IKType = String.Format("{0}-H{1}", row.Type, iHeight)

            Else
                SEventData.IKType = row.Type

            End If

            SEventData.RFALibrary = row.RFAFile
            ' ImageFile stays unset when the row has none.
            If row.IsImageFileNull = False Then SEventData.ImageFile = row.ImageFile

            If msMainType = "KST" Then
                SEventData.Params.Add(New Tuple(Of String, Double)("Elnolor® type KST_height", iHeight))
            End If

            row = Nothing

            btnSelect.Enabled = False

            RaiseSelectionEvent(Me, SEventData)

            ' After the event the controls are reset and the strength list is refilled for the
            ' same main type, ready for the next pick.
            prvReSetControls()
            prvFillStrengthTable()

        End If

    End Sub
End Class
