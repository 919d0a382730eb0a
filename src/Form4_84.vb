<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form4_84
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Creating the form runs the base Form constructor and then InitializeComponent. Before that
	''' call, every control field declared below is Nothing, so any code that reads them must run
	''' after it.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		' Visual Basic requires an explicit MyBase.New to be the first statement. It sets up the
		' underlying Form before InitializeComponent runs against it.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True when the public Dispose method is called and False when the finalizer
		' is. Managed objects such as the components container are released only in the True case,
		' because during finalization they may already have been collected.
		If Disposing Then
			' components stays Nothing when no component was ever placed in it, so this check
			' avoids a NullReferenceException on a form that holds none.
			If Not components Is Nothing Then
				' One call on the container releases the components registered in it, so they need
				' not be disposed one by one.
				components.Dispose()
			End If
		End If
		' The base call sits outside both If blocks and runs whatever the value of Disposing, so
		' the checks above never skip the Form's own cleanup.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' ToolTip1 is declared without WithEvents, so no Handles clause can bind to its events. Like
	''' every field here it is Public, and since the class is Friend, any code in the same assembly
	''' can reach it directly.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' The _Text50_ boxes are numbered 0 through 83, giving 84 fields. WithEvents lets one method
	''' with a Handles clause that lists several of them act as a shared handler, and assigning a
	''' different TextBox to a field moves those handlers to the new instance.
	''' </summary>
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
	''' <summary>
	''' Numbers 72 through 83 are declared after 0. Field order has no effect at run time, because
	''' tab order and on-screen stacking come from each control's properties and from how it is
	''' added to its parent.
	''' </summary>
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
	''' <summary>
	''' Labels are also declared WithEvents, so their Click and other events can be handled by
	''' Handles clauses just like those of the input controls.
	''' </summary>
	Public WithEvents Label154 As System.Windows.Forms.Label
	Public WithEvents Label160 As System.Windows.Forms.Label
	Public WithEvents Label149 As System.Windows.Forms.Label
	Public WithEvents Label148 As System.Windows.Forms.Label
	Public WithEvents Label132 As System.Windows.Forms.Label
	Public WithEvents Label104 As System.Windows.Forms.Label
	Public WithEvents Label101 As System.Windows.Forms.Label
	''' <summary>
	''' GroupBox fields such as Frame105 act as containers. A control placed inside one is moved,
	''' hidden and disabled together with it.
	''' </summary>
	Public WithEvents Frame105 As System.Windows.Forms.GroupBox
	Public WithEvents Text116 As System.Windows.Forms.TextBox
	''' <summary>
	''' Timer1 is a Windows Forms timer. Its Tick event is raised on the form's UI thread, so a
	''' handler may touch the controls directly. No tick occurs until Enabled is True or Start is
	''' called.
	''' </summary>
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents Text9 As System.Windows.Forms.TextBox
	''' <summary>
	''' A ComboBox gives back its value through Text, SelectedIndex or SelectedItem. SelectedIndex
	''' is -1 when no list entry is chosen, so code that indexes with it must handle that case.
	''' </summary>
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
	Public WithEvents Frame5 As System.Windows.Forms.GroupBox
	Public WithEvents Frame208 As System.Windows.Forms.GroupBox
	Public WithEvents Text219 As System.Windows.Forms.TextBox
	Public WithEvents Text217 As System.Windows.Forms.TextBox
	Public WithEvents Text216 As System.Windows.Forms.TextBox
	Public WithEvents Text215 As System.Windows.Forms.TextBox
	Public WithEvents Text214 As System.Windows.Forms.TextBox
	Public WithEvents Text213 As System.Windows.Forms.TextBox
	Public WithEvents Text212 As System.Windows.Forms.TextBox
	Public WithEvents Text211 As System.Windows.Forms.TextBox
	Public WithEvents Text210 As System.Windows.Forms.TextBox
	Public WithEvents Text201 As System.Windows.Forms.TextBox
	Public WithEvents Label214 As System.Windows.Forms.Label
	Public WithEvents Label212 As System.Windows.Forms.Label
	Public WithEvents Label211 As System.Windows.Forms.Label
	Public WithEvents Label210 As System.Windows.Forms.Label
	Public WithEvents Label209 As System.Windows.Forms.Label
	Public WithEvents Label208 As System.Windows.Forms.Label
	Public WithEvents Label207 As System.Windows.Forms.Label
	Public WithEvents Label206 As System.Windows.Forms.Label
	Public WithEvents Label204 As System.Windows.Forms.Label
	Public WithEvents Label203 As System.Windows.Forms.Label
	Public WithEvents Label202 As System.Windows.Forms.Label
	Public WithEvents Label201 As System.Windows.Forms.Label
	Public WithEvents Label216 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	''' <summary>
	''' A Button raises Click when pressed with the mouse or keyboard. It also raises Click when the
	''' form's AcceptButton or CancelButton refers to it and Enter or Esc is pressed.
	''' </summary>
	Public WithEvents Button2 As System.Windows.Forms.Button
	Public WithEvents Button1 As System.Windows.Forms.Button
	Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Public WithEvents Button3 As System.Windows.Forms.Button
	Public WithEvents Button4 As System.Windows.Forms.Button
	Public WithEvents Button5 As System.Windows.Forms.Button
	Public WithEvents Button6 As System.Windows.Forms.Button
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	''' <summary>
	''' FontDialog1 shows nothing until ShowDialog is called. Its Font property reflects the user's
	''' choice only when ShowDialog returns DialogResult.OK; otherwise the earlier Font remains.
	''' </summary>
	Public WithEvents FontDialog1 As System.Windows.Forms.FontDialog
	Public WithEvents Label11 As System.Windows.Forms.Label
	''' <summary>
	''' A TextBox's Text is an empty String rather than Nothing when the box is blank, so code
	''' reading these boxes should treat blank input as a case of its own.
	''' </summary>
	Public WithEvents TextBox4 As System.Windows.Forms.TextBox
	Public WithEvents Button7 As System.Windows.Forms.Button
	Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents TextBox2 As System.Windows.Forms.TextBox
	Public WithEvents TextBox3 As System.Windows.Forms.TextBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	''' <summary>
	''' ComboBox2's Text can hold typed input that matches no list entry unless its DropDownStyle is
	''' DropDownList, so reading Text alone does not prove an item was chosen.
	''' </summary>
	Public WithEvents ComboBox2 As System.Windows.Forms.ComboBox
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Button8 As System.Windows.Forms.Button
#End Region 
End Class
