''' <summary>Drives modal forms from a timer on the test's own thread, as a user would.</summary>
Friend Module FormDriver
    ''' <summary>Runs each step in turn on the first shown form of its type, then stops. A step
    ''' that fails closes the form, and disposing the driver throws its exception.</summary>
    Public Function WhenShown(Of T As Form)(ParamArray steps As Action(Of T)()) As FormSteps
        Dim driver As New FormSteps
        Dim nextStep As Integer = 0
        AddHandler driver.Timer.Tick, Sub()
                                          Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                          If frm Is Nothing OrElse Not frm.Visible Then Return
                                          driver.Timer.Stop()
                                          nextStep += 1
                                          Try
                                              steps(nextStep - 1)(frm)
                                              If nextStep < steps.Length Then driver.Timer.Start()
                                          Catch ex As Exception
                                              driver.Failure = ex
                                              frm.Close()
                                          End Try
                                      End Sub
        driver.Timer.Start()
        Return driver
    End Function

    ''' <summary>Answers the message box that the action shows, and gives back its text.</summary>
    Public Function MessageOf(action As Action) As String
        Dim text As String = Nothing
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 Dim box As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.GetType().Name.Contains("MessageBox"))
                                 If box Is Nothing Then Return
                                 tmr.Stop()
                                 Dim fields = box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                 text = String.Join(" ", fields.Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(box)))
                                 box.Close()
                             End Sub
        tmr.Start()
        action()
        tmr.Dispose()
        Return text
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

Friend Class FormSteps
    Implements IDisposable
    Public ReadOnly Timer As New Timer With {.Interval = 150}
    Public Failure As Exception

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Dispose()
        If Failure IsNot Nothing Then Throw New Exception("A step failed", Failure)
    End Sub
End Class
