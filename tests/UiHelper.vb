' Test helper: ShowDialog and MessageBox block the test, so a timer started before them acts on
' the window once it is open. Assertions go after the blocking call, not inside the action.
Module UiHelper

    Public Sub WhenShown(isTarget As Func(Of Form, Boolean), action As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If isTarget(f) Then
                        timer.Stop()
                        action(f)
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    Public Sub WhenShown(Of T As Form)(action As Action(Of T))
        WhenShown(Function(f) TypeOf f Is T, Sub(f) action(DirectCast(f, T)))
    End Sub
End Module
