' Stand-in for the outside control library NnsTextBox, which cannot be had here: a TextBox with
' the Nns* properties that the designer sets. Of their behaviour only the byte limit (NnsMaxByte,
' counted in Shift_JIS) and the digits-only char modes (NUMBER, 数字) are carried out.
Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            [Default]
            NO
            NON_HAN
            NUMBER
            BYTE_MODE
            数字
        End Enum

        Public Enum USE_MODE
            NO
            FULL
            CLEAR
            NUMERIC
            NUM_MODE
            ANY_MODE
            印字有
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Private Shared ReadOnly mShift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        ''' <summary>
        ''' 入力文字の制限（数字モードは数字のみ、NnsMaxByte は Shift_JIS のバイト数）
        ''' </summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim strAfter As String

            If Not Char.IsControl(e.KeyChar) Then
                If (NnsCharMode = CHAR_MODE.NUMBER Or NnsCharMode = CHAR_MODE.数字) And Not Char.IsDigit(e.KeyChar) Then
                    e.Handled = True
                End If

                ' 選択中の文字は入力した文字で置き換わる
                strAfter = Text.Remove(SelectionStart, SelectionLength).Insert(SelectionStart, e.KeyChar)
                If NnsMaxByte > 0 And mShift_JIS.GetByteCount(strAfter) > NnsMaxByte Then
                    e.Handled = True
                End If
            End If

            MyBase.OnKeyPress(e)
        End Sub

    End Class

End Namespace
