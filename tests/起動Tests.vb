''' <summary>
''' Checks startup: the default definition fills the change screen's name, kind, flags, row labels,
''' import boxes and columns, and one row takes its default column.
''' </summary>
Public Class 起動Tests

    <Fact>
    Public Sub 既定の定義を読み込んで画面に表示する()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()

        With frm
            Assert.Equal("標準商品ＣＳＶ取込", .txtName.Text)
            Assert.Equal("商品マスタ", .txtSyubetu_Nm.Text)
            Assert.False(.ChkSyobetu.Checked)
            Assert.True(.ChkHeder.Checked)
            Assert.Equal("ＣＳＶ取込定義　設定", .CntHP.mcntHP_NAME(0))
        End With
        ' 行 3 商品: 取込（変更不可）、列 1、比較あり
        Assert.Equal("商品 :", glblM(3).Text)
        Assert.True(gChkT(3).Checked)
        Assert.False(gChkT(3).Enabled)
        Assert.Equal("1", gtxtC(3).Text)
        Assert.True(gchkM(3).Checked)
        Assert.Equal("漢字 :", glblM(5).Text)
        Assert.Equal("2", gtxtC(5).Text)
        Assert.False(gChkT(2).Checked)
        ' 既定値で補う行（画像ファイル名）
        Assert.Equal("画像ファイル名 :", glblM(102).Text)
        Assert.Equal("102", gtxtC(102).Text)

        ' Where keeps the enabled key numbers, so an exact match means only these six of 1 to 24
        ' are enabled.
        Assert.Equal({1, 3, 8, 9, 10, 12}, Enumerable.Range(1, 24).Where(Function(i) frm.CntFP.mcntFPintF_FUNC(i)))
        frm.Close()
    End Sub

End Class
