''' <summary>
''' Drives the definition change screen through key presses and checks both its controls and the
''' global definition state. Each test opens the screen with fnc変更画面_表示 and queues dialog answers
''' with sub応答 before the key that raises dialogs. It then presses keys with sub押す and reads
''' gcolメッセージ and the globals. The title, flags and gudt項目Data change only when F12 commits; F1, and
''' a cancelled confirmation, leave them as loaded.
''' </summary>
Public Class 定義変更Tests

    <Fact>
    Public Sub F12確定は画面を定義に入れて閉じる()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()

        frm.txtName.Text = "確定した名称"
        frm.ChkSyobetu.Checked = True
        gChkT(2).Checked = True
        gtxtC(2).Text = "7"
        gChkT(4).Checked = True
        ' An empty column on a checked row counts as column 0 and is only warned about, as the row
        ' 4 サブ message shows.
        gtxtC(4).Text = ""
        gChkT(103).Checked = True
        ' Column 2 is already used by row 5 漢字 in the default definition, which raises the
        ' same-column confirmation.
        gtxtC(103).Text = "2"

        ' No answers are queued, so every message box gets OK and the confirmation is accepted.
        sub応答()
        sub押す(frm, Keys.F12)
        ' 列 0 か空の取込行は警告、同じ列の取込行は確認
        Assert.Contains("サブ : 列 ０ は、無視されます。", gcolメッセージ)
        Assert.Contains("漢字 : と 免税区分 :が、同一列を参照しています。", gcolメッセージ)
        Assert.True(frm.gblnSetFlag)
        Assert.False(frm.Visible)

        Assert.Equal("確定した名称", gstrH1280KCTitle)
        Assert.Equal(1, gint1LineFlag)
        Assert.Equal(1, gudt項目Data(2).intFlag)
        Assert.Equal(7, gudt項目Data(2).intColam)
        Assert.True(gobjSyohn_KC.mbln有効(2))
        ' 行 103 は有効フラグ 108
        Assert.True(gobjSyohn_KC.mbln有効(108))
        Assert.Equal(124, gintMax_colam)
    End Sub

    <Fact>
    Public Sub F12確定は同一列の確認を取り消すと確定しない()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()

        gChkT(2).Checked = True
        gtxtC(2).Text = "2"
        ' Column 2 again collides with row 5 漢字, and cancelling that confirmation makes F12 report
        ' the error and keep the screen open.
        sub応答(DialogResult.Cancel)
        sub押す(frm, Keys.F12)
        Assert.Equal("定義エラーの為、確定できません。", gcolメッセージ.Last())
        Assert.True(frm.Visible)
        Assert.False(frm.gblnSetFlag)
        ' The edited column was not written to the definition.
        Assert.Equal(0, gudt項目Data(2).intColam)
        frm.Close()
    End Sub

    <Fact>
    Public Sub F10初期化とF3中止とF1戻る()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()
        ' Snapshot of the screen as opened, compared again after F3.
        Dim str表示 As String = fnc画面(frm)

        gchkSyohnAuto.Checked = True
        ' F5 は何もしない
        sub押す(frm, Keys.F5)
        Assert.True(gchkSyohnAuto.Checked)
        sub押す(frm, Keys.F10)
        For inti As Integer = 2 To gintSyohn_Max
            ' After F10 every column is "0", and only row 3, whose import box can't be changed,
            ' stays imported and compared.
            Assert.Equal(inti = 3, gChkT(inti).Checked)
            Assert.Equal("0", gtxtC(inti).Text)
            Assert.Equal(inti = 3, gchkM(inti).Checked)
        Next
        Assert.False(gchkSyohnAuto.Checked)
        Assert.Equal(Color.Gray, frm.lblSyohnAuto.ForeColor)

        sub押す(frm, Keys.F3)
        ' F3 brings back what was shown at opening, undoing both F10 and the auto flag.
        Assert.Equal(str表示, fnc画面(frm))

        gtxtC(2).Text = "7"
        sub押す(frm, Keys.F1)
        Assert.False(frm.Visible)
        Assert.False(frm.gblnSetFlag)
        ' F1 closes without writing the column 7 edit.
        Assert.Equal(0, gudt項目Data(2).intColam)
    End Sub

    <Fact>
    Public Sub 上下キーは列を行2と74の間で回りEnterは比較を飛ばす()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()

        gtxtC(2).Focus()
        ' Up from row 2 wraps to row 74, and Down from row 74 wraps back to row 2.
        sub押す(frm, Keys.Up)
        Assert.Same(gtxtC(74), frm.ActiveControl)
        sub押す(frm, Keys.Down)
        Assert.Same(gtxtC(2), frm.ActiveControl)
        sub押す(frm, Keys.Down)
        Assert.Same(gtxtC(3), frm.ActiveControl)

        ' 行 2 の比較は表示、行 3 の取込は変更不可なので行 3 の列へ
        gtxtC(2).Focus()
        sub押す(frm, Keys.Enter)
        Assert.Same(gtxtC(3), frm.ActiveControl)
        ' 行 74 の比較は非表示なので行 75 の取込へ
        gtxtC(74).Focus()
        sub押す(frm, Keys.Enter)
        Assert.Same(gChkT(75), frm.ActiveControl)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 商品コード自動は行3の列と比較を消す()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()

        gchkSyohnAuto.Checked = True
        ' Ticking auto clears row 3's column to "0", unticks its compare box and turns the label
        ' red.
        Assert.Equal("0", gtxtC(3).Text)
        Assert.False(gchkM(3).Checked)
        Assert.Equal(Color.Red, frm.lblSyohnAuto.ForeColor)
        gchkSyohnAuto.Checked = False
        Assert.Equal(Color.Gray, frm.lblSyohnAuto.ForeColor)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 表示専用は入力できずF1だけが効く()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示(True)
        Dim str表示 As String = fnc画面(frm)

        Assert.False(frm.txtName.Enabled)
        Assert.False(gchkSyohnAuto.Enabled)
        For inti As Integer = 2 To gintSyohn_Max
            Assert.False(gChkT(inti).Enabled Or gtxtC(inti).Enabled Or gchkM(inti).Enabled)
        Next

        sub応答()
        ' Messages were just cleared and no answers are queued, so an empty message list and an
        ' unchanged snapshot show that each of these keys is ignored.
        For Each key As Keys In {Keys.F2, Keys.F3, Keys.F8, Keys.F9, Keys.F10, Keys.F12}
            sub押す(frm, key)
        Next
        Assert.Empty(gcolメッセージ)
        Assert.True(frm.Visible)
        Assert.Equal(str表示, fnc画面(frm))

        sub押す(frm, Keys.F1)
        Assert.False(frm.Visible)
    End Sub

End Class
