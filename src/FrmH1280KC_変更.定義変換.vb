' Turns comma-separated item definition records into the form's shared definition tables. Each
' record is split on commas. Field 0 is a placeholder, and the following fields carry a display
' name, an enable flag, a column, check, numeric, zero and byte-length settings, plus an extra
' value read only for item 3. sub各項目定義変換処理 writes one record into gudt項目Data, mirrors its flag
' into gobjSyohn_KC.mbln有効 and may raise gintMax_colam, so all three are filled as side effects.
' The Xml..._SET routines push fixed records for items 75 to 101 through that same routine, and a
' separate routine loads report header titles into gudt帳票ヘッダー項目Data.
Imports cntFkeyPanel
Imports cntHaedPanel
Imports cntFkeyPanel86
Imports cntHaedPanel86
Imports NnsTextBox
Imports clsCommDB
Imports clsTENPO
Imports clsBUMON
Imports clsTANTO
Imports clsSYSTM
Imports clsMAKER
Imports clsCLASS
Imports clsHINBAN
Imports clsSNAME
Imports clsSIIRE
Imports clsSYOHN_KC
Imports clsSYOHNPR
Imports ClsLASTSIIRE
Imports clsSYOHN_H
Imports clsTAXMF
Imports cls共通処理
Imports Frm店舗選択
Imports clsSYOHN配列_KC
Imports cls画面
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports frmMASTER_GET

Imports System.Runtime.InteropServices   'DllImportAttribute

Partial Public Class FrmH1280KC_変更
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores one split definition record as item intI. strData needs at least eight elements, or
    ''' nine for item 3, because fields 1 to 7 are read unconditionally. The CInt calls on fields 3,
    ''' 7 and 8 throw if those fields are not numeric. Besides filling gudt項目Data(intI), it
    ''' overwrites one slot of gobjSyohn_KC.mbln有効. Calling it again for the same item replaces the
    ''' stored values but never lowers gintMax_colam.
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        With gudt項目Data(intI)
            .strName = Trim(strData(1))
            ' The flag text is converted to a number when compared, so a value such as "0000"
            ' compares equal to 0 below, and "0001" counts as enabled.
            .intFlag = strData(2)
            ' The flag sets one enable slot in gobjSyohn_KC.mbln有効. Items 103, 104 and 113 to 123
            ' write to a different slot (item 113 to slot 139, item 122 to slot 161). Items 106 to
            ' 110 write none. Every other item uses its own number, so item 75 with flag "0000"
            ' sets slot 75 to False.
            Select Case intI  'フラグ 
                Case 103
                    gobjSyohn_KC.mbln有効(108) = IIf(.intFlag = 0, False, True)  'フッターメー力
                Case 104
                    gobjSyohn_KC.mbln有効(121) = IIf(.intFlag = 0, False, True)  '部門名称コード
                Case 106
                Case 107
                Case 108
                Case 109
                Case 110
                Case 113
                    gobjSyohn_KC.mbln有効(139) = IIf(.intFlag = 0, False, True)  'REPOSIZEコード
                Case 114
                    gobjSyohn_KC.mbln有効(140) = IIf(.intFlag = 0, False, True)  'REPOサイズ名称
                Case 115
                    gobjSyohn_KC.mbln有効(138) = IIf(.intFlag = 0, False, True)  'REPOコード
                Case 116
                    gobjSyohn_KC.mbln有効(141) = IIf(.intFlag = 0, False, True)  'カラー名称コード
                Case 117
                    gobjSyohn_KC.mbln有効(142) = IIf(.intFlag = 0, False, True)  '色記号コード
                Case 118
                    gobjSyohn_KC.mbln有効(143) = IIf(.intFlag = 0, False, True)
                Case 119
                    gobjSyohn_KC.mbln有効(144) = IIf(.intFlag = 0, False, True)
                Case 120
                    gobjSyohn_KC.mbln有効(145) = IIf(.intFlag = 0, False, True)
                Case 121
                    gobjSyohn_KC.mbln有効(146) = IIf(.intFlag = 0, False, True)
                Case 122
                    gobjSyohn_KC.mbln有効(161) = IIf(.intFlag = 0, False, True)
                Case 123
                    gobjSyohn_KC.mbln有効(162) = IIf(.intFlag = 0, False, True)
                Case Else
                    gobjSyohn_KC.mbln有効(intI) = IIf(.intFlag = 0, False, True)
            End Select

            ' Column and byte length go through CInt, while check, numeric and zero are assigned
            ' from the text as is.
            .intColam = CInt(strData(3))
            .intCheck = strData(4) 'チェック
            .intNumeric = strData(5)
            .intZero = strData(6)
            .intByte = CInt(strData(7))
            ' Only enabled items widen the column range. With gintMax_colam at 10, an item with
            ' flag 1 and column 12 raises it to 12, while any item with flag 0 leaves it unchanged
            ' whatever its column.
            If .intFlag > 0 Then
                If .intColam > gintMax_colam Then gintMax_colam = .intColam
            End If

            ' Only item 3 reads the ninth field. A blank or all-space value is replaced by "0"
            ' first, so CInt yields 0 instead of failing.
            If intI = 3 Then
                If Trim(strData(8)) = vbNullString Then
                    strData(8) = "0"
                End If
                gudt項目Data(intI).intSyohnAuto = CInt(strData(8))
            End If
        End With
    End Sub

    Private Sub subＣｏｍｍａｎｄ項目定義変換処理(ByVal strData() As String)
    End Sub
    ''' <summary>
    ''' Copies fields 1 to 30 of a split record, untrimmed, into the thirty header title slots of
    ''' report header entry intI. Field 0 is skipped, so the record must split into at least 31
    ''' elements.
    ''' </summary>
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        With gudt帳票ヘッダー項目Data(intI)
            .mstrHeaderNm1 = strData(1)  'ヘッダータイトル名称 
            .mstrHeaderNm2 = strData(2)  'ヘッダータイトル名称 
            .mstrHeaderNm3 = strData(3)  'ヘッダータイトル名称 
            .mstrHeaderNm4 = strData(4)  'ヘッダータイトル名称 
            .mstrHeaderNm5 = strData(5)  'ヘッダータイトル名称 
            .mstrHeaderNm6 = strData(6)  'ヘッダータイトル名称 
            .mstrHeaderNm7 = strData(7)  'ヘッダータイトル名称 
            .mstrHeaderNm8 = strData(8)  'ヘッダータイトル名称 
            .mstrHeaderNm9 = strData(9)  'ヘッダータイトル名称 
            .mstrHeaderNm10 = strData(10) 'ヘッダータイトル名称 
            .mstrHeaderNm11 = strData(11) 'ヘッダータイトル名称 
            .mstrHeaderNm12 = strData(12) 'ヘッダータイトル名称 
            .mstrHeaderNm13 = strData(13) 'ヘッダータイトル名称 
            .mstrHeaderNm14 = strData(14) 'ヘッダータイトル名称 
            .mstrHeaderNm15 = strData(15) 'ヘッダータイトル名称 
            .mstrHeaderNm16 = strData(16) 'ヘッダータイトル名称 
            .mstrHeaderNm17 = strData(17) 'ヘッダータイトル名称 
            .mstrHeaderNm18 = strData(18) 'ヘッダータイトル名称 
            .mstrHeaderNm19 = strData(19) 'ヘッダータイトル名称 
            .mstrHeaderNm20 = strData(20) 'ヘッダータイトル名称 

            .mstrHeaderNm21 = strData(21) 'ヘッダータイトル名称 
            .mstrHeaderNm22 = strData(22) 'ヘッダータイトル名称 
            .mstrHeaderNm23 = strData(23) 'ヘッダータイトル名称 
            .mstrHeaderNm24 = strData(24) 'ヘッダータイトル名称 
            .mstrHeaderNm25 = strData(25) 'ヘッダータイトル名称 
            .mstrHeaderNm26 = strData(26) 'ヘッダータイトル名称 
            .mstrHeaderNm27 = strData(27) 'ヘッダータイトル名称 
            .mstrHeaderNm28 = strData(28) 'ヘッダータイトル名称 
            .mstrHeaderNm29 = strData(29) 'ヘッダータイトル名称 
            .mstrHeaderNm30 = strData(30) 'ヘッダータイトル名称 
        End With
    End Sub
    ''' <summary>
    ''' Supplies fixed definition records for items 75 to 97, each with flag 0, column 0, numeric
    ''' setting 1 and byte length 8. Because the flag is 0, each of these items is stored disabled:
    ''' mbln有効 slots 75 to 97 become False, and none of them affects gintMax_colam.
    ''' </summary>
    Private Sub subXml75_To_97_SET()
        Dim strWk As String = ""
        Dim strData() As String

        For intI = 75 To 97
            Select Case intI
                Case 75                                               '決済日付
                    strWk = "Dummy,              決済日付,0000,000,00000,001,0000,0008,,"
                Case 76                                               '顧客売価①(抜き)
                    strWk = "Dummy,    顧客売価1(抜き),0000,000,00000,001,0000,0008,,"
                Case 77                                               '顧客売価①(込み)
                    strWk = "Dummy,    顧客売価1(込み),0000,000,00000,001,0000,0008,,"
                Case 78                                               '顧客売価②(抜き)
                    strWk = "Dummy,    顧客売価2(抜き),0000,000,00000,001,0000,0008,,"
                Case 79                                               '顧客売価②(込み)
                    strWk = "Dummy,    顧客売価2(込み),0000,000,00000,001,0000,0008,,"
                Case 80                                               '顧客売価③(抜き)
                    strWk = "Dummy,    顧客売価3(抜き),0000,000,00000,001,0000,0008,,"
                Case 81                                               '顧客売価③(込み)
                    strWk = "Dummy,    顧客売価3(込み),0000,000,00000,001,0000,0008,,"
                Case 82                                               '顧客売価④(抜き)
                    strWk = "Dummy,    顧客売価4(抜き),0000,000,00000,001,0000,0008,,"
                Case 83                                               '顧客売価④(込み)
                    strWk = "Dummy,    顧客売価4(込み),0000,000,00000,001,0000,0008,,"
                Case 84                                               '顧客売価⑤(抜き)
                    strWk = "Dummy,    顧客売価5(抜き),0000,000,00000,001,0000,0008,,"
                Case 85                                               '顧客売価⑤(込み)
                    strWk = "Dummy,    顧客売価5(込み),0000,000,00000,001,0000,0008,,"
                Case 86                                               '顧客売価⑥(抜き)
                    strWk = "Dummy,    顧客売価6(抜き),0000,000,00000,001,0000,0008,,"
                Case 87                                               '顧客売価⑥(込み)
                    strWk = "Dummy,    顧客売価6(込み),0000,000,00000,001,0000,0008,,"
                Case 88                                               '顧客売価⑦(抜き)
                    strWk = "Dummy,    顧客売価7(抜き),0000,000,00000,001,0000,0008,,"
                Case 89                                               '顧客売価⑦(込み)
                    strWk = "Dummy,    顧客売価7(込み),0000,000,00000,001,0000,0008,,"
                Case 90                                               '顧客売価⑧(抜き)
                    strWk = "Dummy,    顧客売価8(抜き),0000,000,00000,001,0000,0008,,"
                Case 91                                               '顧客売価⑧(込み)
                    strWk = "Dummy,    顧客売価8(込み),0000,000,00000,001,0000,0008,,"
                Case 92                                               '顧客売価⑨(抜き)
                    strWk = "Dummy,    顧客売価9(抜き),0000,000,00000,001,0000,0008,,"
                Case 93                                               '顧客売価⑨(込み)
                    strWk = "Dummy,    顧客売価9(込み),0000,000,00000,001,0000,0008,,"
                Case 94                                               '顧客売価⑩(抜き)
                    strWk = "Dummy,   顧客売価10(抜き),0000,000,00000,001,0000,0008,,"
                Case 95                                               '顧客売価⑩(込み)
                    strWk = "Dummy,   顧客売価10(込み),0000,000,00000,001,0000,0008,,"
                Case 96                                               '発売日
                    strWk = "Dummy,                発売日,0000,000,00000,001,0000,0008,,"
                Case 97                                               '締切日
                    strWk = "Dummy,            　　締切日,0000,000,00000,001,0000,0008,,"
            End Select
            ' For item 75 the split gives ten elements: "Dummy", the space-padded label, "0000",
            ' "000", "00000", "001", "0000", "0008" and two empty strings. The label is then
            ' trimmed, and "0008" becomes byte length 8 in sub各項目定義変換処理.
            strData = Split(strWk, ",", , CompareMethod.Binary)    'カンマにて配列にする
            Call sub各項目定義変換処理(strData, intI)
        Next
    End Sub

    ''' <summary>
    ''' Item 98 gets one fixed record that differs from items 75 to 97 by numeric setting 0 and byte
    ''' length 50. It is also stored disabled because its flag is 0.
    ''' </summary>
    Private Sub subXml98_SET()
        Dim strWk As String = ""
        Dim strData() As String
        strWk = "Dummy,                       メモ,0000,000,00000,000,0000,0050,,"
        strData = Split(strWk, ",", , CompareMethod.Binary)    'カンマにて配列にする
        Call sub各項目定義変換処理(strData, 98)
    End Sub
    ''' <summary>
    ''' Items 99 to 101 get fixed records with numeric setting 1 and byte lengths 3, 6 and 8
    ''' respectively. Their flag is 0, so all three are stored disabled.
    ''' </summary>
    Private Sub subXml99_To_101_SET()
        Dim strWk As String = ""
        Dim strData() As String

        For intI = 99 To 101
            Select Case intI
                Case 99                                               '売上値引率
                    strWk = "Dummy,          売上値引率,0000,000,00000,001,0000,0003,,"
                Case 100                                              '最小発注数
                    strWk = "Dummy,          最小発注数,0000,000,00000,001,0000,0006,,"
                Case 101                                              '最大発注数
                    strWk = "Dummy,          最大発注数,0000,000,00000,001,0000,0008,,"
            End Select
            strData = Split(strWk, ",", , CompareMethod.Binary)    'カンマにて配列にする
            Call sub各項目定義変換処理(strData, intI)
        Next
    End Sub


    ''' <summary>
    ''' Groups one String member per setting, from names and titles through the item fields to the
    ''' report header and printer. Every member is Nothing until assigned.
    ''' </summary>
    Public Structure XmlData   '商品
        Dim Xml名称 As String
        Dim Xmlタイトル As String
        Dim Xml種別 As String
        Dim Xmlヘダー As String
        Dim Xml店舗 As String
        Dim Xml商品 As String
        Dim Xmlサブ As String
        Dim Xml漢字 As String
        Dim Xmlカナ As String
        Dim Xml規格 As String
        Dim Xml部門 As String
        Dim Xmlメーカー As String
        Dim Xmlクラス As String
        Dim Xmlレポ As String
        Dim Xml品番 As String
        Dim Xmlカラー As String
        Dim Xmlサイズ As String
        Dim Xml税売上 As String
        Dim Xml税仕入 As String
        Dim Xml委託 As String
        Dim Xmlセット As String
        Dim Xml値引1 As String
        Dim Xml値引2 As String
        Dim Xmlポイント As String
        Dim Xmlミックス As String
        Dim Xml棚番 As String
        Dim Xml担当者 As String
        Dim Xml酒級 As String
        Dim Xml度数 As String
        Dim Xml容量 As String
        Dim Xml入り数 As String
        Dim Xml単位 As String
        Dim Xml定価 As String
        Dim Xml移動平均 As String
        Dim Xml仕入先 As String
        Dim Xml売価込 As String
        Dim Xml売価 As String
        Dim Xml原価込 As String
        Dim Xml原価 As String

        Dim Xml特売価込 As String
        Dim Xml特売価 As String
        Dim Xml特原価込 As String
        Dim Xml特原価 As String

        Dim Xml仕入先1 As String
        Dim Xml売価1込 As String
        Dim Xml売価1 As String
        Dim Xml原価1込 As String
        Dim Xml原価1 As String

        Dim Xml仕入先2 As String
        Dim Xml売価2込 As String
        Dim Xml売価2 As String
        Dim Xml原価2込 As String
        Dim Xml原価2 As String

        Dim Xml顧客単価1 As String
        Dim Xml顧客単価2 As String
        Dim Xml顧客単価3 As String

        Dim Xml最終売上 As String
        Dim Xml最初仕入 As String
        Dim Xml最終仕入 As String
        Dim Xmlカラー番 As String
        Dim Xmlサイズ番 As String
        Dim Xml季節 As String
        Dim Xml原価金額 As String
        Dim Xmlプレス As String
        Dim Xml企画1 As String
        Dim Xml企画2 As String
        Dim Xml企画3 As String
        Dim Xml企画4 As String
        Dim Xml企画5 As String
        Dim Xml企画6 As String
        Dim Xml品番1 As String
        Dim Xml品番2 As String
        Dim Xml在庫数量 As String
        Dim Xml在庫下代 As String
        Dim Xml在庫上代 As String
        Dim Xml自由1 As String
        Dim Xml緊急登録 As String
        ''' <summary>
        ''' The members from here to Xml最大発注数 follow the same order as the labels of items 75 to 101
        ''' defined above. Each customer price appears as a pair of plain and S members.
        ''' </summary>
        Dim Xml決済日付 As String
        Dim Xml顧客売価1 As String
        Dim Xml顧客売価1S As String
        Dim Xml顧客売価2 As String
        Dim Xml顧客売価2S As String
        Dim Xml顧客売価3 As String
        Dim Xml顧客売価3S As String
        Dim Xml顧客売価4 As String
        Dim Xml顧客売価4S As String
        Dim Xml顧客売価5 As String
        Dim Xml顧客売価5S As String
        Dim Xml顧客売価6 As String
        Dim Xml顧客売価6S As String
        Dim Xml顧客売価7 As String
        Dim Xml顧客売価7S As String
        Dim Xml顧客売価8 As String
        Dim Xml顧客売価8S As String
        Dim Xml顧客売価9 As String
        Dim Xml顧客売価9S As String
        Dim Xml顧客売価10 As String
        Dim Xml顧客売価10S As String
        Dim Xml発売日 As String
        Dim Xml締切日 As String
        Dim Xmlメモ As String
        Dim Xml売上値引率 As String
        Dim Xml最小発注数 As String
        Dim Xml最大発注数 As String
        Dim Xml画像ファイル名 As String
        Dim Xml免税区分 As String
        Dim Xml付与ポイント As String
        Dim Xml発注区分 As String
        Dim Xml発注単位 As String
        Dim Xml発注停止 As String
        Dim Xml発注点 As String
        Dim Xml適正在庫 As String
        Dim Xmlメモ2 As String
        Dim Xmlメモ3 As String
        Dim Xml税コード As String
        Dim Xml税コード2 As String
        Dim Xml税コード原価 As String
        Dim Xml売価込_K2 As String
        Dim Xml売価_K2 As String
        Dim Xml売価込1_K2 As String
        Dim Xml売価1_K2 As String
        Dim Xml売価込2_K2 As String
        Dim Xml売価2_K2 As String
        Dim Xml対象フラグ As String
        Dim Xml発注タイプ As String
        Dim Xml帳票ヘッダーA As String
        Dim Xmlプリンター As String
    End Structure
End Class
