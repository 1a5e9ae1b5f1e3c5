Imports Autodesk.Revit.ApplicationServices
Imports Autodesk.Revit.DB
Imports CyviZa

Public Class ElnolorImporterTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with an empty project and
    ''' application, and families imported in one test never reach another.
    ''' </summary>
    Private ReadOnly project As New Document
    Private ReadOnly app As New Application
    Private ReadOnly importer As New ElnolorImporter(app, project)
    ''' <summary>
    ''' TestLOD lies beside DataLOD450 in the output folder. Tests write their own catalog and
    ''' family files here and reach the shipped files through "..".
    ''' </summary>
    Private ReadOnly testFolder As String = Path.Combine(Path.GetDirectoryName(GetType(ElnolorImporter).Assembly.Location), "TestLOD")
    ''' <summary>
    ''' ImportElnolor writes its messages into log, which the tests read afterwards.
    ''' </summary>
    Private log As String = ""

    Public Sub New()
        Directory.CreateDirectory(testFolder)
    End Sub

    Private Function Families() As List(Of Family)
        Return New FilteredElementCollector(project).OfClass(GetType(Family)).ToElements().Cast(Of Family)().ToList()
    End Function

    Private Function Values(family As Family) As Dictionary(Of String, String)
        ' Maps each family parameter's name to its value as text. A parameter without a value maps
        ' to Nothing, and a repeated name makes ToDictionary throw.
        Return family.Contents.Parameters.ToDictionary(Function(p) p.Definition.Name, Function(p) family.Contents.ValueOf(p))
    End Function

    Private Sub Import(type As String, matNr As String, library As String, Optional folder As String = "DataLOD450", Optional params As List(Of Tuple(Of String, Double)) = Nothing)
        ' An omitted parameter list becomes an empty one, and the default folder is the shipped
        ' DataLOD450 data.
        importer.ImportElnolor(type, matNr, library, If(params, New List(Of Tuple(Of String, Double))), folder, log)
    End Sub

    <Fact>
    Public Sub ImportsTheTypeAsAFamilyWithTheCatalogValues()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' Dutch culture uses a comma as the decimal separator. The expected "160.5" therefore
        ' shows that the extra height is written without regard to the thread culture. Finally
        ' restores the culture even if the import throws.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("nl-NL")
        Try
            Import("KST16-H160", "1200101", "ElnolorSS", params:={Tuple.Create("Elnolor® type KST_height", 160.5)}.ToList())
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try

        Dim family As Family = Families().Single()
        Assert.Equal("Elnolor KST16-H160", family.Name)
        Dim v = Values(family)
        ' Width, description, bar count and fire protection come from the ElnolorSS catalog entry
        ' for material number 1200101.
        Assert.Equal("180", v("Elnolor width"))
        Assert.Equal("KST type 16", v("Elnolor description"))
        Assert.Equal("4", v("Elnolor bar count"))
        Assert.Equal("0", v("Elnolor fire protection"))
        Assert.Equal("160.5", v("Elnolor® type KST_height"))
        Assert.Contains(family.Contents.Types, Function(t) t.Name = "KST16-H160")
        ' A clean import ends its log with "Imported." on its own line, and no temporary family
        ' file remains in the application data folder.
        Assert.EndsWith("Imported." & vbNewLine, log)
        Assert.False(File.Exists(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "TemporaryIsokorb.rfa")))
    End Sub

    <Fact>
    Public Sub SecondImportOfTheSameTypeIsSkipped()
        Import("K20-CV35-H180", "1000101", "ElnolorBB")
        log = ""
        ' The second call finds the type already in the project and logs the skip instead of
        ' loading it again. Because log was cleared first, that message must be the whole log.
        Import("K20-CV35-H180", "1000101", "ElnolorBB")
        Assert.Equal("The type K20-CV35-H180 is imported allready and will be skipped!" & vbNewLine, log)
        Assert.Single(Families())
    End Sub

    <Fact>
    Public Sub MissingFilesAndUnknownCatalogEntriesThrow()
        ' Missing.xml does not exist, and the error names the data file even though the rfa is
        ' missing too. NoFamily.xml exists but has no .rfa, so the next error names the family
        ' file.
        Dim ex As Exception = Assert.Throws(Of ElnolorImporterException)(Sub() Import("X", "1", "Missing", "TestLOD"))
        Assert.EndsWith("Missing.xml.", ex.Message)
        File.WriteAllText(Path.Combine(testFolder, "NoFamily.xml"), "<Catalog/>")
        ex = Assert.Throws(Of ElnolorImporterException)(Sub() Import("X", "1", "NoFamily", "TestLOD"))
        Assert.EndsWith("NoFamily.rfa.", ex.Message)

        ' Material number 999 has no entry in the shipped ElnolorBB catalog, and the message
        ' quotes the type.
        ex = Assert.Throws(Of ElnolorImporterException)(Sub() Import("K99", "999", "ElnolorBB"))
        Assert.Equal("Invalid Elnolor type K99.", ex.Message)

        File.Copy(Path.Combine(testFolder, "..", "DataLOD450", "ElnolorBB.rfa"), Path.Combine(testFolder, "BadId.rfa"), True)
        ' The MatNr 5 entry refers to parameter ID 9 while only ID 1 is declared. The import fails
        ' on that lookup and leaves no family in the project.
        File.WriteAllText(Path.Combine(testFolder, "BadId.xml"), "<Catalog><Parameters><Param ID='1' Name='A'/></Parameters><Elnolors><IK MatNr='5'><ParamValue ID='9'>1</ParamValue></IK></Elnolors></Catalog>")
        ex = Assert.Throws(Of ElnolorImporterException)(Sub() Import("T", "5", "BadId", "TestLOD"))
        Assert.Equal("Invalid parameter ID 9 for Elnolor T.", ex.Message)
        Assert.Empty(Families())
    End Sub

    <Fact>
    Public Sub ValuesAreSetByStorageTypeAndFaultsAreLogged()
        File.WriteAllText(Path.Combine(testFolder, "Rules.rfa"),
            "<Family><Parameter Name='ClientType' StorageType='String' ParameterType='Text'/>" &
            "<Parameter Name='Width' StorageType='Double' ParameterType='Length'/><Parameter Name='Depth' StorageType='Double' ParameterType='Length'/>" &
            "<Parameter Name='Count' StorageType='Integer' ParameterType='Integer'/><Parameter Name='Bars' StorageType='Integer' ParameterType='Integer'/>" &
            "<Parameter Name='Fire' StorageType='Integer' ParameterType='YesNo'/><Parameter Name='Coated' StorageType='Integer' ParameterType='YesNo'/>" &
            "<Type Name='Other'/><Type Name='R1'><Value Parameter='Width'>10</Value><Value Parameter='Count'>3</Value><Value Parameter='Fire'>0</Value><Value Parameter='Coated'>1</Value></Type></Family>")
        ' The index of each name becomes its Param ID and pairs it with the catalog value of the
        ' same index. Colour has no family parameter, and ClientType is a text parameter.
        Dim names As String() = {"ClientType", "Width", "Depth", "Count", "Bars", "Fire", "Coated", "Colour"}
        ' Width and Count get non-numbers and keep R1's values 10 and 3. Depth and Bars get
        ' non-numbers and appear in the log. "Yes" and "no" turn Fire from 0 to 1 and Coated from
        ' 1 to 0.
        Dim catalogValues As String() = {"K", "no", "2,5x", "not", "many", "Yes", "no", "red"}
        File.WriteAllText(Path.Combine(testFolder, "Rules.xml"),
            "<Catalog><Parameters>" & String.Concat(names.Select(Function(n, i) String.Format("<Param ID='{0}' Name='{1}'/>", i, n))) &
            "</Parameters><Elnolors><IK MatNr='7'>" & String.Concat(catalogValues.Select(Function(x, i) String.Format("<ParamValue ID='{0}'>{1}</ParamValue>", i, x))) &
            "</IK></Elnolors></Catalog>")

        Import("R1", "7", "Rules", "TestLOD")

        Dim v = Values(Families().Single())
        ' The text parameter ClientType stays without a value, and the log never mentions it.
        Assert.Null(v("ClientType"))
        Assert.Equal("10", v("Width"))
        Assert.Equal("3", v("Count"))
        Assert.Equal("1", v("Fire"))
        Assert.Equal("0", v("Coated"))
        Assert.Contains("Parse Double error Parameter Depth - value 2,5x", log)
        Assert.Contains("Parse Integer error Parameter Bars - value many", log)
        Assert.Contains("Missing parameter -Colour", log)
        Assert.DoesNotContain("ClientType", log)
    End Sub

    <Fact>
    Public Sub FamilyEditThatFailsIsRolledBackAndClosed()
        ' A copy of the shipped ElnolorSS family is paired with a catalog whose description holds
        ' a double quote, and the import throws ArgumentException on that value.
        File.Copy(Path.Combine(testFolder, "..", "DataLOD450", "ElnolorSS.rfa"), Path.Combine(testFolder, "Quote.rfa"), True)
        File.WriteAllText(Path.Combine(testFolder, "Quote.xml"), "<Catalog><Parameters><Param ID='1' Name='Elnolor description'/></Parameters><Elnolors><IK MatNr='8'><ParamValue ID='1'>Bar 3/4&quot;</ParamValue></IK></Elnolors></Catalog>")
        Assert.Throws(Of ArgumentException)(Sub() Import("Q1", "8", "Quote", "TestLOD"))
        ' After the exception no family document is left open and nothing is loaded into the
        ' project, so the family edit is undone and closed.
        Assert.Empty(app.Documents)
        Assert.Empty(Families())
    End Sub

End Class
