Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Form2's check box handlers keep these in step while the settings dialog is open.
        MenuRetsuhaba.Checked = My.Settings.RetsuHabaJido
        MenuViewTextBox.Checked = My.Settings.ViewTextBox
        Menu1Gyome.Checked = My.Settings.IGyomeTitle
        MenuDelmiter.Checked = My.Settings.DelmiterJido
        MenuRHeaderR1C1.Checked = My.Settings.RHeaderR1C1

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

    Private Sub MenuVersion_Click(sender As Object, e As EventArgs) Handles MenuVersion.Click
        Dim frmVersion As New Form5

        frmVersion.ShowDialog()

    End Sub
End Class
