Imports CsvFileEditer3

Public Class LicenceTests

    <Fact>
    Public Sub PurchaseButtonOpensForm6WithBothPrices()
        Dim version As New Form5
        version.Show()
        Dim prices As String = Nothing
        WhenShown(Of Form6)(
            Sub(f)
                prices = f.lblRyokin.Text
                f.btnOK.PerformClick()
            End Sub)

        version.btnHelpKounyu.PerformClick()

        Assert.Contains(CStr(gRyokin1), prices)
        Assert.Contains(CStr(gRyokin9), prices)
        version.Close()
    End Sub
End Class
