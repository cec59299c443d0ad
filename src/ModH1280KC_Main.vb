''' <summary>
''' 商品ＣＳＶ取込定義　共通変数と起動処理
''' </summary>
Module ModH1280KC_Main

#Region "構造体定義"

    ''' <summary>
    ''' 定義の 1 行（項目名、取込、列、比較、数値、ゼロ、バイト数、商品コード自動）
    ''' </summary>
    Public Structure 項目Data
        Dim strDummy As String
        Dim strName As String
        Dim intFlag As Integer
        Dim intColam As Integer
        Dim intCheck As Integer
        Dim intNumeric As Integer
        Dim intZero As Integer
        Dim intByte As Integer
        Dim intSyohnAuto As Integer
    End Structure

    Public Structure 帳票ヘッダー項目Data
        Dim mstrHeaderNm1 As String
        Dim mstrHeaderNm2 As String
        Dim mstrHeaderNm3 As String
        Dim mstrHeaderNm4 As String
        Dim mstrHeaderNm5 As String
        Dim mstrHeaderNm6 As String
        Dim mstrHeaderNm7 As String
        Dim mstrHeaderNm8 As String
        Dim mstrHeaderNm9 As String
        Dim mstrHeaderNm10 As String
        Dim mstrHeaderNm11 As String
        Dim mstrHeaderNm12 As String
        Dim mstrHeaderNm13 As String
        Dim mstrHeaderNm14 As String
        Dim mstrHeaderNm15 As String
        Dim mstrHeaderNm16 As String
        Dim mstrHeaderNm17 As String
        Dim mstrHeaderNm18 As String
        Dim mstrHeaderNm19 As String
        Dim mstrHeaderNm20 As String
        Dim mstrHeaderNm21 As String
        Dim mstrHeaderNm22 As String
        Dim mstrHeaderNm23 As String
        Dim mstrHeaderNm24 As String
        Dim mstrHeaderNm25 As String
        Dim mstrHeaderNm26 As String
        Dim mstrHeaderNm27 As String
        Dim mstrHeaderNm28 As String
        Dim mstrHeaderNm29 As String
        Dim mstrHeaderNm30 As String
    End Structure

#End Region

#Region "グローバル変数定義"

    ''' <summary>
    ''' Also the base name of the settings file, giving INI\H1280KC.INI under the exe folder.
    ''' </summary>
    Public Const gstrPGMID As String = "H1280KC"

    ''' <summary>
    ''' 定義の最終行
    ''' </summary>
    Public gintSyohn_Max As Integer = 123

    '画面の行ごとのコントロール（1 から 132）
    Public gtxtC(132) As NnsTextBox.NnsTextBox
    ''' <summary>
    ''' Each of these arrays has 133 elements (0 to 132), because the bound 132 is inclusive.
    ''' </summary>
    Public gChkT(132) As CheckBox
    Public gchkM(132) As CheckBox
    Public glblM(132) As Label
    Public gchkSyohnAuto As CheckBox

    ''' <summary>
    ''' The size is fixed from gintSyohn_Max's initial value of 123, giving indices 0 to 123;
    ''' assigning gintSyohn_Max later does not resize this array.
    ''' </summary>
    Public gudt項目Data(gintSyohn_Max) As 項目Data
    ''' <summary>
    ''' A one-element array, so index 0 is its only valid index.
    ''' </summary>
    Public gudt帳票ヘッダー項目Data(0) As 帳票ヘッダー項目Data

    Public gintMax_colam As Integer
    Public gint1LineFlag As Integer
    Public gint2LineFlag As Integer
    Public gstr種別 As String
    Public gstrH1280KCTitle As String
    Public gHeaderTitle As String
    Public gstrPrinterNm As String

    Public gstrAPL_PATH As String
    Public gstrIniCSV_READ_PATH As String
    ''' <summary>
    ''' 設定ファイルにないときは、どの入力とも一致しない値のまま
    ''' </summary>
    Public gintIniSuperPassWord As Integer = Integer.MinValue

    Public gobjReadFD As OpenFileDialog
    Public gobjWriteFD As SaveFileDialog
    ''' <summary>
    ''' One form instance, created in sub初期処理, is kept for reuse.
    ''' </summary>
    Public gobjPassWord As FrmPassWord

    Public gcolB新規 As Color = Color.LightSkyBlue
    Public gcolF新規 As Color = Color.Blue
    Public gcolB削除 As Color = Color.MistyRose
    Public gcolF削除 As Color = Color.Red

    Public gobjCommDB As clsCommDB.clsCommDB
    Public gobjSyohn_KC As clsSYOHN_KC.clsSYOHN_KC

#End Region

    ''' <summary>
    ''' 引数なし: 定義変更画面　/READ: 定義変更画面（表示専用）　/SET: 設定画面
    ''' </summary>
    <STAThread()>
    Public Sub Main(ByVal args() As String)
        ' Stays "" unless exactly one argument is given, so two or more arguments open the
        ' editable change screen, as no argument does.
        Dim strArg As String = ""

        Application.EnableVisualStyles()

        If args.Length = 1 Then
            ' Upper-casing makes the switch case-insensitive, so "/read" also opens the read-only
            ' screen.
            strArg = UCase(args(0))
        End If

        ' Must run before either form is created, because it fills gstrAPL_PATH, which
        ' fnc変更画面_Create uses, and creates gobjCommDB.
        Call sub初期処理()

        If strArg = "/SET" Then
            Application.Run(New FrmH1280KC_設定)
        Else
            ' Any single argument other than /SET or /READ, such as "/X", gives the editable
            ' screen, since only an exact "/READ" sets read-only.
            Application.Run(fnc変更画面_Create(strArg = "/READ"))
        End If

    End Sub

    ''' <summary>
    ''' 設定ファイル INI\H1280KC.INI（KEY=VALUE）の読込みと共通オブジェクトの生成
    ''' </summary>
    Public Sub sub初期処理()
        Dim intPos As Integer
        Dim strValue As String

        ' The folder of the running assembly, not the current directory, so the INI and definition
        ' paths do not depend on where the program was started from.
        gstrAPL_PATH = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        gobjCommDB = New clsCommDB.clsCommDB
        gobjSyohn_KC = New clsSYOHN_KC.clsSYOHN_KC
        gobjPassWord = New FrmPassWord

        ' If the INI file is missing, ReadAllLines throws before any form opens.
        For Each strLine As String In System.IO.File.ReadAllLines(gstrAPL_PATH & "\INI\" & gstrPGMID & ".INI", System.Text.Encoding.GetEncoding("Shift_JIS"))
            intPos = InStr(strLine, "=")
            ' InStr is 1-based, so intPos > 1 skips lines with no "=" and lines whose key would be
            ' empty; for "SYS_TYPE = 1", intPos is 10, the key trims to "SYS_TYPE" and the value
            ' trims to "1".
            If intPos > 1 Then
                strValue = Trim(Mid(strLine, intPos + 1))
                ' Keys are compared upper-cased, unknown keys are ignored, and a repeated key
                ' overwrites the earlier value.
                Select Case UCase(Trim(Left(strLine, intPos - 1)))
                    ' Path.Combine returns an absolute value unchanged, so an absolute
                    ' CSV_READ_PATH is used as it is.
                    Case "CSV_READ_PATH"
                        ' 相対パスは exe のフォルダから
                        gstrIniCSV_READ_PATH = System.IO.Path.Combine(gstrAPL_PATH, strValue)
                    Case "SYS_TYPE"
                        ' CInt throws on a value that is not numeric, which stops start-up.
                        gobjCommDB.gintSYS_TYPE = CInt(strValue)
                    Case "SUPER_PASSWORD"
                        ' A numeric value replaces Integer.MinValue, so the comparison can then
                        ' succeed.
                        gintIniSuperPassWord = CInt(strValue)
                End Select
            End If
        Next

    End Sub

    ''' <summary>
    ''' 定義変更画面を作り、既定の定義ファイルを読み込む
    ''' </summary>
    Public Function fnc変更画面_Create(ByVal blnRead_only As Boolean) As FrmH1280KC_変更
        Dim frm変更 As New FrmH1280KC_変更
        Dim objInput As System.IO.StreamReader

        ' Set before the definition is loaded and shown, so the form has its mode from the start.
        frm変更.gblnRead_only = blnRead_only

        ' The path is plain concatenation with no separator added, so mstr画面定義_File has to supply
        ' its own leading one.
        objInput = New System.IO.StreamReader(gstrAPL_PATH & frm変更.mstr画面定義_File, frm変更.Shift_JIS)
        frm変更.hXml画面定義 = frm変更.serializer.Deserialize(objInput)
        objInput.Close()

        ' Called only after hXml画面定義 has been filled by the deserializer.
        frm変更.subXml_to_項目Data()

        Return frm変更
    End Function

End Module
