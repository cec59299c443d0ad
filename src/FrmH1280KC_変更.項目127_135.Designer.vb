Partial Class FrmH1280KC_変更
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtC129 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM129 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT129 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM129 As System.Windows.Forms.Label
    Friend WithEvents txtC128 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM128 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT128 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM128 As System.Windows.Forms.Label
    Friend WithEvents txtC127 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM127 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT127 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM127 As System.Windows.Forms.Label
    Friend WithEvents txtC133 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM133 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT133 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM133 As System.Windows.Forms.Label
    Friend WithEvents txtC134 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM134 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT134 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM134 As System.Windows.Forms.Label
    Friend WithEvents txtC135 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM135 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT135 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM135 As System.Windows.Forms.Label
End Class
