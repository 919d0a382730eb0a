' How the tests start the program: the main form as MyApplication makes it, shown as at start.
' Each test class closes every form afterwards, as the program does when Form4 is closed.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Class Program
    Inherits Global.Project1.My.MyApplication
    Implements IDisposable

    Friend Shared ReadOnly Forms As Global.Project1.My.MyProject.MyForms = Global.Project1.My.MyProject.Forms

    ''' <summary>Makes and shows the main form, as the program's start does.</summary>
    Friend Function Start() As Global.Project1.Form1
        OnCreateMainForm()
        MainForm.Show()
        Return CType(MainForm, Global.Project1.Form1)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.Project1.Module1.OpenFormsClose()
    End Sub
End Class

''' <summary>What a user does on the selection forms: picks combo items.</summary>
Friend Module User

    ''' <summary>Picks a combo's item by its text.</summary>
    Friend Sub Pick(ByVal combo As ComboBox, ByVal text As String)
        Dim i As Integer = combo.Items.IndexOf(text)
        Assert.True(i >= 0, text & " is not offered")
        combo.SelectedIndex = i
    End Sub

    ''' <summary>
    ''' Narrows Form4 or Form4_84 to one motor: voltage, wattage and gear by their texts where they
    ''' are still open, then sensor, brake, oil seal and shaft end (ratio 1 only) by their index.
    ''' </summary>
    Friend Sub Choose(ByVal f As Object, ByVal volt As String, ByVal watt As String, ByVal gear As String, ByVal sensor As Integer, ByVal brake As Integer, Optional ByVal seal As Integer = 0, Optional ByVal shaft As Integer = 0)
        If f.Combo1.Items.Count > 1 Then Pick(f.Combo1, volt)
        If f.Combo2.Items.Count > 1 Then Pick(f.Combo2, watt)
        If f.Combo6.Items.Count > 1 Then Pick(f.Combo6, gear)
        f.Combo4.SelectedIndex = sensor
        f.Combo5.SelectedIndex = brake
        If gear = "1/1" Then
            f.Combo7.SelectedIndex = seal
            f.Combo8.SelectedIndex = shaft
        End If
    End Sub

    ''' <summary>Types values into an input form's boxes: "Text1=50 Text2=0.1 …".</summary>
    Friend Sub Type(ByVal form As Form, ByVal values As String)
        For Each pair As String In values.Split(" "c)
            Dim kv() As String = pair.Split("="c)
            CType(CallByName(form, kv(0), CallType.Get), TextBox).Text = kv(1)
        Next
    End Sub

    ''' <summary>Lets Timer1 tick, as the message loop does.</summary>
    Friend Sub Wait()
        For i As Integer = 1 To 5
            System.Threading.Thread.Sleep(30)
            Application.DoEvents()
        Next
    End Sub

End Module
