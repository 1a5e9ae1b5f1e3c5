Imports CyviZa

Public Class ElnolorDataSetTests

    <Fact>
    Public Sub ShippedUserDataFillsTheCatalogTables()
        Dim ds As New ElnolorDataSet
        ' Reads the shipped user data file from beside the CyviZa assembly, so the test needs that
        ' file in the output folder.
        ds.ReadXml(Path.Combine(Path.GetDirectoryName(GetType(ElnolorDataSet).Assembly.Location), "UserDataLOD450.xml"))

        ' Each catalog table is checked by its sorted distinct MainType values, which makes the
        ' check independent of row order and repeats.
        Assert.Equal({"D", "K", "Q", "Q+Q"}, ds.CALVANORElnolor.Select(Function(r) r.MainType).Distinct().OrderBy(Function(t) t))
        Assert.Equal({"KS", "QS"}, ds.CALVANORElnolorBS.Select(Function(r) r.MainType).Distinct().OrderBy(Function(t) t))
        Assert.Equal({"KST", "QST", "ZQST", "ZST"}, ds.CALVANORElnolorSS.Select(Function(r) r.MainType).Distinct().OrderBy(Function(t) t))
        ' First() takes the first row in file order, so these values pin down the file's first
        ' SIASIDock and CALVANORElnolor entries.
        Dim dock As ElnolorDataSet.SIASIDockRow = ds.SIASIDock.First()
        Assert.Equal("IDock 1", dock.MainType)
        Assert.Equal(500, dock.Length)
        Assert.Equal(160.0, dock.Height)
        Dim k As ElnolorDataSet.CALVANORElnolorRow = ds.CALVANORElnolor.First()
        Assert.Equal(20, k.Stongness)
        Assert.Equal("ElnolorBB", k.RFAFile)
        ' The shipped data must contain at least one SS row with Err set to 1.
        Assert.Contains(ds.CALVANORElnolorSS, Function(r) r.Err = 1)
    End Sub

    <Fact>
    Public Sub SelectedTypesKeepTheirParametersAndAreFoundByType()
        Dim ds As New ElnolorDataSet
        ' Both rows share an RFA file. Only the first gets parameter rows, so the second shows
        ' that the relation gives nothing for a parent without children.
        Dim ik As ElnolorDataSet.SelectedIKRow = ds.SelectedIK.AddSelectedIKRow("1200101", "KST16-H160", "ElnolorSS", "Elnolor.png")
        Dim other As ElnolorDataSet.SelectedIKRow = ds.SelectedIK.AddSelectedIKRow("1200201", "QST10", "ElnolorSS", "Elnolor.png")
        For Each name As String In {"A", "B"}
            Dim param As ElnolorDataSet.IKParamRow = ds.IKParam.NewIKParamRow
            ' IkID ties each parameter row to its parent through FK_SelectedIK_IKParam, which
            ' makes SelectedIKRow lead back to ik.
            param.IkID = ik.ID
            param.MatNumber = ik.MatNumber
            param.ParamName = name
            param.ParamValue = 160
            ds.IKParam.AddIKParamRow(param)
        Next

        Dim children = ik.GetChildRows("FK_SelectedIK_IKParam").Cast(Of ElnolorDataSet.IKParamRow)()
        Assert.Equal({"A", "B"}, children.Select(Function(p) p.ParamName))
        Assert.Same(ik, children.First().SelectedIKRow)
        Assert.Empty(other.GetChildRows("FK_SelectedIK_IKParam"))
        ' FindByType returns the row with that type, and Nothing for a type that was never added.
        Assert.Same(other, ds.SelectedIK.FindByType("QST10"))
        Assert.Null(ds.SelectedIK.FindByType("KST22"))
    End Sub

End Class
