''' <summary>
''' スーパーバイザーパスワード入力
''' </summary>
Public Class FrmPassWord

    ''' <summary>
    ''' 入力した番号（未入力・数字以外は -1）
    ''' </summary>
    Public mintPassWord As Integer = -1

    ''' <summary>
    ''' The same form instance can be shown more than once, so the box is cleared each time and an
    ''' earlier entry never carries over.
    ''' </summary>
    Private Sub FrmPassWord_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtPassWord.Text = ""
        txtPassWord.Focus()
    End Sub

    Private Sub FrmPassWord_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Like "*[!0-9]*" matches any text holding a non-digit, so only non-empty all-digit text
        ' is converted: "0123" gives 123, while "12a" or "" gives -1.
        If txtPassWord.Text <> "" And Not txtPassWord.Text Like "*[!0-9]*" Then
            mintPassWord = CInt(txtPassWord.Text)
        Else
            mintPassWord = -1
        End If
    End Sub

End Class
