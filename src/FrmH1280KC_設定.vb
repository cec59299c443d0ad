' Runs the settings screen for product CSV import. When the form is shown, it resets the header
' and function-key panels, sets the title, enables and labels F1, F3 and F12, copies the enabled
' flags into Fkey and redraws the panel, then asks for the password. Presses of F1 to F12 go to
' the panel, which raises cntFkey_Down back here, and F1 closes the form.
Partial Public Class FrmH1280KC_設定
    Private Fkey(24) As Boolean

    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
    Private Sub FrmH1280KC_設定_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim intI As Integer

        Call CntHP.mcntHP_Init() '初期化
        Call CntFP.mcntFP_Init()

        CntHP.mcntHP_NAME(0) = "商品ＣＳＶ取込　設定"
        Call CntHP.mcntHP_Disp()

        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(F終了) = True           'Function-key
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = System.Drawing.Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = System.Drawing.Color.Black

        CntFP.mcntFPintF_FUNC(F中止) = True           'Function-key
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = System.Drawing.Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = System.Drawing.Color.Red

        CntFP.mcntFPintF_FUNC(F実行) = True           'Function-key
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = System.Drawing.Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = System.Drawing.Color.DarkGreen

        ' Snapshot of which of panel keys 1 to 24 are enabled; slot 0 of Fkey is not set here.
        For intI = 1 To 24
            Fkey(intI) = CntFP.mcntFPintF_FUNC(intI)
        Next
        CntFP.cntsubFP_Disp(1)


        ' Runs after both panels are drawn, so they are already on screen behind the password
        ' dialog.
        Call sub処理開始()

    End Sub
    Private Sub FrmH1280KC_設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Maps the key to a 1-based panel number: F3 gives Keys.F3 - Keys.F1 + 1 = 3, which
        ' matches F中止.
        If e.KeyCode >= Keys.F1 And e.KeyCode <= Keys.F12 Then
            CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If
    End Sub

    Private Sub FrmH1280KC_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
    End Sub

    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case F終了
                Me.Close()
            Case F中止
            Case F実行
        End Select

    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the password dialog closes. Any value other than
    ''' gintIniSuperPassWord shows a message and closes the form.
    ''' </summary>
    Private Sub sub処理開始()
        gobjPassWord.ShowDialog()
        If gobjPassWord.mintPassWord = gintIniSuperPassWord Then
        Else
            Call MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()
        End If
    End Sub
End Class
