Imports CsvFileEditer3
Imports Microsoft.Win32

' Test helper: ShowDialog and MessageBox block the test, so a timer started before them acts on
' the window once it is open. Assertions go after the blocking call, not inside the action.
Module UiHelper

    ' A new default Form1, not yet shown, as a first start finds it: no registry key, no trial
    ' ended. A test may write the key before it shows the form.
    Public Function NewMainForm() As Form1
        CsvFileEditer3.My.MyProject.Forms.Form1 = Nothing
        Registry.CurrentUser.DeleteSubKeyTree(gRegPath, False)
        gShiyouFlg = Nothing
        Return CsvFileEditer3.My.MyProject.Forms.Form1
    End Function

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
