' Turns the comma-separated screen-definition strings held in hXml画面定義 into numbered item slots,
' plus a few title, flag and printer globals. Each string is split and handed, with a fixed slot
' number, to sub各項目定義変換処理, so the slot a definition lands in depends only on the number written
' beside it here. Definitions that may be absent follow one of three patterns. Some are handed to
' a helper routine (subXml75_To_97_SET, subXml98_SET, subXml99_To_101_SET), some get a default
' string built inline, and the rest are simply skipped. The report header definition and the
' printer name are taken last, after every item slot.
Imports H1280KC.ModH1280KC_Main

Partial Public Class FrmH1280KC_変更
    Inherits Form

    '2019/12/17 標準修正（店実在庫展開なし分対応）---------------------STR 変更
    '----------------------------------------------------------------------------------
    Public Sub subXml_to_項目Data()

        ' One work array is reused for every split; each Split call replaces it, so nothing from
        ' the previous definition carries over into the next conversion call.
        Dim strSplitWk() As String
        ' Receives a default definition string when an optional element is absent; it is split
        ' exactly like the XML text, so it goes through the same conversion routine.
        Dim strWk動的帳票ヘッダー定義 As String = ""

        ' Slot 0 gets its column value here, before the title definition is converted into the
        ' same slot further down, so that conversion runs with this value already in place.
        gudt項目Data(0).intColam = 14

        ' Only element 1, the second comma-separated part, is used, and it is trimmed; a string
        ' with no comma splits into one element and indexing 1 raises IndexOutOfRangeException.
        strSplitWk = Split(hXml画面定義.Xml名称, ",")
        gstrH1280KCTitle = Trim(strSplitWk(1))

        ' The same title string is split again later and converted into slot 0; here only its
        ' second part is kept as the header title.
        strSplitWk = Split(hXml画面定義.Xmlタイトル, ",")
        gHeaderTitle = Trim(strSplitWk(1))

        ' Element 2 goes untrimmed into the one-line flag and element 1, trimmed, into the kind,
        ' so this string needs at least three parts, e.g. "x,A,1" gives flag "1" and kind "A".
        strSplitWk = Split(hXml画面定義.Xml種別, ",")
        gint1LineFlag = strSplitWk(2)
        gstr種別 = Trim(strSplitWk(1))

        ' Only the third part of the header definition is read, into the two-line flag; the header
        ' is not converted into an item slot in this method.
        strSplitWk = Split(hXml画面定義.Xmlヘダー, ",")
        gint2LineFlag = strSplitWk(2)

        strSplitWk = Split(hXml画面定義.Xmlタイトル, ",")
        ' The title is converted into slot 0, and slot 1 is never filled by this method; the item
        ' definitions start at slot 2.
        Call sub各項目定義変換処理(strSplitWk, 0)

        ' Cleared after slot 0 is converted and before slot 2, so whatever the title conversion
        ' left in this global is discarded; moving this line above the slot 0 call would change
        ' that.
        gintMax_colam = 0

        strSplitWk = Split(hXml画面定義.Xml店舗, ",")
        ' From here to slot 74 every definition is read unconditionally and numbered
        ' consecutively, so each of these elements must be present; renumbering one call moves
        ' that item to a different slot.
        Call sub各項目定義変換処理(strSplitWk, 2)

        strSplitWk = Split(hXml画面定義.Xml商品, ",")
        Call sub各項目定義変換処理(strSplitWk, 3)

        strSplitWk = Split(hXml画面定義.Xmlサブ, ",")
        Call sub各項目定義変換処理(strSplitWk, 4)

        strSplitWk = Split(hXml画面定義.Xml漢字, ",")
        Call sub各項目定義変換処理(strSplitWk, 5)

        strSplitWk = Split(hXml画面定義.Xmlカナ, ",")
        Call sub各項目定義変換処理(strSplitWk, 6)

        strSplitWk = Split(hXml画面定義.Xml規格, ",")
        Call sub各項目定義変換処理(strSplitWk, 7)

        strSplitWk = Split(hXml画面定義.Xml部門, ",")
        Call sub各項目定義変換処理(strSplitWk, 8)

        strSplitWk = Split(hXml画面定義.Xmlメーカー, ",")
        Call sub各項目定義変換処理(strSplitWk, 9)

        strSplitWk = Split(hXml画面定義.Xmlクラス, ",")
        Call sub各項目定義変換処理(strSplitWk, 10)

        strSplitWk = Split(hXml画面定義.Xmlレポ, ",")
        Call sub各項目定義変換処理(strSplitWk, 11)

        strSplitWk = Split(hXml画面定義.Xml品番, ",")
        Call sub各項目定義変換処理(strSplitWk, 12)

        strSplitWk = Split(hXml画面定義.Xmlカラー, ",")
        Call sub各項目定義変換処理(strSplitWk, 13)

        strSplitWk = Split(hXml画面定義.Xmlサイズ, ",")
        Call sub各項目定義変換処理(strSplitWk, 14)

        strSplitWk = Split(hXml画面定義.Xml税売上, ",")
        Call sub各項目定義変換処理(strSplitWk, 15)

        strSplitWk = Split(hXml画面定義.Xml税仕入, ",")
        Call sub各項目定義変換処理(strSplitWk, 16)

        strSplitWk = Split(hXml画面定義.Xml委託, ",")
        Call sub各項目定義変換処理(strSplitWk, 17)

        strSplitWk = Split(hXml画面定義.Xmlセット, ",")
        Call sub各項目定義変換処理(strSplitWk, 18)

        strSplitWk = Split(hXml画面定義.Xml値引1, ",")
        Call sub各項目定義変換処理(strSplitWk, 19)

        strSplitWk = Split(hXml画面定義.Xml値引2, ",")
        Call sub各項目定義変換処理(strSplitWk, 20)

        strSplitWk = Split(hXml画面定義.Xmlポイント, ",")
        Call sub各項目定義変換処理(strSplitWk, 21)

        strSplitWk = Split(hXml画面定義.Xmlミックス, ",")
        Call sub各項目定義変換処理(strSplitWk, 22)


        strSplitWk = Split(hXml画面定義.Xml棚番, ",")
        Call sub各項目定義変換処理(strSplitWk, 23)

        strSplitWk = Split(hXml画面定義.Xml担当者, ",")
        Call sub各項目定義変換処理(strSplitWk, 24)

        strSplitWk = Split(hXml画面定義.Xml酒級, ",")
        Call sub各項目定義変換処理(strSplitWk, 25)

        strSplitWk = Split(hXml画面定義.Xml度数, ",")
        Call sub各項目定義変換処理(strSplitWk, 26)

        strSplitWk = Split(hXml画面定義.Xml容量, ",")
        Call sub各項目定義変換処理(strSplitWk, 27)

        strSplitWk = Split(hXml画面定義.Xml入り数, ",")
        Call sub各項目定義変換処理(strSplitWk, 28)

        strSplitWk = Split(hXml画面定義.Xml単位, ",")
        Call sub各項目定義変換処理(strSplitWk, 29)

        strSplitWk = Split(hXml画面定義.Xml定価, ",")
        Call sub各項目定義変換処理(strSplitWk, 30)

        strSplitWk = Split(hXml画面定義.Xml移動平均, ",")
        Call sub各項目定義変換処理(strSplitWk, 31)

        strSplitWk = Split(hXml画面定義.Xml仕入先, ",")
        Call sub各項目定義変換処理(strSplitWk, 32)

        strSplitWk = Split(hXml画面定義.Xml売価込, ",")
        Call sub各項目定義変換処理(strSplitWk, 33)

        strSplitWk = Split(hXml画面定義.Xml売価, ",")
        Call sub各項目定義変換処理(strSplitWk, 34)

        strSplitWk = Split(hXml画面定義.Xml原価込, ",")
        Call sub各項目定義変換処理(strSplitWk, 35)

        strSplitWk = Split(hXml画面定義.Xml原価, ",")
        Call sub各項目定義変換処理(strSplitWk, 36)

        strSplitWk = Split(hXml画面定義.Xml特売価込, ",")
        Call sub各項目定義変換処理(strSplitWk, 37)

        strSplitWk = Split(hXml画面定義.Xml特売価, ",")
        Call sub各項目定義変換処理(strSplitWk, 38)

        strSplitWk = Split(hXml画面定義.Xml特原価込, ",")
        Call sub各項目定義変換処理(strSplitWk, 39)

        strSplitWk = Split(hXml画面定義.Xml特原価, ",")
        Call sub各項目定義変換処理(strSplitWk, 40)

        strSplitWk = Split(hXml画面定義.Xml仕入先1, ",")
        Call sub各項目定義変換処理(strSplitWk, 41)

        strSplitWk = Split(hXml画面定義.Xml売価1込, ",")
        Call sub各項目定義変換処理(strSplitWk, 42)

        strSplitWk = Split(hXml画面定義.Xml売価1, ",")
        Call sub各項目定義変換処理(strSplitWk, 43)

        strSplitWk = Split(hXml画面定義.Xml原価1込, ",")
        Call sub各項目定義変換処理(strSplitWk, 44)

        strSplitWk = Split(hXml画面定義.Xml原価1, ",")
        Call sub各項目定義変換処理(strSplitWk, 45)

        strSplitWk = Split(hXml画面定義.Xml仕入先2, ",")
        Call sub各項目定義変換処理(strSplitWk, 46)

        strSplitWk = Split(hXml画面定義.Xml売価2込, ",")
        Call sub各項目定義変換処理(strSplitWk, 47)

        strSplitWk = Split(hXml画面定義.Xml売価2, ",")
        Call sub各項目定義変換処理(strSplitWk, 48)

        strSplitWk = Split(hXml画面定義.Xml原価2込, ",")
        Call sub各項目定義変換処理(strSplitWk, 49)

        strSplitWk = Split(hXml画面定義.Xml原価2, ",")
        Call sub各項目定義変換処理(strSplitWk, 50)

        strSplitWk = Split(hXml画面定義.Xml顧客単価1, ",")
        Call sub各項目定義変換処理(strSplitWk, 51)

        strSplitWk = Split(hXml画面定義.Xml顧客単価2, ",")
        Call sub各項目定義変換処理(strSplitWk, 52)

        strSplitWk = Split(hXml画面定義.Xml顧客単価3, ",")
        Call sub各項目定義変換処理(strSplitWk, 53)

        strSplitWk = Split(hXml画面定義.Xml最終売上, ",")
        Call sub各項目定義変換処理(strSplitWk, 54)

        strSplitWk = Split(hXml画面定義.Xml最初仕入, ",")
        Call sub各項目定義変換処理(strSplitWk, 55)

        strSplitWk = Split(hXml画面定義.Xml最終仕入, ",")
        Call sub各項目定義変換処理(strSplitWk, 56)
        '2013/06/30 色名称、サイズ名称対応 開始-------------------------------------------------------------------
        strSplitWk = Split(hXml画面定義.Xmlカラー番, ",")
        ' Slots 57 and 58 sit between the last purchase date at 56 and the season at 59; the
        ' numbering stays consecutive across this pair.
        Call sub各項目定義変換処理(strSplitWk, 57)

        strSplitWk = Split(hXml画面定義.Xmlサイズ番, ",")
        Call sub各項目定義変換処理(strSplitWk, 58)
        '2013/06/30 色名称、サイズ名称対応 終了-------------------------------------------------------------------

        strSplitWk = Split(hXml画面定義.Xml季節, ",")
        ' Season continues the sequence at 59, directly after the colour and size number pair.
        Call sub各項目定義変換処理(strSplitWk, 59)

        strSplitWk = Split(hXml画面定義.Xml原価金額, ",")
        Call sub各項目定義変換処理(strSplitWk, 60)

        strSplitWk = Split(hXml画面定義.Xmlプレス, ",")
        Call sub各項目定義変換処理(strSplitWk, 61)

        strSplitWk = Split(hXml画面定義.Xml企画1, ",")
        Call sub各項目定義変換処理(strSplitWk, 62)

        strSplitWk = Split(hXml画面定義.Xml企画2, ",")
        Call sub各項目定義変換処理(strSplitWk, 63)

        strSplitWk = Split(hXml画面定義.Xml企画3, ",")
        Call sub各項目定義変換処理(strSplitWk, 64)

        strSplitWk = Split(hXml画面定義.Xml企画4, ",")
        Call sub各項目定義変換処理(strSplitWk, 65)

        strSplitWk = Split(hXml画面定義.Xml企画5, ",")
        Call sub各項目定義変換処理(strSplitWk, 66)

        strSplitWk = Split(hXml画面定義.Xml企画6, ",")
        Call sub各項目定義変換処理(strSplitWk, 67)

        strSplitWk = Split(hXml画面定義.Xml品番1, ",")
        Call sub各項目定義変換処理(strSplitWk, 68)

        strSplitWk = Split(hXml画面定義.Xml品番2, ",")
        Call sub各項目定義変換処理(strSplitWk, 69)

        strSplitWk = Split(hXml画面定義.Xml在庫数量, ",")
        Call sub各項目定義変換処理(strSplitWk, 70)

        strSplitWk = Split(hXml画面定義.Xml在庫下代, ",")
        Call sub各項目定義変換処理(strSplitWk, 71)

        strSplitWk = Split(hXml画面定義.Xml在庫上代, ",")
        Call sub各項目定義変換処理(strSplitWk, 72)

        strSplitWk = Split(hXml画面定義.Xml自由1, ",")
        Call sub各項目定義変換処理(strSplitWk, 73)

        strSplitWk = Split(hXml画面定義.Xml緊急登録, ",")
        ' Slot 74 is the last unconditional item; everything after this point is checked for
        ' absence before being split.
        Call sub各項目定義変換処理(strSplitWk, 74)


        ' For a String, "= Nothing" in VB is true for both Nothing and an empty string, so an
        ' empty element counts as absent. In that case the whole range 75 to 97 is left to
        ' subXml75_To_97_SET, and none of the customer price, release date or closing date
        ' elements are read, even if they are present.
        If hXml画面定義.Xml決済日付 = Nothing Then

            Call subXml75_To_97_SET()

        Else
            strSplitWk = Split(hXml画面定義.Xml決済日付, ",")
            Call sub各項目定義変換処理(strSplitWk, 75)

            ' The ten plain customer prices fill the even slots: price N goes to slot 74 + 2N,
            ' e.g. price 3 to slot 80 and price 10 to slot 94. An absent one hits the empty Then
            ' branch and its slot is left as it was.
            If hXml画面定義.Xml顧客売価1 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価1, ",")
                Call sub各項目定義変換処理(strSplitWk, 76)
            End If

            If hXml画面定義.Xml顧客売価2 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価2, ",")
                Call sub各項目定義変換処理(strSplitWk, 78)
            End If

            If hXml画面定義.Xml顧客売価3 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価3, ",")
                Call sub各項目定義変換処理(strSplitWk, 80)
            End If

            If hXml画面定義.Xml顧客売価4 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価4, ",")
                Call sub各項目定義変換処理(strSplitWk, 82)
            End If

            If hXml画面定義.Xml顧客売価5 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価5, ",")
                Call sub各項目定義変換処理(strSplitWk, 84)
            End If

            If hXml画面定義.Xml顧客売価6 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価6, ",")
                Call sub各項目定義変換処理(strSplitWk, 86)
            End If

            If hXml画面定義.Xml顧客売価7 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価7, ",")
                Call sub各項目定義変換処理(strSplitWk, 88)
            End If
            ' Price 8 follows the same pattern: 74 + 2 × 8 = 90.
            If hXml画面定義.Xml顧客売価8 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価8, ",")
                Call sub各項目定義変換処理(strSplitWk, 90)
            End If

            If hXml画面定義.Xml顧客売価9 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価9, ",")
                Call sub各項目定義変換処理(strSplitWk, 92)
            End If

            If hXml画面定義.Xml顧客売価10 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価10, ",")
                Call sub各項目定義変換処理(strSplitWk, 94)
            End If

            ' The S variants fill the odd slot right after their plain price, 75 + 2N, e.g. 1S to
            ' 77 and 10S to 95. They are all handled after the ten plain prices, so calls do not
            ' run in slot order here.
            If hXml画面定義.Xml顧客売価1S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価1S, ",")
                Call sub各項目定義変換処理(strSplitWk, 77)
            End If


            If hXml画面定義.Xml顧客売価2S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価2S, ",")
                Call sub各項目定義変換処理(strSplitWk, 79)
            End If


            If hXml画面定義.Xml顧客売価3S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価3S, ",")
                Call sub各項目定義変換処理(strSplitWk, 81)
            End If

            If hXml画面定義.Xml顧客売価4S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価4S, ",")
                Call sub各項目定義変換処理(strSplitWk, 83)
            End If

            If hXml画面定義.Xml顧客売価5S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価5S, ",")
                Call sub各項目定義変換処理(strSplitWk, 85)
            End If

            If hXml画面定義.Xml顧客売価6S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価6S, ",")
                Call sub各項目定義変換処理(strSplitWk, 87)
            End If

            If hXml画面定義.Xml顧客売価7S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価7S, ",")
                Call sub各項目定義変換処理(strSplitWk, 89)
            End If

            If hXml画面定義.Xml顧客売価8S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価8S, ",")
                Call sub各項目定義変換処理(strSplitWk, 91)
            End If

            If hXml画面定義.Xml顧客売価9S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価9S, ",")
                Call sub各項目定義変換処理(strSplitWk, 93)
            End If

            If hXml画面定義.Xml顧客売価10S = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml顧客売価10S, ",")
                Call sub各項目定義変換処理(strSplitWk, 95)
            End If


            ' The release date and closing date, slots 96 and 97, are likewise optional one by
            ' one, but only within the branch where the settlement date exists.
            If hXml画面定義.Xml発売日 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml発売日, ",")
                Call sub各項目定義変換処理(strSplitWk, 96)
            End If

            If hXml画面定義.Xml締切日 = Nothing Then
            Else
                strSplitWk = Split(hXml画面定義.Xml締切日, ",")
                Call sub各項目定義変換処理(strSplitWk, 97)
            End If
        End If

        ' The memo uses slot 98; when it is absent or empty the helper is called instead,
        ' independently of the branch taken for 75 to 97.
        If hXml画面定義.Xmlメモ = Nothing Then
            Call subXml98_SET()
        Else

            strSplitWk = Split(hXml画面定義.Xmlメモ, ",")
            Call sub各項目定義変換処理(strSplitWk, 98)
        End If

        ' When the sales discount rate is absent the helper runs for 99 to 101. The two checks
        ' below still run whatever happens here, so a present minimum or maximum order quantity is
        ' converted into slot 100 or 101 after that helper.
        If hXml画面定義.Xml売上値引率 = Nothing Then
            Call subXml99_To_101_SET()
        Else
            strSplitWk = Split(hXml画面定義.Xml売上値引率, ",")
            Call sub各項目定義変換処理(strSplitWk, 99)
        End If

        ' Minimum order quantity goes to slot 100; if absent, the slot keeps whatever the earlier
        ' code left in it.
        If hXml画面定義.Xml最小発注数 = Nothing Then
        Else
            strSplitWk = Split(hXml画面定義.Xml最小発注数, ",")
            Call sub各項目定義変換処理(strSplitWk, 100)
        End If

        ' Maximum order quantity goes to slot 101 on the same terms.
        If hXml画面定義.Xml最大発注数 = Nothing Then
        Else
            strSplitWk = Split(hXml画面定義.Xml最大発注数, ",")
            Call sub各項目定義変換処理(strSplitWk, 101)
        End If

        ' From slot 102 onward an absent element is never skipped: a default definition is built
        ' and converted instead, so slots 102 to 104 and 106 to 123 are always filled. A default
        ' splits into ten elements (indexes 0 to 9): "Dummy", a space-padded label, six
        ' zero-padded numeric fields and two empty trailing fields. For the image file name these
        ' are Dummy, the label, 0001, 102, 00000, 001, 0000, 0030, "" and "". An edited default
        ' should keep this count and order, since the same routine reads it as reads the XML
        ' strings.
        If hXml画面定義.Xml画像ファイル名 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,          " & "画像ファイル名" & ",0001,102,00000,001,0000,0030,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 102)
        Else
            strSplitWk = Split(hXml画面定義.Xml画像ファイル名, ",")
            Call sub各項目定義変換処理(strSplitWk, 102)
        End If

        If hXml画面定義.Xml免税区分 = Nothing Then
            ' The duty-free default differs from the image one in its third, fourth and last
            ' numeric fields; the label is padded with full-width spaces rather than ASCII ones.
            strWk動的帳票ヘッダー定義 = "Dummy,          " & "　　　免税区分" & ",0000,000,00000,001,0000,0001,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 103)
        Else
            strSplitWk = Split(hXml画面定義.Xml免税区分, ",")
            Call sub各項目定義変換処理(strSplitWk, 103)
        End If

        ' Bonus points go to slot 104 and the order category below to 106, so slot 105 is never
        ' filled by this method.
        If hXml画面定義.Xml付与ポイント = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,      " & "付与ポイント" & ",0000,105,00000,001,0000,0003,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 104)
        Else
            strSplitWk = Split(hXml画面定義.Xml付与ポイント, ",")
            Call sub各項目定義変換処理(strSplitWk, 104)
        End If

        ' The order settings take consecutive slots 106 to 110; each has its own inline default
        ' when absent.
        If hXml画面定義.Xml発注区分 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,                  " & "発注区分" & ",0001,107,00000,001,0000,0001,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 106)
        Else
            strSplitWk = Split(hXml画面定義.Xml発注区分, ",")
            Call sub各項目定義変換処理(strSplitWk, 106)
        End If

        If hXml画面定義.Xml発注単位 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,                  " & "発注単位" & ",0001,108,00000,001,0000,0006,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 107)
        Else
            strSplitWk = Split(hXml画面定義.Xml発注単位, ",")
            Call sub各項目定義変換処理(strSplitWk, 107)
        End If

        If hXml画面定義.Xml発注停止 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,                  " & "発注停止" & ",0001,109,00000,001,0000,0008,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 108)
        Else
            strSplitWk = Split(hXml画面定義.Xml発注停止, ",")
            Call sub各項目定義変換処理(strSplitWk, 108)
        End If

        If hXml画面定義.Xml発注点 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,                  " & "発注点" & ",0001,110,00000,001,0000,0006,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 109)
        Else
            strSplitWk = Split(hXml画面定義.Xml発注点, ",")
            Call sub各項目定義変換処理(strSplitWk, 109)
        End If

        ' Appropriate stock, slot 110, is the last of the consecutive order settings.
        If hXml画面定義.Xml適正在庫 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,                " & "適正在庫" & ",0001,111,00000,001,0000,0008,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 110)
        Else
            strSplitWk = Split(hXml画面定義.Xml適正在庫, ",")
            Call sub各項目定義変換処理(strSplitWk, 110)
        End If

        ' Memo 2 and memo 3 (slots 111 and 112) use the same default layout; they differ only in
        ' the label text.
        If hXml画面定義.Xmlメモ2 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,                     " & "メモ２" & ",0000,000,00000,000,0000,0050,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 111)
        Else
            strSplitWk = Split(hXml画面定義.Xmlメモ2, ",")
            Call sub各項目定義変換処理(strSplitWk, 111)
        End If

        If hXml画面定義.Xmlメモ3 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,                     " & "メモ３" & ",0000,000,00000,000,0000,0050,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 112)
        Else
            strSplitWk = Split(hXml画面定義.Xmlメモ3, ",")
            Call sub各項目定義変換処理(strSplitWk, 112)
        End If

        ' The three tax codes take slots 113 to 115. Their defaults share every numeric field and
        ' differ only in the padded label.
        If hXml画面定義.Xml税コード = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,                " & "税コード" & ",0000,000,00000,001,0000,0003,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 113)
        Else
            strSplitWk = Split(hXml画面定義.Xml税コード, ",")
            Call sub各項目定義変換処理(strSplitWk, 113)
        End If

        If hXml画面定義.Xml税コード2 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,               " & "税コード2" & ",0000,000,00000,001,0000,0003,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 114)
        Else
            strSplitWk = Split(hXml画面定義.Xml税コード2, ",")
            Call sub各項目定義変換処理(strSplitWk, 114)
        End If

        If hXml画面定義.Xml税コード原価 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,            " & "税コード原価" & ",0000,000,00000,001,0000,0003,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 115)
        Else
            strSplitWk = Split(hXml画面定義.Xml税コード原価, ",")
            Call sub各項目定義変換処理(strSplitWk, 115)
        End If

        ' Slots 116 to 121 alternate between a tax-included and a tax-excluded price for the
        ' second tax, e.g. 116 included and 117 excluded, then price 1 at 118 and 119, and price 2
        ' at 120 and 121.
        If hXml画面定義.Xml売価込_K2 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,          " & "売価_税2(税込)" & ",0001,117,00000,001,0000,0011,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 116)
        Else
            strSplitWk = Split(hXml画面定義.Xml売価込_K2, ",")
            Call sub各項目定義変換処理(strSplitWk, 116)
        End If

        If hXml画面定義.Xml売価_K2 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,          " & "売価_税2(税抜）" & ",0001,118,00000,001,0000,0011,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 117)
        Else
            strSplitWk = Split(hXml画面定義.Xml売価_K2, ",")
            Call sub各項目定義変換処理(strSplitWk, 117)
        End If

        If hXml画面定義.Xml売価込1_K2 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,          " & "売価1_税2(税込)" & ",0001,119,00000,001,0000,0011,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 118)
        Else
            strSplitWk = Split(hXml画面定義.Xml売価込1_K2, ",")
            Call sub各項目定義変換処理(strSplitWk, 118)
        End If

        If hXml画面定義.Xml売価1_K2 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,          " & "売価1_税2(税抜）" & ",0001,120,00000,001,0000,0011,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 119)
        Else
            strSplitWk = Split(hXml画面定義.Xml売価1_K2, ",")
            Call sub各項目定義変換処理(strSplitWk, 119)
        End If

        If hXml画面定義.Xml売価込2_K2 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,          " & "売価2_税2(税込)" & ",0001,121,00000,001,0000,0011,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 120)
        Else
            strSplitWk = Split(hXml画面定義.Xml売価込2_K2, ",")
            Call sub各項目定義変換処理(strSplitWk, 120)
        End If

        If hXml画面定義.Xml売価2_K2 = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,          " & "売価2_税2(税抜）" & ",0001,122,00000,001,0000,0011,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 121)
        Else
            strSplitWk = Split(hXml画面定義.Xml売価2_K2, ",")
            Call sub各項目定義変換処理(strSplitWk, 121)
        End If

        ' The target flag (122) and the order type (123) are the last item slots this method
        ' fills.
        If hXml画面定義.Xml対象フラグ = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,           " & "対象フラグ" & ",0001,123,00000,001,0000,0001,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 122)
        Else
            strSplitWk = Split(hXml画面定義.Xml対象フラグ, ",")
            Call sub各項目定義変換処理(strSplitWk, 122)
        End If

        ' Slot 123 is the final item slot; every later step deals with report and printer
        ' settings, not items.
        If hXml画面定義.Xml発注タイプ = Nothing Then
            strWk動的帳票ヘッダー定義 = "Dummy,           " & "発注タイプ" & ",0001,124,00000,001,0000,0001,,"
            strSplitWk = Split(strWk動的帳票ヘッダー定義, ",")
            Call sub各項目定義変換処理(strSplitWk, 123)
        Else
            strSplitWk = Split(hXml画面定義.Xml発注タイプ, ",")
            Call sub各項目定義変換処理(strSplitWk, 123)
        End If


        ' The report header goes through a separate conversion routine with its own index 0 and is
        ' read unconditionally, so the element must be present.
        strSplitWk = Split(hXml画面定義.Xml帳票ヘッダーA, ",")
        Call sub帳票ヘッダー項目定義変換処理(strSplitWk, 0)


        ' The printer name is copied whole, without splitting or trimming, so any commas or spaces
        ' in it are kept.
        gstrPrinterNm = hXml画面定義.Xmlプリンター

    End Sub
    '----------------------------------------------------------------------------------
    '2019/12/17 標準修正（店実在庫展開なし分対応）---------------------END 変更

End Class
