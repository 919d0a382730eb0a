<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Frame208 = New System.Windows.Forms.GroupBox
        Me.Text219 = New System.Windows.Forms.TextBox
        Me.Text217 = New System.Windows.Forms.TextBox
        Me.Text216 = New System.Windows.Forms.TextBox
        Me.Text215 = New System.Windows.Forms.TextBox
        Me.Text214 = New System.Windows.Forms.TextBox
        Me.Text213 = New System.Windows.Forms.TextBox
        Me.Text212 = New System.Windows.Forms.TextBox
        Me.Text211 = New System.Windows.Forms.TextBox
        Me.Text210 = New System.Windows.Forms.TextBox
        Me.Text201 = New System.Windows.Forms.TextBox
        Me.Label214 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Frame208.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame208
        '
        Me.Frame208.BackColor = System.Drawing.SystemColors.Control
        Me.Frame208.Controls.Add(Me.Text219)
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
        Me.Frame208.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Frame208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame208.Location = New System.Drawing.Point(44, 112)
        Me.Frame208.Name = "Frame208"
        Me.Frame208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame208.Size = New System.Drawing.Size(409, 302)
        Me.Frame208.TabIndex = 122
        Me.Frame208.TabStop = False
        Me.Frame208.Text = "選定モータ仕様"
        '
        'Text219
        '
        Me.Text219.AcceptsReturn = True
        Me.Text219.BackColor = System.Drawing.SystemColors.Window
        Me.Text219.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text219.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Text219.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text219.Location = New System.Drawing.Point(283, 216)
        Me.Text219.MaxLength = 0
        Me.Text219.Name = "Text219"
        Me.Text219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text219.Size = New System.Drawing.Size(65, 19)
        Me.Text219.TabIndex = 131
        Me.Text219.Text = "Text219"
        '
        'Text217
        '
        Me.Text217.AcceptsReturn = True
        Me.Text217.BackColor = System.Drawing.SystemColors.Window
        Me.Text217.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text217.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Text217.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text217.Location = New System.Drawing.Point(171, 240)
        Me.Text217.MaxLength = 0
        Me.Text217.Name = "Text217"
        Me.Text217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text217.Size = New System.Drawing.Size(49, 19)
        Me.Text217.TabIndex = 129
        Me.Text217.Text = "Text217"
        '
        'Text216
        '
        Me.Text216.AcceptsReturn = True
        Me.Text216.BackColor = System.Drawing.SystemColors.Window
        Me.Text216.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text216.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Text216.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text216.Location = New System.Drawing.Point(171, 216)
        Me.Text216.MaxLength = 0
        Me.Text216.Name = "Text216"
        Me.Text216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text216.Size = New System.Drawing.Size(49, 19)
        Me.Text216.TabIndex = 128
        Me.Text216.Text = "Text216"
        '
        'Text215
        '
        Me.Text215.AcceptsReturn = True
        Me.Text215.BackColor = System.Drawing.SystemColors.Window
        Me.Text215.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text215.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Text215.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text215.Location = New System.Drawing.Point(171, 192)
        Me.Text215.MaxLength = 0
        Me.Text215.Name = "Text215"
        Me.Text215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text215.Size = New System.Drawing.Size(49, 19)
        Me.Text215.TabIndex = 127
        Me.Text215.Text = "Text215"
        '
        'Text214
        '
        Me.Text214.AcceptsReturn = True
        Me.Text214.BackColor = System.Drawing.SystemColors.Window
        Me.Text214.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text214.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Text214.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text214.Location = New System.Drawing.Point(152, 96)
        Me.Text214.MaxLength = 0
        Me.Text214.Name = "Text214"
        Me.Text214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text214.Size = New System.Drawing.Size(156, 23)
        Me.Text214.TabIndex = 126
        Me.Text214.Text = "Text214"
        '
        'Text213
        '
        Me.Text213.AcceptsReturn = True
        Me.Text213.BackColor = System.Drawing.SystemColors.Window
        Me.Text213.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text213.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Text213.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text213.Location = New System.Drawing.Point(152, 72)
        Me.Text213.MaxLength = 0
        Me.Text213.Name = "Text213"
        Me.Text213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text213.Size = New System.Drawing.Size(49, 19)
        Me.Text213.TabIndex = 125
        Me.Text213.Text = "Text213"
        '
        'Text212
        '
        Me.Text212.AcceptsReturn = True
        Me.Text212.BackColor = System.Drawing.SystemColors.Window
        Me.Text212.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text212.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Text212.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text212.Location = New System.Drawing.Point(310, 50)
        Me.Text212.MaxLength = 0
        Me.Text212.Name = "Text212"
        Me.Text212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text212.Size = New System.Drawing.Size(49, 19)
        Me.Text212.TabIndex = 124
        Me.Text212.Text = "Text212"
        '
        'Text211
        '
        Me.Text211.AcceptsReturn = True
        Me.Text211.BackColor = System.Drawing.SystemColors.Window
        Me.Text211.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text211.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Text211.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text211.Location = New System.Drawing.Point(152, 48)
        Me.Text211.MaxLength = 0
        Me.Text211.Name = "Text211"
        Me.Text211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text211.Size = New System.Drawing.Size(156, 23)
        Me.Text211.TabIndex = 123
        Me.Text211.Text = "Text211"
        '
        'Text210
        '
        Me.Text210.AcceptsReturn = True
        Me.Text210.BackColor = System.Drawing.SystemColors.Window
        Me.Text210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text210.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Text210.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text210.Location = New System.Drawing.Point(152, 24)
        Me.Text210.MaxLength = 0
        Me.Text210.Name = "Text210"
        Me.Text210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text210.Size = New System.Drawing.Size(113, 19)
        Me.Text210.TabIndex = 122
        Me.Text210.Text = "Text210"
        '
        'Text201
        '
        Me.Text201.AcceptsReturn = True
        Me.Text201.BackColor = System.Drawing.SystemColors.Window
        Me.Text201.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text201.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Text201.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text201.Location = New System.Drawing.Point(152, 120)
        Me.Text201.MaxLength = 0
        Me.Text201.Name = "Text201"
        Me.Text201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text201.Size = New System.Drawing.Size(113, 19)
        Me.Text201.TabIndex = 121
        Me.Text201.Text = "Text201"
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.SystemColors.Control
        Me.Label214.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label214.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label214.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label214.Location = New System.Drawing.Point(281, 195)
        Me.Label214.Name = "Label214"
        Me.Label214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label214.Size = New System.Drawing.Size(71, 19)
        Me.Label214.TabIndex = 147
        Me.Label214.Text = "モータ速度"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!)
        Me.TextBox4.Location = New System.Drawing.Point(152, 145)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(130, 20)
        Me.TextBox4.TabIndex = 10
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.SystemColors.Control
        Me.Label212.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label212.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label212.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label212.Location = New System.Drawing.Point(235, 240)
        Me.Label212.Name = "Label212"
        Me.Label212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label212.Size = New System.Drawing.Size(17, 17)
        Me.Label212.TabIndex = 145
        Me.Label212.Text = "%"
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.SystemColors.Control
        Me.Label211.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label211.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label211.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label211.Location = New System.Drawing.Point(75, 240)
        Me.Label211.Name = "Label211"
        Me.Label211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label211.Size = New System.Drawing.Size(73, 17)
        Me.Label211.TabIndex = 144
        Me.Label211.Text = "実効負荷比"
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.SystemColors.Control
        Me.Label210.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label210.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label210.Location = New System.Drawing.Point(235, 216)
        Me.Label210.Name = "Label210"
        Me.Label210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label210.Size = New System.Drawing.Size(17, 17)
        Me.Label210.TabIndex = 143
        Me.Label210.Text = "倍"
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.SystemColors.Control
        Me.Label209.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label209.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label209.Location = New System.Drawing.Point(67, 216)
        Me.Label209.Name = "Label209"
        Me.Label209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label209.Size = New System.Drawing.Size(97, 17)
        Me.Label209.TabIndex = 142
        Me.Label209.Text = "負荷イナーシャ比"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(55, 148)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "回生抵抗"
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.SystemColors.Control
        Me.Label208.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label208.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label208.Location = New System.Drawing.Point(235, 192)
        Me.Label208.Name = "Label208"
        Me.Label208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label208.Size = New System.Drawing.Size(17, 17)
        Me.Label208.TabIndex = 141
        Me.Label208.Text = "%"
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.SystemColors.Control
        Me.Label207.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label207.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label207.Location = New System.Drawing.Point(27, 192)
        Me.Label207.Name = "Label207"
        Me.Label207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label207.Size = New System.Drawing.Size(129, 17)
        Me.Label207.TabIndex = 140
        Me.Label207.Text = "能力　：　　加速トルク比"
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.SystemColors.Control
        Me.Label206.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label206.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label206.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label206.Location = New System.Drawing.Point(40, 96)
        Me.Label206.Name = "Label206"
        Me.Label206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label206.Size = New System.Drawing.Size(105, 17)
        Me.Label206.TabIndex = 139
        Me.Label206.Text = "組合せドライバ形式"
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.SystemColors.Control
        Me.Label204.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label204.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label204.Location = New System.Drawing.Point(56, 72)
        Me.Label204.Name = "Label204"
        Me.Label204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label204.Size = New System.Drawing.Size(57, 17)
        Me.Label204.TabIndex = 137
        Me.Label204.Text = "駆動電源"
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.SystemColors.Control
        Me.Label203.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label203.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label203.Location = New System.Drawing.Point(48, 48)
        Me.Label203.Name = "Label203"
        Me.Label203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label203.Size = New System.Drawing.Size(73, 17)
        Me.Label203.TabIndex = 136
        Me.Label203.Text = "モータ形式"
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.SystemColors.Control
        Me.Label202.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label202.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label202.Location = New System.Drawing.Point(365, 53)
        Me.Label202.Name = "Label202"
        Me.Label202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label202.Size = New System.Drawing.Size(17, 17)
        Me.Label202.TabIndex = 135
        Me.Label202.Text = "w"
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.SystemColors.Control
        Me.Label201.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label201.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label201.Location = New System.Drawing.Point(24, 24)
        Me.Label201.Name = "Label201"
        Me.Label201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label201.Size = New System.Drawing.Size(105, 17)
        Me.Label201.TabIndex = 134
        Me.Label201.Text = "シリーズ名　サイズ"
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.SystemColors.Control
        Me.Label216.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label216.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label216.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label216.Location = New System.Drawing.Point(171, 262)
        Me.Label216.Name = "Label216"
        Me.Label216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label216.Size = New System.Drawing.Size(192, 19)
        Me.Label216.TabIndex = 132
        Me.Label216.Text = "Label216"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(478, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(393, 139)
        Me.GroupBox1.TabIndex = 123
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "モータケーブル オプション選択"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(278, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "ケーブル形式"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(255, 98)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(116, 23)
        Me.TextBox2.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(254, 53)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(118, 23)
        Me.TextBox1.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(153, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "ケーブル長"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {" 不要", "  3 m", "  5 m", " 10 m"})
        Me.ComboBox1.Location = New System.Drawing.Point(135, 50)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 24)
        Me.ComboBox1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "センサケーブル"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(42, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "モータケーブル"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(584, 260)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(172, 54)
        Me.Button1.TabIndex = 124
        Me.Button1.Text = "選定品リストの作成"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Location = New System.Drawing.Point(160, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(634, 76)
        Me.GroupBox2.TabIndex = 125
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "プログラムナビ"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Lime
        Me.Button2.Location = New System.Drawing.Point(516, 27)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 39)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "選定リスト"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(489, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 12)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "＜"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Cursor = System.Windows.Forms.Cursors.No
        Me.Button3.Enabled = False
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(393, 27)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 40)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "モータ選定"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(267, 26)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 40)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "条件入力"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightGray
        Me.Button5.Cursor = System.Windows.Forms.Cursors.No
        Me.Button5.Enabled = False
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(148, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 40)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "機構選択"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightGray
        Me.Button6.Cursor = System.Windows.Forms.Cursors.No
        Me.Button6.Enabled = False
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(27, 24)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 40)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "モータメニュー"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(883, 577)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Frame208)
        Me.Name = "Form5"
        Me.Text = "選定品リスト 88"
        Me.Frame208.ResumeLayout(False)
        Me.Frame208.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Public WithEvents Label212 As System.Windows.Forms.Label
    Public WithEvents Label211 As System.Windows.Forms.Label
    Public WithEvents Label210 As System.Windows.Forms.Label
    Public WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label208 As System.Windows.Forms.Label
    Public WithEvents Label207 As System.Windows.Forms.Label
    Public WithEvents Label206 As System.Windows.Forms.Label
    Public WithEvents Label204 As System.Windows.Forms.Label
    Public WithEvents Label203 As System.Windows.Forms.Label
    Public WithEvents Label202 As System.Windows.Forms.Label
    Public WithEvents Label201 As System.Windows.Forms.Label
    Public WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
