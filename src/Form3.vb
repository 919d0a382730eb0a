''' <summary>
''' Ball screw: the inputs that bol_sub reads, and the way on to the motor selection.
''' </summary>
Public Class Form3

    Protected Overridable Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        zan_data_load("motor_list.txt")
        kouho_set(Form4)
        Me.Visible = False
    End Sub

    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        OpenFormsClose()
    End Sub
End Class
