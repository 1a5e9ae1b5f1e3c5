Imports System.Xml.Linq
Imports Autodesk.Revit.ApplicationServices
Imports Autodesk.Revit.DB
Imports Autodesk.Revit.UI
Imports CyviZa

''' <summary>What Revit starts: the manifest's classes, and the LOD 300 command.</summary>
Public Class StartTests

    <Fact>
    Public Sub ManifestNamesTheApplicationAndTheCommandOfTheAssembly()
        ' The manifest is loaded from the folder of the built assembly, so CyviZa.addin must sit
        ' beside it.
        Dim folder As String = Path.GetDirectoryName(GetType(LOD300).Assembly.Location)
        Dim addIns = XDocument.Load(Path.Combine(folder, "CyviZa.addin")).Root.Elements("AddIn").ToList()
        For Each addIn As XElement In addIns
            Assert.Equal("CyviZa.dll", addIn.Element("Assembly").Value)
            ' Passing True makes GetType throw for a FullClassName that the assembly lacks, which
            ' fails the test.
            Dim type As Type = GetType(LOD300).Assembly.GetType(addIn.Element("FullClassName").Value, True)
            ' An entry of Type "Application" must implement IExternalApplication, and any other
            ' entry must implement IExternalCommand.
            Assert.True(If(addIn.@Type = "Application", GetType(IExternalApplication), GetType(IExternalCommand)).IsAssignableFrom(type))
        Next
        ' The manifest holds exactly two entries, in this order.
        Assert.Equal({"Application", "Command"}, addIns.Select(Function(a) a.@Type))
    End Sub

    <Fact>
    Public Sub LOD300CancelImportsNothing()
        Dim project As New Document
        Dim opened As Boolean
        Dim result As Result
        ' The callback receives the LOD300Dialog, records whether it is visible and clicks Cancel.
        ' Using disposes the registration once Execute returns.
        Using FormDriver.WhenShown(Of LOD300Dialog)(Sub(dlg)
                                                        opened = dlg.Visible
                                                        dlg.btnCancel.PerformClick()
                                                    End Sub)
            result = New LOD300().Execute(New ExternalCommandData(New UIApplication(New Application, New UIDocument(project))), "", New ElementSet)
        End Using
        Assert.True(opened)
        ' Cancelling still reports Succeeded, and no Family ends up in the project.
        Assert.Equal(Result.Succeeded, result)
        Assert.Empty(New FilteredElementCollector(project).OfClass(GetType(Family)).ToElements())
    End Sub

End Class
