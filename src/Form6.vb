''' <summary>
''' Shows the single-user and unlimited-user prices from gRyokin1 and gRyokin9 in a fixed-size
''' dialog that its OK button closes.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MaximizeBox = False
        Me.MinimizeBox = False

        lblRyokin.Text = "シングルユーザ版　" & gRyokin1 & "円" & vbCrLf & "無制限ユーザ版　　" & gRyokin9 & "円"

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
