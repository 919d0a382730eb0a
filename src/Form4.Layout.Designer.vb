Partial Friend Class Form4
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame105 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._Text50_71 = New System.Windows.Forms.TextBox()
        Me._Text50_70 = New System.Windows.Forms.TextBox()
        Me._Text50_69 = New System.Windows.Forms.TextBox()
        Me._Text50_68 = New System.Windows.Forms.TextBox()
        Me._Text50_67 = New System.Windows.Forms.TextBox()
        Me._Text50_66 = New System.Windows.Forms.TextBox()
        Me._Text50_65 = New System.Windows.Forms.TextBox()
        Me._Text50_64 = New System.Windows.Forms.TextBox()
        Me._Text50_63 = New System.Windows.Forms.TextBox()
        Me._Text50_62 = New System.Windows.Forms.TextBox()
        Me._Text50_61 = New System.Windows.Forms.TextBox()
        Me._Text50_60 = New System.Windows.Forms.TextBox()
        Me._Text50_59 = New System.Windows.Forms.TextBox()
        Me._Text50_58 = New System.Windows.Forms.TextBox()
        Me._Text50_57 = New System.Windows.Forms.TextBox()
        Me._Text50_56 = New System.Windows.Forms.TextBox()
        Me._Text50_55 = New System.Windows.Forms.TextBox()
        Me._Text50_54 = New System.Windows.Forms.TextBox()
        Me._Text50_53 = New System.Windows.Forms.TextBox()
        Me._Text50_52 = New System.Windows.Forms.TextBox()
        Me._Text50_51 = New System.Windows.Forms.TextBox()
        Me._Text50_50 = New System.Windows.Forms.TextBox()
        Me._Text50_49 = New System.Windows.Forms.TextBox()
        Me._Text50_48 = New System.Windows.Forms.TextBox()
        Me._Text50_47 = New System.Windows.Forms.TextBox()
        Me._Text50_46 = New System.Windows.Forms.TextBox()
        Me._Text50_45 = New System.Windows.Forms.TextBox()
        Me._Text50_44 = New System.Windows.Forms.TextBox()
        Me._Text50_43 = New System.Windows.Forms.TextBox()
        Me._Text50_42 = New System.Windows.Forms.TextBox()
        Me._Text50_41 = New System.Windows.Forms.TextBox()
        Me._Text50_40 = New System.Windows.Forms.TextBox()
        Me._Text50_39 = New System.Windows.Forms.TextBox()
        Me._Text50_38 = New System.Windows.Forms.TextBox()
        Me._Text50_37 = New System.Windows.Forms.TextBox()
        Me._Text50_36 = New System.Windows.Forms.TextBox()
        Me._Text50_35 = New System.Windows.Forms.TextBox()
        Me._Text50_34 = New System.Windows.Forms.TextBox()
        Me._Text50_33 = New System.Windows.Forms.TextBox()
        Me._Text50_32 = New System.Windows.Forms.TextBox()
        Me._Text50_31 = New System.Windows.Forms.TextBox()
        Me._Text50_30 = New System.Windows.Forms.TextBox()
        Me._Text50_29 = New System.Windows.Forms.TextBox()
        Me._Text50_28 = New System.Windows.Forms.TextBox()
        Me._Text50_27 = New System.Windows.Forms.TextBox()
        Me._Text50_26 = New System.Windows.Forms.TextBox()
        Me._Text50_25 = New System.Windows.Forms.TextBox()
        Me._Text50_24 = New System.Windows.Forms.TextBox()
        Me._Text50_23 = New System.Windows.Forms.TextBox()
        Me._Text50_22 = New System.Windows.Forms.TextBox()
        Me._Text50_21 = New System.Windows.Forms.TextBox()
        Me._Text50_20 = New System.Windows.Forms.TextBox()
        Me._Text50_19 = New System.Windows.Forms.TextBox()
        Me._Text50_18 = New System.Windows.Forms.TextBox()
        Me._Text50_17 = New System.Windows.Forms.TextBox()
        Me._Text50_16 = New System.Windows.Forms.TextBox()
        Me._Text50_15 = New System.Windows.Forms.TextBox()
        Me._Text50_14 = New System.Windows.Forms.TextBox()
        Me._Text50_13 = New System.Windows.Forms.TextBox()
        Me._Text50_12 = New System.Windows.Forms.TextBox()
        Me._Text50_11 = New System.Windows.Forms.TextBox()
        Me._Text50_10 = New System.Windows.Forms.TextBox()
        Me._Text50_9 = New System.Windows.Forms.TextBox()
        Me._Text50_8 = New System.Windows.Forms.TextBox()
        Me._Text50_7 = New System.Windows.Forms.TextBox()
        Me._Text50_6 = New System.Windows.Forms.TextBox()
        Me._Text50_5 = New System.Windows.Forms.TextBox()
        Me._Text50_4 = New System.Windows.Forms.TextBox()
        Me._Text50_3 = New System.Windows.Forms.TextBox()
        Me._Text50_2 = New System.Windows.Forms.TextBox()
        Me._Text50_1 = New System.Windows.Forms.TextBox()
        Me._Text50_0 = New System.Windows.Forms.TextBox()
        Me._Text50_72 = New System.Windows.Forms.TextBox()
        Me._Text50_73 = New System.Windows.Forms.TextBox()
        Me._Text50_74 = New System.Windows.Forms.TextBox()
        Me._Text50_75 = New System.Windows.Forms.TextBox()
        Me._Text50_76 = New System.Windows.Forms.TextBox()
        Me._Text50_77 = New System.Windows.Forms.TextBox()
        Me._Text50_78 = New System.Windows.Forms.TextBox()
        Me._Text50_79 = New System.Windows.Forms.TextBox()
        Me._Text50_80 = New System.Windows.Forms.TextBox()
        Me._Text50_81 = New System.Windows.Forms.TextBox()
        Me._Text50_82 = New System.Windows.Forms.TextBox()
        Me._Text50_83 = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Text116 = New System.Windows.Forms.TextBox()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.Combo8 = New System.Windows.Forms.ComboBox()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Frame7 = New System.Windows.Forms.GroupBox()
        Me.Combo7 = New System.Windows.Forms.ComboBox()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.Combo6 = New System.Windows.Forms.ComboBox()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Combo5 = New System.Windows.Forms.ComboBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.Combo4 = New System.Windows.Forms.ComboBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Combo3 = New System.Windows.Forms.ComboBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Frame208 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Text219 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Text217 = New System.Windows.Forms.TextBox()
        Me.Text216 = New System.Windows.Forms.TextBox()
        Me.Text215 = New System.Windows.Forms.TextBox()
        Me.Text214 = New System.Windows.Forms.TextBox()
        Me.Text213 = New System.Windows.Forms.TextBox()
        Me.Text212 = New System.Windows.Forms.TextBox()
        Me.Text211 = New System.Windows.Forms.TextBox()
        Me.Text210 = New System.Windows.Forms.TextBox()
        Me.Text201 = New System.Windows.Forms.TextBox()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Text50 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Frame105.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame208.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Text50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame105
        '
        Me.Frame105.AccessibleDescription = Nothing
        Me.Frame105.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame105, "Frame105")
        Me.Frame105.BackColor = System.Drawing.SystemColors.Control
        Me.Frame105.BackgroundImage = Nothing
        Me.Frame105.Controls.Add(Me.Button2)
        Me.Frame105.Controls.Add(Me.Button1)
        Me.Frame105.Controls.Add(Me.Label5)
        Me.Frame105.Controls.Add(Me.Label4)
        Me.Frame105.Controls.Add(Me.Label3)
        Me.Frame105.Controls.Add(Me.Label2)
        Me.Frame105.Controls.Add(Me.Label1)
        Me.Frame105.Controls.Add(Me._Text50_71)
        Me.Frame105.Controls.Add(Me._Text50_70)
        Me.Frame105.Controls.Add(Me._Text50_69)
        Me.Frame105.Controls.Add(Me._Text50_68)
        Me.Frame105.Controls.Add(Me._Text50_67)
        Me.Frame105.Controls.Add(Me._Text50_66)
        Me.Frame105.Controls.Add(Me._Text50_65)
        Me.Frame105.Controls.Add(Me._Text50_64)
        Me.Frame105.Controls.Add(Me._Text50_63)
        Me.Frame105.Controls.Add(Me._Text50_62)
        Me.Frame105.Controls.Add(Me._Text50_61)
        Me.Frame105.Controls.Add(Me._Text50_60)
        Me.Frame105.Controls.Add(Me._Text50_59)
        Me.Frame105.Controls.Add(Me._Text50_58)
        Me.Frame105.Controls.Add(Me._Text50_57)
        Me.Frame105.Controls.Add(Me._Text50_56)
        Me.Frame105.Controls.Add(Me._Text50_55)
        Me.Frame105.Controls.Add(Me._Text50_54)
        Me.Frame105.Controls.Add(Me._Text50_53)
        Me.Frame105.Controls.Add(Me._Text50_52)
        Me.Frame105.Controls.Add(Me._Text50_51)
        Me.Frame105.Controls.Add(Me._Text50_50)
        Me.Frame105.Controls.Add(Me._Text50_49)
        Me.Frame105.Controls.Add(Me._Text50_48)
        Me.Frame105.Controls.Add(Me._Text50_47)
        Me.Frame105.Controls.Add(Me._Text50_46)
        Me.Frame105.Controls.Add(Me._Text50_45)
        Me.Frame105.Controls.Add(Me._Text50_44)
        Me.Frame105.Controls.Add(Me._Text50_43)
        Me.Frame105.Controls.Add(Me._Text50_42)
        Me.Frame105.Controls.Add(Me._Text50_41)
        Me.Frame105.Controls.Add(Me._Text50_40)
        Me.Frame105.Controls.Add(Me._Text50_39)
        Me.Frame105.Controls.Add(Me._Text50_38)
        Me.Frame105.Controls.Add(Me._Text50_37)
        Me.Frame105.Controls.Add(Me._Text50_36)
        Me.Frame105.Controls.Add(Me._Text50_35)
        Me.Frame105.Controls.Add(Me._Text50_34)
        Me.Frame105.Controls.Add(Me._Text50_33)
        Me.Frame105.Controls.Add(Me._Text50_32)
        Me.Frame105.Controls.Add(Me._Text50_31)
        Me.Frame105.Controls.Add(Me._Text50_30)
        Me.Frame105.Controls.Add(Me._Text50_29)
        Me.Frame105.Controls.Add(Me._Text50_28)
        Me.Frame105.Controls.Add(Me._Text50_27)
        Me.Frame105.Controls.Add(Me._Text50_26)
        Me.Frame105.Controls.Add(Me._Text50_25)
        Me.Frame105.Controls.Add(Me._Text50_24)
        Me.Frame105.Controls.Add(Me._Text50_23)
        Me.Frame105.Controls.Add(Me._Text50_22)
        Me.Frame105.Controls.Add(Me._Text50_21)
        Me.Frame105.Controls.Add(Me._Text50_20)
        Me.Frame105.Controls.Add(Me._Text50_19)
        Me.Frame105.Controls.Add(Me._Text50_18)
        Me.Frame105.Controls.Add(Me._Text50_17)
        Me.Frame105.Controls.Add(Me._Text50_16)
        Me.Frame105.Controls.Add(Me._Text50_15)
        Me.Frame105.Controls.Add(Me._Text50_14)
        Me.Frame105.Controls.Add(Me._Text50_13)
        Me.Frame105.Controls.Add(Me._Text50_12)
        Me.Frame105.Controls.Add(Me._Text50_11)
        Me.Frame105.Controls.Add(Me._Text50_10)
        Me.Frame105.Controls.Add(Me._Text50_9)
        Me.Frame105.Controls.Add(Me._Text50_8)
        Me.Frame105.Controls.Add(Me._Text50_7)
        Me.Frame105.Controls.Add(Me._Text50_6)
        Me.Frame105.Controls.Add(Me._Text50_5)
        Me.Frame105.Controls.Add(Me._Text50_4)
        Me.Frame105.Controls.Add(Me._Text50_3)
        Me.Frame105.Controls.Add(Me._Text50_2)
        Me.Frame105.Controls.Add(Me._Text50_1)
        Me.Frame105.Controls.Add(Me._Text50_0)
        Me.Frame105.Controls.Add(Me._Text50_72)
        Me.Frame105.Controls.Add(Me._Text50_73)
        Me.Frame105.Controls.Add(Me._Text50_74)
        Me.Frame105.Controls.Add(Me._Text50_75)
        Me.Frame105.Controls.Add(Me._Text50_76)
        Me.Frame105.Controls.Add(Me._Text50_77)
        Me.Frame105.Controls.Add(Me._Text50_78)
        Me.Frame105.Controls.Add(Me._Text50_79)
        Me.Frame105.Controls.Add(Me._Text50_80)
        Me.Frame105.Controls.Add(Me._Text50_81)
        Me.Frame105.Controls.Add(Me._Text50_82)
        Me.Frame105.Controls.Add(Me._Text50_83)
        Me.Frame105.Controls.Add(Me.Label154)
        Me.Frame105.Controls.Add(Me.Label160)
        Me.Frame105.Controls.Add(Me.Label149)
        Me.Frame105.Controls.Add(Me.Label148)
        Me.Frame105.Controls.Add(Me.Label132)
        Me.Frame105.Controls.Add(Me.Label104)
        Me.Frame105.Controls.Add(Me.Label101)
        Me.Frame105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame105.Name = "Frame105"
        Me.Frame105.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame105, resources.GetString("Frame105.ToolTip"))
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        '_Text50_71
        '
        Me._Text50_71.AcceptsReturn = True
        Me._Text50_71.AccessibleDescription = Nothing
        Me._Text50_71.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_71, "_Text50_71")
        Me._Text50_71.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_71.BackgroundImage = Nothing
        Me._Text50_71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_71, CType(71, Short))
        Me._Text50_71.Name = "_Text50_71"
        Me.ToolTip1.SetToolTip(Me._Text50_71, resources.GetString("_Text50_71.ToolTip"))
        '
        '_Text50_70
        '
        Me._Text50_70.AcceptsReturn = True
        Me._Text50_70.AccessibleDescription = Nothing
        Me._Text50_70.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_70, "_Text50_70")
        Me._Text50_70.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_70.BackgroundImage = Nothing
        Me._Text50_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_70, CType(70, Short))
        Me._Text50_70.Name = "_Text50_70"
        Me.ToolTip1.SetToolTip(Me._Text50_70, resources.GetString("_Text50_70.ToolTip"))
        '
        '_Text50_69
        '
        Me._Text50_69.AcceptsReturn = True
        Me._Text50_69.AccessibleDescription = Nothing
        Me._Text50_69.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_69, "_Text50_69")
        Me._Text50_69.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_69.BackgroundImage = Nothing
        Me._Text50_69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_69, CType(69, Short))
        Me._Text50_69.Name = "_Text50_69"
        Me.ToolTip1.SetToolTip(Me._Text50_69, resources.GetString("_Text50_69.ToolTip"))
        '
        '_Text50_68
        '
        Me._Text50_68.AcceptsReturn = True
        Me._Text50_68.AccessibleDescription = Nothing
        Me._Text50_68.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_68, "_Text50_68")
        Me._Text50_68.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_68.BackgroundImage = Nothing
        Me._Text50_68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_68, CType(68, Short))
        Me._Text50_68.Name = "_Text50_68"
        Me.ToolTip1.SetToolTip(Me._Text50_68, resources.GetString("_Text50_68.ToolTip"))
        '
        '_Text50_67
        '
        Me._Text50_67.AcceptsReturn = True
        Me._Text50_67.AccessibleDescription = Nothing
        Me._Text50_67.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_67, "_Text50_67")
        Me._Text50_67.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_67.BackgroundImage = Nothing
        Me._Text50_67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_67, CType(67, Short))
        Me._Text50_67.Name = "_Text50_67"
        Me.ToolTip1.SetToolTip(Me._Text50_67, resources.GetString("_Text50_67.ToolTip"))
        '
        '_Text50_66
        '
        Me._Text50_66.AcceptsReturn = True
        Me._Text50_66.AccessibleDescription = Nothing
        Me._Text50_66.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_66, "_Text50_66")
        Me._Text50_66.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_66.BackgroundImage = Nothing
        Me._Text50_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_66, CType(66, Short))
        Me._Text50_66.Name = "_Text50_66"
        Me.ToolTip1.SetToolTip(Me._Text50_66, resources.GetString("_Text50_66.ToolTip"))
        '
        '_Text50_65
        '
        Me._Text50_65.AcceptsReturn = True
        Me._Text50_65.AccessibleDescription = Nothing
        Me._Text50_65.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_65, "_Text50_65")
        Me._Text50_65.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_65.BackgroundImage = Nothing
        Me._Text50_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_65, CType(65, Short))
        Me._Text50_65.Name = "_Text50_65"
        Me.ToolTip1.SetToolTip(Me._Text50_65, resources.GetString("_Text50_65.ToolTip"))
        '
        '_Text50_64
        '
        Me._Text50_64.AcceptsReturn = True
        Me._Text50_64.AccessibleDescription = Nothing
        Me._Text50_64.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_64, "_Text50_64")
        Me._Text50_64.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_64.BackgroundImage = Nothing
        Me._Text50_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_64, CType(64, Short))
        Me._Text50_64.Name = "_Text50_64"
        Me.ToolTip1.SetToolTip(Me._Text50_64, resources.GetString("_Text50_64.ToolTip"))
        '
        '_Text50_63
        '
        Me._Text50_63.AcceptsReturn = True
        Me._Text50_63.AccessibleDescription = Nothing
        Me._Text50_63.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_63, "_Text50_63")
        Me._Text50_63.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_63.BackgroundImage = Nothing
        Me._Text50_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_63, CType(63, Short))
        Me._Text50_63.Name = "_Text50_63"
        Me.ToolTip1.SetToolTip(Me._Text50_63, resources.GetString("_Text50_63.ToolTip"))
        '
        '_Text50_62
        '
        Me._Text50_62.AcceptsReturn = True
        Me._Text50_62.AccessibleDescription = Nothing
        Me._Text50_62.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_62, "_Text50_62")
        Me._Text50_62.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_62.BackgroundImage = Nothing
        Me._Text50_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_62, CType(62, Short))
        Me._Text50_62.Name = "_Text50_62"
        Me.ToolTip1.SetToolTip(Me._Text50_62, resources.GetString("_Text50_62.ToolTip"))
        '
        '_Text50_61
        '
        Me._Text50_61.AcceptsReturn = True
        Me._Text50_61.AccessibleDescription = Nothing
        Me._Text50_61.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_61, "_Text50_61")
        Me._Text50_61.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_61.BackgroundImage = Nothing
        Me._Text50_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_61, CType(61, Short))
        Me._Text50_61.Name = "_Text50_61"
        Me.ToolTip1.SetToolTip(Me._Text50_61, resources.GetString("_Text50_61.ToolTip"))
        '
        '_Text50_60
        '
        Me._Text50_60.AcceptsReturn = True
        Me._Text50_60.AccessibleDescription = Nothing
        Me._Text50_60.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_60, "_Text50_60")
        Me._Text50_60.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_60.BackgroundImage = Nothing
        Me._Text50_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_60, CType(60, Short))
        Me._Text50_60.Name = "_Text50_60"
        Me.ToolTip1.SetToolTip(Me._Text50_60, resources.GetString("_Text50_60.ToolTip"))
        '
        '_Text50_59
        '
        Me._Text50_59.AcceptsReturn = True
        Me._Text50_59.AccessibleDescription = Nothing
        Me._Text50_59.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_59, "_Text50_59")
        Me._Text50_59.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_59.BackgroundImage = Nothing
        Me._Text50_59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_59, CType(59, Short))
        Me._Text50_59.Name = "_Text50_59"
        Me.ToolTip1.SetToolTip(Me._Text50_59, resources.GetString("_Text50_59.ToolTip"))
        '
        '_Text50_58
        '
        Me._Text50_58.AcceptsReturn = True
        Me._Text50_58.AccessibleDescription = Nothing
        Me._Text50_58.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_58, "_Text50_58")
        Me._Text50_58.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_58.BackgroundImage = Nothing
        Me._Text50_58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_58, CType(58, Short))
        Me._Text50_58.Name = "_Text50_58"
        Me.ToolTip1.SetToolTip(Me._Text50_58, resources.GetString("_Text50_58.ToolTip"))
        '
        '_Text50_57
        '
        Me._Text50_57.AcceptsReturn = True
        Me._Text50_57.AccessibleDescription = Nothing
        Me._Text50_57.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_57, "_Text50_57")
        Me._Text50_57.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_57.BackgroundImage = Nothing
        Me._Text50_57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_57, CType(57, Short))
        Me._Text50_57.Name = "_Text50_57"
        Me.ToolTip1.SetToolTip(Me._Text50_57, resources.GetString("_Text50_57.ToolTip"))
        '
        '_Text50_56
        '
        Me._Text50_56.AcceptsReturn = True
        Me._Text50_56.AccessibleDescription = Nothing
        Me._Text50_56.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_56, "_Text50_56")
        Me._Text50_56.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_56.BackgroundImage = Nothing
        Me._Text50_56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_56, CType(56, Short))
        Me._Text50_56.Name = "_Text50_56"
        Me.ToolTip1.SetToolTip(Me._Text50_56, resources.GetString("_Text50_56.ToolTip"))
        '
        '_Text50_55
        '
        Me._Text50_55.AcceptsReturn = True
        Me._Text50_55.AccessibleDescription = Nothing
        Me._Text50_55.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_55, "_Text50_55")
        Me._Text50_55.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_55.BackgroundImage = Nothing
        Me._Text50_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_55, CType(55, Short))
        Me._Text50_55.Name = "_Text50_55"
        Me.ToolTip1.SetToolTip(Me._Text50_55, resources.GetString("_Text50_55.ToolTip"))
        '
        '_Text50_54
        '
        Me._Text50_54.AcceptsReturn = True
        Me._Text50_54.AccessibleDescription = Nothing
        Me._Text50_54.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_54, "_Text50_54")
        Me._Text50_54.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_54.BackgroundImage = Nothing
        Me._Text50_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_54, CType(54, Short))
        Me._Text50_54.Name = "_Text50_54"
        Me.ToolTip1.SetToolTip(Me._Text50_54, resources.GetString("_Text50_54.ToolTip"))
        '
        '_Text50_53
        '
        Me._Text50_53.AcceptsReturn = True
        Me._Text50_53.AccessibleDescription = Nothing
        Me._Text50_53.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_53, "_Text50_53")
        Me._Text50_53.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_53.BackgroundImage = Nothing
        Me._Text50_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_53, CType(53, Short))
        Me._Text50_53.Name = "_Text50_53"
        Me.ToolTip1.SetToolTip(Me._Text50_53, resources.GetString("_Text50_53.ToolTip"))
        '
        '_Text50_52
        '
        Me._Text50_52.AcceptsReturn = True
        Me._Text50_52.AccessibleDescription = Nothing
        Me._Text50_52.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_52, "_Text50_52")
        Me._Text50_52.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_52.BackgroundImage = Nothing
        Me._Text50_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_52, CType(52, Short))
        Me._Text50_52.Name = "_Text50_52"
        Me.ToolTip1.SetToolTip(Me._Text50_52, resources.GetString("_Text50_52.ToolTip"))
        '
        '_Text50_51
        '
        Me._Text50_51.AcceptsReturn = True
        Me._Text50_51.AccessibleDescription = Nothing
        Me._Text50_51.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_51, "_Text50_51")
        Me._Text50_51.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_51.BackgroundImage = Nothing
        Me._Text50_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_51, CType(51, Short))
        Me._Text50_51.Name = "_Text50_51"
        Me.ToolTip1.SetToolTip(Me._Text50_51, resources.GetString("_Text50_51.ToolTip"))
        '
        '_Text50_50
        '
        Me._Text50_50.AcceptsReturn = True
        Me._Text50_50.AccessibleDescription = Nothing
        Me._Text50_50.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_50, "_Text50_50")
        Me._Text50_50.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_50.BackgroundImage = Nothing
        Me._Text50_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_50, CType(50, Short))
        Me._Text50_50.Name = "_Text50_50"
        Me.ToolTip1.SetToolTip(Me._Text50_50, resources.GetString("_Text50_50.ToolTip"))
        '
        '_Text50_49
        '
        Me._Text50_49.AcceptsReturn = True
        Me._Text50_49.AccessibleDescription = Nothing
        Me._Text50_49.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_49, "_Text50_49")
        Me._Text50_49.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_49.BackgroundImage = Nothing
        Me._Text50_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_49, CType(49, Short))
        Me._Text50_49.Name = "_Text50_49"
        Me.ToolTip1.SetToolTip(Me._Text50_49, resources.GetString("_Text50_49.ToolTip"))
        '
        '_Text50_48
        '
        Me._Text50_48.AcceptsReturn = True
        Me._Text50_48.AccessibleDescription = Nothing
        Me._Text50_48.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_48, "_Text50_48")
        Me._Text50_48.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_48.BackgroundImage = Nothing
        Me._Text50_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_48, CType(48, Short))
        Me._Text50_48.Name = "_Text50_48"
        Me.ToolTip1.SetToolTip(Me._Text50_48, resources.GetString("_Text50_48.ToolTip"))
        '
        '_Text50_47
        '
        Me._Text50_47.AcceptsReturn = True
        Me._Text50_47.AccessibleDescription = Nothing
        Me._Text50_47.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_47, "_Text50_47")
        Me._Text50_47.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_47.BackgroundImage = Nothing
        Me._Text50_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_47, CType(47, Short))
        Me._Text50_47.Name = "_Text50_47"
        Me.ToolTip1.SetToolTip(Me._Text50_47, resources.GetString("_Text50_47.ToolTip"))
        '
        '_Text50_46
        '
        Me._Text50_46.AcceptsReturn = True
        Me._Text50_46.AccessibleDescription = Nothing
        Me._Text50_46.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_46, "_Text50_46")
        Me._Text50_46.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_46.BackgroundImage = Nothing
        Me._Text50_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_46, CType(46, Short))
        Me._Text50_46.Name = "_Text50_46"
        Me.ToolTip1.SetToolTip(Me._Text50_46, resources.GetString("_Text50_46.ToolTip"))
        '
        '_Text50_45
        '
        Me._Text50_45.AcceptsReturn = True
        Me._Text50_45.AccessibleDescription = Nothing
        Me._Text50_45.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_45, "_Text50_45")
        Me._Text50_45.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_45.BackgroundImage = Nothing
        Me._Text50_45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_45, CType(45, Short))
        Me._Text50_45.Name = "_Text50_45"
        Me.ToolTip1.SetToolTip(Me._Text50_45, resources.GetString("_Text50_45.ToolTip"))
        '
        '_Text50_44
        '
        Me._Text50_44.AcceptsReturn = True
        Me._Text50_44.AccessibleDescription = Nothing
        Me._Text50_44.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_44, "_Text50_44")
        Me._Text50_44.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_44.BackgroundImage = Nothing
        Me._Text50_44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_44, CType(44, Short))
        Me._Text50_44.Name = "_Text50_44"
        Me.ToolTip1.SetToolTip(Me._Text50_44, resources.GetString("_Text50_44.ToolTip"))
        '
        '_Text50_43
        '
        Me._Text50_43.AcceptsReturn = True
        Me._Text50_43.AccessibleDescription = Nothing
        Me._Text50_43.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_43, "_Text50_43")
        Me._Text50_43.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_43.BackgroundImage = Nothing
        Me._Text50_43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_43, CType(43, Short))
        Me._Text50_43.Name = "_Text50_43"
        Me.ToolTip1.SetToolTip(Me._Text50_43, resources.GetString("_Text50_43.ToolTip"))
        '
        '_Text50_42
        '
        Me._Text50_42.AcceptsReturn = True
        Me._Text50_42.AccessibleDescription = Nothing
        Me._Text50_42.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_42, "_Text50_42")
        Me._Text50_42.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_42.BackgroundImage = Nothing
        Me._Text50_42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_42, CType(42, Short))
        Me._Text50_42.Name = "_Text50_42"
        Me.ToolTip1.SetToolTip(Me._Text50_42, resources.GetString("_Text50_42.ToolTip"))
        '
        '_Text50_41
        '
        Me._Text50_41.AcceptsReturn = True
        Me._Text50_41.AccessibleDescription = Nothing
        Me._Text50_41.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_41, "_Text50_41")
        Me._Text50_41.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_41.BackgroundImage = Nothing
        Me._Text50_41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_41, CType(41, Short))
        Me._Text50_41.Name = "_Text50_41"
        Me.ToolTip1.SetToolTip(Me._Text50_41, resources.GetString("_Text50_41.ToolTip"))
        '
        '_Text50_40
        '
        Me._Text50_40.AcceptsReturn = True
        Me._Text50_40.AccessibleDescription = Nothing
        Me._Text50_40.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_40, "_Text50_40")
        Me._Text50_40.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_40.BackgroundImage = Nothing
        Me._Text50_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_40, CType(40, Short))
        Me._Text50_40.Name = "_Text50_40"
        Me.ToolTip1.SetToolTip(Me._Text50_40, resources.GetString("_Text50_40.ToolTip"))
        '
        '_Text50_39
        '
        Me._Text50_39.AcceptsReturn = True
        Me._Text50_39.AccessibleDescription = Nothing
        Me._Text50_39.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_39, "_Text50_39")
        Me._Text50_39.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_39.BackgroundImage = Nothing
        Me._Text50_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_39, CType(39, Short))
        Me._Text50_39.Name = "_Text50_39"
        Me.ToolTip1.SetToolTip(Me._Text50_39, resources.GetString("_Text50_39.ToolTip"))
        '
        '_Text50_38
        '
        Me._Text50_38.AcceptsReturn = True
        Me._Text50_38.AccessibleDescription = Nothing
        Me._Text50_38.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_38, "_Text50_38")
        Me._Text50_38.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_38.BackgroundImage = Nothing
        Me._Text50_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_38, CType(38, Short))
        Me._Text50_38.Name = "_Text50_38"
        Me.ToolTip1.SetToolTip(Me._Text50_38, resources.GetString("_Text50_38.ToolTip"))
        '
        '_Text50_37
        '
        Me._Text50_37.AcceptsReturn = True
        Me._Text50_37.AccessibleDescription = Nothing
        Me._Text50_37.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_37, "_Text50_37")
        Me._Text50_37.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_37.BackgroundImage = Nothing
        Me._Text50_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_37, CType(37, Short))
        Me._Text50_37.Name = "_Text50_37"
        Me.ToolTip1.SetToolTip(Me._Text50_37, resources.GetString("_Text50_37.ToolTip"))
        '
        '_Text50_36
        '
        Me._Text50_36.AcceptsReturn = True
        Me._Text50_36.AccessibleDescription = Nothing
        Me._Text50_36.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_36, "_Text50_36")
        Me._Text50_36.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_36.BackgroundImage = Nothing
        Me._Text50_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_36, CType(36, Short))
        Me._Text50_36.Name = "_Text50_36"
        Me.ToolTip1.SetToolTip(Me._Text50_36, resources.GetString("_Text50_36.ToolTip"))
        '
        '_Text50_35
        '
        Me._Text50_35.AcceptsReturn = True
        Me._Text50_35.AccessibleDescription = Nothing
        Me._Text50_35.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_35, "_Text50_35")
        Me._Text50_35.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_35.BackgroundImage = Nothing
        Me._Text50_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_35, CType(35, Short))
        Me._Text50_35.Name = "_Text50_35"
        Me.ToolTip1.SetToolTip(Me._Text50_35, resources.GetString("_Text50_35.ToolTip"))
        '
        '_Text50_34
        '
        Me._Text50_34.AcceptsReturn = True
        Me._Text50_34.AccessibleDescription = Nothing
        Me._Text50_34.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_34, "_Text50_34")
        Me._Text50_34.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_34.BackgroundImage = Nothing
        Me._Text50_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_34, CType(34, Short))
        Me._Text50_34.Name = "_Text50_34"
        Me.ToolTip1.SetToolTip(Me._Text50_34, resources.GetString("_Text50_34.ToolTip"))
        '
        '_Text50_33
        '
        Me._Text50_33.AcceptsReturn = True
        Me._Text50_33.AccessibleDescription = Nothing
        Me._Text50_33.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_33, "_Text50_33")
        Me._Text50_33.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_33.BackgroundImage = Nothing
        Me._Text50_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_33, CType(33, Short))
        Me._Text50_33.Name = "_Text50_33"
        Me.ToolTip1.SetToolTip(Me._Text50_33, resources.GetString("_Text50_33.ToolTip"))
        '
        '_Text50_32
        '
        Me._Text50_32.AcceptsReturn = True
        Me._Text50_32.AccessibleDescription = Nothing
        Me._Text50_32.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_32, "_Text50_32")
        Me._Text50_32.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_32.BackgroundImage = Nothing
        Me._Text50_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_32, CType(32, Short))
        Me._Text50_32.Name = "_Text50_32"
        Me.ToolTip1.SetToolTip(Me._Text50_32, resources.GetString("_Text50_32.ToolTip"))
        '
        '_Text50_31
        '
        Me._Text50_31.AcceptsReturn = True
        Me._Text50_31.AccessibleDescription = Nothing
        Me._Text50_31.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_31, "_Text50_31")
        Me._Text50_31.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_31.BackgroundImage = Nothing
        Me._Text50_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_31, CType(31, Short))
        Me._Text50_31.Name = "_Text50_31"
        Me.ToolTip1.SetToolTip(Me._Text50_31, resources.GetString("_Text50_31.ToolTip"))
        '
        '_Text50_30
        '
        Me._Text50_30.AcceptsReturn = True
        Me._Text50_30.AccessibleDescription = Nothing
        Me._Text50_30.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_30, "_Text50_30")
        Me._Text50_30.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_30.BackgroundImage = Nothing
        Me._Text50_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_30, CType(30, Short))
        Me._Text50_30.Name = "_Text50_30"
        Me.ToolTip1.SetToolTip(Me._Text50_30, resources.GetString("_Text50_30.ToolTip"))
        '
        '_Text50_29
        '
        Me._Text50_29.AcceptsReturn = True
        Me._Text50_29.AccessibleDescription = Nothing
        Me._Text50_29.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_29, "_Text50_29")
        Me._Text50_29.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_29.BackgroundImage = Nothing
        Me._Text50_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_29, CType(29, Short))
        Me._Text50_29.Name = "_Text50_29"
        Me.ToolTip1.SetToolTip(Me._Text50_29, resources.GetString("_Text50_29.ToolTip"))
        '
        '_Text50_28
        '
        Me._Text50_28.AcceptsReturn = True
        Me._Text50_28.AccessibleDescription = Nothing
        Me._Text50_28.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_28, "_Text50_28")
        Me._Text50_28.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_28.BackgroundImage = Nothing
        Me._Text50_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_28, CType(28, Short))
        Me._Text50_28.Name = "_Text50_28"
        Me.ToolTip1.SetToolTip(Me._Text50_28, resources.GetString("_Text50_28.ToolTip"))
        '
        '_Text50_27
        '
        Me._Text50_27.AcceptsReturn = True
        Me._Text50_27.AccessibleDescription = Nothing
        Me._Text50_27.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_27, "_Text50_27")
        Me._Text50_27.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_27.BackgroundImage = Nothing
        Me._Text50_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_27, CType(27, Short))
        Me._Text50_27.Name = "_Text50_27"
        Me.ToolTip1.SetToolTip(Me._Text50_27, resources.GetString("_Text50_27.ToolTip"))
        '
        '_Text50_26
        '
        Me._Text50_26.AcceptsReturn = True
        Me._Text50_26.AccessibleDescription = Nothing
        Me._Text50_26.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_26, "_Text50_26")
        Me._Text50_26.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_26.BackgroundImage = Nothing
        Me._Text50_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_26, CType(26, Short))
        Me._Text50_26.Name = "_Text50_26"
        Me.ToolTip1.SetToolTip(Me._Text50_26, resources.GetString("_Text50_26.ToolTip"))
        '
        '_Text50_25
        '
        Me._Text50_25.AcceptsReturn = True
        Me._Text50_25.AccessibleDescription = Nothing
        Me._Text50_25.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_25, "_Text50_25")
        Me._Text50_25.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_25.BackgroundImage = Nothing
        Me._Text50_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_25, CType(25, Short))
        Me._Text50_25.Name = "_Text50_25"
        Me.ToolTip1.SetToolTip(Me._Text50_25, resources.GetString("_Text50_25.ToolTip"))
        '
        '_Text50_24
        '
        Me._Text50_24.AcceptsReturn = True
        Me._Text50_24.AccessibleDescription = Nothing
        Me._Text50_24.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_24, "_Text50_24")
        Me._Text50_24.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_24.BackgroundImage = Nothing
        Me._Text50_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_24, CType(24, Short))
        Me._Text50_24.Name = "_Text50_24"
        Me.ToolTip1.SetToolTip(Me._Text50_24, resources.GetString("_Text50_24.ToolTip"))
        '
        '_Text50_23
        '
        Me._Text50_23.AcceptsReturn = True
        Me._Text50_23.AccessibleDescription = Nothing
        Me._Text50_23.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_23, "_Text50_23")
        Me._Text50_23.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_23.BackgroundImage = Nothing
        Me._Text50_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_23, CType(23, Short))
        Me._Text50_23.Name = "_Text50_23"
        Me.ToolTip1.SetToolTip(Me._Text50_23, resources.GetString("_Text50_23.ToolTip"))
        '
        '_Text50_22
        '
        Me._Text50_22.AcceptsReturn = True
        Me._Text50_22.AccessibleDescription = Nothing
        Me._Text50_22.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_22, "_Text50_22")
        Me._Text50_22.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_22.BackgroundImage = Nothing
        Me._Text50_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_22, CType(22, Short))
        Me._Text50_22.Name = "_Text50_22"
        Me.ToolTip1.SetToolTip(Me._Text50_22, resources.GetString("_Text50_22.ToolTip"))
        '
        '_Text50_21
        '
        Me._Text50_21.AcceptsReturn = True
        Me._Text50_21.AccessibleDescription = Nothing
        Me._Text50_21.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_21, "_Text50_21")
        Me._Text50_21.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_21.BackgroundImage = Nothing
        Me._Text50_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_21, CType(21, Short))
        Me._Text50_21.Name = "_Text50_21"
        Me.ToolTip1.SetToolTip(Me._Text50_21, resources.GetString("_Text50_21.ToolTip"))
        '
        '_Text50_20
        '
        Me._Text50_20.AcceptsReturn = True
        Me._Text50_20.AccessibleDescription = Nothing
        Me._Text50_20.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_20, "_Text50_20")
        Me._Text50_20.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_20.BackgroundImage = Nothing
        Me._Text50_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_20, CType(20, Short))
        Me._Text50_20.Name = "_Text50_20"
        Me.ToolTip1.SetToolTip(Me._Text50_20, resources.GetString("_Text50_20.ToolTip"))
        '
        '_Text50_19
        '
        Me._Text50_19.AcceptsReturn = True
        Me._Text50_19.AccessibleDescription = Nothing
        Me._Text50_19.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_19, "_Text50_19")
        Me._Text50_19.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_19.BackgroundImage = Nothing
        Me._Text50_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_19, CType(19, Short))
        Me._Text50_19.Name = "_Text50_19"
        Me.ToolTip1.SetToolTip(Me._Text50_19, resources.GetString("_Text50_19.ToolTip"))
        '
        '_Text50_18
        '
        Me._Text50_18.AcceptsReturn = True
        Me._Text50_18.AccessibleDescription = Nothing
        Me._Text50_18.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_18, "_Text50_18")
        Me._Text50_18.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_18.BackgroundImage = Nothing
        Me._Text50_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_18, CType(18, Short))
        Me._Text50_18.Name = "_Text50_18"
        Me.ToolTip1.SetToolTip(Me._Text50_18, resources.GetString("_Text50_18.ToolTip"))
        '
        '_Text50_17
        '
        Me._Text50_17.AcceptsReturn = True
        Me._Text50_17.AccessibleDescription = Nothing
        Me._Text50_17.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_17, "_Text50_17")
        Me._Text50_17.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_17.BackgroundImage = Nothing
        Me._Text50_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_17, CType(17, Short))
        Me._Text50_17.Name = "_Text50_17"
        Me.ToolTip1.SetToolTip(Me._Text50_17, resources.GetString("_Text50_17.ToolTip"))
        '
        '_Text50_16
        '
        Me._Text50_16.AcceptsReturn = True
        Me._Text50_16.AccessibleDescription = Nothing
        Me._Text50_16.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_16, "_Text50_16")
        Me._Text50_16.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_16.BackgroundImage = Nothing
        Me._Text50_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_16, CType(16, Short))
        Me._Text50_16.Name = "_Text50_16"
        Me.ToolTip1.SetToolTip(Me._Text50_16, resources.GetString("_Text50_16.ToolTip"))
        '
        '_Text50_15
        '
        Me._Text50_15.AcceptsReturn = True
        Me._Text50_15.AccessibleDescription = Nothing
        Me._Text50_15.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_15, "_Text50_15")
        Me._Text50_15.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_15.BackgroundImage = Nothing
        Me._Text50_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_15, CType(15, Short))
        Me._Text50_15.Name = "_Text50_15"
        Me.ToolTip1.SetToolTip(Me._Text50_15, resources.GetString("_Text50_15.ToolTip"))
        '
        '_Text50_14
        '
        Me._Text50_14.AcceptsReturn = True
        Me._Text50_14.AccessibleDescription = Nothing
        Me._Text50_14.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_14, "_Text50_14")
        Me._Text50_14.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_14.BackgroundImage = Nothing
        Me._Text50_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_14, CType(14, Short))
        Me._Text50_14.Name = "_Text50_14"
        Me.ToolTip1.SetToolTip(Me._Text50_14, resources.GetString("_Text50_14.ToolTip"))
        '
        '_Text50_13
        '
        Me._Text50_13.AcceptsReturn = True
        Me._Text50_13.AccessibleDescription = Nothing
        Me._Text50_13.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_13, "_Text50_13")
        Me._Text50_13.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_13.BackgroundImage = Nothing
        Me._Text50_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_13, CType(13, Short))
        Me._Text50_13.Name = "_Text50_13"
        Me.ToolTip1.SetToolTip(Me._Text50_13, resources.GetString("_Text50_13.ToolTip"))
        '
        '_Text50_12
        '
        Me._Text50_12.AcceptsReturn = True
        Me._Text50_12.AccessibleDescription = Nothing
        Me._Text50_12.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_12, "_Text50_12")
        Me._Text50_12.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_12.BackgroundImage = Nothing
        Me._Text50_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_12, CType(12, Short))
        Me._Text50_12.Name = "_Text50_12"
        Me.ToolTip1.SetToolTip(Me._Text50_12, resources.GetString("_Text50_12.ToolTip"))
        '
        '_Text50_11
        '
        Me._Text50_11.AcceptsReturn = True
        Me._Text50_11.AccessibleDescription = Nothing
        Me._Text50_11.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_11, "_Text50_11")
        Me._Text50_11.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_11.BackgroundImage = Nothing
        Me._Text50_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_11, CType(11, Short))
        Me._Text50_11.Name = "_Text50_11"
        Me.ToolTip1.SetToolTip(Me._Text50_11, resources.GetString("_Text50_11.ToolTip"))
        '
        '_Text50_10
        '
        Me._Text50_10.AcceptsReturn = True
        Me._Text50_10.AccessibleDescription = Nothing
        Me._Text50_10.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_10, "_Text50_10")
        Me._Text50_10.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_10.BackgroundImage = Nothing
        Me._Text50_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_10, CType(10, Short))
        Me._Text50_10.Name = "_Text50_10"
        Me.ToolTip1.SetToolTip(Me._Text50_10, resources.GetString("_Text50_10.ToolTip"))
        '
        '_Text50_9
        '
        Me._Text50_9.AcceptsReturn = True
        Me._Text50_9.AccessibleDescription = Nothing
        Me._Text50_9.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_9, "_Text50_9")
        Me._Text50_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_9.BackgroundImage = Nothing
        Me._Text50_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_9, CType(9, Short))
        Me._Text50_9.Name = "_Text50_9"
        Me.ToolTip1.SetToolTip(Me._Text50_9, resources.GetString("_Text50_9.ToolTip"))
        '
        '_Text50_8
        '
        Me._Text50_8.AcceptsReturn = True
        Me._Text50_8.AccessibleDescription = Nothing
        Me._Text50_8.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_8, "_Text50_8")
        Me._Text50_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_8.BackgroundImage = Nothing
        Me._Text50_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_8, CType(8, Short))
        Me._Text50_8.Name = "_Text50_8"
        Me.ToolTip1.SetToolTip(Me._Text50_8, resources.GetString("_Text50_8.ToolTip"))
        '
        '_Text50_7
        '
        Me._Text50_7.AcceptsReturn = True
        Me._Text50_7.AccessibleDescription = Nothing
        Me._Text50_7.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_7, "_Text50_7")
        Me._Text50_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_7.BackgroundImage = Nothing
        Me._Text50_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_7, CType(7, Short))
        Me._Text50_7.Name = "_Text50_7"
        Me.ToolTip1.SetToolTip(Me._Text50_7, resources.GetString("_Text50_7.ToolTip"))
        '
        '_Text50_6
        '
        Me._Text50_6.AcceptsReturn = True
        Me._Text50_6.AccessibleDescription = Nothing
        Me._Text50_6.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_6, "_Text50_6")
        Me._Text50_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_6.BackgroundImage = Nothing
        Me._Text50_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_6, CType(6, Short))
        Me._Text50_6.Name = "_Text50_6"
        Me.ToolTip1.SetToolTip(Me._Text50_6, resources.GetString("_Text50_6.ToolTip"))
        '
        '_Text50_5
        '
        Me._Text50_5.AcceptsReturn = True
        Me._Text50_5.AccessibleDescription = Nothing
        Me._Text50_5.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_5, "_Text50_5")
        Me._Text50_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_5.BackgroundImage = Nothing
        Me._Text50_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_5, CType(5, Short))
        Me._Text50_5.Name = "_Text50_5"
        Me.ToolTip1.SetToolTip(Me._Text50_5, resources.GetString("_Text50_5.ToolTip"))
        '
        '_Text50_4
        '
        Me._Text50_4.AcceptsReturn = True
        Me._Text50_4.AccessibleDescription = Nothing
        Me._Text50_4.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_4, "_Text50_4")
        Me._Text50_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_4.BackgroundImage = Nothing
        Me._Text50_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_4, CType(4, Short))
        Me._Text50_4.Name = "_Text50_4"
        Me.ToolTip1.SetToolTip(Me._Text50_4, resources.GetString("_Text50_4.ToolTip"))
        '
        '_Text50_3
        '
        Me._Text50_3.AcceptsReturn = True
        Me._Text50_3.AccessibleDescription = Nothing
        Me._Text50_3.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_3, "_Text50_3")
        Me._Text50_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_3.BackgroundImage = Nothing
        Me._Text50_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_3, CType(3, Short))
        Me._Text50_3.Name = "_Text50_3"
        Me.ToolTip1.SetToolTip(Me._Text50_3, resources.GetString("_Text50_3.ToolTip"))
        '
        '_Text50_2
        '
        Me._Text50_2.AcceptsReturn = True
        Me._Text50_2.AccessibleDescription = Nothing
        Me._Text50_2.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_2, "_Text50_2")
        Me._Text50_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_2.BackgroundImage = Nothing
        Me._Text50_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_2, CType(2, Short))
        Me._Text50_2.Name = "_Text50_2"
        Me.ToolTip1.SetToolTip(Me._Text50_2, resources.GetString("_Text50_2.ToolTip"))
        '
        '_Text50_1
        '
        Me._Text50_1.AcceptsReturn = True
        Me._Text50_1.AccessibleDescription = Nothing
        Me._Text50_1.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_1, "_Text50_1")
        Me._Text50_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_1.BackgroundImage = Nothing
        Me._Text50_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_1, CType(1, Short))
        Me._Text50_1.Name = "_Text50_1"
        Me.ToolTip1.SetToolTip(Me._Text50_1, resources.GetString("_Text50_1.ToolTip"))
        '
        '_Text50_0
        '
        Me._Text50_0.AcceptsReturn = True
        Me._Text50_0.AccessibleDescription = Nothing
        Me._Text50_0.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_0, "_Text50_0")
        Me._Text50_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_0.BackgroundImage = Nothing
        Me._Text50_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_0, CType(0, Short))
        Me._Text50_0.Name = "_Text50_0"
        Me.ToolTip1.SetToolTip(Me._Text50_0, resources.GetString("_Text50_0.ToolTip"))
        '
        '_Text50_72
        '
        Me._Text50_72.AcceptsReturn = True
        Me._Text50_72.AccessibleDescription = Nothing
        Me._Text50_72.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_72, "_Text50_72")
        Me._Text50_72.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_72.BackgroundImage = Nothing
        Me._Text50_72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_72, CType(72, Short))
        Me._Text50_72.Name = "_Text50_72"
        Me.ToolTip1.SetToolTip(Me._Text50_72, resources.GetString("_Text50_72.ToolTip"))
        '
        '_Text50_73
        '
        Me._Text50_73.AcceptsReturn = True
        Me._Text50_73.AccessibleDescription = Nothing
        Me._Text50_73.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_73, "_Text50_73")
        Me._Text50_73.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_73.BackgroundImage = Nothing
        Me._Text50_73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_73, CType(73, Short))
        Me._Text50_73.Name = "_Text50_73"
        Me.ToolTip1.SetToolTip(Me._Text50_73, resources.GetString("_Text50_73.ToolTip"))
        '
        '_Text50_74
        '
        Me._Text50_74.AcceptsReturn = True
        Me._Text50_74.AccessibleDescription = Nothing
        Me._Text50_74.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_74, "_Text50_74")
        Me._Text50_74.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_74.BackgroundImage = Nothing
        Me._Text50_74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_74, CType(74, Short))
        Me._Text50_74.Name = "_Text50_74"
        Me.ToolTip1.SetToolTip(Me._Text50_74, resources.GetString("_Text50_74.ToolTip"))
        '
        '_Text50_75
        '
        Me._Text50_75.AcceptsReturn = True
        Me._Text50_75.AccessibleDescription = Nothing
        Me._Text50_75.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_75, "_Text50_75")
        Me._Text50_75.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_75.BackgroundImage = Nothing
        Me._Text50_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_75, CType(75, Short))
        Me._Text50_75.Name = "_Text50_75"
        Me.ToolTip1.SetToolTip(Me._Text50_75, resources.GetString("_Text50_75.ToolTip"))
        '
        '_Text50_76
        '
        Me._Text50_76.AcceptsReturn = True
        Me._Text50_76.AccessibleDescription = Nothing
        Me._Text50_76.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_76, "_Text50_76")
        Me._Text50_76.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_76.BackgroundImage = Nothing
        Me._Text50_76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_76, CType(76, Short))
        Me._Text50_76.Name = "_Text50_76"
        Me.ToolTip1.SetToolTip(Me._Text50_76, resources.GetString("_Text50_76.ToolTip"))
        '
        '_Text50_77
        '
        Me._Text50_77.AcceptsReturn = True
        Me._Text50_77.AccessibleDescription = Nothing
        Me._Text50_77.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_77, "_Text50_77")
        Me._Text50_77.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_77.BackgroundImage = Nothing
        Me._Text50_77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_77, CType(77, Short))
        Me._Text50_77.Name = "_Text50_77"
        Me.ToolTip1.SetToolTip(Me._Text50_77, resources.GetString("_Text50_77.ToolTip"))
        '
        '_Text50_78
        '
        Me._Text50_78.AcceptsReturn = True
        Me._Text50_78.AccessibleDescription = Nothing
        Me._Text50_78.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_78, "_Text50_78")
        Me._Text50_78.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_78.BackgroundImage = Nothing
        Me._Text50_78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_78, CType(78, Short))
        Me._Text50_78.Name = "_Text50_78"
        Me.ToolTip1.SetToolTip(Me._Text50_78, resources.GetString("_Text50_78.ToolTip"))
        '
        '_Text50_79
        '
        Me._Text50_79.AcceptsReturn = True
        Me._Text50_79.AccessibleDescription = Nothing
        Me._Text50_79.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_79, "_Text50_79")
        Me._Text50_79.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_79.BackgroundImage = Nothing
        Me._Text50_79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_79, CType(79, Short))
        Me._Text50_79.Name = "_Text50_79"
        Me.ToolTip1.SetToolTip(Me._Text50_79, resources.GetString("_Text50_79.ToolTip"))
        '
        '_Text50_80
        '
        Me._Text50_80.AcceptsReturn = True
        Me._Text50_80.AccessibleDescription = Nothing
        Me._Text50_80.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_80, "_Text50_80")
        Me._Text50_80.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_80.BackgroundImage = Nothing
        Me._Text50_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_80, CType(80, Short))
        Me._Text50_80.Name = "_Text50_80"
        Me.ToolTip1.SetToolTip(Me._Text50_80, resources.GetString("_Text50_80.ToolTip"))
        '
        '_Text50_81
        '
        Me._Text50_81.AcceptsReturn = True
        Me._Text50_81.AccessibleDescription = Nothing
        Me._Text50_81.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_81, "_Text50_81")
        Me._Text50_81.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_81.BackgroundImage = Nothing
        Me._Text50_81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_81, CType(81, Short))
        Me._Text50_81.Name = "_Text50_81"
        Me.ToolTip1.SetToolTip(Me._Text50_81, resources.GetString("_Text50_81.ToolTip"))
        '
        '_Text50_82
        '
        Me._Text50_82.AcceptsReturn = True
        Me._Text50_82.AccessibleDescription = Nothing
        Me._Text50_82.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_82, "_Text50_82")
        Me._Text50_82.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_82.BackgroundImage = Nothing
        Me._Text50_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_82, CType(82, Short))
        Me._Text50_82.Name = "_Text50_82"
        Me.ToolTip1.SetToolTip(Me._Text50_82, resources.GetString("_Text50_82.ToolTip"))
        '
        '_Text50_83
        '
        Me._Text50_83.AcceptsReturn = True
        Me._Text50_83.AccessibleDescription = Nothing
        Me._Text50_83.AccessibleName = Nothing
        resources.ApplyResources(Me._Text50_83, "_Text50_83")
        Me._Text50_83.BackColor = System.Drawing.SystemColors.Window
        Me._Text50_83.BackgroundImage = Nothing
        Me._Text50_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text50_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.SetIndex(Me._Text50_83, CType(83, Short))
        Me._Text50_83.Name = "_Text50_83"
        Me.ToolTip1.SetToolTip(Me._Text50_83, resources.GetString("_Text50_83.ToolTip"))
        '
        'Label154
        '
        Me.Label154.AccessibleDescription = Nothing
        Me.Label154.AccessibleName = Nothing
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.BackColor = System.Drawing.SystemColors.Control
        Me.Label154.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label154.Name = "Label154"
        Me.ToolTip1.SetToolTip(Me.Label154, resources.GetString("Label154.ToolTip"))
        '
        'Label160
        '
        Me.Label160.AccessibleDescription = Nothing
        Me.Label160.AccessibleName = Nothing
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.BackColor = System.Drawing.SystemColors.Control
        Me.Label160.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label160.Name = "Label160"
        Me.ToolTip1.SetToolTip(Me.Label160, resources.GetString("Label160.ToolTip"))
        '
        'Label149
        '
        Me.Label149.AccessibleDescription = Nothing
        Me.Label149.AccessibleName = Nothing
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.BackColor = System.Drawing.SystemColors.Control
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label149.Name = "Label149"
        Me.ToolTip1.SetToolTip(Me.Label149, resources.GetString("Label149.ToolTip"))
        '
        'Label148
        '
        Me.Label148.AccessibleDescription = Nothing
        Me.Label148.AccessibleName = Nothing
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.BackColor = System.Drawing.SystemColors.Control
        Me.Label148.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Name = "Label148"
        Me.ToolTip1.SetToolTip(Me.Label148, resources.GetString("Label148.ToolTip"))
        '
        'Label132
        '
        Me.Label132.AccessibleDescription = Nothing
        Me.Label132.AccessibleName = Nothing
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.BackColor = System.Drawing.SystemColors.Control
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Name = "Label132"
        Me.ToolTip1.SetToolTip(Me.Label132, resources.GetString("Label132.ToolTip"))
        '
        'Label104
        '
        Me.Label104.AccessibleDescription = Nothing
        Me.Label104.AccessibleName = Nothing
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Name = "Label104"
        Me.ToolTip1.SetToolTip(Me.Label104, resources.GetString("Label104.ToolTip"))
        '
        'Label101
        '
        Me.Label101.AccessibleDescription = Nothing
        Me.Label101.AccessibleName = Nothing
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Name = "Label101"
        Me.ToolTip1.SetToolTip(Me.Label101, resources.GetString("Label101.ToolTip"))
        '
        'Text116
        '
        Me.Text116.AcceptsReturn = True
        Me.Text116.AccessibleDescription = Nothing
        Me.Text116.AccessibleName = Nothing
        resources.ApplyResources(Me.Text116, "Text116")
        Me.Text116.BackColor = System.Drawing.SystemColors.Window
        Me.Text116.BackgroundImage = Nothing
        Me.Text116.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text116.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text116.Name = "Text116"
        Me.ToolTip1.SetToolTip(Me.Text116, resources.GetString("Text116.ToolTip"))
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.AccessibleDescription = Nothing
        Me.Text9.AccessibleName = Nothing
        resources.ApplyResources(Me.Text9, "Text9")
        Me.Text9.BackColor = System.Drawing.Color.White
        Me.Text9.BackgroundImage = Nothing
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.ForeColor = System.Drawing.Color.Black
        Me.Text9.Name = "Text9"
        Me.ToolTip1.SetToolTip(Me.Text9, resources.GetString("Text9.ToolTip"))
        '
        'Frame9
        '
        Me.Frame9.AccessibleDescription = Nothing
        Me.Frame9.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame9, "Frame9")
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.BackgroundImage = Nothing
        Me.Frame9.Controls.Add(Me.Combo8)
        Me.Frame9.Controls.Add(Me.Text8)
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Name = "Frame9"
        Me.Frame9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame9, resources.GetString("Frame9.ToolTip"))
        '
        'Combo8
        '
        Me.Combo8.AccessibleDescription = Nothing
        Me.Combo8.AccessibleName = Nothing
        resources.ApplyResources(Me.Combo8, "Combo8")
        Me.Combo8.BackColor = System.Drawing.SystemColors.Window
        Me.Combo8.BackgroundImage = Nothing
        Me.Combo8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo8.Items.AddRange(New Object() {resources.GetString("Combo8.Items"), resources.GetString("Combo8.Items1"), resources.GetString("Combo8.Items2")})
        Me.Combo8.Name = "Combo8"
        Me.ToolTip1.SetToolTip(Me.Combo8, resources.GetString("Combo8.ToolTip"))
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.AccessibleDescription = Nothing
        Me.Text8.AccessibleName = Nothing
        resources.ApplyResources(Me.Text8, "Text8")
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.BackgroundImage = Nothing
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Name = "Text8"
        Me.ToolTip1.SetToolTip(Me.Text8, resources.GetString("Text8.ToolTip"))
        '
        'Frame7
        '
        Me.Frame7.AccessibleDescription = Nothing
        Me.Frame7.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame7, "Frame7")
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.BackgroundImage = Nothing
        Me.Frame7.Controls.Add(Me.Combo7)
        Me.Frame7.Controls.Add(Me.Text7)
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Name = "Frame7"
        Me.Frame7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame7, resources.GetString("Frame7.ToolTip"))
        '
        'Combo7
        '
        Me.Combo7.AccessibleDescription = Nothing
        Me.Combo7.AccessibleName = Nothing
        resources.ApplyResources(Me.Combo7, "Combo7")
        Me.Combo7.BackColor = System.Drawing.SystemColors.Window
        Me.Combo7.BackgroundImage = Nothing
        Me.Combo7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo7.Items.AddRange(New Object() {resources.GetString("Combo7.Items"), resources.GetString("Combo7.Items1")})
        Me.Combo7.Name = "Combo7"
        Me.ToolTip1.SetToolTip(Me.Combo7, resources.GetString("Combo7.ToolTip"))
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.AccessibleDescription = Nothing
        Me.Text7.AccessibleName = Nothing
        resources.ApplyResources(Me.Text7, "Text7")
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.BackgroundImage = Nothing
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Name = "Text7"
        Me.ToolTip1.SetToolTip(Me.Text7, resources.GetString("Text7.ToolTip"))
        '
        'Frame6
        '
        Me.Frame6.AccessibleDescription = Nothing
        Me.Frame6.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame6, "Frame6")
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.BackgroundImage = Nothing
        Me.Frame6.Controls.Add(Me.Combo6)
        Me.Frame6.Controls.Add(Me.Text6)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Name = "Frame6"
        Me.Frame6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame6, resources.GetString("Frame6.ToolTip"))
        '
        'Combo6
        '
        Me.Combo6.AccessibleDescription = Nothing
        Me.Combo6.AccessibleName = Nothing
        resources.ApplyResources(Me.Combo6, "Combo6")
        Me.Combo6.BackColor = System.Drawing.SystemColors.Window
        Me.Combo6.BackgroundImage = Nothing
        Me.Combo6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo6.Name = "Combo6"
        Me.ToolTip1.SetToolTip(Me.Combo6, resources.GetString("Combo6.ToolTip"))
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.AccessibleDescription = Nothing
        Me.Text6.AccessibleName = Nothing
        resources.ApplyResources(Me.Text6, "Text6")
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.BackgroundImage = Nothing
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Name = "Text6"
        Me.ToolTip1.SetToolTip(Me.Text6, resources.GetString("Text6.ToolTip"))
        '
        'Frame4
        '
        Me.Frame4.AccessibleDescription = Nothing
        Me.Frame4.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame4, "Frame4")
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.BackgroundImage = Nothing
        Me.Frame4.Controls.Add(Me.Combo5)
        Me.Frame4.Controls.Add(Me.Text5)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Name = "Frame4"
        Me.Frame4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame4, resources.GetString("Frame4.ToolTip"))
        '
        'Combo5
        '
        Me.Combo5.AccessibleDescription = Nothing
        Me.Combo5.AccessibleName = Nothing
        resources.ApplyResources(Me.Combo5, "Combo5")
        Me.Combo5.BackColor = System.Drawing.SystemColors.Window
        Me.Combo5.BackgroundImage = Nothing
        Me.Combo5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo5.Items.AddRange(New Object() {resources.GetString("Combo5.Items"), resources.GetString("Combo5.Items1")})
        Me.Combo5.Name = "Combo5"
        Me.ToolTip1.SetToolTip(Me.Combo5, resources.GetString("Combo5.ToolTip"))
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.AccessibleDescription = Nothing
        Me.Text5.AccessibleName = Nothing
        resources.ApplyResources(Me.Text5, "Text5")
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.BackgroundImage = Nothing
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Name = "Text5"
        Me.ToolTip1.SetToolTip(Me.Text5, resources.GetString("Text5.ToolTip"))
        '
        'Frame5
        '
        Me.Frame5.AccessibleDescription = Nothing
        Me.Frame5.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame5, "Frame5")
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.BackgroundImage = Nothing
        Me.Frame5.Controls.Add(Me.Combo4)
        Me.Frame5.Controls.Add(Me.Text4)
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Name = "Frame5"
        Me.Frame5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame5, resources.GetString("Frame5.ToolTip"))
        '
        'Combo4
        '
        Me.Combo4.AccessibleDescription = Nothing
        Me.Combo4.AccessibleName = Nothing
        resources.ApplyResources(Me.Combo4, "Combo4")
        Me.Combo4.BackColor = System.Drawing.SystemColors.Window
        Me.Combo4.BackgroundImage = Nothing
        Me.Combo4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo4.Items.AddRange(New Object() {resources.GetString("Combo4.Items"), resources.GetString("Combo4.Items1"), resources.GetString("Combo4.Items2"), resources.GetString("Combo4.Items3")})
        Me.Combo4.Name = "Combo4"
        Me.ToolTip1.SetToolTip(Me.Combo4, resources.GetString("Combo4.ToolTip"))
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.AccessibleDescription = Nothing
        Me.Text4.AccessibleName = Nothing
        resources.ApplyResources(Me.Text4, "Text4")
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.BackgroundImage = Nothing
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Name = "Text4"
        Me.ToolTip1.SetToolTip(Me.Text4, resources.GetString("Text4.ToolTip"))
        '
        'Frame3
        '
        Me.Frame3.AccessibleDescription = Nothing
        Me.Frame3.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame3, "Frame3")
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.BackgroundImage = Nothing
        Me.Frame3.Controls.Add(Me.Combo3)
        Me.Frame3.Controls.Add(Me.Text3)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Name = "Frame3"
        Me.Frame3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame3, resources.GetString("Frame3.ToolTip"))
        '
        'Combo3
        '
        Me.Combo3.AccessibleDescription = Nothing
        Me.Combo3.AccessibleName = Nothing
        resources.ApplyResources(Me.Combo3, "Combo3")
        Me.Combo3.BackColor = System.Drawing.SystemColors.Window
        Me.Combo3.BackgroundImage = Nothing
        Me.Combo3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo3.Name = "Combo3"
        Me.ToolTip1.SetToolTip(Me.Combo3, resources.GetString("Combo3.ToolTip"))
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.AccessibleDescription = Nothing
        Me.Text3.AccessibleName = Nothing
        resources.ApplyResources(Me.Text3, "Text3")
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.BackgroundImage = Nothing
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Name = "Text3"
        Me.ToolTip1.SetToolTip(Me.Text3, resources.GetString("Text3.ToolTip"))
        '
        'Frame1
        '
        Me.Frame1.AccessibleDescription = Nothing
        Me.Frame1.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame1, "Frame1")
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.BackgroundImage = Nothing
        Me.Frame1.Controls.Add(Me.Combo1)
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Name = "Frame1"
        Me.Frame1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame1, resources.GetString("Frame1.ToolTip"))
        '
        'Combo1
        '
        Me.Combo1.AccessibleDescription = Nothing
        Me.Combo1.AccessibleName = Nothing
        resources.ApplyResources(Me.Combo1, "Combo1")
        Me.Combo1.BackColor = System.Drawing.Color.White
        Me.Combo1.BackgroundImage = Nothing
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.Name = "Combo1"
        Me.ToolTip1.SetToolTip(Me.Combo1, resources.GetString("Combo1.ToolTip"))
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.AccessibleDescription = Nothing
        Me.Text1.AccessibleName = Nothing
        resources.ApplyResources(Me.Text1, "Text1")
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.BackgroundImage = Nothing
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Name = "Text1"
        Me.ToolTip1.SetToolTip(Me.Text1, resources.GetString("Text1.ToolTip"))
        '
        'Frame2
        '
        Me.Frame2.AccessibleDescription = Nothing
        Me.Frame2.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame2, "Frame2")
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.BackgroundImage = Nothing
        Me.Frame2.Controls.Add(Me.Combo2)
        Me.Frame2.Controls.Add(Me.Text2)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Name = "Frame2"
        Me.Frame2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame2, resources.GetString("Frame2.ToolTip"))
        '
        'Combo2
        '
        Me.Combo2.AccessibleDescription = Nothing
        Me.Combo2.AccessibleName = Nothing
        resources.ApplyResources(Me.Combo2, "Combo2")
        Me.Combo2.BackColor = System.Drawing.SystemColors.Window
        Me.Combo2.BackgroundImage = Nothing
        Me.Combo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.Name = "Combo2"
        Me.ToolTip1.SetToolTip(Me.Combo2, resources.GetString("Combo2.ToolTip"))
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.AccessibleDescription = Nothing
        Me.Text2.AccessibleName = Nothing
        resources.ApplyResources(Me.Text2, "Text2")
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.BackgroundImage = Nothing
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Name = "Text2"
        Me.ToolTip1.SetToolTip(Me.Text2, resources.GetString("Text2.ToolTip"))
        '
        'Frame208
        '
        Me.Frame208.AccessibleDescription = Nothing
        Me.Frame208.AccessibleName = Nothing
        resources.ApplyResources(Me.Frame208, "Frame208")
        Me.Frame208.BackColor = System.Drawing.SystemColors.Control
        Me.Frame208.BackgroundImage = Nothing
        Me.Frame208.Controls.Add(Me.Button7)
        Me.Frame208.Controls.Add(Me.Text219)
        Me.Frame208.Controls.Add(Me.GroupBox2)
        Me.Frame208.Controls.Add(Me.Text217)
        Me.Frame208.Controls.Add(Me.Text216)
        Me.Frame208.Controls.Add(Me.Text215)
        Me.Frame208.Controls.Add(Me.Text214)
        Me.Frame208.Controls.Add(Me.Text213)
        Me.Frame208.Controls.Add(Me.Text212)
        Me.Frame208.Controls.Add(Me.Text211)
        Me.Frame208.Controls.Add(Me.Text210)
        Me.Frame208.Controls.Add(Me.Text201)
        Me.Frame208.Controls.Add(Me.Label214)
        Me.Frame208.Controls.Add(Me.TextBox4)
        Me.Frame208.Controls.Add(Me.Label212)
        Me.Frame208.Controls.Add(Me.Label211)
        Me.Frame208.Controls.Add(Me.Label210)
        Me.Frame208.Controls.Add(Me.Label209)
        Me.Frame208.Controls.Add(Me.Label11)
        Me.Frame208.Controls.Add(Me.Label208)
        Me.Frame208.Controls.Add(Me.Label207)
        Me.Frame208.Controls.Add(Me.Label206)
        Me.Frame208.Controls.Add(Me.Label204)
        Me.Frame208.Controls.Add(Me.Label203)
        Me.Frame208.Controls.Add(Me.Label202)
        Me.Frame208.Controls.Add(Me.Label201)
        Me.Frame208.Controls.Add(Me.Label216)
        Me.Frame208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame208.Name = "Frame208"
        Me.Frame208.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame208, resources.GetString("Frame208.ToolTip"))
        '
        'Button7
        '
        Me.Button7.AccessibleDescription = Nothing
        Me.Button7.AccessibleName = Nothing
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.BackgroundImage = Nothing
        Me.Button7.Font = Nothing
        Me.Button7.Name = "Button7"
        Me.ToolTip1.SetToolTip(Me.Button7, resources.GetString("Button7.ToolTip"))
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Text219
        '
        Me.Text219.AcceptsReturn = True
        Me.Text219.AccessibleDescription = Nothing
        Me.Text219.AccessibleName = Nothing
        resources.ApplyResources(Me.Text219, "Text219")
        Me.Text219.BackColor = System.Drawing.SystemColors.Window
        Me.Text219.BackgroundImage = Nothing
        Me.Text219.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text219.Name = "Text219"
        Me.ToolTip1.SetToolTip(Me.Text219, resources.GetString("Text219.ToolTip"))
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = Nothing
        Me.TextBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackgroundImage = Nothing
        Me.TextBox2.Name = "TextBox2"
        Me.ToolTip1.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip"))
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = Nothing
        Me.TextBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.BackgroundImage = Nothing
        Me.TextBox3.Name = "TextBox3"
        Me.ToolTip1.SetToolTip(Me.TextBox3, resources.GetString("TextBox3.ToolTip"))
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'ComboBox2
        '
        Me.ComboBox2.AccessibleDescription = Nothing
        Me.ComboBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.BackgroundImage = Nothing
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4")})
        Me.ComboBox2.Name = "ComboBox2"
        Me.ToolTip1.SetToolTip(Me.ComboBox2, resources.GetString("ComboBox2.ToolTip"))
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'Text217
        '
        Me.Text217.AcceptsReturn = True
        Me.Text217.AccessibleDescription = Nothing
        Me.Text217.AccessibleName = Nothing
        resources.ApplyResources(Me.Text217, "Text217")
        Me.Text217.BackColor = System.Drawing.SystemColors.Window
        Me.Text217.BackgroundImage = Nothing
        Me.Text217.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text217.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text217.Name = "Text217"
        Me.ToolTip1.SetToolTip(Me.Text217, resources.GetString("Text217.ToolTip"))
        '
        'Text216
        '
        Me.Text216.AcceptsReturn = True
        Me.Text216.AccessibleDescription = Nothing
        Me.Text216.AccessibleName = Nothing
        resources.ApplyResources(Me.Text216, "Text216")
        Me.Text216.BackColor = System.Drawing.SystemColors.Window
        Me.Text216.BackgroundImage = Nothing
        Me.Text216.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text216.Name = "Text216"
        Me.ToolTip1.SetToolTip(Me.Text216, resources.GetString("Text216.ToolTip"))
        '
        'Text215
        '
        Me.Text215.AcceptsReturn = True
        Me.Text215.AccessibleDescription = Nothing
        Me.Text215.AccessibleName = Nothing
        resources.ApplyResources(Me.Text215, "Text215")
        Me.Text215.BackColor = System.Drawing.SystemColors.Window
        Me.Text215.BackgroundImage = Nothing
        Me.Text215.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text215.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text215.Name = "Text215"
        Me.ToolTip1.SetToolTip(Me.Text215, resources.GetString("Text215.ToolTip"))
        '
        'Text214
        '
        Me.Text214.AcceptsReturn = True
        Me.Text214.AccessibleDescription = Nothing
        Me.Text214.AccessibleName = Nothing
        resources.ApplyResources(Me.Text214, "Text214")
        Me.Text214.BackColor = System.Drawing.SystemColors.Window
        Me.Text214.BackgroundImage = Nothing
        Me.Text214.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text214.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text214.Name = "Text214"
        Me.ToolTip1.SetToolTip(Me.Text214, resources.GetString("Text214.ToolTip"))
        '
        'Text213
        '
        Me.Text213.AcceptsReturn = True
        Me.Text213.AccessibleDescription = Nothing
        Me.Text213.AccessibleName = Nothing
        resources.ApplyResources(Me.Text213, "Text213")
        Me.Text213.BackColor = System.Drawing.SystemColors.Window
        Me.Text213.BackgroundImage = Nothing
        Me.Text213.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text213.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text213.Name = "Text213"
        Me.ToolTip1.SetToolTip(Me.Text213, resources.GetString("Text213.ToolTip"))
        '
        'Text212
        '
        Me.Text212.AcceptsReturn = True
        Me.Text212.AccessibleDescription = Nothing
        Me.Text212.AccessibleName = Nothing
        resources.ApplyResources(Me.Text212, "Text212")
        Me.Text212.BackColor = System.Drawing.SystemColors.Window
        Me.Text212.BackgroundImage = Nothing
        Me.Text212.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text212.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text212.Name = "Text212"
        Me.ToolTip1.SetToolTip(Me.Text212, resources.GetString("Text212.ToolTip"))
        '
        'Text211
        '
        Me.Text211.AcceptsReturn = True
        Me.Text211.AccessibleDescription = Nothing
        Me.Text211.AccessibleName = Nothing
        resources.ApplyResources(Me.Text211, "Text211")
        Me.Text211.BackColor = System.Drawing.SystemColors.Window
        Me.Text211.BackgroundImage = Nothing
        Me.Text211.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text211.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text211.Name = "Text211"
        Me.ToolTip1.SetToolTip(Me.Text211, resources.GetString("Text211.ToolTip"))
        '
        'Text210
        '
        Me.Text210.AcceptsReturn = True
        Me.Text210.AccessibleDescription = Nothing
        Me.Text210.AccessibleName = Nothing
        resources.ApplyResources(Me.Text210, "Text210")
        Me.Text210.BackColor = System.Drawing.SystemColors.Window
        Me.Text210.BackgroundImage = Nothing
        Me.Text210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text210.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text210.Name = "Text210"
        Me.ToolTip1.SetToolTip(Me.Text210, resources.GetString("Text210.ToolTip"))
        '
        'Text201
        '
        Me.Text201.AcceptsReturn = True
        Me.Text201.AccessibleDescription = Nothing
        Me.Text201.AccessibleName = Nothing
        resources.ApplyResources(Me.Text201, "Text201")
        Me.Text201.BackColor = System.Drawing.SystemColors.Window
        Me.Text201.BackgroundImage = Nothing
        Me.Text201.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text201.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text201.Name = "Text201"
        Me.ToolTip1.SetToolTip(Me.Text201, resources.GetString("Text201.ToolTip"))
        '
        'Label214
        '
        Me.Label214.AccessibleDescription = Nothing
        Me.Label214.AccessibleName = Nothing
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.BackColor = System.Drawing.SystemColors.Control
        Me.Label214.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label214.Name = "Label214"
        Me.ToolTip1.SetToolTip(Me.Label214, resources.GetString("Label214.ToolTip"))
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = Nothing
        Me.TextBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.BackgroundImage = Nothing
        Me.TextBox4.Name = "TextBox4"
        Me.ToolTip1.SetToolTip(Me.TextBox4, resources.GetString("TextBox4.ToolTip"))
        '
        'Label212
        '
        Me.Label212.AccessibleDescription = Nothing
        Me.Label212.AccessibleName = Nothing
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.BackColor = System.Drawing.SystemColors.Control
        Me.Label212.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label212.Name = "Label212"
        Me.ToolTip1.SetToolTip(Me.Label212, resources.GetString("Label212.ToolTip"))
        '
        'Label211
        '
        Me.Label211.AccessibleDescription = Nothing
        Me.Label211.AccessibleName = Nothing
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.BackColor = System.Drawing.SystemColors.Control
        Me.Label211.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label211.Name = "Label211"
        Me.ToolTip1.SetToolTip(Me.Label211, resources.GetString("Label211.ToolTip"))
        '
        'Label210
        '
        Me.Label210.AccessibleDescription = Nothing
        Me.Label210.AccessibleName = Nothing
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.BackColor = System.Drawing.SystemColors.Control
        Me.Label210.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label210.Name = "Label210"
        Me.ToolTip1.SetToolTip(Me.Label210, resources.GetString("Label210.ToolTip"))
        '
        'Label209
        '
        Me.Label209.AccessibleDescription = Nothing
        Me.Label209.AccessibleName = Nothing
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.BackColor = System.Drawing.SystemColors.Control
        Me.Label209.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label209.Name = "Label209"
        Me.ToolTip1.SetToolTip(Me.Label209, resources.GetString("Label209.ToolTip"))
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'Label208
        '
        Me.Label208.AccessibleDescription = Nothing
        Me.Label208.AccessibleName = Nothing
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.BackColor = System.Drawing.SystemColors.Control
        Me.Label208.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label208.Name = "Label208"
        Me.ToolTip1.SetToolTip(Me.Label208, resources.GetString("Label208.ToolTip"))
        '
        'Label207
        '
        Me.Label207.AccessibleDescription = Nothing
        Me.Label207.AccessibleName = Nothing
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.BackColor = System.Drawing.SystemColors.Control
        Me.Label207.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label207.Name = "Label207"
        Me.ToolTip1.SetToolTip(Me.Label207, resources.GetString("Label207.ToolTip"))
        '
        'Label206
        '
        Me.Label206.AccessibleDescription = Nothing
        Me.Label206.AccessibleName = Nothing
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.BackColor = System.Drawing.SystemColors.Control
        Me.Label206.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label206.Name = "Label206"
        Me.ToolTip1.SetToolTip(Me.Label206, resources.GetString("Label206.ToolTip"))
        '
        'Label204
        '
        Me.Label204.AccessibleDescription = Nothing
        Me.Label204.AccessibleName = Nothing
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.BackColor = System.Drawing.SystemColors.Control
        Me.Label204.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label204.Name = "Label204"
        Me.ToolTip1.SetToolTip(Me.Label204, resources.GetString("Label204.ToolTip"))
        '
        'Label203
        '
        Me.Label203.AccessibleDescription = Nothing
        Me.Label203.AccessibleName = Nothing
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.BackColor = System.Drawing.SystemColors.Control
        Me.Label203.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label203.Name = "Label203"
        Me.ToolTip1.SetToolTip(Me.Label203, resources.GetString("Label203.ToolTip"))
        '
        'Label202
        '
        Me.Label202.AccessibleDescription = Nothing
        Me.Label202.AccessibleName = Nothing
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.BackColor = System.Drawing.SystemColors.Control
        Me.Label202.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label202.Name = "Label202"
        Me.ToolTip1.SetToolTip(Me.Label202, resources.GetString("Label202.ToolTip"))
        '
        'Label201
        '
        Me.Label201.AccessibleDescription = Nothing
        Me.Label201.AccessibleName = Nothing
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.BackColor = System.Drawing.SystemColors.Control
        Me.Label201.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label201.Name = "Label201"
        Me.ToolTip1.SetToolTip(Me.Label201, resources.GetString("Label201.ToolTip"))
        '
        'Label216
        '
        Me.Label216.AccessibleDescription = Nothing
        Me.Label216.AccessibleName = Nothing
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.BackColor = System.Drawing.SystemColors.Control
        Me.Label216.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label216.Name = "Label216"
        Me.ToolTip1.SetToolTip(Me.Label216, resources.GetString("Label216.ToolTip"))
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Font = Nothing
        Me.Label13.Name = "Label13"
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'Button8
        '
        Me.Button8.AccessibleDescription = Nothing
        Me.Button8.AccessibleName = Nothing
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.BackgroundImage = Nothing
        Me.Button8.Font = Nothing
        Me.Button8.Name = "Button8"
        Me.ToolTip1.SetToolTip(Me.Button8, resources.GetString("Button8.ToolTip"))
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Cursor = System.Windows.Forms.Cursors.No
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.ToolTip1.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = Nothing
        Me.Button4.AccessibleName = Nothing
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.BackgroundImage = Nothing
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = Nothing
        Me.Button4.Name = "Button4"
        Me.ToolTip1.SetToolTip(Me.Button4, resources.GetString("Button4.ToolTip"))
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AccessibleDescription = Nothing
        Me.Button5.AccessibleName = Nothing
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.BackColor = System.Drawing.Color.LightGray
        Me.Button5.BackgroundImage = Nothing
        Me.Button5.Cursor = System.Windows.Forms.Cursors.No
        Me.Button5.Font = Nothing
        Me.Button5.Name = "Button5"
        Me.ToolTip1.SetToolTip(Me.Button5, resources.GetString("Button5.ToolTip"))
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.AccessibleDescription = Nothing
        Me.Button6.AccessibleName = Nothing
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.BackColor = System.Drawing.Color.LightGray
        Me.Button6.BackgroundImage = Nothing
        Me.Button6.Cursor = System.Windows.Forms.Cursors.No
        Me.Button6.Font = Nothing
        Me.Button6.Name = "Button6"
        Me.ToolTip1.SetToolTip(Me.Button6, resources.GetString("Button6.ToolTip"))
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.MenuBar
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'ComboBox1
        '
        Me.ComboBox1.AccessibleDescription = Nothing
        Me.ComboBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.BackgroundImage = Nothing
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ToolTip1.SetToolTip(Me.ComboBox1, resources.GetString("ComboBox1.ToolTip"))
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.Name = "TextBox1"
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 20
        '
        'Form4
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Frame208)
        Me.Controls.Add(Me.Frame105)
        Me.Controls.Add(Me.Text116)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Frame9)
        Me.Controls.Add(Me.Frame7)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Frame105.ResumeLayout(False)
        Me.Frame105.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame208.ResumeLayout(False)
        Me.Frame208.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Text50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
