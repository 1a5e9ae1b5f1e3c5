' Runs a Revit external command that shows a type-selection dialog and imports each chosen type
' into the active document, reporting progress in a separate window. An update check runs first
' and cancels the command when it reports an update. Each pair goes to ElnolorImporter with
' "DataLOD450"; an ElnolorImporterException is logged and the loop moves on, while any other
' exception stops the loop and makes the command return Failed.
Imports Autodesk.Revit.Attributes
Imports Autodesk.Revit.UI
Imports Autodesk.Revit.ApplicationServices
Imports Autodesk.Revit.DB

<TransactionAttribute(TransactionMode.Manual)> _
<JournalingAttribute(JournalingMode.[NoCommandData])> _
<RegenerationAttribute(RegenerationOption.Manual)> _
Public Class LOD450
    Implements IExternalCommand

    Public Function Execute(ByVal commandData As ExternalCommandData, ByRef message As String, ByVal elements As ElementSet) As Result Implements IExternalCommand.Execute
        ' Perform update check.
        Dim updater As New AddInUpdater
        ' An Update result ends the command as Cancelled before any dialog is shown.
        If updater.Update(False) = AddInUpdater.UpdateAction.Update Then
            Return Result.Cancelled
        End If

        ' Get application and document objects
        Dim uiapp As UIApplication = commandData.Application
        Dim uidoc As UIDocument = uiapp.ActiveUIDocument
        Dim bSuccess As Boolean = True
        Dim sErr As String = ""
        Dim app As Application = uiapp.Application
        Dim doc As Document = uidoc.Document
        Dim dlg As New LOD450Dialog
        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then

            Dim lstElnolors As List(Of ElnolorRFAPair) = dlg.SelectedElnolors
            ' An empty selection after OK counts as success, with nothing imported and no progress
            ' window opened.
            If lstElnolors.Count = 0 Then
                Return Result.Succeeded
            End If

            Dim frmImport As New ImportDialog
            frmImport.Show()
            frmImport.ProgressMax = lstElnolors.Count
            ' DoEvents lets the modeless progress window repaint, since the import loop runs on
            ' the UI thread without otherwise yielding.
            System.Windows.Forms.Application.DoEvents()

            Dim importer As New ElnolorImporter(app, doc)
            ' loop over the selected Elnolor types
            Dim nCount As Integer = 0
            For Each pair As ElnolorRFAPair In lstElnolors
                Try
                    nCount += 1
                    frmImport.Log(String.Format("Importing Elnolor type {0}", pair.ElnolorType))
                    frmImport.Progress = nCount
                    System.Windows.Forms.Application.DoEvents()

                    ' Reset for each type so that the Finally block logs only this type's
                    ' messages; both catch blocks append to it.
                    sErr = ""

                    importer.ImportElnolor(pair.ElnolorType, pair.MatNr, pair.RFALibrary, pair.Params, "DataLOD450", sErr)

                Catch ex As ElnolorImporterException
                    sErr &= String.Format("Error - {0}", ex.Message)
                Catch ex As Exception
                    ' Any exception other than the importer's is fatal: remaining types are
                    ' skipped, but Finally still logs the message first.
                    sErr &= String.Format("Error - {0}", ex.Message)
                    ' prevent the Ok exit
                    bSuccess = False
                    Exit For
                Finally
                    frmImport.Log(sErr)
                    System.Windows.Forms.Application.DoEvents()
                End Try
            Next
            ' This line is logged even after a fatal error; the window stays open until the user
            ' clicks the now-enabled close button.
            frmImport.Log("Import complete.")
            frmImport.btnClose.Enabled = True
        End If
        dlg.Dispose()
        If bSuccess = True Then
            Return Result.Succeeded
        Else
            Return Result.Failed
        End If
    End Function
End Class
