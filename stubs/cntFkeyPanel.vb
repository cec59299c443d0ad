' Stand-in for the outside control library cntFkeyPanel, which cannot be had here: the row of
' function-key buttons F1 to F12 with a message line above it.
Namespace cntFkeyPanel

    Public Class cntFkeyPanel
        Inherits UserControl

        ''' <summary>
        ''' キーが押された（有効なキーのみ）
        ''' </summary>
        Public Event cntFkey_Down(ByVal e As Integer)

        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String

        Private Const C_Key数 As Integer = 12

        Private mlblMsg As New Label
        Private mbtnKey(C_Key数) As Button

        Public Sub New()
            mlblMsg.ForeColor = Color.Red
            mlblMsg.TextAlign = ContentAlignment.MiddleLeft
            Controls.Add(mlblMsg)

            For intI As Integer = 1 To C_Key数
                mbtnKey(intI) = New Button With {.Tag = intI, .TabStop = False, .Enabled = False}
                AddHandler mbtnKey(intI).Click, AddressOf subKey_Click
                Controls.Add(mbtnKey(intI))
            Next
            mcntFP_Init()
        End Sub

        ''' <summary>
        ''' 全キーを無効にし、名称・色・メッセージをクリアする
        ''' </summary>
        Public Sub mcntFP_Init()
            For intI As Integer = 0 To 24
                mcntFPintF_FUNC(intI) = False
                mcntFPstrL_NAME(intI) = ""
                mcntFPstrB_NAME(intI) = ""
                mcntFPcolBColor(intI) = SystemColors.Control
                mcntFPcolFColor(intI) = SystemColors.ControlText
            Next
            mcntFPstrMsg = ""
        End Sub

        ''' <summary>
        ''' 1: キーの表示　5: メッセージの表示
        ''' </summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Select Case intMode
                Case 1
                    subKey_Layout()
                    For intI As Integer = 1 To C_Key数
                        With mbtnKey(intI)
                            .Enabled = mcntFPintF_FUNC(intI)
                            .Text = mcntFPstrL_NAME(intI) & vbCrLf & mcntFPstrB_NAME(intI)
                            .BackColor = mcntFPcolBColor(intI)
                            .ForeColor = mcntFPcolFColor(intI)
                        End With
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
            End Select
        End Sub

        ''' <summary>
        ''' キー intKey が有効なときだけ cntFkey_Down を起こす
        ''' </summary>
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If intKey >= 0 And intKey <= 24 Then
                If mcntFPintF_FUNC(intKey) Then
                    RaiseEvent cntFkey_Down(intKey)
                End If
            End If
        End Sub

        Private Sub subKey_Click(sender As Object, e As EventArgs)
            cntFkey_Down_Chk(CInt(CType(sender, Button).Tag))
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            subKey_Layout()
        End Sub

        ''' <summary>
        ''' 親フォームに見えている範囲にキーを並べる（4 キーごとに間隔をあける）
        ''' </summary>
        Private Sub subKey_Layout()
            Dim intWidth As Integer = Width
            Dim intHeight As Integer = Height
            Dim intW, intH As Integer

            If Parent IsNot Nothing Then
                intWidth = Math.Min(Width, Parent.ClientSize.Width - Left)
                intHeight = Math.Min(Height, Parent.ClientSize.Height - Top)
            End If
            intW = (intWidth - 12) \ C_Key数
            intH = intHeight \ 3
            mlblMsg.SetBounds(4, 0, intWidth - 8, intH)
            For intI As Integer = 1 To C_Key数
                mbtnKey(intI).SetBounds(2 + (intI - 1) * intW + ((intI - 1) \ 4) * 4, intH, intW - 4, intHeight - intH - 4)
            Next
        End Sub

    End Class

End Namespace
