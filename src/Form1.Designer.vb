<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuRetsuhaba = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuViewTextBox = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu1Gyome = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuDelmiter = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRHeaderR1C1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVersion = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuTool, Me.MenuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuTool
        '
        Me.MenuTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSetting, Me.ToolStripSeparator1, Me.MenuRetsuhaba, Me.MenuViewTextBox, Me.Menu1Gyome, Me.MenuDelmiter, Me.MenuRHeaderR1C1})
        Me.MenuTool.Name = "MenuTool"
        Me.MenuTool.Size = New System.Drawing.Size(60, 20)
        Me.MenuTool.Text = "ツール(&T)"
        '
        'MenuSetting
        '
        Me.MenuSetting.Name = "MenuSetting"
        Me.MenuSetting.Size = New System.Drawing.Size(270, 22)
        Me.MenuSetting.Text = "設定(&S)..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(267, 6)
        '
        'MenuRetsuhaba
        '
        Me.MenuRetsuhaba.Name = "MenuRetsuhaba"
        Me.MenuRetsuhaba.Size = New System.Drawing.Size(270, 22)
        Me.MenuRetsuhaba.Text = "列幅をデータに合わせて自動調整する"
        '
        'MenuViewTextBox
        '
        Me.MenuViewTextBox.Name = "MenuViewTextBox"
        Me.MenuViewTextBox.Size = New System.Drawing.Size(270, 22)
        Me.MenuViewTextBox.Text = "上部にテキストを表示する"
        '
        'Menu1Gyome
        '
        Me.Menu1Gyome.Name = "Menu1Gyome"
        Me.Menu1Gyome.Size = New System.Drawing.Size(270, 22)
        Me.Menu1Gyome.Text = "1行目をタイトルとして読み込む"
        '
        'MenuDelmiter
        '
        Me.MenuDelmiter.Name = "MenuDelmiter"
        Me.MenuDelmiter.Size = New System.Drawing.Size(270, 22)
        Me.MenuDelmiter.Text = "CSVの区切り文字を自動的に判別する"
        '
        'MenuRHeaderR1C1
        '
        Me.MenuRHeaderR1C1.Name = "MenuRHeaderR1C1"
        Me.MenuRHeaderR1C1.Size = New System.Drawing.Size(270, 22)
        Me.MenuRHeaderR1C1.Text = "行ヘッダーをR1C1表記にする"
        '
        'MenuHelp
        '
        Me.MenuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuVersion})
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.Size = New System.Drawing.Size(65, 20)
        Me.MenuHelp.Text = "ヘルプ(&H)"
        '
        'MenuVersion
        '
        Me.MenuVersion.Name = "MenuVersion"
        Me.MenuVersion.Size = New System.Drawing.Size(180, 22)
        Me.MenuVersion.Text = "バージョン情報(&A)..."
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnCount = 10
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 24)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(784, 437)
        Me.DataGridView1.TabIndex = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = gMeName
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuRetsuhaba As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuViewTextBox As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu1Gyome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDelmiter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRHeaderR1C1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
