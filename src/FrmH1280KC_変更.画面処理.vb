' Edits the CSV import definition: each item row from 2 to gintSyohn_Max has an enable check
' (gChkT), a column number (gtxtC) and a compare check (gchkM), along with a title, a type name
' and two line flags. On Shown, the header and function-key panel are set up, and sub処理開始 enables
' keys by read-only mode and loads the global definition into the controls. The function keys
' drive the rest of the form. F12 runs Fnc設定_Check and then Sub確定処理, which copies the controls
' back into gudt項目Data and the other globals. F9 chooses a target through Fnc定義書出処理_Main and
' Fnc定義_write_File_Get, then serializes with Fnc定義_File_write.
Imports System.Xml.Serialization

Partial Public Class FrmH1280KC_変更
    Inherits System.Windows.Forms.Form

#Region "定数定義"
#End Region

#Region "グローバル変数定義"

#End Region

    ''' <summary>
    ''' Both panels are initialised before any of their arrays are filled. The Fkey copy must come
    ''' before sub処理開始 because that routine overrides Fkey entries.
    ''' </summary>
    Private Sub FrmH1280KC_変更_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        CntHP.mcntHP_Init()

        CntFP.mcntFP_Init()

        CntHP.mcntHP_NAME(0) = "ＣＳＶ" & "取込定義" & "　" & "設定"
        CntHP.mcntHP_Disp()

        '' Function名の設定 F1～F12
        CntFP.mcntFPintF_FUNC(0) = True

        ' Each key gets the same five settings: an enabled flag, a key label, a button caption,
        ' and a back and a fore colour. The slot is chosen by a named constant.
        CntFP.mcntFPintF_FUNC(C_F戻る) = True
        CntFP.mcntFPstrL_NAME(C_F戻る) = "F1"
        CntFP.mcntFPstrB_NAME(C_F戻る) = "戻る"
        CntFP.mcntFPcolBColor(C_F戻る) = Color.LightCoral
        CntFP.mcntFPcolFColor(C_F戻る) = Color.Black

        CntFP.mcntFPintF_FUNC(C_F中止) = True
        CntFP.mcntFPstrL_NAME(C_F中止) = "F3"
        CntFP.mcntFPstrB_NAME(C_F中止) = "中止"
        CntFP.mcntFPcolBColor(C_F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(C_F中止) = Color.Red

        CntFP.mcntFPintF_FUNC(C_F読込) = True
        CntFP.mcntFPstrL_NAME(C_F読込) = "F8"
        CntFP.mcntFPstrB_NAME(C_F読込) = "読込"
        CntFP.mcntFPcolBColor(C_F読込) = gcolB新規
        CntFP.mcntFPcolFColor(C_F読込) = gcolF新規

        CntFP.mcntFPintF_FUNC(C_F書出) = True
        CntFP.mcntFPstrL_NAME(C_F書出) = "F9"
        CntFP.mcntFPstrB_NAME(C_F書出) = "書出"
        CntFP.mcntFPcolBColor(C_F書出) = gcolB削除
        CntFP.mcntFPcolFColor(C_F書出) = gcolF削除

        CntFP.mcntFPintF_FUNC(C_F初期化) = True
        CntFP.mcntFPstrL_NAME(C_F初期化) = "F10"
        CntFP.mcntFPstrB_NAME(C_F初期化) = "初期化"
        CntFP.mcntFPcolBColor(C_F初期化) = Color.LightGray
        CntFP.mcntFPcolFColor(C_F初期化) = Color.Black

        CntFP.mcntFPintF_FUNC(C_F確定) = True
        CntFP.mcntFPstrL_NAME(C_F確定) = "F12"
        CntFP.mcntFPstrB_NAME(C_F確定) = "確定"
        CntFP.mcntFPcolBColor(C_F確定) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(C_F確定) = Color.DarkGreen

        ' This copies the panel's enabled flags into Fkey, which has slots 1 to 24. sub処理開始 then
        ' overrides slots 1, 3, 8, 9, 10 and 12.
        For intControl As Integer = 1 To 24
            Fkey(intControl) = CntFP.mcntFPintF_FUNC(intControl)
        Next
        ' The panel is drawn here with all six keys enabled. subFkey_Function, called from
        ' sub処理開始, redraws it after read-only mode has been applied.
        CntFP.cntsubFP_Disp(1)

        sub処理開始()

    End Sub

    ''' <summary>
    ''' Row navigation reads the active control's Tag as a row index. sub定義_Disp sets that Tag on
    ''' each gtxtC box.
    ''' </summary>
    Private Sub FrmH1280KC_変更_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.F1 To Keys.F12
                ' F1 becomes panel slot 1 and F12 slot 12.
                CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
            Case Keys.Up
                ' The Up key wraps from row 2 to row 74, and the Down key wraps from row
                ' 74 back to row 2.
                If CInt(Me.ActiveControl.Tag) > 2 Then
                    gtxtC(CInt(Me.ActiveControl.Tag) - 1).Focus()
                Else
                    gtxtC(74).Focus()
                End If
            Case Keys.Down
                If CInt(Me.ActiveControl.Tag) < 74 Then
                    gtxtC(CInt(Me.ActiveControl.Tag) + 1).Focus()
                Else
                    gtxtC(2).Focus()
                End If
            ' Enter acts only when the Tag converts to a positive row number.
            Case Keys.Enter
                If CInt(Me.ActiveControl.Tag) > 0 Then
                    ' When the row's gchkM box is visible, focus moves forward two controls
                    ' instead of one.
                    If gchkM(CInt(Me.ActiveControl.Tag)).Visible = True Then
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
        End Select

    End Sub

    Private Sub FrmH1280KC_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub

    '*** 中止終了 ************************************************************************************
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        ' e is the panel slot of the pressed key. F1 clears gblnSetFlag before closing so the
        ' caller sees no confirmation. F3 reloads from the globals and discards unconfirmed edits.
        ' F12 closes only when the check passes.
        Select Case e

            Case C_F戻る  '  WF_F01 戻
                gblnSetFlag = False
                Me.Close()
            Case C_F中止  '  WF_F03
                sub定義_Disp()
            Case C_F読込  '  WF_F08 読込
                Fnc定義検索処理_Main()
                Me.Refresh()
            Case C_F書出  '  WF_F09 書出
                Fnc定義書出処理_Main()
                Me.Refresh()
            Case C_F初期化  '  WF_F10
                sub初期化_Disp()
                Me.Refresh()
            Case C_F確定  '  WF_F12
                If Fnc設定_Check() = True Then
                    Call Sub確定処理()
                    gblnSetFlag = True
                    Me.Close()
                Else
                    MsgBox("定義エラーの為、確定できません。")
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Clears the controls only. gudt項目Data stays unchanged until F12. The loop starts at 1 here,
    ''' while display and confirmation start at 2. Row 3 is then forced back on with column "0".
    ''' </summary>
    Private Sub sub初期化_Disp()
        Dim inti As Integer

        For inti = 1 To gintSyohn_Max
            gChkT(inti).Checked = False
            gtxtC(inti).Text = "0"
            gchkM(inti).Checked = False
        Next

        gChkT(3).Checked = True
        gtxtC(3).Text = "0"
        gchkM(3).Checked = True
        chkSyohnAuto.Checked = False

        lblSyohnAuto.ForeColor = Color.Gray

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' For each enabled row with a non-zero column, every later enabled row is compared against it.
    ''' Each pair with the same column asks OK/Cancel. OK keeps checking, and Cancel returns False.
    ''' Example: rows 5 and 9 both at column 4 give one prompt, and Cancel rejects the definition.
    ''' Non-numeric text gives Val 0, so it only warns.
    ''' </summary>
    Private Function Fnc設定_Check() As Boolean
        Dim inti As Integer
        Dim intJ As Integer
        Dim MsgBoxResult As Microsoft.VisualBasic.MsgBoxResult

        Fnc設定_Check = True

        For inti = 2 To gintSyohn_Max
            If gChkT(inti).Checked = True Then
                ' A column of 0, or an empty box, only raises a warning; the definition can still be
                ' confirmed.
                If Val(gtxtC(inti).Text) = 0 Then
                    '0印刷の場合、項目無効
                    MsgBox(glblM(inti).Text & " 列 ０ は、無視されます。")
                Else
                    For intJ = inti + 1 To gintSyohn_Max
                        If inti <> intJ Then
                            If gChkT(intJ).Checked = True Then
                                If Val(gtxtC(inti).Text) = Val(gtxtC(intJ).Text) Then
                                    MsgBoxResult = MsgBox(glblM(inti).Text & " と " & glblM(intJ).Text _
                                                          & "が、同一列を参照しています。", MsgBoxStyle.OkCancel)
                                    If MsgBoxResult = Microsoft.VisualBasic.MsgBoxResult.Cancel Then
                                        Fnc設定_Check = False
                                        ' Setting both counters to 9999 ends the inner and outer
                                        ' loops after Next increments them, as long as
                                        ' gintSyohn_Max is below 9999.
                                        inti = 9999
                                        intJ = 9999
                                    End If
                                End If
                            End If
                        End If
                    Next intJ
                End If
            End If
        Next inti

    End Function

    ''' <summary>
    ''' In read-only mode only F1 stays enabled. Otherwise all six keys are enabled. The Fkey values
    ''' reach the panel through subFkey_Function before the data is shown.
    ''' </summary>
    Private Sub sub処理開始()

        If (gblnRead_only = True) Then
            '戻るのみ
            Fkey(C_F戻る) = True
            Fkey(C_F中止) = False
            Fkey(C_F初期化) = False
            Fkey(C_F読込) = False      '' 読込
            Fkey(C_F書出) = False      '' 書出
            Fkey(C_F確定) = False
        Else
            Fkey(C_F戻る) = True
            Fkey(C_F中止) = True
            Fkey(C_F初期化) = True
            Fkey(C_F読込) = True      '' 読込
            Fkey(C_F書出) = True      '' 書出
            Fkey(C_F確定) = True
        End If

        Call subFkey_Function()

        sub定義_Disp()

    End Sub

    ''' <summary>
    ''' Fills the controls from the globals. It is also the F3 handler, so it resets every edit to
    ''' the stored values.
    ''' </summary>
    Private Sub sub定義_Disp()
        Dim inti As Integer

        txtName.Text = Trim(gstrH1280KCTitle)
        ChkSyobetu.Checked = gint1LineFlag
        txtSyubetu_Nm.Text = gstr種別
        ChkHeder.Checked = gint2LineFlag

        If (gblnRead_only = True) Then
            '戻るのみ
            txtName.Enabled = False
            ChkSyobetu.Enabled = False
            txtSyubetu_Nm.Enabled = False
            ChkHeder.Enabled = False
        Else
            txtName.Enabled = True
            ChkSyobetu.Enabled = True
            txtSyubetu_Nm.Enabled = True
            ChkHeder.Enabled = True
        End If

        For inti = 2 To gintSyohn_Max
            glblM(inti).Text = Trim(gudt項目Data(inti).strName) & " :"
            gChkT(inti).Checked = gudt項目Data(inti).intFlag
            ' "#0" always shows at least one digit, so 12 shows as "12" and 0 as "0".
            gtxtC(inti).Text = Format(gudt項目Data(inti).intColam, "#0")
            ' This Tag is the row number that the Up, Down and Enter handling depends on.
            gtxtC(inti).Tag = inti
            gchkM(inti).Checked = gudt項目Data(inti).intCheck

            If (gblnRead_only = True) Then
                '戻るのみ
                gChkT(inti).Enabled = False
                gtxtC(inti).Enabled = False
                gchkM(inti).Enabled = False
                gchkSyohnAuto.Enabled = False
            Else

                ' Row 3's enable check is always disabled for editing, so only sub初期化_Disp or the
                ' stored data can change it.
                If inti = 3 Then
                    gChkT(inti).Enabled = False
                Else
                    gChkT(inti).Enabled = True
                End If
                gtxtC(inti).Enabled = True
                gchkM(inti).Enabled = True
                gchkSyohnAuto.Enabled = True
            End If

            If inti = 3 Then
                ' Checking chkSyohnAuto here raises its CheckedChanged handler when the value
                ' changes. That handler sets TxtC03 to "0" and clears ChkM03.
                If gudt項目Data(inti).intSyohnAuto Then
                    '商品三部マスタの項目は、AutoFill_ON
                    chkSyohnAuto.Checked = True
                    lblSyohnAuto.ForeColor = Color.Red
                Else
                    '商品三部マスタの項目は、AutoFill_OFF
                    chkSyohnAuto.Checked = False
                    lblSyohnAuto.ForeColor = Color.Gray
                End If
            End If
        Next
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Writes the controls back into the globals. A VB check box's True is -1, so Checked * -1
    ''' stores 1 for on and 0 for off.
    ''' </summary>
    Private Sub Sub確定処理()

        Dim inti As Integer

        ' gintMax_colam ends as the largest column among enabled rows. Example: enabled columns 3
        ' and 7 with a disabled 12 give 7.
        gintMax_colam = 0

        gstrH1280KCTitle = Trim(txtName.Text)
        gint1LineFlag = ChkSyobetu.Checked * -1
        gstr種別 = Trim(txtSyubetu_Nm.Text)
        gint2LineFlag = ChkHeder.Checked * -1

        For inti = 2 To gintSyohn_Max
            With gudt項目Data(inti)
                .intFlag = gChkT(inti).Checked * -1
                .intColam = Val(gtxtC(inti).Text)
                .intCheck = gchkM(inti).Checked * -1

                ' Rows 103, 104 and 111 to 123 set a different mbln有効 slot (row 113 sets slot
                ' 139). Rows 106 to 110 set none. Every other row sets the slot with its own
                ' number.
                Select Case inti
                    Case 103 : gobjSyohn_KC.mbln有効(108) = .intFlag
                    Case 104 : gobjSyohn_KC.mbln有効(121) = .intFlag

                    Case 106, 107, 108, 109, 110
                    Case 111 : gobjSyohn_KC.mbln有効(123) = .intFlag
                    Case 112 : gobjSyohn_KC.mbln有効(124) = .intFlag
                    Case 113 : gobjSyohn_KC.mbln有効(139) = .intFlag
                    Case 114 : gobjSyohn_KC.mbln有効(140) = .intFlag
                    Case 115 : gobjSyohn_KC.mbln有効(138) = .intFlag
                    Case 116 : gobjSyohn_KC.mbln有効(141) = .intFlag
                    Case 117 : gobjSyohn_KC.mbln有効(142) = .intFlag
                    Case 118 : gobjSyohn_KC.mbln有効(143) = .intFlag
                    Case 119 : gobjSyohn_KC.mbln有効(144) = .intFlag
                    Case 120 : gobjSyohn_KC.mbln有効(145) = .intFlag
                    Case 121 : gobjSyohn_KC.mbln有効(146) = .intFlag
                    Case 122 : gobjSyohn_KC.mbln有効(161) = .intFlag
                    Case 123 : gobjSyohn_KC.mbln有効(162) = .intFlag

                    Case Else : gobjSyohn_KC.mbln有効(inti) = .intFlag
                End Select

                If .intFlag > 0 Then
                    If .intColam > gintMax_colam Then
                        gintMax_colam = .intColam
                    End If
                End If
                If inti = 3 Then
                    ' The auto-fill flag is stored only with row 3 and is read from gchkSyohnAuto.
                    .intSyohnAuto = gchkSyohnAuto.Checked * -1
                End If
            End With
        Next inti

    End Sub

    ''' <summary>
    ''' Does the reverse of the Shown loop: it pushes Fkey slots 1 to 24 into the panel and redraws
    ''' it.
    ''' </summary>
    Private Sub subFkey_Function()

        For intControl As Integer = 1 To 24
            CntFP.mcntFPintF_FUNC(intControl) = Fkey(intControl)
        Next
        CntFP.cntsubFP_Disp(1)

    End Sub

    '''' <summary>
    '''' 商品付加情報自動設定
    '''' </summary>
    '''' <param name="sender"></param>
    '''' <param name="e"></param>
    '''' <remarks>商品三部マスタから自動転送する設定の場合は、比較項目は無効とする</remarks>
    Private Sub ChkSyohnAuto_CheckedChanged(sender As Object, e As EventArgs) Handles chkSyohnAuto.CheckedChanged

        ' Turning the box off only greys the label. The cleared column and compare check are not
        ' restored.
        If chkSyohnAuto.Checked = True Then
            lblSyohnAuto.ForeColor = Color.Red

            TxtC03.Text = "0"
            ChkM03.Checked = False
        Else
            lblSyohnAuto.ForeColor = Color.Gray
        End If

    End Sub

#Region "定義書込み処理"

    '2)読込みファイルの書込み
    Private Function Fnc定義書出処理_Main() As Boolean

        ' Mode 5 is the mode every branch below uses after setting mcntFPstrMsg, so this clears
        ' any earlier message.
        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)

        With gobjCommDB

            .mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "_" & gstrPGMID & "_定義書込み"

            ' In type 1 the write goes through pfcCSV_Write_Main with a fixed name. The status
            ' tested below is whatever mintCSV_Write_Status holds after that call.
            If .gintSYS_TYPE = 1 Then

                .mstrCSV_Write_Path = gstrIniCSV_READ_PATH
                .mstrCSV_Write_Name = "H1280KC_商品CSV取込.Xml"

                Call .pfcCSV_Write_Main()  '' 商品情報書込み
            Else

                .mstrCSV_Write_Path = gstrAPL_PATH & "\INI"
                .mstrCSV_Write_File_Name = "H1280KC_*.XML"
                .mstrCSV_Write_Name = "H1280KC_*.XML"

                ' This prefix replaces the name set two lines earlier. On success
                ' Fnc定義_write_File_Get replaces it again with the chosen full path.
                .mstrCSV_Write_File_Name = "H1280KC_"

                ' A new dialog is created for each write because Fnc定義_write_File_Get uses
                ' gobjWriteFD. The dialog is released afterwards.
                gobjWriteFD = New SaveFileDialog

                .mintCSV_Write_Status = Fnc定義_write_File_Get()

                gobjWriteFD = Nothing
            End If
            ' Only status 0 writes a file. Fnc定義_write_File_Get returns only 0, 1 (cancelled) or 3
            ' (wrong name). Any status not listed leaves the result False.
            Select Case .mintCSV_Write_Status
                Case 0
                    Fnc定義書出処理_Main = Fnc定義_File_write(.mstrCSV_Write_File_Name)
                Case 1
                    With gobjCommDB  '' マスタ無し
                        ' When no message is found, the message area stays empty after its
                        ' clearing above.
                        If .FncGET_MSG(21, 21) Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                        CntFP.cntsubFP_Disp(5)
                    End With

                    Fnc定義書出処理_Main = False

                Case 2
                    With gobjCommDB  '' 定義無し
                        If .FncGET_MSG(22, 22) Then
                            CntFP.mcntFPstrMsg = .mstrMsg_1
                        End If
                        CntFP.cntsubFP_Disp(5)
                    End With

                    Fnc定義書出処理_Main = False

                Case 3
                    CntFP.mcntFPstrMsg = "商品ＣＳＶ取込定義ファイル以外を指定しました。"
                    CntFP.cntsubFP_Disp(5)

                    Fnc定義書出処理_Main = False
            End Select
        End With

    End Function

    ''' <summary>
    ''' Requires gobjWriteFD to exist. Returns 0 and puts the full path in mstrCSV_Write_File_Name,
    ''' returns 1 when the dialog is cancelled, and returns 3 when the name does not fit the
    ''' pattern.
    ''' </summary>
    Private Function Fnc定義_write_File_Get() As Integer
        Dim intReply As Integer
        Dim intFunc_Return As Integer
        Dim strFileNm As String 'ファイル名
        Dim strFilePath As String 'パス

        intFunc_Return = 0

        With gobjWriteFD

            .Title = gobjCommDB.mstrCSV_Write_Title
            .InitialDirectory = gobjCommDB.mstrCSV_Write_Path
            .FilterIndex = 2
            .RestoreDirectory = True
            .OverwritePrompt = True    ' 上書き確認を行う
            .CreatePrompt = True       ' 存在しないファイルならば作成するか尋ねる

            If gobjCommDB.mstrCSV_Write_Name = vbNullString Then
                .Filter = "定義ファイル(*.xml)|*.Xml"
            Else
                ' With mstrCSV_Write_Name "H1280KC_*.XML" the filter becomes
                ' "ファイル(H1280KC_*.XML)|H1280KC_*.XML".
                .Filter = "ファイル(" & gobjCommDB.mstrCSV_Write_Name & ")|" & gobjCommDB.mstrCSV_Write_Name
            End If
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                '出力ファイル名取得

                If gobjCommDB.mstrCSV_Write_Name = vbNullString Then

                Else
                    ' The name and folder are split at the last directory separator; the folder part keeps
                    ' its trailing separator.
                    intReply = .FileName.LastIndexOf(System.IO.Path.DirectorySeparatorChar)
                    strFileNm = .FileName.Substring(intReply + 1)
                    ' Upper-casing both sides makes the Like match ignore case, so "h1280kc_a.xml"
                    ' fits "H1280KC_*.XML".
                    If strFileNm.ToUpper Like gobjCommDB.mstrCSV_Write_Name.ToUpper Then
                        'OK

                    Else
                        '商品ＣＳＶ取込定義ファイル以外なら、拡張子を含めたファイル名で出力する

                        strFileNm = "H1280KC_" & .FileName.Substring(intReply + 1)
                    End If
                    strFilePath = .FileName.Substring(0, intReply + 1)

                    ' After prefixing, "abc.xml" becomes "H1280KC_abc.xml" and passes. "abc.txt"
                    ' becomes "H1280KC_abc.txt", which fails and gives status 3.
                    If strFileNm.ToUpper Like gobjCommDB.mstrCSV_Write_Name.ToUpper Then
                        '商品ＣＳＶ取込定義ファイルName

                        gobjCommDB.mstrCSV_Write_File_Name = strFilePath & strFileNm
                    Else
                        MsgBox("商品ＣＳＶ取込定義ファイル以外 : " & strFileNm & " が選択されました。")
                        intFunc_Return = 3
                    End If
                End If
            Else
                intFunc_Return = 1

            End If
        End With

        Fnc定義_write_File_Get = intFunc_Return
    End Function

    ''' <summary>
    ''' SubXml書出し_Set runs before the file is opened and hXml画面定義 is serialized. The result is
    ''' always True once the write completes.
    ''' </summary>
    Private Function Fnc定義_File_write(ByVal strFile As String) As Boolean
        Dim swXmlFile As System.IO.StreamWriter

        SubXml書出し_Set()

        ' False overwrites any existing file. The text is written with the Shift_JIS encoding
        ' object.
        swXmlFile = New System.IO.StreamWriter(strFile, False, Shift_JIS)
        'シリアル化し、XMLファイルに書き込む
        serializer.Serialize(swXmlFile, hXml画面定義)
        'ファイルを閉じる
        swXmlFile.Close()

        ' "\\tsclient\" is removed only from the path shown in the message, not from the file
        ' actually written.
        MsgBox("商品ＣＳＶ取込定義ファイル" & vbCrLf & vbCrLf & Replace(strFile, "\\tsclient\", "") & " を登録しました。　")

        Return True
    End Function

#End Region

End Class
