Partial Class M料金参照
    Inherits System.Windows.Forms.Form

    Public WithEvents txt_M施術5 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術4 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術3 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術2 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術1 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術31 As System.Windows.Forms.TextBox
    Public WithEvents txt_交付料 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術30 As System.Windows.Forms.TextBox
    Public WithEvents txt_往療1 As System.Windows.Forms.TextBox
    Public WithEvents txt_往療0 As System.Windows.Forms.TextBox
    Public WithEvents txt_労往療1 As System.Windows.Forms.TextBox
    Public WithEvents txt_労往療0 As System.Windows.Forms.TextBox
    Public WithEvents comb_端数日 As System.Windows.Forms.ComboBox
    Public WithEvents comb_端数月 As System.Windows.Forms.ComboBox
    Public WithEvents txt_M施術6 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術7 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術8 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術9 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術10 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術11 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術12 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術13 As System.Windows.Forms.TextBox
    Public WithEvents txt_M施術14 As System.Windows.Forms.TextBox
End Class
