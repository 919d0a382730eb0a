''' <summary>
''' The main menu: one button for each mechanism, one for selection by motor spec and one for the
''' 84 line's menu.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        kikou_sel = bol_
        Me.Visible = False
        Form3.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        kikou_sel = blt_
        Me.Visible = False
        Form6.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        kikou_sel = ind_
        Me.Visible = False
        Form7.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        kikou_sel = i2_all_
        Me.Visible = False
        i2_all_Form5.Visible = True
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Visible = False
        Form1_84.Visible = True
    End Sub
End Class
