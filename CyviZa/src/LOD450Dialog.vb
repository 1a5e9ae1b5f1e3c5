''' <summary>
''' Lets the user choose products by type or by material number, collects each choice as a
''' SelectedIK row with its IKParam child rows in dsElnolor, and on import turns them into a list of
''' ElnolorRFAPair. Picking an explorer-bar item or entering a material number sets msMainType.
''' prvInitializeSelectorControl then shows the one matching selector control out of four. That
''' selector raises ElnolorSelected, which adds the rows and binds the ugSelection grid; selecting a
''' grid row shows the product image. The import button is visible only while at least one row is
''' selected, and it fills SelectedElnolors before closing with OK.
''' </summary>
Public Class LOD450Dialog

    ''' <summary>
    ''' File name of the XML loaded into dsElnolor, resolved next to the executing assembly by
    ''' prvGetResourceFilePath.
    ''' </summary>
    Protected Const USER_DATA As String = "UserDataLOD450.xml"

    ''' <summary>
    ''' The selector control currently shown, or Nothing when no main type maps to one; it is always
    ''' one of the four designer selectors.
    ''' </summary>
    Protected WithEvents moSelector As LOD450Selector
    ''' <summary>
    ''' Main type string of the current choice; an empty string means no type is chosen, and the
    ''' start label is shown instead.
    ''' </summary>
    Protected msMainType As String = ""
    ''' <summary>
    ''' Filled only by btnImport_Click, which clears it first, so it reflects the last import and
    ''' nothing else.
    ''' </summary>
    Protected lstSelectedElnolors As New List(Of ElnolorRFAPair)

    ''' <summary>
    ''' Result of prvParseElnolorType; empty captured parts are stored as a single space rather than
    ''' an empty string.
    ''' </summary>
    Protected Structure parsedTypeName
        Public SubType As String
        Public Strength As Integer
        Public Implementation As String
        Public Shear As String
    End Structure

    ''' <summary>
    ''' Returns the list itself, not a copy, so changes made by the caller show up in the dialog's
    ''' list.
    ''' </summary>
    Public ReadOnly Property SelectedElnolors As List(Of ElnolorRFAPair)
        Get
            Return lstSelectedElnolors
        End Get
    End Property

    Private Sub LOD450Dialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim strUserDataPath As String = prvGetResourceFilePath(USER_DATA, Globals.FileRessourceTypeEnum.UserDataXML)
            ' Loads every table of the dataset at once, including the CALVANOR lookup tables and
            ' any SelectedIK rows stored in the file.
            dsElnolor.ReadXml(strUserDataPath)
            ' Any exception from reading or cleanup is swallowed, so the dialog opens with
            ' whatever data was loaded before the failure.
            prvCleanUpErrorRows()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub prvCleanUpErrorRows()
        Try
            'Clean all error rows from the dataset for not confusing the user...
            Dim rowList As List(Of DataRow)
            ' The matching rows are gathered into a list before any is deleted, so the deletes do
            ' not change the collection being walked.
            rowList = dsElnolor.CALVANORElnolor.Select("Err<>0").ToList
            For Each row As DataRow In rowList
                row.Delete()
            Next
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Shared handler for all four selector controls, so a selection behaves the same whichever
    ''' selector raised it.
    ''' </summary>
    Protected Sub OnElnolorSelected(sender As LOD450Selector, e As SelectionEventData) Handles moSelectorBB.ElnolorSelected, moSelectorSS.ElnolorSelected, moSelectorBS.ElnolorSelected, moSelectorID.ElnolorSelected


        With e
            ' Finding an existing row stops the same type from being added twice; in that case the
            ' message below is shown and nothing changes.
            Dim ourParentRow As ElnolorDataSet.SelectedIKRow = dsElnolor.SelectedIK.FindByType(.IKType)
            If ourParentRow Is Nothing Then
                ourParentRow = dsElnolor.SelectedIK.NewSelectedIKRow
                ourParentRow.IKType = .IKType
                ourParentRow.MatNumber = .MatNumber
                ourParentRow.ImageFile = .ImageFile
                ourParentRow.RFAFile = .RFALibrary
                dsElnolor.SelectedIK.AddSelectedIKRow(ourParentRow)
                ' The ID is read only after the row has been added to the table, and each
                ' parameter row copies it together with the MatNumber.
                Dim parentRowId As Integer = ourParentRow.ID
                'Now create a child row for every element in the params that would be saved later as RFA paramters...
                For Each paramItem As Tuple(Of String, Double) In .Params
                    Dim newrow As ElnolorDataSet.IKParamRow = dsElnolor.IKParam.NewIKParamRow
                    newrow.IkID = parentRowId
                    newrow.MatNumber = .MatNumber
                    newrow.ParamName = paramItem.Item1
                    newrow.ParamValue = paramItem.Item2
                    dsElnolor.IKParam.AddIKParamRow(newrow)
                Next

                ' Rebinding shows the new row, and prvSetBtnOKVisibility shows the import button
                ' now that the table has a row.
                ugSelection.DataBind()
                prvSetBtnOKVisibility()

                ' Walks every grid row and activates and selects the one whose MatNumber equals
                ' the new row's, so the fresh choice is highlighted.
                Dim rows = ugSelection.Rows.GetEnumerator

                Do While rows.MoveNext
                    Dim row As Infragistics.Win.UltraWinGrid.UltraGridRow = rows.Current
                    If row.IsDataRow AndAlso row.Cells("MatNumber").Value = ourParentRow.MatNumber Then
                        row.Activate()
                        row.Selected = True
                    End If
                Loop
            Else
                MessageBox.Show(String.Format("Elnolor type '{0}' is allready selected.", .IKType))
            End If
        End With

    End Sub

    Protected Sub prvInitializeSelectorControl(sMainType As String)
        Dim oldSelector As LOD450Selector = moSelector

        Select Case sMainType
            ' Several main types share one selector: for example, "K" and then "Q" both map to
            ' moSelectorBB, so switching between them leaves the controls as they are.
            Case "K", "Q", "Q+Q", "D"
                moSelector = Me.moSelectorBB
            Case "KS", "QS"
                moSelector = Me.moSelectorBS
            Case "KST", "QST", "ZST", "ZQST"
                moSelector = Me.moSelectorSS
            Case "IDock 1"
                moSelector = Me.moSelectorID
            Case Else
                moSelector = Nothing
        End Select
        ' The controls are touched only when the selector really changes, so UserData is assigned
        ' again only on a switch.
        If prvSameSelector(oldSelector, moSelector) = False Then
            If oldSelector IsNot Nothing Then
                oldSelector.Visible = False
            End If
            If moSelector IsNot Nothing Then
                lblStart.Visible = False
                moSelector.UserData = Me.dsElnolor
                moSelector.Visible = True
            Else
                lblStart.Visible = True
            End If
        End If
    End Sub

    Protected Function prvSameSelector(selector1 As LOD450Selector, selector2 As LOD450Selector) As Boolean
        ' Two Nothing values count as the same selector; otherwise the selectors are compared by
        ' control Name.
        If selector1 Is Nothing Then Return selector2 Is Nothing
        If selector2 Is Nothing Then Return False
        Return selector1.Name = selector2.Name
    End Function
    Private Sub uexp_ActiveItemChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinExplorerBar.ItemEventArgs) Handles uexp.ActiveItemChanged

        ' These main type strings must match the cases in prvInitializeSelectorControl and the
        ' MainType values in the data.
        Select Case e.Item.Key
            Case "typeK"
                msMainType = "K"
            Case "typeQ"
                msMainType = "Q"
            Case "typeQQ"
                msMainType = "Q+Q"
            Case "typeD"
                msMainType = "D"
            Case "typeKS"
                msMainType = "KS"
            Case "typeQS"
                msMainType = "QS"
            Case "typeKST"
                msMainType = "KST"
            Case "typeQST"
                msMainType = "QST"
            Case "typeZST"
                msMainType = "ZST"
            Case "typeZQST"
                msMainType = "ZQST"
            Case "typeID1"
                msMainType = "IDock 1"
            Case Else
                msMainType = ""
        End Select

        prvInitializeSelectorControl(msMainType)
        ' SelectMainType is called even when the selector did not change, so a selector shared by
        ' several types still gets the new type.
        If Me.moSelector IsNot Nothing Then Me.moSelector.SelectMainType(msMainType)

    End Sub

    Private Sub uexp_GroupClick(sender As Object, e As Infragistics.Win.UltraWinExplorerBar.GroupEventArgs) Handles uexp.GroupClick
        ' Clicking a group header clears the type, which hides the selector and shows lblStart.
        msMainType = ""
        prvInitializeSelectorControl(msMainType)
    End Sub

    Private Sub uexp_SelectedGroupChanged(sender As Object, e As Infragistics.Win.UltraWinExplorerBar.GroupEventArgs) Handles uexp.SelectedGroupChanged
        ' btnKeuze_Click reads SelectedGroup.Index, so the button stays disabled while no group is
        ' selected.
        btnKeuze.Enabled = uexp.SelectedGroup IsNot Nothing
    End Sub

    Private Sub uexp_MouseEnterElement(sender As Object, e As Infragistics.Win.UIElementEventArgs) Handles uexp.MouseEnterElement
        ' Tooltips appear only over an item's image area, and only for items that have tooltip
        ' text.
        If TypeOf e.Element Is Infragistics.Win.UltraWinExplorerBar.ItemImageAreaUIElement Then
            Dim item As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem
            item = TryCast(e.Element.SelectableItem, Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem)
            If item IsNot Nothing Then
                If Not String.IsNullOrWhiteSpace(item.ToolTipText) Then
                    uttm.ToolTipTitle = item.Text
                    Dim ui As New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo
                    ui.ToolTipText = item.ToolTipText
                    Me.uttm.SetUltraToolTip(Me.uexp, ui)
                    ' Anchors the tooltip 10 pixels inside the bottom-right corner of the element,
                    ' converted to screen coordinates for ShowToolTip.
                    Dim pt As New Point(e.Element.ClipRect.X + e.Element.ClipRect.Width - 10, e.Element.ClipRect.Y + e.Element.ClipRect.Height - 10)
                    uttm.ShowToolTip(Me.uexp, Me.uexp.PointToScreen(pt))
                End If
            End If
        End If
    End Sub

    Private Sub uexp_MouseLeaveElement(sender As Object, e As Infragistics.Win.UIElementEventArgs) Handles uexp.MouseLeaveElement
        If TypeOf e.Element Is Infragistics.Win.UltraWinExplorerBar.ItemImageAreaUIElement Then
            uttm.HideToolTip()
        End If
    End Sub

    Private Sub ugSelected_AfterSelectChange(sender As Object, e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles ugSelection.AfterSelectChange
        If Me.ugSelection.Selected.Rows.Count > 0 Then
            Dim rowSelected As Infragistics.Win.UltraWinGrid.UltraGridRow = Me.ugSelection.Selected.Rows(0)
            ' The grid is bound to the dataset table, so ListObject is a DataRowView whose Row is
            ' the typed SelectedIK row.
            Dim rowView As System.Data.DataRowView = DirectCast(rowSelected.ListObject, System.Data.DataRowView)
            Dim typedRow As ElnolorDataSet.SelectedIKRow = CType(rowView.Row, ElnolorDataSet.SelectedIKRow)
            prvShowElnolorImage(typedRow)
        Else
            ' With no selected row, the image and label are cleared.
            prvShowElnolorImage(Nothing)
        End If
    End Sub

    Private Sub ugSelected_ClickCellButton(sender As Object, e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles ugSelection.ClickCellButton
        If e.Cell.Column.Key = "Remove" Then
            e.Cell.Row.Delete()
        End If
    End Sub

    Private Sub ugSelected_BeforeRowsDeleted(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowsDeletedEventArgs) Handles ugSelection.BeforeRowsDeleted
        ' Turns off the grid's own confirmation prompt, so the Remove button deletes at once.
        e.DisplayPromptMsg = False
    End Sub

    Private Sub ugSelected_AfterRowsDeleted(sender As Object, e As EventArgs) Handles ugSelection.AfterRowsDeleted
        ' Hides the import button once the last selected row has been removed.
        prvSetBtnOKVisibility()
    End Sub

    Private Sub prvShowElnolorImage(rowSelected As ElnolorDataSet.SelectedIKRow)

        If rowSelected IsNot Nothing Then
            Dim strImageFile As String = rowSelected.ImageFile
            ' Images are read from the ImgLOD450 folder beside the assembly; the picture box loads
            ' them from that path.
            Dim strImgPath = prvGetResourceFilePath(strImageFile, Globals.FileRessourceTypeEnum.ElnolorImage)
            pictIsokorb.ImageLocation = strImgPath
            pictIsokorb.Visible = True
            ' vbNewLine puts the type and the material number on separate lines of the label.
            lblIsokorbType.Text = String.Format("{0} {1} Mat.Nr. {2}", rowSelected.IKType, vbNewLine, rowSelected.MatNumber)
        Else
            'Clear picture.
            pictIsokorb.Visible = False
            lblIsokorbType.Text = ""
        End If
    End Sub

    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        lstSelectedElnolors.Clear()
        ' Read all rows for selecting the Parameters
        For Each ik As ElnolorDataSet.SelectedIKRow In dsElnolor.SelectedIK
            Dim mat As String = ik.MatNumber
            Dim ikType As String = ik.IKType
            Dim RFAFile As String = ik.RFAFile
            Dim rfaIk As New ElnolorRFAPair(ikType, mat, RFAFile)

            ' Read all parameters.
            Dim parms As New List(Of Tuple(Of String, Double))
            ' Collects the parameter rows that OnElnolorSelected stored for this product, as name
            ' and value pairs.
            For Each pr As DataRow In ik.GetChildRows("FK_SelectedIK_IKParam")
                Dim ikParam As ElnolorDataSet.IKParamRow
                ikParam = CType(pr, ElnolorDataSet.IKParamRow)
                parms.Add(New Tuple(Of String, Double)(ikParam.ParamName, ikParam.ParamValue))
            Next
            rfaIk.Params = parms
            lstSelectedElnolors.Add(rfaIk)

        Next
        ' Callers read SelectedElnolors only after DialogResult is OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnMatNr_Click(sender As Object, e As EventArgs) Handles btnMatNr.Click
        Dim sMatNr As String = txtMatNumber.Text.Trim
        Dim sMainType As String 'Elnolor type

        ' An empty result means the number was not found in any of the three lookup tables.
        sMainType = prvFindElnolorMainType(sMatNr)
        Dim typeGroup As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = Nothing
        Dim typeItem As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = Nothing

        If sMainType <> "" Then
            ' "IDock 1" has no case here, so for it no explorer item is activated, but the
            ' selector below is still chosen.
            Select Case sMainType
                Case "K"
                    typeGroup = Me.uexp.Groups("groupBB")
                    typeItem = typeGroup.Items("typeK")
                Case "Q"
                    typeGroup = Me.uexp.Groups("groupBB")
                    typeItem = typeGroup.Items("typeQ")
                Case "Q+Q"
                    typeGroup = Me.uexp.Groups("groupBB")
                    typeItem = typeGroup.Items("typeQQ")
                Case "D"
                    typeGroup = Me.uexp.Groups("groupBB")
                    typeItem = typeGroup.Items("typeD")
                Case "KS"
                    typeGroup = Me.uexp.Groups("groupBS")
                    typeItem = typeGroup.Items("typeKS")
                Case "QS"
                    typeGroup = Me.uexp.Groups("groupBS")
                    typeItem = typeGroup.Items("typeQS")
                Case "KST"
                    typeGroup = Me.uexp.Groups("groupSS")
                    typeItem = typeGroup.Items("typeKST")
                Case "QST"
                    typeGroup = Me.uexp.Groups("groupSS")
                    typeItem = typeGroup.Items("typeQST")
                Case "ZST"
                    typeGroup = Me.uexp.Groups("groupSS")
                    typeItem = typeGroup.Items("typeZST")
                Case "ZQST"
                    typeGroup = Me.uexp.Groups("groupSS")
                    typeItem = typeGroup.Items("typeZQST")
            End Select

            If typeItem IsNot Nothing Then
                typeGroup.Selected = True
                typeGroup.Active = True
                typeItem.Active = True
                typeItem.Checked = True
            End If
            'Mark current elnolor type
            msMainType = sMainType
            ' prvInitializeSelectorControl is called directly here; when the selector is
            ' unchanged it does nothing.
            Me.prvInitializeSelectorControl(msMainType)

            ' SelectElnolor is called only when a selector exists for the found main type.
            If moSelector IsNot Nothing Then
                moSelector.SelectElnolor(sMatNr)
            End If
        Else
            MessageBox.Show(String.Format("Non-existing Material number {0}", sMatNr), "Ixlavio Elnolor", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' For an unknown number msMainType is unchanged, so this call leaves the current
            ' selector as it is.
            prvInitializeSelectorControl(msMainType)
        End If
        ' Clearing the text disables btnMatNr through txtMatNumber_TextChanged.
        txtMatNumber.Text = ""

    End Sub

    Private Sub btnKeuze_Click(sender As Object, e As EventArgs) Handles btnKeuze.Click
        Dim dlg As New ElnolorExamplesDialog
        ' The group's position in the explorer bar is cast to JointTypeEnum, so group order and
        ' enum order must match.
        dlg.JointType = CType(uexp.SelectedGroup.Index, Globals.JointTypeEnum)
        ' The examples dialog is opened modelessly, owned by this form and placed 100 pixels to
        ' its left.
        dlg.SetDesktopLocation(Me.Location.X - 100, Me.Location.Y)
        dlg.Show(Me)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Setting DialogResult on a form shown with ShowDialog closes it, so no Close call is
        ' needed.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub txtMatNumber_TextChanged(sender As Object, e As EventArgs) Handles txtMatNumber.TextChanged
        btnMatNr.Enabled = (txtMatNumber.Text <> "")
    End Sub

    Private Sub prvSetBtnOKVisibility()
        If dsElnolor.SelectedIK.Rows.Count > 0 Then
            Me.btnImport.Visible = True
        Else
            btnImport.Visible = False
        End If
    End Sub

    Private Function prvFindElnolorMainType(ByVal sMatNr As String) As String
        Dim sMainType As String = ""
        ' Single quotes are doubled for the Select expression, and Nothing is treated as an empty
        ' string; for example, 12'3 becomes MatNr='12''3' and Err=0. Err=0 also filters the BS and
        ' SS tables, which the load-time cleanup does not touch.
        Dim sFind As String = String.Format("MatNr='{0}' and Err=0", If(sMatNr, "").Replace("'", "''"))
        Dim rows() As DataRow
        'Find it in normal mode...
        rows = dsElnolor.CALVANORElnolor.Select(sFind)
        ' Tables are searched in a fixed order and the first table with a match wins, so a later
        ' table is searched only when the earlier ones return nothing.
        If rows.Count = 0 Then rows = dsElnolor.CALVANORElnolorBS.Select(sFind)
        If rows.Count = 0 Then rows = dsElnolor.CALVANORElnolorSS.Select(sFind)

        If rows.Count > 0 Then
            Dim row As DataRow = rows(0)
            sMainType = CType(row("MainType"), String)
        End If
        Return sMainType
    End Function

    Private Function prvGetResourceFilePath(FileName As String, ResourceType As Globals.FileRessourceTypeEnum) As String
        Dim asm As New IO.FileInfo(Reflection.Assembly.GetExecutingAssembly.Location)
        Dim strLocation = asm.DirectoryName
        Dim FilePath As String = ""
        ' Any other resource type returns an empty string.
        Select Case ResourceType
            Case Globals.FileRessourceTypeEnum.ElnolorImage
                FilePath = IO.Path.Combine(strLocation, "ImgLOD450", FileName)
            Case Globals.FileRessourceTypeEnum.UserDataXML
                FilePath = IO.Path.Combine(strLocation, FileName)
        End Select
        Return FilePath
    End Function


    Private Function prvParseElnolorType(ByVal ElnolorType As String) As parsedTypeName
        Dim pTN As New parsedTypeName
        Dim m As System.Text.RegularExpressions.Match
        Dim r As System.Text.RegularExpressions.RegexOptions
        Dim re As System.Text.RegularExpressions.Regex

        ' The pattern is unanchored and \d\d+ requires at least two digits after CV. For
        ' SKRUS-50QSV1-Regel-CV55-V0-lz the match begins at QSV, because "50" is followed by QSV1
        ' rather than -CV. That gives SubType QSV, Strength 1, Implementation -Regel and Shear V0.
        Dim sPattern As String = "(\D+)(\d+)(\D*)-CV\d\d+(-(V.*?)-)?"
        ' SKRUS-50QSV1-Regel-CV55-V0-lz
        ' Jetzt mit optionaler Querkraftvertikal
        ' SKRUS-60QSV1-Regel-CV55-Vv-VQV-lz
        r = r Or System.Text.RegularExpressions.RegexOptions.IgnoreCase
        re = New System.Text.RegularExpressions.Regex(sPattern, r)
        m = re.Match(ElnolorType)
        If m.Success Then
            pTN.SubType = m.Groups(1).Value
            ' Group 2 holds only digits, so CInt gets a numeric string.
            pTN.Strength = CInt(m.Groups(2).Value)
            pTN.Implementation = m.Groups(3).Value
            ' Group 5 is the text after "-V" inside the optional group; it is empty when that
            ' group does not match.
            pTN.Shear = m.Groups(5).Value
            If pTN.Implementation = "" Then
                pTN.Implementation = " "
            End If
            If pTN.Shear = "" Then
                pTN.Shear = " "
            End If
        Else
            ' A name that does not match the pattern raises InvalidDataException instead of
            ' returning an empty result.
            Throw New IO.InvalidDataException
        End If
        Return pTN
    End Function


End Class
