''' <summary>
''' The 84 line's menu: one button for each mechanism.
''' </summary>
Public Class Form1_84

    ''' <summary>
    ''' Each handler stores the mechanism code in kikou_sel before showing the next form, so it is
    ''' set when that form appears.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        kikou_sel = bol_
        ' Hiding instead of closing does not raise FormClosed, so OpenFormsClose runs only when
        ' this menu is really closed.
        Me.Visible = False
        Form3_84.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        kikou_sel = blt_
        Me.Visible = False
        Form6_84.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        kikou_sel = ind_
        Me.Visible = False
        Form7_84.Visible = True
    End Sub

    Private Sub Form1_84_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        OpenFormsClose()
    End Sub
End Class
