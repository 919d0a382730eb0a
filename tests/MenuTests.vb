Imports Project1

Public Class MenuTests
    Implements IDisposable
    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so every test starts from a fresh
    ''' Program.
    ''' </summary>
    Private ReadOnly program As New Program()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test and closes every open form, so forms one test leaves open don't
        ' carry into the next.
        program.Dispose()
    End Sub

    <Fact>
    Public Sub MenuButtonsOpenTheirFormsWithTheMechanismSet()
        Dim menu = program.Start()
        Assert.True(menu.Visible)

        menu.Button1.PerformClick()
        ' A click sets the shared kikou_sel to its button's mechanism before the form opens, and
        ' this checks that value.
        Assert.Equal(bol_, kikou_sel)
        Assert.True(Program.Forms.Form3.Visible)
        Assert.False(menu.Visible)

        ' The menu hides when a button opens a form, so it is shown again before the next click.
        menu.Show()
        menu.Button2.PerformClick()
        Assert.Equal(blt_, kikou_sel)
        Assert.True(Program.Forms.Form6.Visible)

        menu.Show()
        menu.Button3.PerformClick()
        Assert.Equal(ind_, kikou_sel)
        Assert.True(Program.Forms.Form7.Visible)

        menu.Show()
        menu.Button4.PerformClick()
        Assert.Equal(i2_all_, kikou_sel)
        Assert.True(Program.Forms.i2_all_Form5.Visible)

        menu.Show()
        menu.Button5.PerformClick()
        ' For Button5, only the opened form is checked, not the mechanism value.
        Assert.True(Program.Forms.Form1_84.Visible)
    End Sub

    <Fact>
    Public Sub Form5BuildsAndShowsItsLayout()
        ' Form5 is made directly, not through the menu, and Using disposes it when the test ends.
        Using f5 As New Form5()
            f5.Show()
            Assert.True(f5.Frame208.Visible)
            Assert.Equal("選定モータ仕様", f5.Frame208.Text)
            Assert.Equal("選定品リストの作成", f5.Button1.Text)
        End Using
    End Sub
End Class
