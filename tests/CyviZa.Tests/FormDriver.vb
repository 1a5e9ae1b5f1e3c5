''' <summary>Drives modal forms from a timer on the test's own thread, as a user would.</summary>
Friend Module FormDriver
    ''' <summary>Runs each step in turn on the first shown form of its type, then stops.</summary>
    Public Function WhenShown(Of T As Form)(ParamArray steps As Action(Of T)()) As Timer
        Dim tmr As New Timer With {.Interval = 150}
        Dim nextStep As Integer = 0
        AddHandler tmr.Tick, Sub()
                                 Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                 If frm Is Nothing OrElse Not frm.Visible Then Return
                                 If nextStep = steps.Length - 1 Then tmr.Stop()
                                 nextStep += 1
                                 steps(nextStep - 1)(frm)
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    ''' <summary>Clicks a control as the pointer does, for controls without PerformClick.</summary>
    Public Sub ClickOn(ctl As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    ''' <summary>Picks an entry of a list box by its text and clicks it.</summary>
    Public Sub Pick(list As ListBox, text As String)
        list.SelectedIndex = Enumerable.Range(0, list.Items.Count).First(Function(i) list.GetItemText(list.Items(i)) = text)
        ClickOn(list)
    End Sub

    Public Function Entries(list As ListBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(x) list.GetItemText(x)).ToArray()
    End Function

    ''' <summary>Shows a selector panel on a form, with the shipped user data.</summary>
    Public Function Shown(Of T As Global.CyviZa.LOD450Selector)(selector As T) As T
        Dim frm As New Form With {.ShowInTaskbar = False, .Size = New Drawing.Size(800, 260)}
        frm.Controls.Add(selector)
        frm.Show()
        Dim ds As New Global.CyviZa.ElnolorDataSet
        ds.ReadXml(Path.Combine(Path.GetDirectoryName(GetType(Global.CyviZa.ElnolorDataSet).Assembly.Location), "UserDataLOD450.xml"))
        selector.UserData = ds
        Return selector
    End Function
End Module
