' Loads a screen definition from an XML file into hXml画面定義 and rebuilds that object from the
' screen, where each member holds one comma-separated line. Fnc定義検索処理_Main picks the file: a fixed
' name when gintSYS_TYPE is 1, otherwise a file chosen in an OpenFileDialog set up by
' fnc定義_Read_File_Get. It turns the resulting status into a message, and on status 0 passes the
' path to Fnc定義_File_Read, which deserializes the file and shows it. SubXml書出し_Set goes the other
' way, rewriting the header lines and every item line from the current controls. The header lines
' share the field mstrdata as scratch, so each Split must come directly before its
' SubXML_1line_Head call.
Imports System.Xml.Serialization
Imports System.IO

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports Oracle.DataAccess.Client

Partial Public Class FrmH1280KC_変更
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scratch array holding the fields of one header line after splitting on commas. SubXml書出し_Set
    ''' fills it and SubXML_1line_Head reads it, so its contents only mean something between those
    ''' two calls.
    ''' </summary>
    Dim mstrdata() As String

    ''' <summary>
    ''' Path most recently passed to Fnc定義_File_Read, recorded even when that file does not exist.
    ''' </summary>
    Public mstrXml画面定義_File As String
    ''' <summary>
    ''' The deserialized definition. Each member is one comma-separated line, and SubXml書出し_Set
    ''' overwrites these members in place.
    ''' </summary>
    Public hXml画面定義 As XmlData

    ''' <summary>
    ''' Rebuilds the lines of hXml画面定義 from the screen. Header lines keep their stored fields and
    ''' replace only some of them. Item lines are composed from scratch, so their old text is never
    ''' read.
    ''' </summary>
    Private Sub SubXml書出し_Set()
        Dim strWork As String

        ' Trimming and then padding with 50 spaces guarantees at least 50 bytes for Fnc文字列 to cut.
        ' For example, "ABC" becomes 53 bytes and is cut back to "ABC" plus 47 spaces.
        strWork = Trim(txtName.Text) & Space(50)
        ' A limit of -1 keeps every field. SubXML_1line_Head reads fields 0 to 7, so the stored
        ' line must already hold at least eight fields.
        mstrdata = Split(hXml画面定義.Xml名称, ",", -1)
        mstrdata(1) = Fnc文字列(strWork, 50)
        SubXML_1line_Head(hXml画面定義.Xml名称)

        strWork = Trim(txtSyubetu_Nm.Text) & Space(27)
        mstrdata = Split(hXml画面定義.Xml種別, ",", -1)
        ' A checked box is True, which VB converts to -1, so multiplying by -1 gives 1 and the
        ' flag is written as "0001". An unchecked box gives "0000". In this line field 2 is the
        ' flag and field 1 the 27-byte type name.
        mstrdata(2) = Format(ChkSyobetu.Checked * -1, "0000")
        mstrdata(1) = Fnc文字列(strWork, 27)
        SubXML_1line_Head(hXml画面定義.Xml種別)

        ' Only field 2, the header check flag, changes; every other stored field is written back
        ' as it was.
        mstrdata = Split(hXml画面定義.Xmlヘダー, ",", -1)
        mstrdata(2) = Format(ChkHeder.Checked * -1, "0000")
        SubXML_1line_Head(hXml画面定義.Xmlヘダー)

        ' The number selects the item's entry in gudt項目Data and its controls in gChkT, gtxtC and
        ' gchkM, so each member must be paired with the index of its own row.
        SubXML_1line_Item(hXml画面定義.Xml店舗, 2)
        SubXML_1line_Item(hXml画面定義.Xml商品, 3)
        SubXML_1line_Item(hXml画面定義.Xmlサブ, 4)
        SubXML_1line_Item(hXml画面定義.Xml漢字, 5)
        SubXML_1line_Item(hXml画面定義.Xmlカナ, 6)
        SubXML_1line_Item(hXml画面定義.Xml規格, 7)
        SubXML_1line_Item(hXml画面定義.Xml部門, 8)
        SubXML_1line_Item(hXml画面定義.Xmlメーカー, 9)
        SubXML_1line_Item(hXml画面定義.Xmlクラス, 10)
        SubXML_1line_Item(hXml画面定義.Xmlレポ, 11)
        SubXML_1line_Item(hXml画面定義.Xml品番, 12)
        SubXML_1line_Item(hXml画面定義.Xmlカラー, 13)
        SubXML_1line_Item(hXml画面定義.Xmlサイズ, 14)
        SubXML_1line_Item(hXml画面定義.Xml税売上, 15)
        SubXML_1line_Item(hXml画面定義.Xml税仕入, 16)
        SubXML_1line_Item(hXml画面定義.Xml委託, 17)
        SubXML_1line_Item(hXml画面定義.Xmlセット, 18)
        SubXML_1line_Item(hXml画面定義.Xml値引1, 19)
        SubXML_1line_Item(hXml画面定義.Xml値引2, 20)
        SubXML_1line_Item(hXml画面定義.Xmlポイント, 21)
        SubXML_1line_Item(hXml画面定義.Xmlミックス, 22)
        SubXML_1line_Item(hXml画面定義.Xml棚番, 23)
        SubXML_1line_Item(hXml画面定義.Xml担当者, 24)
        SubXML_1line_Item(hXml画面定義.Xml酒級, 25)
        SubXML_1line_Item(hXml画面定義.Xml度数, 26)
        SubXML_1line_Item(hXml画面定義.Xml容量, 27)
        SubXML_1line_Item(hXml画面定義.Xml入り数, 28)
        SubXML_1line_Item(hXml画面定義.Xml単位, 29)
        SubXML_1line_Item(hXml画面定義.Xml定価, 30)
        SubXML_1line_Item(hXml画面定義.Xml移動平均, 31)
        SubXML_1line_Item(hXml画面定義.Xml仕入先, 32)
        SubXML_1line_Item(hXml画面定義.Xml売価込, 33)
        SubXML_1line_Item(hXml画面定義.Xml売価, 34)
        SubXML_1line_Item(hXml画面定義.Xml原価込, 35)
        SubXML_1line_Item(hXml画面定義.Xml原価, 36)
        SubXML_1line_Item(hXml画面定義.Xml特売価込, 37)
        SubXML_1line_Item(hXml画面定義.Xml特売価, 38)
        SubXML_1line_Item(hXml画面定義.Xml特原価込, 39)
        SubXML_1line_Item(hXml画面定義.Xml特原価, 40)
        SubXML_1line_Item(hXml画面定義.Xml仕入先1, 41)
        SubXML_1line_Item(hXml画面定義.Xml売価1込, 42)
        SubXML_1line_Item(hXml画面定義.Xml売価1, 43)
        SubXML_1line_Item(hXml画面定義.Xml原価1込, 44)
        SubXML_1line_Item(hXml画面定義.Xml原価1, 45)
        SubXML_1line_Item(hXml画面定義.Xml仕入先2, 46)
        SubXML_1line_Item(hXml画面定義.Xml売価2込, 47)
        SubXML_1line_Item(hXml画面定義.Xml売価2, 48)
        SubXML_1line_Item(hXml画面定義.Xml原価2込, 49)
        SubXML_1line_Item(hXml画面定義.Xml原価2, 50)
        SubXML_1line_Item(hXml画面定義.Xml顧客単価1, 51)
        SubXML_1line_Item(hXml画面定義.Xml顧客単価2, 52)
        SubXML_1line_Item(hXml画面定義.Xml顧客単価3, 53)
        SubXML_1line_Item(hXml画面定義.Xml最終売上, 54)
        SubXML_1line_Item(hXml画面定義.Xml最初仕入, 55)
        SubXML_1line_Item(hXml画面定義.Xml最終仕入, 56)
        SubXML_1line_Item(hXml画面定義.Xmlカラー番, 57)
        SubXML_1line_Item(hXml画面定義.Xmlサイズ番, 58)
        SubXML_1line_Item(hXml画面定義.Xml季節, 59)
        SubXML_1line_Item(hXml画面定義.Xml原価金額, 60)
        SubXML_1line_Item(hXml画面定義.Xmlプレス, 61)
        SubXML_1line_Item(hXml画面定義.Xml企画1, 62)
        SubXML_1line_Item(hXml画面定義.Xml企画2, 63)
        SubXML_1line_Item(hXml画面定義.Xml企画3, 64)
        SubXML_1line_Item(hXml画面定義.Xml企画4, 65)
        SubXML_1line_Item(hXml画面定義.Xml企画5, 66)
        SubXML_1line_Item(hXml画面定義.Xml企画6, 67)
        SubXML_1line_Item(hXml画面定義.Xml品番1, 68)
        SubXML_1line_Item(hXml画面定義.Xml品番2, 69)
        SubXML_1line_Item(hXml画面定義.Xml在庫数量, 70)
        SubXML_1line_Item(hXml画面定義.Xml在庫下代, 71)
        SubXML_1line_Item(hXml画面定義.Xml在庫上代, 72)
        SubXML_1line_Item(hXml画面定義.Xml自由1, 73)
        SubXML_1line_Item(hXml画面定義.Xml緊急登録, 74)
        SubXML_1line_Item(hXml画面定義.Xml決済日付, 75)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価1, 76)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価1S, 77)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価2, 78)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価2S, 79)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価3, 80)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価3S, 81)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価4, 82)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価4S, 83)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価5, 84)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価5S, 85)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価6, 86)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価6S, 87)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価7, 88)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価7S, 89)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価8, 90)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価8S, 91)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価9, 92)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価9S, 93)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価10, 94)
        SubXML_1line_Item(hXml画面定義.Xml顧客売価10S, 95)
        SubXML_1line_Item(hXml画面定義.Xml発売日, 96)
        SubXML_1line_Item(hXml画面定義.Xml締切日, 97)
        SubXML_1line_Item(hXml画面定義.Xmlメモ, 98)
        SubXML_1line_Item(hXml画面定義.Xml売上値引率, 99)
        SubXML_1line_Item(hXml画面定義.Xml最小発注数, 100)
        SubXML_1line_Item(hXml画面定義.Xml最大発注数, 101)
        SubXML_1line_Item(hXml画面定義.Xml画像ファイル名, 102)
        SubXML_1line_Item(hXml画面定義.Xml免税区分, 103)
        SubXML_1line_Item(hXml画面定義.Xml付与ポイント, 104)

        SubXML_1line_Item(hXml画面定義.Xml発注区分, 106)
        SubXML_1line_Item(hXml画面定義.Xml発注単位, 107)
        SubXML_1line_Item(hXml画面定義.Xml発注停止, 108)
        SubXML_1line_Item(hXml画面定義.Xml発注点, 109)
        SubXML_1line_Item(hXml画面定義.Xml適正在庫, 110)
        SubXML_1line_Item(hXml画面定義.Xmlメモ2, 111)
        SubXML_1line_Item(hXml画面定義.Xmlメモ3, 112)
        SubXML_1line_Item(hXml画面定義.Xml税コード, 113)
        SubXML_1line_Item(hXml画面定義.Xml税コード2, 114)
        SubXML_1line_Item(hXml画面定義.Xml税コード原価, 115)
        SubXML_1line_Item(hXml画面定義.Xml売価込_K2, 116)
        SubXML_1line_Item(hXml画面定義.Xml売価_K2, 117)
        SubXML_1line_Item(hXml画面定義.Xml売価込1_K2, 118)
        SubXML_1line_Item(hXml画面定義.Xml売価1_K2, 119)
        SubXML_1line_Item(hXml画面定義.Xml売価込2_K2, 120)
        SubXML_1line_Item(hXml画面定義.Xml売価2_K2, 121)
        SubXML_1line_Item(hXml画面定義.Xml対象フラグ, 122)
        SubXML_1line_Item(hXml画面定義.Xml発注タイプ, 123)

    End Sub

    ''' <summary>
    ''' Cuts a string to exactly intI bytes of Shift_JIS, so a double-byte character counts as two.
    ''' The input must encode to at least intI bytes, or GetString throws. The callers pad with
    ''' single-byte spaces to meet this.
    ''' </summary>
    Private Function Fnc文字列(strdata As String, intI As Integer) As String
        Dim ec As System.Text.Encoding
        Dim buffer() As Byte

        ec = System.Text.Encoding.GetEncoding("shift_jis")
        buffer = ec.GetBytes(strdata)
        Return ec.GetString(buffer, 0, intI)

    End Function

    ''' <summary>
    ''' Writes mstrdata(0) through mstrdata(7), each followed by a comma, plus one extra comma, into
    ''' the line passed ByRef. Fields beyond 7 are dropped. For example, the fields A to H become
    ''' "A,B,C,D,E,F,G,H,,".
    ''' </summary>
    Private Sub SubXML_1line_Head(ByRef strName As String)
        Dim intI As Integer
        Dim strWork As String

        strWork = mstrdata(0) & ","

        For intI = 1 To 7
            strWork = strWork & mstrdata(intI) & ","
        Next

        strName = strWork & ","

    End Sub

    ''' <summary>
    ''' Composes a whole item line: dummy, trimmed name, check flag, three-digit column, second
    ''' check flag, then the numeric, zero and byte settings as four digits each. Next comes the
    ''' auto flag or an empty field, and the line ends with one extra comma. Flags use the same
    ''' Checked * -1 conversion as the header lines.
    ''' </summary>
    Private Sub SubXML_1line_Item(ByRef strName As String, ByVal intI As Integer)
        Dim strWork As String

        strWork = gudt項目Data(intI).strDummy & ","
        strWork = strWork & Trim(gudt項目Data(intI).strName) & ","
        strWork = strWork & Format(gChkT(intI).Checked * -1, "0000") & ","
        ' An empty or non-numeric column box is stored as column 0. The column is stored as three
        ' digits, for example 7 becomes "007".
        strWork = strWork & Format(Val(gtxtC(intI).Text), "000") & ","
        strWork = strWork & Format(gchkM(intI).Checked * -1, "0000") & ","
        strWork = strWork & Format(gudt項目Data(intI).intNumeric, "0000") & ","
        strWork = strWork & Format(gudt項目Data(intI).intZero, "0000") & ","
        strWork = strWork & Format(gudt項目Data(intI).intByte, "0000") & ","
        ' Every other item gets an empty field here, so all item lines keep the same number of
        ' fields.
        If intI = 3 Then            '商品コード
            strWork = strWork & Format(gchkSyohnAuto.Checked * -1, "0000") & ","
        Else
            strWork = strWork & ","
        End If

        strName = strWork & ","

    End Sub

    ''' <summary>
    ''' Chooses the definition file and loads it. Only status 0 returns the result of
    ''' Fnc定義_File_Read. Statuses 1 to 3 show a message on CntFP and return False, and any other
    ''' status falls through to the default False.
    ''' </summary>
    Private Function Fnc定義検索処理_Main() As Boolean

        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)

        With gobjCommDB
            .mstrCSV_Read_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & "_定義読込み"

            ' No dialog is shown in this branch. The Select below reads mintCSV_Read_Status as
            ' pfcCSV_READ_Main leaves it.
            If .gintSYS_TYPE = 1 Then
                'View用（商品ＣＳＶ取込用定義XML採用とする）
                .mstrCSV_Read_Path = gstrIniCSV_READ_PATH
                .mstrCSV_Raed_Name = "H1280KC_商品CSV取込.Xml"

                .pfcCSV_READ_Main()

            Else
                '開発(テストDBにて作業する為)
                .mstrCSV_Read_Path = gstrAPL_PATH & "\" & "INI"
                .mstrCSV_Read_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & "_定義読込み"
                ' The wildcard name serves both as the dialog filter and as the pattern for the
                ' Like check in fnc定義_Read_File_Get.
                .mstrCSV_Read_File_Name = "H1280KC_" & "*.XML"
                .mstrCSV_Raed_Name = "H1280KC_" & "*.XML"				'初期値設定を行う。
                .mstrCSV_Raed_File_DateTime = Nothing

                ' fnc定義_Read_File_Get configures whatever gobjReadFD holds, so a fresh dialog must
                ' be assigned before the call. It is released right after.
                gobjReadFD = New OpenFileDialog()               'CSV Read File名選択

                .mintCSV_Read_Status = fnc定義_Read_File_Get()
                gobjReadFD = Nothing
            End If

            ' fnc定義_Read_File_Get returns 0 when a file is chosen, 1 when the dialog is cancelled
            ' and 3 when the name does not match the pattern. It never returns 2.
            Select Case .mintCSV_Read_Status
                Case 0 :
                    Return Fnc定義_File_Read(.mstrCSV_Read_File_Name)
                Case 1 :
                    With gobjCommDB
                        If .FncGET_MSG(21, 21) Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)

                    Fnc定義検索処理_Main = False
                    Exit Function

                Case 2 :
                    With gobjCommDB
                        If .FncGET_MSG(22, 22) Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                    End With
                    CntFP.cntsubFP_Disp(5)

                    Fnc定義検索処理_Main = False
                    Exit Function

                Case 3 :
                    CntFP.mcntFPstrMsg = "商品ＣＳＶ取込定義ファイル以外が、選択されました。"
                    CntFP.cntsubFP_Disp(5)

                    Fnc定義検索処理_Main = False
                    Exit Function

            End Select


        End With

    End Function

    ''' <summary>
    ''' Shows the dialog and returns a status of 0, 1 or 3. When a name pattern is set and the
    ''' chosen name matches, it stores the full path and the file's creation time in gobjCommDB.
    ''' </summary>
    Private Function fnc定義_Read_File_Get() As Integer
        Dim strWork As String
        Dim intPos As Integer
        Dim intStatus As Integer = 0

        With gobjReadFD

            .Title = gobjCommDB.mstrCSV_Read_Title                  'タイトル
            .InitialDirectory = gobjCommDB.mstrCSV_Read_Path        'フォルダの場所

            .CheckFileExists = True                                 '存在しないファイルの名前が指定されたとき警告を表示する
            .FilterIndex = 2                                        '初期表示の選択肢を指定する。1から始まる
            ' VB compares a String with Nothing as if Nothing were empty, so an empty name also
            ' takes this default filter.
            If gobjCommDB.mstrCSV_Raed_Name = Nothing Then          'ファイル種別指定なし（再選択時Clearとなる）
                .Filter = "定義ファイル(" & "H1280KC_" & "*.xml)|" & "H1280KC_" & "*.Xml"
                .FileName = ""
            Else
                .Filter = "ファイル(" & gobjCommDB.mstrCSV_Raed_Name & ")|" & gobjCommDB.mstrCSV_Raed_Name
                .FileName = gobjCommDB.mstrCSV_Raed_Name

            End If                                                  '[ファイルの種類]に表示される選択肢を指定する
            .ShowReadOnly = True                                    '[読み取り専用ファイルとして開く]チェックボックスを表示する
            .ReadOnlyChecked = True                                 'デフォルトで[読み取り専用ファイルとして開く]チェックボックスをオンにする
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then

                If gobjCommDB.mstrCSV_Raed_Name <> Nothing Then
                    ' LastIndexOf returns -1 when there is no separator, so Substring(0) then
                    ' keeps the whole name.
                    intPos = .FileName.LastIndexOf(System.IO.Path.DirectorySeparatorChar)   'フォルダ名を除外するため、右より区切り文字の位置を求める
                    strWork = .FileName.Substring(intPos + 1)       'File名 取り出し

                    ' Upper-casing both sides makes the Like match case-insensitive, and "*"
                    ' matches any run of characters. For example, "h1280kc_a.xml" becomes
                    ' "H1280KC_A.XML", which matches "H1280KC_*.XML".
                    If strWork.ToUpper Like gobjCommDB.mstrCSV_Raed_Name.ToUpper Then
                        gobjCommDB.mstrCSV_Read_File_Name = .FileName           'File名
                        gobjCommDB.mstrCSV_Raed_File_DateTime = System.IO.File.GetCreationTime(.FileName)
                    Else
                        MsgBox("商品ＣＳＶ取込定義ファイル以外 : " & strWork & " が選択されました。")

                        intStatus = 3

                    End If

                End If

            Else
                intStatus = 1
            End If

        End With

        Return intStatus

    End Function

    ''' <summary>
    ''' Reads the file into hXml画面定義, merges it into the item data and shows it. The result is set
    ''' to True and no path changes it. A missing file skips loading, and an error while reading,
    ''' merging or showing displays message 90 and closes the form.
    ''' </summary>
    Private Function Fnc定義_File_Read(strFile As String) As Boolean
        Dim objInput As StreamReader

        Fnc定義_File_Read = True

        mstrXml画面定義_File = strFile

        If File.Exists(mstrXml画面定義_File) Then           'ファイルが存在するか

            objInput = New System.IO.StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                hXml画面定義 = serializer.Deserialize(objInput)
                objInput.Close()
                subXml_to_項目Data()                 'File値を項目値と合成する

                sub定義_Disp()

            Catch ex As Exception
                With gobjCommDB
                    If .FncGET_MSG(90, 90) Then
                        MsgBox(.mstrMsg_1)                      'メッセージBOX出力
                    End If
                End With

                ' This Close covers a failure inside Deserialize, before the Close in the Try
                ' block ran. Closing a StreamReader again has no further effect.
                objInput.Close()
                Me.Close()

            End Try

        End If

    End Function

End Class
