' Revit external command that shows a selection dialog and imports each chosen catalog type from
' the DataLOD300 data folder into the active document. One importer handles the types in turn, and
' their log text accumulates in a single string.
Imports System
Imports Autodesk.Revit.Attributes
Imports Autodesk.Revit.DB
Imports Autodesk.Revit.DB.Architecture
Imports Autodesk.Revit.UI
Imports Autodesk.Revit.UI.Selection

''' <summary>
''' Manual mode lets ImportElnolor start its own transactions on the project and family documents.
''' </summary>
<Transaction(TransactionMode.Manual)>
<Journaling(JournalingMode.NoCommandData)>
<Regeneration(RegenerationOption.Manual)>
Public Class LOD300
    Implements IExternalCommand

    Public Function Execute(ByVal commandData As Autodesk.Revit.UI.ExternalCommandData, ByRef message As String, ByVal elements As Autodesk.Revit.DB.ElementSet) As Autodesk.Revit.UI.Result Implements Autodesk.Revit.UI.IExternalCommand.Execute
        Dim uiApp As UIApplication = commandData.Application
        Dim uiDoc As UIDocument = uiApp.ActiveUIDocument
        ' Stays True unless an unexpected exception ends the loop, so a cancelled dialog returns
        ' Succeeded.
        Dim bResult As Boolean = True
        ' Each import appends here, ending its entry with a line break.
        Dim logStr As String = ""

        Dim app As Autodesk.Revit.ApplicationServices.Application = uiApp.Application
        Dim doc As Document = uiDoc.Document

        Dim dialog As New LOD300Dialog

        If dialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim elnolorList As List(Of ElnolorRFAPair) = dialog.SelectedElnolors

            ' One importer serves every selected type in turn, since each call resets its fields.
            Dim importer As New ElnolorImporter(app, doc)

            ' An ElnolorImporterException is shown and the loop moves on to the next type. Any
            ' other exception is shown, stops the loop and makes the command return Failed.
            For Each rfaPair As ElnolorRFAPair In elnolorList
                Try
                    importer.ImportElnolor(rfaPair.ElnolorType, rfaPair.MatNr, rfaPair.RFALibrary, rfaPair.Params, "DataLOD300", logStr)
                Catch ex As ElnolorImporterException
                    Dim taskTitle As String = String.Format("Importing Elnolor type {0}", rfaPair.ElnolorType)
                    Dim taskMessage As String = String.Format("Error - {0}", ex.Message)
                    TaskDialog.Show(taskTitle, taskMessage)
                Catch ex As Exception
                    Dim taskTitle As String = String.Format("Importing Elnolor type {0}", rfaPair.ElnolorType)
                    Dim taskMessage As String = String.Format("Error - {0}", ex.Message)
                    TaskDialog.Show(taskTitle, taskMessage)
                    bResult = False
                    Exit For
                End Try
            Next
        End If
        ' Reached on both the OK and cancel paths.
        dialog.Dispose()

        If bResult Then
            Return Result.Succeeded
        Else
            Return Result.Failed
        End If
    End Function

End Class
