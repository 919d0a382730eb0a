<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 40)
        Me.Label1.Text = My.Resources.MAIN_MSG01_WELCOME
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.Label1)
        menu_button(Me, Me.Button1, My.Resources.COMM_FOR_BALLMECHA)
        menu_button(Me, Me.Button2, My.Resources.COMM_FOR_BELTMECHA)
        menu_button(Me, Me.Button3, My.Resources.COMM_FOR_INDEXMECHA)
        menu_button(Me, Me.Button4, My.Resources.COMM_FOR_SELECSPEC)
        menu_button(Me, Me.Button5, "84 シリーズ")
        '
        'Form1
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "メインメニュー"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
