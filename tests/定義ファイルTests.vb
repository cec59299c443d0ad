''' <summary>
''' xUnit tests that press keys on the definition change screen through CntFP.cntFkey_Down_Chk, then
''' check the written XML file, the messages collected in gcolメッセージ and the panel's message line.
''' Key 9 writes the screen to a definition file and key 8 reads one back, with the dialog answers
''' supplied beforehand through sub応答. With gobjCommDB.gintSYS_TYPE set to 1, the fixed file
''' H1280KC_商品CSV取込.Xml in gstrIniCSV_READ_PATH is used with no file dialog. The tests set these
''' module-level globals directly.
''' </summary>
Public Class 定義ファイルTests

    <Fact>
    Public Sub 書出した定義を読み込むと同じ画面になる()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()
        Dim strPath As String = fnc作業フォルダ()
        Dim strFile As String = IO.Path.Combine(strPath, "H1280KC_abc.xml")
        Dim str書出し前 As String

        frm.txtName.Text = "試験定義"
        frm.txtSyubetu_Nm.Text = "種別Ａ"
        frm.ChkSyobetu.Checked = True
        frm.ChkHeder.Checked = False
        gChkT(2).Checked = True
        gtxtC(2).Text = "7"
        gchkM(2).Checked = True
        gChkT(5).Checked = False
        gchkSyohnAuto.Checked = True
        ' The snapshot is taken before gtxtC(4) is blanked, so the final equality needs the blank
        ' column, written as 0, to read back as it was in the snapshot.
        str書出し前 = fnc画面(frm)
        ' 空の列は列 0 として書く
        gtxtC(4).Text = ""

        ' 接頭辞のない abc.xml は H1280KC_abc.xml に書く（作成の確認、登録しました）
        sub応答(IO.Path.Combine(strPath, "abc.xml"), DialogResult.OK, DialogResult.OK)
        frm.CntFP.cntFkey_Down_Chk(9)
        Assert.True(IO.File.Exists(strFile))
        Assert.Contains("H1280KC_abc.xml を登録しました", gcolメッセージ.Last())
        ' The file is decoded as Shift_JIS, and its XML declaration must name that same encoding.
        Assert.Contains("encoding=""shift_jis""", frm.Shift_JIS.GetString(IO.File.ReadAllBytes(strFile)))
        Assert.Contains("試験定義", frm.Shift_JIS.GetString(IO.File.ReadAllBytes(strFile)))

        ' Key 10 must change the screen, so the later equality proves that the read restored it.
        frm.CntFP.cntFkey_Down_Chk(10)
        Assert.NotEqual(str書出し前, fnc画面(frm))

        sub応答(strFile)
        frm.CntFP.cntFkey_Down_Chk(8)
        Assert.Equal(str書出し前, fnc画面(frm))
        ' A successful read leaves the message line empty.
        Assert.Equal("", frm.CntFP.mcntFPstrMsg)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 書出しは定義ファイル名にならない名前を断る()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()
        Dim strPath As String = fnc作業フォルダ()

        sub応答(IO.Path.Combine(strPath, "abc.txt"), DialogResult.OK, DialogResult.OK)
        frm.CntFP.cntFkey_Down_Chk(9)
        ' The H1280KC_ prefix is added before the name is checked, so the message shows
        ' H1280KC_abc.txt.
        Assert.Contains("商品ＣＳＶ取込定義ファイル以外 : H1280KC_abc.txt が選択されました。", gcolメッセージ)
        Assert.Equal("商品ＣＳＶ取込定義ファイル以外を指定しました。", frm.CntFP.mcntFPstrMsg)
        ' A rejected name writes nothing into the folder.
        Assert.Empty(IO.Directory.GetFiles(strPath))
        frm.Close()
    End Sub

    <Fact>
    Public Sub 読込の取消と定義ファイル以外はメッセージを出す()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()
        Dim strPath As String = fnc作業フォルダ()

        ' A Nothing answer acts as a cancelled selection and gives message 21.
        sub応答(New Object() {Nothing})
        frm.CntFP.cntFkey_Down_Chk(8)
        Assert.Equal("ファイルの選択が中止されました。", frm.CntFP.mcntFPstrMsg)

        IO.File.WriteAllText(IO.Path.Combine(strPath, "other.xml"), "")
        ' The name lacks the H1280KC_ prefix, so the file is rejected without being read, even
        ' though it is empty.
        sub応答(IO.Path.Combine(strPath, "other.xml"))
        frm.CntFP.cntFkey_Down_Chk(8)
        Assert.Contains("商品ＣＳＶ取込定義ファイル以外 : other.xml が選択されました。", gcolメッセージ)
        Assert.Equal("商品ＣＳＶ取込定義ファイル以外が、選択されました。", frm.CntFP.mcntFPstrMsg)
        frm.Close()
    End Sub

    <Fact>
    Public Sub 種別1は固定のファイルをダイアログなしで読み書きする()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()
        Dim str書出し前 As String

        ' Set after the form exists, so the system type is read when the key is pressed.
        gobjCommDB.gintSYS_TYPE = 1
        gstrIniCSV_READ_PATH = fnc作業フォルダ()

        ' ファイルがなければ状態 2、メッセージ 22
        sub応答()
        frm.CntFP.cntFkey_Down_Chk(8)
        ' pfcCSV_READ_Main returns status 2 when the fixed file does not exist.
        Assert.Equal(2, gobjCommDB.mintCSV_Read_Status)
        Assert.Equal("定義ファイルがありません。", frm.CntFP.mcntFPstrMsg)

        gtxtC(4).Text = "9"
        str書出し前 = fnc画面(frm)
        ' Only one answer is needed, because no file dialog is shown in type 1.
        sub応答(DialogResult.OK)
        frm.CntFP.cntFkey_Down_Chk(9)
        Assert.True(IO.File.Exists(IO.Path.Combine(gstrIniCSV_READ_PATH, "H1280KC_商品CSV取込.Xml")))
        ' Single requires exactly one message for the whole write.
        Assert.Contains("を登録しました", gcolメッセージ.Single())

        ' Changing the value after the snapshot lets the read prove it restored "9".
        gtxtC(4).Text = "0"
        frm.CntFP.cntFkey_Down_Chk(8)
        Assert.Equal(str書出し前, fnc画面(frm))
        frm.Close()
    End Sub

    <Fact>
    Public Sub 読めない定義ファイルはメッセージ90を出して画面を閉じる()
        Dim frm As FrmH1280KC_変更 = fnc変更画面_表示()

        gobjCommDB.gintSYS_TYPE = 1
        gstrIniCSV_READ_PATH = fnc作業フォルダ()
        IO.File.WriteAllText(IO.Path.Combine(gstrIniCSV_READ_PATH, "H1280KC_商品CSV取込.Xml"), "<壊れた定義")

        sub応答(DialogResult.OK)
        frm.CntFP.cntFkey_Down_Chk(8)
        ' Only message 90 is shown for an unreadable file, and the form is then hidden.
        Assert.Equal({"定義ファイルが読み込めません。"}, gcolメッセージ)
        Assert.False(frm.Visible)
    End Sub

End Class
