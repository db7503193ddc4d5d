Imports CsvFileEditer3
Imports MySettings = CsvFileEditer3.My.MySettings

Public Class SettingsTests

    Private Shared Function ShownMainForm() As Form1
        Dim main As Form1 = CsvFileEditer3.My.MyProject.Forms.Form1
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub MenuSettingOpensForm2OnTheSavedSettingsAndOkSavesAChange()
        MySettings.Default.ViewTextBox = True
        MySettings.Default.BackuDirectry = "bk"
        MySettings.Default.IGyomeTitle = False
        Dim main = ShownMainForm()
        Dim shownView As Boolean, shownDir As String = Nothing
        WhenShown(Of Form2)(
            Sub(f)
                shownView = f.chkViewTextBox.Checked
                shownDir = f.txtBackuDirectry.Text
                f.chk1Gyome.Checked = True
                f.btnSettei.PerformClick()
            End Sub)

        main.MenuSetting.PerformClick()

        Assert.True(shownView)
        Assert.Equal("bk", shownDir)
        Assert.True(main.Menu1Gyome.Checked)
        Assert.True(MySettings.Default.IGyomeTitle)
        main.Close()
    End Sub

    <Fact>
    Public Sub ApplySavesAndStaysOpenWhileCancelClosesWithoutSaving()
        MySettings.Default.DelmiterJido = False
        Dim main = ShownMainForm()
        Dim dialog As New Form2
        dialog.Show()

        dialog.chkDelmiter.Checked = True
        dialog.btnTekiyou.PerformClick()
        Assert.True(MySettings.Default.DelmiterJido)
        Assert.True(dialog.Visible)

        dialog.chkDelmiter.Checked = False
        dialog.btnCancel.PerformClick()
        Assert.True(MySettings.Default.DelmiterJido)
        Assert.True(dialog.IsDisposed)
        Assert.False(main.MenuDelmiter.Checked)
        main.Close()
    End Sub
End Class
