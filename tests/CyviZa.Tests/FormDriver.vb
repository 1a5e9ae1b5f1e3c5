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
End Module
