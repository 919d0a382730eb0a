<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _Text50_71 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_70 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_69 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_68 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_67 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_66 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_65 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_64 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_63 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_62 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_61 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_60 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_59 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_58 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_57 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_56 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_55 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_54 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_53 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_52 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_51 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_50 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_49 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_48 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_47 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_46 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_45 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_44 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_43 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_42 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_41 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_40 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_39 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_38 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_37 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_36 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_35 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_34 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_33 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_32 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_31 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_30 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_29 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_28 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_27 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_26 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_25 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_24 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_23 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_22 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_21 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_20 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_19 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_18 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_17 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_16 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_15 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_14 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_13 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_12 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_11 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_10 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_9 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_2 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_0 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_72 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_73 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_74 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_75 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_76 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_77 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_78 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_79 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_80 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_81 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_82 As System.Windows.Forms.TextBox
	Public WithEvents _Text50_83 As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Button4 As System.Windows.Forms.Button
	Friend WithEvents Button5 As System.Windows.Forms.Button
	Friend WithEvents Button6 As System.Windows.Forms.Button
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents Button7 As System.Windows.Forms.Button
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
	Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Button8 As System.Windows.Forms.Button
#End Region
End Class
