' Stand-in for the outside control library cntHaedPanel, which cannot be had here: the screen
' header that shows the screen title.
Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(0) As String

        Private mlblTitle As New Label

        Public Sub New()
            mlblTitle.Dock = DockStyle.Fill
            mlblTitle.TextAlign = ContentAlignment.MiddleCenter
            mlblTitle.Font = New Font(Font.FontFamily, 16, FontStyle.Bold)
            Controls.Add(mlblTitle)
        End Sub

        Public Sub mcntHP_Init()
            mcntHP_NAME(0) = ""
            mlblTitle.Text = ""
        End Sub

        Public Sub mcntHP_Disp()
            mlblTitle.Text = mcntHP_NAME(0)
        End Sub

    End Class

End Namespace
