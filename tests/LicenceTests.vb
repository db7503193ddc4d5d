Imports System.Reflection
Imports CsvFileEditer3
Imports Microsoft.Win32

' Only the paths without a valid licence key are tested: no test stores or computes one.
Public Class LicenceTests

    Private Shared Function StoredValue(name As String) As String
        Using key = Registry.CurrentUser.OpenSubKey(gRegPath)
            Return CStr(key.GetValue(name))
        End Using
    End Function

    <Fact>
    Public Sub FirstStartWritesTheFirstUseValuesThatVersionInfoShowsInTrialMode()
        ' The registry key was just deleted, so showing Form1 writes FirstRunDay, FirstRunTime and
        ' PIN.
        Dim main = NewMainForm()
        main.Show()
        Dim day As String = Nothing, time As String = Nothing, pin As String = Nothing, mode As String = Nothing
        ' The action is set up before the click because ShowDialog blocks until the dialog closes;
        ' it copies the texts and then closes the dialog.
        WhenShown(Of Form5)(
            Sub(f)
                day = f.txtFirstRunDay.Text
                time = f.txtFirstRunTime.Text
                pin = f.txtPinCode.Text
                mode = f.lblRunMode.Text
                f.Close()
            End Sub)

        main.MenuVersion.PerformClick()

        Assert.Equal(Today, CDate(StoredValue("FirstRunDay")))
        Assert.Equal(StoredValue("FirstRunDay"), day)
        Assert.Equal(StoredValue("FirstRunTime"), time)
        Assert.Equal(StoredValue("PIN"), pin)
        ' Form1_Load appends the first two characters of the computer name to the PIN.
        Assert.EndsWith(main.GetComputerNmTo2Chr(), pin)
        ' No Rcode is stored, so this is trial mode, and zero days is not past gShiyouKikan, so
        ' settings stay enabled.
        Assert.Equal("【試用版モード】", mode)
        Assert.True(main.MenuSetting.Enabled)
    End Sub

    <Theory>
    <InlineData(gShiyouKikan, "【試用版モード】")>
    <InlineData(gShiyouKikan + 1, "【試用期限が切れています】")>
    Public Sub TheTrialEndsOnlyAfterItsDaysWithNoKeyStored(daysAgo As Integer, expectedMode As String)
        Dim main = NewMainForm()
        ' The key is written before Show, so Form1_Load skips its first-start branch and measures
        ' the trial from this date.
        Using key = Registry.CurrentUser.CreateSubKey(gRegPath)
            key.SetValue("FirstRunDay", Format(Today.AddDays(-daysAgo), "yyyy/MM/dd"))
            key.SetValue("FirstRunTime", "10:00:00")
            key.SetValue("PIN", "1234" & main.GetComputerNmTo2Chr())
        End Using
        main.Show()
        Dim version As New Form5
        ' Show rather than ShowDialog, so the label can be read here.
        version.Show()

        ' The trial ends only when DateDiff is greater than gShiyouKikan: exactly gShiyouKikan
        ' days ago is still trial, one day more ends it.
        Dim expired = daysAgo > gShiyouKikan
        Assert.Equal(expired, gShiyouFlg = "end")
        Assert.Equal(Not expired, main.MenuSetting.Enabled)
        Assert.Equal(expectedMode, version.lblRunMode.Text)
        version.Close()
    End Sub

    <Fact>
    Public Sub AWrongKeyIsRefusedAndNotStored()
        Dim main = NewMainForm()
        main.Show()
        Dim version As New Form5
        version.Show()
        version.txtActivekey.Text = "wrongkey"
        Dim message As String = Nothing
        ' The error box is found by its title, and its private msgbox_text field is read through
        ' reflection.
        WhenShown(Function(f) f.Text = "エラー",
                  Sub(f)
                      message = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                      f.Close()
                  End Sub)

        version.btnSettei.PerformClick()

        Assert.Equal("ライセンスキーが間違っています。" & vbCrLf, message)
        ' A refused key writes no Rcode and leaves gActiveGo at "ng".
        Assert.Null(StoredValue("Rcode"))
        Assert.Equal("ng", gActiveGo)
        version.Close()
    End Sub

    <Fact>
    Public Sub PurchaseButtonOpensForm6WithBothPrices()
        Dim version As New Form5
        version.Show()
        Dim prices As String = Nothing
        WhenShown(Of Form6)(
            Sub(f)
                prices = f.lblRyokin.Text
                ' Closed through its own OK button, so btnOK_Click is exercised too.
                f.btnOK.PerformClick()
            End Sub)

        version.btnHelpKounyu.PerformClick()

        Assert.Contains(CStr(gRyokin1), prices)
        Assert.Contains(CStr(gRyokin9), prices)
        version.Close()
    End Sub
End Class
