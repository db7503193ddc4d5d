<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkRetsuHaba = New System.Windows.Forms.CheckBox()
        Me.chkViewTextBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chk1Gyome = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBackuDirectry = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblMyDir = New System.Windows.Forms.Label()
        Me.btnSettei = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.chkDelmiter = New System.Windows.Forms.CheckBox()
        Me.chkRHeaderR1C1 = New System.Windows.Forms.CheckBox()
        Me.chkBackup = New System.Windows.Forms.CheckBox()
        Me.btnTekiyou = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'chkRetsuHaba
        '
        Me.chkRetsuHaba.AutoSize = True
        Me.chkRetsuHaba.Checked = True
        Me.chkRetsuHaba.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRetsuHaba.Location = New System.Drawing.Point(26, 45)
        Me.chkRetsuHaba.Name = "chkRetsuHaba"
        Me.chkRetsuHaba.Size = New System.Drawing.Size(202, 16)
        Me.chkRetsuHaba.TabIndex = 3
        Me.chkRetsuHaba.Text = "列幅をデータに合わせて自動調整する"
        Me.chkRetsuHaba.UseVisualStyleBackColor = True
        '
        'chkViewTextBox
        '
        Me.chkViewTextBox.AutoSize = True
        Me.chkViewTextBox.Location = New System.Drawing.Point(26, 67)
        Me.chkViewTextBox.Name = "chkViewTextBox"
        Me.chkViewTextBox.Size = New System.Drawing.Size(145, 16)
        Me.chkViewTextBox.TabIndex = 4
        Me.chkViewTextBox.Text = "上部にテキストを表示する"
        Me.chkViewTextBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "読み込み時の設定"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chk1Gyome
        '
        Me.chk1Gyome.AutoSize = True
        Me.chk1Gyome.Location = New System.Drawing.Point(26, 90)
        Me.chk1Gyome.Name = "chk1Gyome"
        Me.chk1Gyome.Size = New System.Drawing.Size(169, 16)
        Me.chk1Gyome.TabIndex = 5
        Me.chk1Gyome.Text = "1行目をタイトルとして読み込む"
        Me.chk1Gyome.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(42, 136)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(129, 16)
        Me.RadioButton1.TabIndex = 7
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "カンマ固定で読み込む"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(188, 136)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(119, 16)
        Me.RadioButton2.TabIndex = 8
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "タブ固定で読み込む"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label3.Location = New System.Drawing.Point(12, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 18)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "書き込み時の設定"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBackuDirectry
        '
        Me.txtBackuDirectry.Location = New System.Drawing.Point(141, 247)
        Me.txtBackuDirectry.Name = "txtBackuDirectry"
        Me.txtBackuDirectry.Size = New System.Drawing.Size(150, 19)
        Me.txtBackuDirectry.TabIndex = 11
        Me.txtBackuDirectry.Text = "Backup"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(45, 250)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "バックアップフォルダ"
        '
        'lblMyDir
        '
        Me.lblMyDir.AutoSize = True
        Me.lblMyDir.Location = New System.Drawing.Point(208, 3)
        Me.lblMyDir.Name = "lblMyDir"
        Me.lblMyDir.Size = New System.Drawing.Size(38, 12)
        Me.lblMyDir.TabIndex = 8
        Me.lblMyDir.Text = "Label5"
        Me.lblMyDir.Visible = False
        '
        'btnSettei
        '
        Me.btnSettei.Location = New System.Drawing.Point(98, 290)
        Me.btnSettei.Name = "btnSettei"
        Me.btnSettei.Size = New System.Drawing.Size(62, 21)
        Me.btnSettei.TabIndex = 1
        Me.btnSettei.Text = "OK"
        Me.btnSettei.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(171, 290)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(63, 21)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'chkDelmiter
        '
        Me.chkDelmiter.AutoSize = True
        Me.chkDelmiter.Location = New System.Drawing.Point(26, 113)
        Me.chkDelmiter.Name = "chkDelmiter"
        Me.chkDelmiter.Size = New System.Drawing.Size(210, 16)
        Me.chkDelmiter.TabIndex = 6
        Me.chkDelmiter.Text = "CSVの区切り文字を自動的に判別する"
        Me.chkDelmiter.UseVisualStyleBackColor = True
        '
        'chkRHeaderR1C1
        '
        Me.chkRHeaderR1C1.AutoSize = True
        Me.chkRHeaderR1C1.Location = New System.Drawing.Point(27, 162)
        Me.chkRHeaderR1C1.Name = "chkRHeaderR1C1"
        Me.chkRHeaderR1C1.Size = New System.Drawing.Size(161, 16)
        Me.chkRHeaderR1C1.TabIndex = 9
        Me.chkRHeaderR1C1.Text = "行ヘッダーをR1C1表記にする"
        Me.chkRHeaderR1C1.UseVisualStyleBackColor = True
        '
        'chkBackup
        '
        Me.chkBackup.AutoSize = True
        Me.chkBackup.Location = New System.Drawing.Point(27, 227)
        Me.chkBackup.Name = "chkBackup"
        Me.chkBackup.Size = New System.Drawing.Size(192, 16)
        Me.chkBackup.TabIndex = 10
        Me.chkBackup.Text = "書き込み前にファイルバックアップする"
        Me.chkBackup.UseVisualStyleBackColor = True
        '
        'btnTekiyou
        '
        Me.btnTekiyou.Location = New System.Drawing.Point(244, 290)
        Me.btnTekiyou.Name = "btnTekiyou"
        Me.btnTekiyou.Size = New System.Drawing.Size(63, 21)
        Me.btnTekiyou.TabIndex = 14
        Me.btnTekiyou.Text = "適用"
        Me.btnTekiyou.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(318, 323)
        Me.Controls.Add(Me.btnTekiyou)
        Me.Controls.Add(Me.chkBackup)
        Me.Controls.Add(Me.chkRHeaderR1C1)
        Me.Controls.Add(Me.chkDelmiter)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSettei)
        Me.Controls.Add(Me.lblMyDir)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtBackuDirectry)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.chk1Gyome)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkViewTextBox)
        Me.Controls.Add(Me.chkRetsuHaba)
        Me.Name = "Form2"
        Me.Text = "設定保存"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkRetsuHaba As System.Windows.Forms.CheckBox
    Friend WithEvents chkViewTextBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chk1Gyome As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBackuDirectry As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblMyDir As System.Windows.Forms.Label
    Friend WithEvents btnSettei As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents chkDelmiter As System.Windows.Forms.CheckBox
    Friend WithEvents chkRHeaderR1C1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBackup As System.Windows.Forms.CheckBox
    Friend WithEvents btnTekiyou As System.Windows.Forms.Button
End Class
