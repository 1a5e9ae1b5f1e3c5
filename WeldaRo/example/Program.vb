Imports Autodesk.Revit.UI
Imports WeldaRo

''' <summary>Builds a ribbon with the helpers of WeldaRo on the Revit stand-in and prints it.</summary>
Module Program
    Sub Main()
        Dim app As New UIControlledApplication
        Dim panel As RibbonPanel = IxlavioRibbonManager.CreatePanel(app, "Example", "Tools")
        ' A second call with the same names finds the panel made by the first.
        Console.WriteLine("Same panel on a second call: {0}", panel Is IxlavioRibbonManager.CreatePanel(app, "Example", "Tools"))
        ' The result is not kept, so this second panel shows up only in the listing printed below.
        IxlavioRibbonManager.CreatePanel(app, "Example", "More tools")

        Dim pulldownData As PulldownButtonData = IxlavioRibbonManager.AddPullDownToRibbon("pdTools", "Tools", "Some tools", panel)
        ' The pulldown data from the helper is added through panel.AddItem. Its RibbonItem result
        ' is cast to PulldownButton so that buttons can be placed under it.
        Dim pulldown As PulldownButton = CType(panel.AddItem(pulldownData), PulldownButton)
        IxlavioRibbonManager.AddButtonToPullDown(pulldown, New PushButtonData("pbHello", "Hello", "Example.dll", "Example.Hello"))
        IxlavioRibbonManager.AddSeparatorToRibbon(panel)

        ' Tabs is read as key and value pairs. The key is printed as the tab name, and the value
        ' is walked as that tab's panels.
        For Each ribbonTab In app.Tabs
            Console.WriteLine("Tab {0}", ribbonTab.Key)
            For Each pnl As RibbonPanel In ribbonTab.Value
                Console.WriteLine("  Panel {0}", pnl.Name)
                For Each item As RibbonItem In pnl.Items
                    ' Items with no Data, such as the separator added above, print as (separator).
                    ' All other items print their text and tooltip.
                    Console.WriteLine("    {0}", If(item.Data Is Nothing, "(separator)", item.Data.Text & " - " & item.Data.ToolTip))
                    If TypeOf item Is PulldownButton Then
                        For Each button As PushButton In CType(item, PulldownButton).Items
                            Console.WriteLine("      {0}", button.Data.Text)
                        Next
                    End If
                Next
            Next
        Next
    End Sub
End Module
