Imports Microsoft.Win32
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Form2's check box handlers keep these in step while the settings dialog is open.
        MenuRetsuhaba.Checked = My.Settings.RetsuHabaJido
        MenuViewTextBox.Checked = My.Settings.ViewTextBox
        Menu1Gyome.Checked = My.Settings.IGyomeTitle
        MenuDelmiter.Checked = My.Settings.DelmiterJido
        MenuRHeaderR1C1.Checked = My.Settings.RHeaderR1C1

        ' 初回起動時は利用開始日、時刻とPINを書き込む（Form5が表示する）
        Dim aMainKey As RegistryKey = Registry.CurrentUser.CreateSubKey(gRegPath)
        If aMainKey.GetValue("FirstRunDay") Is Nothing Then
            Dim dtFirstRun As Date = Now
            aMainKey.SetValue("FirstRunDay", Format(dtFirstRun, "yyyy/MM/dd"))
            aMainKey.SetValue("FirstRunTime", Format(dtFirstRun, "HH:mm:ss"))
            aMainKey.SetValue("PIN", CStr(New Random().Next(1000, 10000)) & GetComputerNmTo2Chr())
        End If
        Dim strPIN As String = CStr(aMainKey.GetValue("PIN"))
        Dim strFirstRunDay As String = CStr(aMainKey.GetValue("FirstRunDay"))
        Dim strRcode As String = CStr(aMainKey.GetValue("Rcode"))
        Dim i_target As Integer = Val(Microsoft.VisualBasic.Right(strFirstRunDay, 2)) + Val(Microsoft.VisualBasic.Right(CStr(aMainKey.GetValue("FirstRunTime")), 2))
        aMainKey.Close()

        ' 登録済みかどうかは Form5.Regstry_read と同じ規則で判定する
        Dim blnActive As Boolean
        If Microsoft.VisualBasic.Left(strRcode, 2) = gMuseigenC Then
            blnActive = (strRcode = gMuseigenC & mActiveTbl(gMuseigen))
        Else
            blnActive = (Microsoft.VisualBasic.Right(strPIN, 2) & strRcode = GetComputerNmTo2Chr() & mActiveTbl(i_target))
        End If

        If blnActive Then
            gActiveGo = "good"
        Else
            gActiveGo = "ng"
            '試用期間を過ぎたら設定を使えなくする（Form5でライセンスキーを設定すると戻る）
            If DateDiff(DateInterval.Day, CDate(strFirstRunDay), Today) > gShiyouKikan Then
                gShiyouFlg = "end"
                MenuSetting.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' The first two characters of the computer name. Form5 checks the PIN's last two characters
    ''' against it.
    ''' </summary>
    Public Function GetComputerNmTo2Chr() As String
        Return Microsoft.VisualBasic.Left(My.Computer.Name, 2)
    End Function

    Private Sub MenuSetting_Click(sender As Object, e As EventArgs) Handles MenuSetting.Click
        Dim frmSetting As New Form2

        frmSetting.ShowDialog()

    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.V Then
            ' Mono's grid also opens the current cell for editing on this key, with the clipboard
            ' text in it: that edit is dropped and the focus given back to the grid.
            DataGridView1.CancelEdit()
            DataGridView1.Focus()
            Common.Paste(DataGridView1, "NewRow")
        ElseIf e.KeyCode = Keys.Delete Then
            Common.Delete(DataGridView1)
        End If

    End Sub

    Private Sub MenuVersion_Click(sender As Object, e As EventArgs) Handles MenuVersion.Click
        Dim frmVersion As New Form5

        frmVersion.ShowDialog()

    End Sub
End Class
