Imports Autodesk.Revit.ApplicationServices
Imports Autodesk.Revit.DB
Imports Autodesk.Revit.UI
Imports CyviZa

''' <summary>The LOD 400 command, its dialog driven through its own controls, on a stand-in project.</summary>
Public Class LOD450Tests
    Implements IDisposable
    ''' <summary>
    ''' Each test gets its own project. The command imports families into it, and Families reads
    ''' them back.
    ''' </summary>
    Private ReadOnly project As New Document
    Private imported As String = ""

    Public Sub New()
        ' Marking the update check as just done keeps it from being due, so the command neither
        ' contacts a server nor shows the update dialog during these tests.
        Global.CyviZa.My.MySettings.Default.LastCheckForUpdate = Date.Now
    End Sub

    ''' <summary>
    ''' Disposing every open form, including one left behind by a failed step, keeps later OfType
    ''' lookups from finding stale dialogs.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            frm.Dispose()
        Next
    End Sub

    ''' <summary>Runs the command while the steps drive its dialog; keeps the import log.</summary>
    Private Function Execute(ParamArray steps As Action(Of LOD450Dialog)()) As Result
        ' The command gets a UIApplication over a fresh Application and this test's project.
        Dim data As New ExternalCommandData(New UIApplication(New Application, New UIDocument(project)))
        Dim result As Result
        ' The driver's timer runs the steps on the LOD450Dialog while Execute waits in the modal
        ' dialog. Disposing the driver rethrows any step failure once the command has returned.
        Using FormDriver.WhenShown(steps)
            result = New LOD450().Execute(data, "", New ElementSet)
        End Using
        ' The progress dialog is still open when the command returns. Its close button must be
        ' enabled, and its log is kept in imported before it is closed. SingleOrDefault throws if
        ' more than one is open.
        Dim progress As ImportDialog = Windows.Forms.Application.OpenForms.OfType(Of ImportDialog)().SingleOrDefault()
        If progress IsNot Nothing Then
            Assert.True(progress.btnClose.Enabled)
            imported = progress.txtLog.Text
            progress.btnClose.PerformClick()
        End If
        Return result
    End Function

    Private Function Families() As Dictionary(Of String, Family)
        ' Keyed by family name, so ToDictionary throws if two families share a name.
        Return New FilteredElementCollector(project).OfClass(GetType(Family)).ToElements().Cast(Of Family)().ToDictionary(Function(f) f.Name)
    End Function

    Private Shared Sub Choose(dlg As LOD450Dialog, group As String, item As String)
        ' Activating the named item in the named uexp group selects that type. The steps rely on
        ' this to switch the visible selector panel.
        dlg.uexp.Groups(group).Items(item).Active = True
    End Sub

    <Fact>
    Public Sub PickedTypesAreImportedAsFamiliesAndAFailureIsLogged()
        Dim shownPanel As Control = Nothing
        Dim result As Result = Execute(Sub(dlg)
                                           ' Pointing the QST10 row at a missing RFA file makes
                                           ' that one import fail. The log must then show the
                                           ' error while the other two types still import.
                                           dlg.dsElnolor.CALVANORElnolorSS.First(Function(r) r.MatNr = "1200201").RFAFile = "Missing"
                                           Choose(dlg, "groupSS", "typeQST")
                                           ' Every step ends with btnSelect, which adds the type
                                           ' to the selection. The driver runs the next step on a
                                           ' later tick.
                                           Pick(dlg.moSelectorSS.lsbStrong, "10")
                                           dlg.moSelectorSS.btnSelect.PerformClick()
                                       End Sub,
                                       Sub(dlg)
                                           Choose(dlg, "groupSS", "typeKST")
                                           ' Taken right after choosing KST, this records which
                                           ' selector panel is the only visible one.
                                           shownPanel = dlg.Controls.OfType(Of LOD450Selector)().Single(Function(p) p.Visible)
                                           Pick(dlg.moSelectorSS.lsbStrong, "16")
                                           ' The typed height shows up in the type name KST16-H160
                                           ' and as the family's height value 160.
                                           dlg.moSelectorSS.txtHeight.Text = "160"
                                           dlg.moSelectorSS.btnSelect.PerformClick()
                                       End Sub,
                                       Sub(dlg)
                                           Choose(dlg, "groupBB", "typeK")
                                           Pick(dlg.moSelectorBB.lsbCV, "CV35")
                                           Pick(dlg.moSelectorBB.lsbStrong, "30")
                                           ' No height is entered on the BB panel, yet the type is
                                           ' named K30-CV35-H180.
                                           dlg.moSelectorBB.btnSelect.PerformClick()
                                       End Sub,
                                       Sub(dlg) dlg.btnImport.PerformClick())

        ' The command succeeds even though one of the three imports failed.
        Assert.Equal(Result.Succeeded, result)
        Assert.Equal("moSelectorSS", shownPanel.Name)
        ' \s+ spans the line break between the import line and its error line.
        Assert.Matches("Importing Elnolor type QST10\s+Error - Missing data file", imported)
        Assert.Contains("Importing Elnolor type KST16-H160", imported)
        Assert.Contains("Importing Elnolor type K30-CV35-H180", imported)
        Assert.EndsWith("Import complete." & vbNewLine, imported)
        Dim kst As Family = Families()("Elnolor KST16-H160")
        Assert.Equal("160", kst.Contents.ValueOf(kst.Contents.Parameter("Elnolor® type KST_height")))
        Dim k As Family = Families()("Elnolor K30-CV35-H180")
        Assert.Equal("K type 30 kNm", k.Contents.ValueOf(k.Contents.Parameter("Elnolor description")))
    End Sub

    <Fact>
    Public Sub SelectButtonIsClearOfTheOtherControlsOnTheSSAndIDockPanels()
        Dim covered As New List(Of String)
        ' Collects every visible control on a panel whose bounds overlap that panel's btnSelect,
        ' named as panel.control. An empty list means nothing covers the button.
        Dim inspect = Sub(panel As LOD450Selector)
                          Dim button As Control = panel.Controls("btnSelect")
                          covered.AddRange(panel.Controls.Cast(Of Control)().Where(Function(c) c IsNot button AndAlso c.Visible AndAlso c.Bounds.IntersectsWith(button.Bounds)).Select(Function(c) panel.Name & "." & c.Name))
                      End Sub
        ' Each panel is inspected while it is visible, right after a type on it is chosen, and
        ' then the dialog is cancelled.
        Execute(Sub(dlg)
                    Choose(dlg, "groupSS", "typeKST")
                    inspect(dlg.moSelectorSS)
                    Choose(dlg, "groupID", "typeID1")
                    inspect(dlg.moSelectorID)
                    dlg.btnCancel.PerformClick()
                End Sub)
        Assert.Empty(covered)
    End Sub

    <Fact>
    Public Sub MaterialNumberSearchOpensItsPanelAndSelectsTheRow()
        Dim found As Boolean, panelName As String = "", message As String = ""
        Execute(Sub(dlg)
                    ' A known material number selects the BS group, activates KS and shows
                    ' moSelectorBS with the row picked, so btnSelect adds it without further
                    ' picks.
                    dlg.txtMatNumber.Text = "1100102"
                    dlg.btnMatNr.PerformClick()
                    found = dlg.uexp.Groups("groupBS").Selected AndAlso dlg.uexp.Groups("groupBS").Items("typeKS").Active
                    panelName = dlg.Controls.OfType(Of LOD450Selector)().Single(Function(p) p.Visible).Name
                    dlg.moSelectorBS.btnSelect.PerformClick()
                    ' An unknown number makes the dialog show a message box. MessageOf answers the
                    ' box and returns its text.
                    dlg.txtMatNumber.Text = "4711"
                    message = MessageOf(Sub() dlg.btnMatNr.PerformClick())
                End Sub,
                Sub(dlg) dlg.btnImport.PerformClick())

        Assert.True(found)
        Assert.Equal("moSelectorBS", panelName)
        Assert.Contains("Non-existing Material number 4711", message)
        ' Material number 1100102 is imported under the family name Elnolor KS20-V8-H180.
        Assert.Contains("Elnolor KS20-V8-H180", Families().Keys)
    End Sub

    <Fact>
    Public Sub SelectionGridShowsRemovesAndRefusesTwins()
        Dim preview As String = "", previewShown As Boolean, importHidden As Boolean, message As String = ""
        Dim headers As String() = Nothing
        Dim result As Result = Execute(Sub(dlg)
                                           Choose(dlg, "groupID", "typeID1")
                                           ' SelectElnolor picks a row by material number. Picking
                                           ' 1300103 a second time and pressing btnSelect is
                                           ' refused with a message, so no twin row is added.
                                           dlg.moSelectorID.SelectElnolor("1300103")
                                           dlg.moSelectorID.btnSelect.PerformClick()
                                           previewShown = dlg.pictIsokorb.Visible
                                           preview = dlg.lblIsokorbType.Text
                                           dlg.moSelectorID.SelectElnolor("1300103")
                                           message = MessageOf(Sub() dlg.moSelectorID.btnSelect.PerformClick())
                                           ' The grid is the single GridView inside ugSelection.
                                           ' Its visible columns, in display order, are Type,
                                           ' Materiaalnummer and the unlabelled Remove column.
                                           Dim grid As Infragistics.Win.UltraWinGrid.GridView = dlg.ugSelection.Controls.OfType(Of Infragistics.Win.UltraWinGrid.GridView)().Single()
                                           headers = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText).ToArray()
                                           ' Removing the only selected row empties the selection,
                                           ' and the import button must then be hidden.
                                           grid.PerformCellButtonClick(0, "Remove")
                                           importHidden = Not dlg.btnImport.Visible
                                       End Sub,
                                       Sub(dlg) dlg.btnCancel.PerformClick())

        Assert.True(previewShown)
        Assert.Equal({"Type", "Materiaalnummer", ""}, headers)
        ' The preview label holds the type and the material number, with a line break between them
        ' and a space on each side of it.
        Assert.Equal("IDock1-L800-H200 " & vbNewLine & " Mat.Nr. 1300103", preview)
        Assert.Contains("is allready selected", message)
        Assert.True(importHidden)
        Assert.Equal(Result.Succeeded, result)
        ' Cancelling after the removal leaves the project without families, and the command still
        ' returns Succeeded.
        Assert.Empty(Families())
    End Sub

    <Fact>
    Public Sub ExamplesDialogShowsTheSelectedGroup()
        Dim title As String = "", hasPicture As Boolean
        Execute(Sub(dlg)
                    ' The examples button starts disabled. After QS in groupBS is chosen, clicking
                    ' it opens an examples dialog titled B2S with a picture.
                    Assert.False(dlg.btnKeuze.Enabled)
                    Choose(dlg, "groupBS", "typeQS")
                    dlg.btnKeuze.PerformClick()
                    ' The examples dialog is read while it is still open, and Single requires
                    ' exactly one of them.
                    Dim examples As ElnolorExamplesDialog = Windows.Forms.Application.OpenForms.OfType(Of ElnolorExamplesDialog)().Single()
                    title = examples.Text
                    hasPicture = examples.pictExample.Image IsNot Nothing
                    examples.btnClose.PerformClick()
                End Sub,
                Sub(dlg) dlg.btnCancel.PerformClick())

        Assert.Equal("B2S", title)
        Assert.True(hasPicture)
    End Sub

    <Fact>
    Public Sub CancelImportsNothingAndErrorRowsAreGone()
        Dim errorRows As Integer = -1
        Dim result As Result = Execute(Sub(dlg)
                                           ' The count is taken while the dialog is shown, and it
                                           ' must be zero: no CALVANORElnolor row has Err other
                                           ' than 0 at that point.
                                           errorRows = dlg.dsElnolor.CALVANORElnolor.Select("Err<>0").Length
                                           dlg.btnCancel.PerformClick()
                                       End Sub)
        Assert.Equal(Result.Succeeded, result)
        Assert.Equal(0, errorRows)
        Assert.Empty(Families())
    End Sub

End Class
