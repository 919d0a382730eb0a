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
