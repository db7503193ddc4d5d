''' <summary>
''' Options dialog that copies application settings between My.Settings and its controls.
''' ReadingConfig fills the controls on load, and SettingConfig writes them back. The set button
''' saves and closes, the apply button saves and stays open, and cancel closes without writing. Each
''' checkbox handler mirrors its state onto a Form1 menu item at once, so a change shows on that
''' menu even if the dialog is then cancelled. Settings holds the same options as Integer properties
''' over Boolean fields.
''' </summary>
Public Class Form2
    Private appSettings As New Settings()
    Private fileName As String
    'アプリケーション設定保存と読込
    Public Sub SettingConfig()
        My.Settings.BackuDirectry = txtBackuDirectry.Text
        My.Settings.RetsuHabaJido = chkRetsuHaba.Checked
        My.Settings.ViewTextBox = chkViewTextBox.Checked
        My.Settings.IGyomeTitle = chk1Gyome.Checked
        My.Settings.DelmiterJido = chkDelmiter.Checked
        My.Settings.RHeaderR1C1 = chkRHeaderR1C1.Checked
        My.Settings.Backup = chkBackup.Checked

    End Sub
    Public Sub ReadingConfig()
        txtBackuDirectry.Text = My.Settings.BackuDirectry
        ' Setting Checked raises CheckedChanged when the value differs, so loading also brings the
        ' Form1 menu checks in line with the stored settings.
        chkRetsuHaba.Checked = My.Settings.RetsuHabaJido
        chkViewTextBox.Checked = My.Settings.ViewTextBox
        chk1Gyome.Checked = My.Settings.IGyomeTitle
        chkDelmiter.Checked = My.Settings.DelmiterJido
        chkRHeaderR1C1.Checked = My.Settings.RHeaderR1C1
        chkBackup.Checked = My.Settings.Backup

    End Sub


    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        ' GetDirectoryName of the current directory yields its parent, so the label shows the
        ' folder one level above the working directory.
        lblMyDir.Text = System.IO.Path.GetDirectoryName(System.IO.Directory.GetCurrentDirectory)
        ReadingConfig()

    End Sub


    Private Sub btnSettei_Click(sender As Object, e As EventArgs) Handles btnSettei.Click
        SettingConfig()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub chkRHeaderR1C1_CheckedChanged(sender As Object, e As EventArgs) Handles chkRHeaderR1C1.CheckedChanged
        ' Form1 here is that form's default instance, so only the menu on that instance changes,
        ' not on a Form1 created with New.
        Form1.MenuRHeaderR1C1.Checked = chkRHeaderR1C1.Checked

    End Sub

    Private Sub chkRetsuHaba_CheckedChanged(sender As Object, e As EventArgs) Handles chkRetsuHaba.CheckedChanged
        Form1.MenuRetsuhaba.Checked = chkRetsuHaba.Checked

    End Sub


    Private Sub chkViewTextBox_CheckedChanged(sender As Object, e As EventArgs) Handles chkViewTextBox.CheckedChanged
        Form1.MenuViewTextBox.Checked = chkViewTextBox.Checked

    End Sub

    Private Sub chk1Gyome_CheckedChanged(sender As Object, e As EventArgs) Handles chk1Gyome.CheckedChanged
        Form1.Menu1Gyome.Checked = chk1Gyome.Checked

    End Sub

    Private Sub chkDelmiter_CheckedChanged(sender As Object, e As EventArgs) Handles chkDelmiter.CheckedChanged
        Form1.MenuDelmiter.Checked = chkDelmiter.Checked


    End Sub

    Private Sub btnTekiyou_Click(sender As Object, e As EventArgs) Handles btnTekiyou.Click
        SettingConfig()


    End Sub
End Class

''' <summary>
''' Holds the same options as My.Settings, with defaults in its fields; each Integer property keeps
''' only whether the assigned value is nonzero.
''' </summary>
Public Class Settings
    '文字列型のプロパティです。
    Public Property BackuDirectry() As String
        Get
            Return _BackuDirectry
        End Get
        Set(ByVal value As String)
            _BackuDirectry = value
        End Set
    End Property
    Private _BackuDirectry As String = "Text"

    'Integer型のプロパティです。
    Public Property RetsuHaba() As Integer
        Get
            ' CType of a Boolean to Integer gives -1 for True and 0 for False, so this reads -1 by
            ' default; setting 5 stores True and reading then returns -1.
            Return CType(_RetsuHabaJido, Integer)
        End Get
        Set(ByVal value As Integer)
            _RetsuHabaJido = CBool(value)
        End Set
    End Property
    Private _RetsuHabaJido As Boolean = True
    Public Property ViewTextBox() As Integer
        Get
            Return CType(_ViewTextBox, Integer)
        End Get
        Set(ByVal value As Integer)
            _ViewTextBox = CBool(value)
        End Set
    End Property
    Private _ViewTextBox As Boolean = False
    Public Property IGyomeTitle() As Integer
        Get
            Return CType(_IGyomeTitle, Integer)
        End Get
        Set(ByVal value As Integer)
            _IGyomeTitle = CBool(value)
        End Set
    End Property
    Private _IGyomeTitle As Boolean = False
    Public Property DelmiterJido() As Integer
        Get
            Return CType(_DelmiterJido, Integer)
        End Get
        Set(ByVal value As Integer)
            _DelmiterJido = CBool(value)
        End Set
    End Property
    Private _DelmiterJido As Boolean = True
    Public Property RHeaderR1C1() As Integer
        Get
            Return CType(_RHeaderR1C1, Integer)
        End Get
        Set(ByVal value As Integer)
            _RHeaderR1C1 = CBool(value)
        End Set
    End Property
    Private _RHeaderR1C1 As Boolean = False

End Class
