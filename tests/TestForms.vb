<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module TestForms
    ''' <summary>
    ''' ShowDialog blocks the test, so a timer acts on the dialog once it is up: reads it and closes it.
    ''' </summary>
    Friend Sub subActWhenShown(Of T As Form)(ByVal subAct As Action(Of T))
        Dim timerAct As New Timer With {.Interval = 100}
        AddHandler timerAct.Tick, Sub()
                                      For Each frmOpen As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                          If TypeOf frmOpen Is T AndAlso frmOpen.Visible Then
                                              timerAct.Stop()
                                              subAct(DirectCast(frmOpen, T))
                                              Exit For
                                          End If
                                      Next
                                  End Sub
        timerAct.Start()
    End Sub
End Module
