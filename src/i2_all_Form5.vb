''' <summary>
''' Loads "motor_list.txt" through zan_data_load when the form loads; Button1 passes Form4 to
''' kouho_set, then hides the form without closing it.
''' </summary>
Public Class i2_all_Form5

    Public Sub New()
        InitializeComponent()
        ' Wired by hand because i2_all_Form5_Load has no Handles clause.
        AddHandler Me.Load, AddressOf i2_all_Form5_Load
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        kouho_set(Form4)
        Me.Visible = False

    End Sub

    Private Sub i2_all_Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        zan_data_load("motor_list.txt")
    End Sub
End Class
