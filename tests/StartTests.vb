Imports CsvFileEditer3

Public Class StartTests

    <Fact>
    Public Sub MyApplicationOpensTheDefaultForm1AsTheMainWindow()
        ' Clears the default Form1 and the registry key so the run starts fresh.
        NewMainForm()
        Dim isDefaultInstance As Boolean, title As String = Nothing
        WhenShown(Of Form1)(
            Sub(f)
                isDefaultInstance = f Is CsvFileEditer3.My.MyProject.Forms.Form1
                title = f.Text
                f.Close()
            End Sub)

        ' Run blocks until the WhenShown action closes the main window, which ends the
        ' application.
        CsvFileEditer3.My.MyProject.Application.Run(New String() {})

        Assert.True(isDefaultInstance)
        Assert.Equal(gMeName, title)
    End Sub
End Class
