Imports CyviZa

''' <summary>The selector panels, driven through their own controls.</summary>
Public Class SelectorTests
    ''' <summary>
    ''' The last selection event received and how many events were raised. Tests of rejected input
    ''' rely on the count staying at zero.
    ''' </summary>
    Private selected As SelectionEventData
    Private count As Integer

    ''' <summary>
    ''' Handler for ElnolorSelected on every panel this class creates.
    ''' </summary>
    Private Sub OnSelected(sender As LOD450Selector, e As SelectionEventData)
        selected = e
        count += 1
    End Sub

    ''' <summary>
    ''' Subscribes the handler before Shown is called, so any event raised from then on is recorded,
    ''' and returns the same selector typed as T.
    ''' </summary>
    Private Function Panel(Of T As LOD450Selector)(selector As T) As T
        AddHandler selector.ElnolorSelected, AddressOf OnSelected
        Return Shown(selector)
    End Function

    <Fact>
    Public Sub SteelPanelSelectsAStrengthAndRaisesTheSelection()
        Dim ss As LOD450SelectorSS = Panel(New LOD450SelectorSS)
        ss.SelectMainType("QST")
        ' Choosing the main type fills the strength list with that type's strengths.
        Assert.Equal({"10", "16"}, Entries(ss.lsbStrong))
        Pick(ss.lsbStrong, "16")
        ss.btnSelect.PerformClick()

        Assert.Equal("1200202", selected.MatNumber)
        Assert.Equal("QST16", selected.IKType)
        Assert.Equal("ElnolorSS", selected.RFALibrary)
        Assert.Equal("Elnolor.png", selected.ImageFile)
        Assert.Empty(selected.Params)
        ' Pressing select leaves the strength list as it was.
        Assert.Equal({"10", "16"}, Entries(ss.lsbStrong))
    End Sub

    <Fact>
    Public Sub KstHeightMustBeAllowedBeforeItIsSelected()
        Dim ss As LOD450SelectorSS = Panel(New LOD450SelectorSS)
        ss.SelectMainType("KST")
        Pick(ss.lsbStrong, "16")
        Assert.True(ss.txtHeight.Enabled)
        ' Each wrong entry is rejected with a message. Non-numeric text asks for a height in mm,
        ' while 130, 150 and 155 get the allowed-values message.
        For Each wrong As String In {"abc", "130", "150", "155"}
            ss.txtHeight.Text = wrong
            ss.btnSelect.PerformClick()
            Assert.Equal(If(wrong = "abc", "Please enter height in mm.", "Allowed height values are 140, 160, 170, ... (step 10)"), ss.lblError.Text)
        Next
        ' No rejected click raised the event.
        Assert.Equal(0, count)

        ss.txtHeight.Text = "160"
        ss.btnSelect.PerformClick()
        Assert.Equal("KST16-H160", selected.IKType)
        ' The accepted height appears in the type name and also as the single parameter, with the
        ' value 160.0.
        Assert.Equal(Tuple.Create("Elnolor® type KST_height", 160.0), selected.Params.Single())
    End Sub

    <Fact>
    Public Sub IDockPanelSelectsALengthThenAHeight()
        Dim id As LOD450SelectorID = Panel(New LOD450SelectorID)
        id.SelectMainType("IDock 1")
        Assert.Equal({"500", "800", "1000"}, Entries(id.lsbLenght))
        Pick(id.lsbLenght, "500")
        ' Choosing a length fills the height list with " mm" appended to each value. The select
        ' button stays disabled until a height is picked.
        Assert.Equal({"160 mm", "200 mm"}, Entries(id.lsbHeight))
        Assert.False(id.btnSelect.Enabled)
        Pick(id.lsbHeight, "200 mm")
        id.btnSelect.PerformClick()

        Assert.Equal("1300102", selected.MatNumber)
        Assert.Equal("IDock1-L500-H200", selected.IKType)
        Assert.Equal("IDock", selected.RFALibrary)
    End Sub

    <Fact>
    Public Sub SharedStrengthIsListedOnceAndFractionalHeightsCanBeSelected()
        Dim ss As LOD450SelectorSS = Panel(New LOD450SelectorSS)
        ' A copy of row 1200301 under a new material number gives ZST two rows with the same
        ' strength. The list must still show "12" only once and preselect it at index 0.
        Dim twin As ElnolorDataSet.CALVANORElnolorSSRow = ss.dsElnolor.CALVANORElnolorSS.NewCALVANORElnolorSSRow()
        twin.ItemArray = ss.dsElnolor.CALVANORElnolorSS.First(Function(r) r.MatNr = "1200301").ItemArray
        twin.MatNr = "1200302"
        ss.dsElnolor.CALVANORElnolorSS.AddCALVANORElnolorSSRow(twin)
        ss.SelectMainType("ZST")
        Assert.Equal({"12"}, Entries(ss.lsbStrong))
        Assert.Equal(0, ss.lsbStrong.SelectedIndex)

        Dim id As LOD450SelectorID = Panel(New LOD450SelectorID)
        Dim row As ElnolorDataSet.SIASIDockRow = id.dsElnolor.SIASIDock.NewSIASIDockRow()
        row.ItemArray = id.dsElnolor.SIASIDock.First(Function(r) r.MatNr = "1300101").ItemArray
        row.MatNr = "1300105"
        ' A fractional height is listed as "212.5 mm" and can still enable selection, so heights
        ' are not shown rounded.
        row.Height = 212.5
        id.dsElnolor.SIASIDock.AddSIASIDockRow(row)
        id.SelectMainType("IDock 1")
        Pick(id.lsbLenght, "500")
        Pick(id.lsbHeight, "212.5 mm")
        Assert.True(id.btnSelect.Enabled)
        ' Selecting by the new material number and picking its height again makes the click return
        ' row 1300105. Row 1300101 shares its main type and length.
        id.SelectElnolor("1300105")
        Pick(id.lsbHeight, "212.5 mm")
        id.btnSelect.PerformClick()
        Assert.Equal("1300105", selected.MatNumber)
    End Sub

    <Fact>
    Public Sub SelectElnolorShowsJustThatRowOrNothingChanges()
        Dim ss As LOD450SelectorSS = Panel(New LOD450SelectorSS)
        ss.SelectMainType("KST")
        ' An unknown number leaves the KST strengths unchanged. A known number narrows the list to
        ' that row alone, even from another main type: 1200201 yields QST10 while KST was shown.
        ss.SelectElnolor("999")
        Assert.Equal({"16", "22"}, Entries(ss.lsbStrong))
        ss.SelectElnolor("1200201")
        Assert.Equal({"10"}, Entries(ss.lsbStrong))
        Assert.True(ss.btnSelect.Enabled)
        ss.btnSelect.PerformClick()
        Assert.Equal("QST10", selected.IKType)

        Dim id As LOD450SelectorID = Panel(New LOD450SelectorID)
        ' A material number fills the length and height lists with only that row's values, so the
        ' click needs no further picks.
        id.SelectElnolor("1300103")
        Assert.Equal({"800"}, Entries(id.lsbLenght))
        Assert.Equal({"200 mm"}, Entries(id.lsbHeight))
        id.btnSelect.PerformClick()
        Assert.Equal("1300103", selected.MatNumber)
    End Sub

    <Fact>
    Public Sub TypeWithoutDataCannotBeSelected()
        Dim ss As LOD450SelectorSS = Panel(New LOD450SelectorSS)
        ' A row that exists without type data shows the "not available" message and keeps the
        ' select button disabled, on both panel kinds.
        ss.SelectElnolor("1200402")
        Assert.Equal("Type data not available yet...", ss.lblError.Text)
        Assert.False(ss.btnSelect.Enabled)

        Dim id As LOD450SelectorID = Panel(New LOD450SelectorID)
        id.SelectElnolor("1300104")
        Assert.Equal("Type data not available yet...", id.lblError.Text)
        Assert.False(id.btnSelect.Enabled)
    End Sub

    <Fact>
    Public Sub ConcretePanelNarrowsTheListsColumnByColumn()
        Dim bb As LOD450SelectorBB = Panel(New LOD450SelectorBB)
        ' The main type fills the subtype, thickness and CV lists. Strengths stay empty until a CV
        ' is picked, and picking CV35 narrows the height and strength lists.
        bb.SelectMainType("K")
        Assert.Equal({"K"}, Entries(bb.lsbSubType))
        Assert.Equal({"80 mm"}, Entries(bb.lsbThickness))
        Assert.Equal({"CV35", "CV50"}, Entries(bb.lsbCV))
        Assert.Empty(Entries(bb.lsbStrong))
        Pick(bb.lsbCV, "CV35")
        Assert.Equal({"180 mm"}, Entries(bb.lsbHeight))
        Assert.Equal({"20", "30"}, Entries(bb.lsbStrong))
        Assert.False(bb.btnSelect.Enabled)
        Pick(bb.lsbStrong, "30")
        bb.btnSelect.PerformClick()

        Assert.Equal("1000102", selected.MatNumber)
        Assert.Equal("K30-CV35-H180", selected.IKType)
        Assert.Equal("ElnolorBB", selected.RFALibrary)
        ' Selecting does not narrow the CV list.
        Assert.Equal({"CV35", "CV50"}, Entries(bb.lsbCV))
    End Sub

    <Fact>
    Public Sub ConcreteSteelPanelSelectsTheLastRowLeft()
        Dim bs As LOD450SelectorBS = Panel(New LOD450SelectorBS)
        bs.SelectMainType("KS")
        ' Picking strength and shear leaves a single height, so select works without a height pick
        ' and returns row 1100103.
        Assert.Equal({"14", "20"}, Entries(bs.lsbStrong))
        Pick(bs.lsbStrong, "20")
        Assert.Equal({"V10", "V8"}, Entries(bs.lsbShear))
        Pick(bs.lsbShear, "V10")
        Assert.Equal({"200 mm"}, Entries(bs.lsbHeight))
        bs.btnSelect.PerformClick()

        Assert.Equal("1100103", selected.MatNumber)
        Assert.Equal("KS20-V10-H200", selected.IKType)
        Assert.Equal("ElnolorBS", selected.RFALibrary)
    End Sub

    <Fact>
    Public Sub ConcretePanelsShowAMaterialNumberOrATypeWithoutData()
        Dim bb As LOD450SelectorBB = Panel(New LOD450SelectorBB)
        bb.SelectMainType("Q")
        ' An unknown number keeps the Q strengths. 1000401 switches the subtype list to D and the
        ' strength to 30.
        bb.SelectElnolor("999")
        Assert.Equal({"10", "20"}, Entries(bb.lsbStrong))
        bb.SelectElnolor("1000401")
        Assert.Equal({"D"}, Entries(bb.lsbSubType))
        Assert.Equal({"30"}, Entries(bb.lsbStrong))
        bb.btnSelect.PerformClick()
        Assert.Equal("D30-CV35-H200", selected.IKType)
        bb.SelectElnolor("1000104")
        Assert.Equal("Type data not available yet...", bb.lblError.Text)
        Assert.False(bb.btnSelect.Enabled)

        Dim bs As LOD450SelectorBS = Panel(New LOD450SelectorBS)
        ' The concrete-steel panel accepts a material number directly, without a main type chosen
        ' first.
        bs.SelectElnolor("1100202")
        Assert.Equal({"12"}, Entries(bs.lsbStrong))
        bs.btnSelect.PerformClick()
        Assert.Equal("QS12-H180", selected.IKType)
        bs.SelectElnolor("1100104")
        Assert.Equal("Type data not available yet...", bs.lblError.Text)
        Assert.False(bs.btnSelect.Enabled)
    End Sub

End Class
