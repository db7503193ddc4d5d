' Shows and checks the license state stored under the current user's registry key
' Software\CsvFileEditer\Common. On load, Regstry_read fills the first-run day, time and PIN boxes
' from the registry. It then compares the saved Rcode with a value built from mActiveTbl and
' switches the form between its registered and trial layouts. btnSettei_Click repeats the same
' comparison against a typed key; on a match it writes Rcode back and enables Form1's menu. Both
' paths share the globals gActiveGo and gShiyouFlg with other code, and btnSettei relies on the
' boxes that the load step filled.
Imports Microsoft.Win32
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MaximizeBox = False
        Me.MinimizeBox = False


        ' The return value is ignored; when the key does not exist, the controls keep their
        ' designer state.
        Regstry_read()

    End Sub

    ''' <summary>
    ''' Returns False only when the registry key is absent; otherwise it fills the controls, picks
    ''' the registered or trial layout and returns True.
    ''' </summary>
    Private Function Regstry_read() As Boolean
        ' キーを開く
        Dim aMainKey As Microsoft.Win32.RegistryKey = Registry.CurrentUser.OpenSubKey("Software\CsvFileEditer\Common", False)

        Dim i_target As Integer
        Dim i_mod As Integer

        If aMainKey Is Nothing Then
            Return False
        Else
            Dim strPIN As String
            Dim strFirstRunDay As String
            Dim strFirstRunTime As String
            Dim strRcode As String
            Dim intData As Integer
            Dim longData As Long
            Dim strAry() As String
            Dim byteArray() As Byte
            ' キーの値をすべて読み込む

            strPIN = CStr(aMainKey.GetValue("PIN"))
            strFirstRunDay = CStr(aMainKey.GetValue("FirstRunDay"))
            strFirstRunTime = CStr(aMainKey.GetValue("FirstRunTime"))
            strRcode = CStr(aMainKey.GetValue("Rcode"))
            intData = CInt(aMainKey.GetValue("int"))
            longData = CLng(aMainKey.GetValue("QWord"))
            strAry = CType(aMainKey.GetValue("StringArray"), String())
            byteArray = CType(aMainKey.GetValue("Bytes"), Byte())
            aMainKey.Close()

            txtFirstRunDay.Text = strFirstRunDay
            txtFirstRunTime.Text = strFirstRunTime
            txtPinCode.Text = strPIN

            ' Rcode is kept in a label rather than the editable box, so btnSettei_Click can
            ' compare the stored key again when gActiveGo is already good.
            lblBlindActivekey.Text = strRcode

            '========================================================================
            i_target = Val(Microsoft.VisualBasic.Right(txtFirstRunDay.Text, 2))
            i_mod = Val(Microsoft.VisualBasic.Right(txtFirstRunTime.Text, 2))
            ' The table index is the sum of the last two characters of the day and the time, read
            ' as numbers. For example, a day ending 12 and a time ending 30 give index 42. Val
            ' turns non-numeric text into 0.
            i_target = i_target + i_mod
            Dim strCalc1 As String
            Dim strCalc2 As String

            Dim strPinTbl As String
            Dim strcect_key As String

            strPinTbl = Microsoft.VisualBasic.Right(strPIN, 2)

            strcect_key = Microsoft.VisualBasic.Left(strRcode, 2)

            ' An Rcode starting with 95 is compared on its own with "95" plus entry 95, with no
            ' PIN or machine part. Any other code gets the PIN's last two characters in front of
            ' it. It must then equal the two characters from Form1.GetComputerNmTo2Chr followed by
            ' the table entry at the date/time index.
            If strcect_key = "95" Then
                strCalc1 = strRcode
                strCalc2 = "95" & mActiveTbl(95)
            Else
                strCalc1 = strPinTbl & strRcode
                strCalc2 = Form1.GetComputerNmTo2Chr() & mActiveTbl(i_target)
            End If


            ' Match: the key entry box and the Settei button are hidden, leaving only OK.
            If strCalc1 = strCalc2 Then

                '正式登録ユーザー
                Me.lblActiveMsg.Text = ""
                lblRunMode.Text = "【全ての機能を利用できます】"
                If strcect_key = "95" Then
                    lblActiveteMode.Text = "正式ユーザー登録済み"
                Else
                    lblActiveteMode.Text = "登録済み"
                End If
                Me.txtActivekey.Text = ""
                Me.txtActivekey.Visible = False
                Me.lblActiveMsg.ForeColor = Color.Black
                Me.lblActiveMsg.Text = ""
                Me.btnSettei.Visible = False
                Me.btnOK.Visible = True
            Else
                ' Mismatch or empty Rcode: shows the key box and sets gActiveGo to ng. The heading
                ' depends on whether gShiyouFlg already marks the trial as ended.
                Me.txtActivekey.Visible = True
                Me.txtActivekey.BackColor = Color.Honeydew
                gActiveGo = "ng"
                If gShiyouFlg = "end" Then
                    lblRunMode.Text = "【試用期限が切れています】"
                Else
                    lblRunMode.Text = "【試用版モード】"
                End If
                lblActiveteMode.Text = "ライセンスキー"
                Me.lblActiveMsg.Text = "ライセンスキーを取得して設定ボタンをクリックして下さい。"
                Me.lblActiveMsg.ForeColor = Color.Blue
                Me.btnSettei.Visible = True
                Me.btnOK.Visible = False
            End If
            Return True
        End If


    End Function

    Private Sub btnSettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettei.Click

        Dim i_target As Integer
        Dim i_mod As Integer


        i_target = Val(Microsoft.VisualBasic.Right(txtFirstRunDay.Text, 2))
        i_mod = Val(Microsoft.VisualBasic.Right(txtFirstRunTime.Text, 2))
        i_target = i_target + i_mod
        Dim strCalc1 As String
        Dim strCalc2 As String
        Dim strActivekey As String

        Dim strPinTbl As String
        Dim strcect_key As String

        ' Reads the boxes that Regstry_read filled, so the index and PIN suffix match those used
        ' at load.
        strPinTbl = Microsoft.VisualBasic.Right(txtPinCode.Text, 2)

        strcect_key = Microsoft.VisualBasic.Left(txtActivekey.Text, 2)

        ' The typed key's prefix decides the key type. When gActiveGo is already good, the stored
        ' label value is compared instead of the typed text.
        If strcect_key = "95" Then
            If gActiveGo = "good" Then
                strCalc1 = lblBlindActivekey.Text
            Else
                strCalc1 = txtActivekey.Text
            End If

            ' A 95 key always uses table entry 95, whatever the run day and time.
            i_target = "95"
            strCalc2 = "95" & mActiveTbl(i_target)
            strActivekey = "95" & mActiveTbl(i_target)
        Else
            If gActiveGo = "good" Then
                strCalc1 = strPinTbl & lblBlindActivekey.Text
            Else
                strCalc1 = strPinTbl & txtActivekey.Text
            End If

            strCalc2 = Form1.GetComputerNmTo2Chr() & mActiveTbl(i_target)
            ' Only the table entry is stored for an ordinary key; Regstry_read adds the PIN suffix
            ' again on the next load.
            strActivekey = mActiveTbl(i_target)
        End If

        If strCalc2 = strCalc1 Then

            Dim MainKey As RegistryKey

            ' HKEY_CURRENT_USER のサブキーを書き込み用として開ける
            MainKey = Registry.CurrentUser.CreateSubKey("Software\CsvFileEditer\Common")


            ' キーを書き込む


            MainKey.SetValue("Rcode", strActivekey)


            Me.txtActivekey.Visible = False
            Me.lblActiveMsg.Text = ""

            ' Sets the shared globals that record the licensed state for the rest of the program.
            gActiveGo = "good"
            gShiyouFlg = "good"
            gActiveGoOver = ""
            lblRunMode.Text = "【全ての機能を利用できます】"

            If strcect_key = "95" Then
                lblActiveteMode.Text = "正式ユーザー登録済み"
                ' For a 95 key, the accepted key stays on screen in a narrowed grey box instead of
                ' being hidden.
                txtActivekey.Text = strCalc2
                txtActivekey.Left = 140
                txtActivekey.Width = 83
                txtActivekey.BackColor = Color.WhiteSmoke
                txtActivekey.Visible = True
            Else
                lblActiveteMode.Text = "正式ユーザー登録済み"
                Me.txtActivekey.Text = ""
                Me.txtActivekey.Visible = False
            End If

            Me.lblActiveMsg.ForeColor = Color.Black
            Me.lblActiveMsg.Text = ""

            ' Licensing enables Form1's settings menu.
            Form1.MenuSetting.Enabled = True

            Me.btnSettei.Visible = False
            Me.btnOK.Visible = True

            Form1.Text = "そのままcsv3 - ライセンス登録が完了しました。"
            MessageBox.Show("ライセンス登録が完了しました。" & vbCrLf, "そのままcsv3")

        Else
            ' Failure restores the same trial layout as Regstry_read before reporting the wrong
            ' key.
            Me.txtActivekey.Visible = True
            Me.txtActivekey.BackColor = Color.Honeydew
            gActiveGo = "ng"
            If gShiyouFlg = "end" Then
                lblRunMode.Text = "【試用期限が切れています】"
            Else
                lblRunMode.Text = "【試用版モード】"
            End If
            lblActiveteMode.Text = "ライセンスキー"
            Me.lblActiveMsg.Text = "ライセンスキーを取得して設定ボタンをクリックして下さい。"
            Me.lblActiveMsg.ForeColor = Color.Blue
            Me.btnSettei.Visible = True
            Me.btnOK.Visible = False

            MessageBox.Show("ライセンスキーが間違っています。" & vbCrLf, "エラー")
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Copies request instructions to the clipboard, followed by the first-run day, time and
        ' PIN separated by commas. These three values are the ones the table index and PIN suffix
        ' are derived from.
        Clipboard.SetText("license.request@mail.example 宛てに下記の情報を送って下さい。" & vbCrLf & "メール件名⇒そのままcsv3 ライセンスキー発行依頼メール" & vbCrLf & "メール本文⇒" & txtFirstRunDay.Text & "," & txtFirstRunTime.Text & "," & txtPinCode.Text)
        MessageBox.Show("ライセンスキー申請に必要な情報をクリップボードにコピーしました。" & vbCrLf & _
                        "メールに張り付けて、license@mail.example へ送信して下さい。" & vbCrLf & _
                        "シングルユーザ版" & gRyokin1 & "円、無制限ユーザ版" & gRyokin9 & "円、" & vbCrLf & _
                        "いずれかのご入金が確認でき次第ライセンスキーをお送りします。" & vbCrLf & _
                        "お問い合わせもメールでどうぞ。" & vbCrLf & _
                        "by Ex.Am.Pl", "そのままcsv3")
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnHelpKounyu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelpKounyu.Click
        ' ShowDialog blocks this form until Form6 is closed.
        Dim frmKounyu As New Form6

        frmKounyu.ShowDialog()

    End Sub
End Class
