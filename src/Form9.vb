''' <summary>
''' The selection list: shows what Button7 of Form4 / Form4_84 saved to MD1_txt_file.
''' </summary>
Public Class Form9

    ''' <summary>
    ''' Empties the list before it is shown again.
    ''' </summary>
    Public Sub f9_clr()
        Text1.Text = ""
    End Sub

    Private Sub Form9_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        ' Each saved row is shown on its own line, its fields apart.
        Using parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(MD1_txt_file)
            parser.SetDelimiters(",")
            parser.HasFieldsEnclosedInQuotes = True
            Do Until parser.EndOfData
                Text1.AppendText(String.Join("    ", parser.ReadFields()) & vbCrLf)
            Loop
        End Using
    End Sub

    Private Sub Form9_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        OpenFormsClose()
    End Sub
End Class
