Imports Autodesk.Revit.UI
Imports WeldaRo

''' <summary>
''' Drives the ribbon helper against a UIControlledApplication built directly with New, then reads
''' the tabs, panels and items back from it.
''' </summary>
Public Class RibbonManagerTests

    <Fact>
    Public Sub CreatePanelMakesTheTabThenReusesThePanelOfTheSameName()
        Dim app As New UIControlledApplication
        Dim first As RibbonPanel = IxlavioRibbonManager.CreatePanel(app, "Tab", "Panel")
        Assert.Equal("Panel", first.Name)
        ' A second request for the same tab and panel name must return the identical panel object,
        ' and the tab is created only once, as the Tabs check below confirms.
        Assert.Same(first, IxlavioRibbonManager.CreatePanel(app, "Tab", "Panel"))
        Dim second As RibbonPanel = IxlavioRibbonManager.CreatePanel(app, "Tab", "Other")
        ' A second panel name adds a new panel to the same tab, and the panels come back in
        ' creation order.
        Assert.Equal({"Panel", "Other"}, app.GetRibbonPanels("Tab").Select(Function(p) p.Name))
        Assert.Equal({"Tab"}, app.Tabs.Keys)
    End Sub

    <Fact>
    Public Sub PullDownWithItsButtonAndSeparatorLandOnThePanel()
        Dim app As New UIControlledApplication
        Dim panel As RibbonPanel = IxlavioRibbonManager.CreatePanel(app, "Tab", "Panel")
        Dim data As PulldownButtonData = IxlavioRibbonManager.AddPullDownToRibbon("pd", "Tools", "Some tools", panel)
        Assert.Equal("Some tools", data.ToolTip)
        ' The helper only builds the button data, so the test adds it to the panel itself to
        ' obtain the PulldownButton.
        Dim pulldown As PulldownButton = CType(panel.AddItem(data), PulldownButton)
        IxlavioRibbonManager.AddButtonToPullDown(pulldown, New PushButtonData("pb", "Hello", "a.dll", "A.Hello"))
        IxlavioRibbonManager.AddSeparatorToRibbon(panel)

        Assert.Equal("Hello", pulldown.Items.Single().Data.Text)
        Assert.Equal(2, panel.Items.Count)
        Assert.Same(pulldown, panel.Items(0))
        ' The separator is the panel's second item and carries no Data, which tells it apart from
        ' the pull-down.
        Assert.Null(panel.Items(1).Data)
    End Sub

    <Fact>
    Public Sub NothingPanelOrPullDownGivesNothingAndDoesNothing()
        ' Given Nothing as panel or pull-down, the pull-down helper returns Nothing and the other
        ' two return without throwing.
        Assert.Null(IxlavioRibbonManager.AddPullDownToRibbon("pd", "Tools", "tip", Nothing))
        IxlavioRibbonManager.AddButtonToPullDown(Nothing, New PushButtonData("pb", "Hello", "a.dll", "A.Hello"))
        IxlavioRibbonManager.AddSeparatorToRibbon(Nothing)
    End Sub

End Class
