Imports CsvFileEditer3
Imports MySettings = CsvFileEditer3.My.MySettings

Public Class SettingsTests

    <Fact>
    Public Sub MenuSettingOpensForm2OnTheSavedSettingsAndOkSavesAChange()
        ' The settings are set before Form2 opens, so the dialog has to show these saved values.
        MySettings.Default.ViewTextBox = True
        MySettings.Default.BackuDirectry = "bk"
        MySettings.Default.IGyomeTitle = False
        Dim main = NewMainForm()
        main.Show()
        Dim shownView As Boolean, shownDir As String = Nothing
        WhenShown(Of Form2)(
            Sub(f)
                shownView = f.chkViewTextBox.Checked
                shownDir = f.txtBackuDirectry.Text
                f.chk1Gyome.Checked = True
                ' btnSettei saves and closes, and the Form2 check box handler has already checked
                ' Form1's menu item.
                f.btnSettei.PerformClick()
            End Sub)

        main.MenuSetting.PerformClick()

        Assert.True(shownView)
        Assert.Equal("bk", shownDir)
        Assert.True(main.Menu1Gyome.Checked)
        Assert.True(MySettings.Default.IGyomeTitle)
    End Sub

    <Fact>
    Public Sub ApplySavesAndStaysOpenWhileCancelClosesWithoutSaving()
        MySettings.Default.DelmiterJido = False
        Dim main = NewMainForm()
        main.Show()
        Dim dialog As New Form2
        dialog.Show()

        dialog.chkDelmiter.Checked = True
        ' Apply saves at once and leaves the dialog open.
        dialog.btnTekiyou.PerformClick()
        Assert.True(MySettings.Default.DelmiterJido)
        Assert.True(dialog.Visible)

        dialog.chkDelmiter.Checked = False
        ' Cancel disposes of the dialog without saving, but the menu item has already followed the
        ' unchecked box, so it reads false.
        dialog.btnCancel.PerformClick()
        Assert.True(MySettings.Default.DelmiterJido)
        Assert.True(dialog.IsDisposed)
        Assert.False(main.MenuDelmiter.Checked)
    End Sub
End Class
