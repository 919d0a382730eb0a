''' <summary>
''' The 84 line's input form: the same inputs as Form6, leading on to Form4_84.
''' </summary>
Public Class Form6_84
    Inherits Form6

    Protected Overrides Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        zan_data_load("motor_list_84.txt")
        kouho_set(Form4_84)
        Me.Visible = False
    End Sub
End Class
