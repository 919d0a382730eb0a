<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        nyuryoku_gyou(Me, Me.Text1, "テーブルの直径", "mm")
        nyuryoku_gyou(Me, Me.Text2, "テーブルの厚さ", "mm")
        nyuryoku_gyou(Me, Me.Text3, "テーブルの密度", "kg/m³")
        nyuryoku_gyou(Me, Me.Text4, "ワークの密度", "kg/m³")
        nyuryoku_gyou(Me, Me.Text5, "ワークの個数", "個")
        nyuryoku_gyou(Me, Me.Text6, "テーブル中心からワークまでの距離", "mm")
        nyuryoku_gyou(Me, Me.Text7, "カップリングのイナーシャ", "kg・m²")
        nyuryoku_gyou(Me, Me.Text8, "回転速度", "r/min")
        nyuryoku_gyou(Me, Me.Text9, "回転量", "rev")
        nyuryoku_gyou(Me, Me.Text10, "加減速時間", "s")
        nyuryoku_gyou(Me, Me.Text11, "サイクル時間", "s")
        nyuryoku_gyou(Me, Me.Text12, "位置決め精度", "°")
        nyuryoku_gyou(Me, Me.Text13, "ワークの直径", "mm")
        nyuryoku_gyou(Me, Me.Text14, "ワークの長さ", "mm")
        nyuryoku_gyou(Me, Me.Text17, "機械効率", "")
        nyuryoku_kettei(Me, Me.Button1, "インデックステーブル機構の条件入力")
        Me.Name = "Form7"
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
    Public WithEvents Text12 As New System.Windows.Forms.TextBox
    Public WithEvents Text13 As New System.Windows.Forms.TextBox
    Public WithEvents Text14 As New System.Windows.Forms.TextBox
    Public WithEvents Text17 As New System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
