<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        nyuryoku_gyou(Me, Me.Text1, "搬送物の質量", "kg")
        nyuryoku_gyou(Me, Me.Text2, "カップリングのイナーシャ", "kg・cm²")
        nyuryoku_gyou(Me, Me.Text3, "プーリの直径", "mm")
        nyuryoku_gyou(Me, Me.Text4, "プーリの質量", "kg")
        nyuryoku_gyou(Me, Me.Text5, "プーリの効率", "")
        nyuryoku_gyou(Me, Me.Text6, "搬送速度", "mm/s")
        nyuryoku_gyou(Me, Me.Text7, "加減速時間", "s")
        nyuryoku_gyou(Me, Me.Text8, "移動量", "mm")
        nyuryoku_gyou(Me, Me.Text9, "サイクル時間", "s")
        nyuryoku_gyou(Me, Me.Text10, "傾斜角度", "°")
        nyuryoku_gyou(Me, Me.Text11, "摩擦係数", "")
        nyuryoku_gyou(Me, Me.Text13, "ベルトの効率", "")
        nyuryoku_gyou(Me, Me.Text14, "減速機のイナーシャ", "kg・cm²")
        nyuryoku_gyou(Me, Me.Text15, "外力", "N")
        nyuryoku_gyou(Me, Me.Text17, "位置決め精度", "mm")
        nyuryoku_gyou(Me, Me.Text22, "安全率", "")
        nyuryoku_kettei(Me, Me.Button1, "ベルトコンベア機構の条件入力")
        Me.Name = "Form6"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Text1 As New System.Windows.Forms.TextBox
    Public WithEvents Text2 As New System.Windows.Forms.TextBox
    Public WithEvents Text3 As New System.Windows.Forms.TextBox
    Public WithEvents Text4 As New System.Windows.Forms.TextBox
    Public WithEvents Text5 As New System.Windows.Forms.TextBox
    Public WithEvents Text6 As New System.Windows.Forms.TextBox
    Public WithEvents Text7 As New System.Windows.Forms.TextBox
    Public WithEvents Text8 As New System.Windows.Forms.TextBox
    Public WithEvents Text9 As New System.Windows.Forms.TextBox
    Public WithEvents Text10 As New System.Windows.Forms.TextBox
    Public WithEvents Text11 As New System.Windows.Forms.TextBox
    Public WithEvents Text13 As New System.Windows.Forms.TextBox
    Public WithEvents Text14 As New System.Windows.Forms.TextBox
    Public WithEvents Text15 As New System.Windows.Forms.TextBox
    Public WithEvents Text17 As New System.Windows.Forms.TextBox
    Public WithEvents Text22 As New System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
