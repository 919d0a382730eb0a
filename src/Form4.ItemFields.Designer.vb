Partial Class Form4
	Inherits System.Windows.Forms.Form
	Public WithEvents Label154 As System.Windows.Forms.Label
	Public WithEvents Label160 As System.Windows.Forms.Label
	Public WithEvents Label149 As System.Windows.Forms.Label
	Public WithEvents Label148 As System.Windows.Forms.Label
	Public WithEvents Label132 As System.Windows.Forms.Label
	Public WithEvents Label104 As System.Windows.Forms.Label
	Public WithEvents Label101 As System.Windows.Forms.Label
	Public WithEvents Frame105 As System.Windows.Forms.GroupBox
	Public WithEvents Text116 As System.Windows.Forms.TextBox
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Text9 As System.Windows.Forms.TextBox
	Public WithEvents Combo8 As System.Windows.Forms.ComboBox
	Public WithEvents Text8 As System.Windows.Forms.TextBox
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents Combo7 As System.Windows.Forms.ComboBox
	Public WithEvents Text7 As System.Windows.Forms.TextBox
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents Combo6 As System.Windows.Forms.ComboBox
	Public WithEvents Text6 As System.Windows.Forms.TextBox
	Public WithEvents Frame6 As System.Windows.Forms.GroupBox
	Public WithEvents Combo5 As System.Windows.Forms.ComboBox
	Public WithEvents Text5 As System.Windows.Forms.TextBox
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Combo4 As System.Windows.Forms.ComboBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
End Class
