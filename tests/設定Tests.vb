''' <summary>
''' Checks the password gate of the settings screen: the queued text goes to the password form, and
''' only "1280" leaves the screen open without messages. Other text shows the error message, which
''' takes the queued OK, and closes it.
''' </summary>
Public Class 設定Tests

    <Theory>
    <InlineData("1280", True)>
    <InlineData("1281", False)>
    <InlineData("", False)>
    Public Sub パスワードが合えば設定画面が開いたままになる(ByVal strPassWord As String, ByVal blnOpen As Boolean)
        Dim frm As FrmH1280KC_設定

        Call sub初期処理()
        frm = New FrmH1280KC_設定
        sub応答(strPassWord, DialogResult.OK)
        frm.Show()
        sub待つ()

        Assert.Equal("商品ＣＳＶ取込　設定", frm.CntHP.mcntHP_NAME(0))
        Assert.Equal(blnOpen, frm.Visible)
        Assert.Equal(If(blnOpen, {}, {"パスワードが違います。処理を終了します。"}), gcolメッセージ)
        If blnOpen Then
            sub押す(frm, Keys.F1)
            Assert.False(frm.Visible)
        End If
    End Sub

End Class
