<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtPinCode = New System.Windows.Forms.TextBox
        Me.txtFirstRunTime = New System.Windows.Forms.TextBox
        Me.txtFirstRunDay = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblActiveMsg = New System.Windows.Forms.Label
        Me.lblBlindActivekey = New System.Windows.Forms.Label
        Me.btnSettei = New System.Windows.Forms.Button
        Me.lblActiveteMode = New System.Windows.Forms.Label
        Me.txtActivekey = New System.Windows.Forms.TextBox
        Me.lblRunMode = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnHelpKounyu = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 12)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "そのままCSV3（CsvFileeiter3）"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Version  1.1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Copyrright(C) by Ex.Am.Pl"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPinCode)
        Me.GroupBox1.Controls.Add(Me.txtFirstRunTime)
        Me.GroupBox1.Controls.Add(Me.txtFirstRunDay)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(28, 121)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(315, 78)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "システム情報"
        '
        'txtPinCode
        '
        Me.txtPinCode.BackColor = System.Drawing.SystemColors.Control
        Me.txtPinCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPinCode.Location = New System.Drawing.Point(107, 51)
        Me.txtPinCode.Name = "txtPinCode"
        Me.txtPinCode.ReadOnly = True
        Me.txtPinCode.Size = New System.Drawing.Size(72, 12)
        Me.txtPinCode.TabIndex = 22
        Me.txtPinCode.TabStop = False
        '
        'txtFirstRunTime
        '
        Me.txtFirstRunTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFirstRunTime.Location = New System.Drawing.Point(185, 28)
        Me.txtFirstRunTime.Name = "txtFirstRunTime"
        Me.txtFirstRunTime.ReadOnly = True
        Me.txtFirstRunTime.Size = New System.Drawing.Size(46, 12)
        Me.txtFirstRunTime.TabIndex = 21
        Me.txtFirstRunTime.TabStop = False
        '
        'txtFirstRunDay
        '
        Me.txtFirstRunDay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFirstRunDay.Location = New System.Drawing.Point(107, 28)
        Me.txtFirstRunDay.Name = "txtFirstRunDay"
        Me.txtFirstRunDay.ReadOnly = True
        Me.txtFirstRunDay.Size = New System.Drawing.Size(72, 12)
        Me.txtFirstRunDay.TabIndex = 20
        Me.txtFirstRunDay.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 12)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "PINコード"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "利用開始日"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 322)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 21)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "ユーザー登録キー発行依頼"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'lblActiveMsg
        '
        Me.lblActiveMsg.AutoSize = True
        Me.lblActiveMsg.Location = New System.Drawing.Point(24, 50)
        Me.lblActiveMsg.Name = "lblActiveMsg"
        Me.lblActiveMsg.Size = New System.Drawing.Size(41, 12)
        Me.lblActiveMsg.TabIndex = 20
        Me.lblActiveMsg.Text = "未登録"
        '
        'lblBlindActivekey
        '
        Me.lblBlindActivekey.AutoSize = True
        Me.lblBlindActivekey.Location = New System.Drawing.Point(254, 27)
        Me.lblBlindActivekey.Name = "lblBlindActivekey"
        Me.lblBlindActivekey.Size = New System.Drawing.Size(41, 12)
        Me.lblBlindActivekey.TabIndex = 19
        Me.lblBlindActivekey.Text = "未登録"
        Me.lblBlindActivekey.Visible = False
        '
        'btnSettei
        '
        Me.btnSettei.Location = New System.Drawing.Point(282, 322)
        Me.btnSettei.Name = "btnSettei"
        Me.btnSettei.Size = New System.Drawing.Size(62, 21)
        Me.btnSettei.TabIndex = 18
        Me.btnSettei.Text = "設定"
        Me.btnSettei.UseVisualStyleBackColor = True
        '
        'lblActiveteMode
        '
        Me.lblActiveteMode.AutoSize = True
        Me.lblActiveteMode.Location = New System.Drawing.Point(24, 27)
        Me.lblActiveteMode.Name = "lblActiveteMode"
        Me.lblActiveteMode.Size = New System.Drawing.Size(70, 12)
        Me.lblActiveteMode.TabIndex = 12
        Me.lblActiveteMode.Text = "ライセンスキー"
        '
        'txtActivekey
        '
        Me.txtActivekey.Location = New System.Drawing.Point(115, 24)
        Me.txtActivekey.Name = "txtActivekey"
        Me.txtActivekey.Size = New System.Drawing.Size(108, 19)
        Me.txtActivekey.TabIndex = 1
        '
        'lblRunMode
        '
        Me.lblRunMode.AutoSize = True
        Me.lblRunMode.Location = New System.Drawing.Point(198, 31)
        Me.lblRunMode.Name = "lblRunMode"
        Me.lblRunMode.Size = New System.Drawing.Size(41, 12)
        Me.lblRunMode.TabIndex = 21
        Me.lblRunMode.Text = "未登録"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnHelpKounyu)
        Me.GroupBox2.Controls.Add(Me.lblActiveteMode)
        Me.GroupBox2.Controls.Add(Me.lblActiveMsg)
        Me.GroupBox2.Controls.Add(Me.txtActivekey)
        Me.GroupBox2.Controls.Add(Me.lblBlindActivekey)
        Me.GroupBox2.Location = New System.Drawing.Point(25, 217)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(318, 71)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ユーザ登録状態"
        '
        'btnHelpKounyu
        '
        Me.btnHelpKounyu.Location = New System.Drawing.Point(233, 23)
        Me.btnHelpKounyu.Name = "btnHelpKounyu"
        Me.btnHelpKounyu.Size = New System.Drawing.Size(79, 21)
        Me.btnHelpKounyu.TabIndex = 24
        Me.btnHelpKounyu.Text = "購入方法"
        Me.btnHelpKounyu.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(281, 322)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(62, 21)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 355)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblRunMode)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnSettei)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form5"
        Me.Text = "バージョン情報"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblActiveteMode As System.Windows.Forms.Label
    Friend WithEvents txtActivekey As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSettei As System.Windows.Forms.Button
    Friend WithEvents lblBlindActivekey As System.Windows.Forms.Label
    Friend WithEvents txtPinCode As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstRunTime As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstRunDay As System.Windows.Forms.TextBox
    Friend WithEvents lblActiveMsg As System.Windows.Forms.Label
    Friend WithEvents lblRunMode As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnHelpKounyu As System.Windows.Forms.Button
End Class
