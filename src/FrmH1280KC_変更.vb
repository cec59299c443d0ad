' Holds a form's Shift_JIS encoding and XmlData serializer, builds its designer controls on
' construction, and frees designer components before the base form on disposal.
Option Strict Off
Option Explicit On

Partial Public Class FrmH1280KC_変更

    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

#Region "画面用変数定義"

    Public mstr画面定義_File As String = "\INI\H1280KC_商品CSV取込.xml"

    Public Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
    Public serializer As System.Xml.Serialization.XmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(FrmH1280KC_変更.XmlData))

    ''' <summary>
    ''' Declared with upper bound 24, so it holds 25 flags, indexes 0 through 24.
    ''' </summary>
    Private Fkey(24) As Boolean

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if freeing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
