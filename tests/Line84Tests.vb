Imports Project1

''' <summary>The 84 line: Form1_84 and its input forms to Form4_84, its result, cables and save.</summary>
Public Class Line84Tests
    Implements IDisposable
    Private ReadOnly program As New Program()
    Private menu84 As Form1_84
    Private f4 As Form4_84

    Public Sub New()
        ' Button5 of the main menu opens the 84 line's menu, and its forms are fetched once for
        ' all steps.
        program.Start().Button5.PerformClick()
        menu84 = Program.Forms.Form1_84
        f4 = Program.Forms.Form4_84
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        program.Dispose()
    End Sub

    ''' <summary>
    ''' The input form is returned so that tests can return to it and click its Button1 again.
    ''' </summary>
    Private Function BallScrew() As Form3_84
        menu84.Button1.PerformClick()
        Dim f3 = Program.Forms.Form3_84
        Type(f3, "Text1=50 Text2=0.1 Text3=10 Text4=20 Text5=500 Text6=500 Text7=0.1 Text8=300 Text9=2 Text10=0 Text11=0.1 Text12=0.3 Text13=0.9 Text14=7900 Text15=0 Text17=0.01 Text22=1.5")
        f3.Button1.PerformClick()
        Return f3
    End Function

    <Fact>
    Public Sub DcMotorThroughBallScrewGetsItsKeyAndTheTA8413Set()
        BallScrew()
        Assert.True(f4.Visible)
        Choose(f4, "DC 48 v", "200 w", "1/1", 3, 0, 0, 1)
        Assert.Equal("TS4603N1501E620", f4.Text211.Text)
        Assert.Equal("TA8411D0200N0200", f4.Text214.Text)
        Assert.Equal("119.2", f4.Text215.Text)
        Assert.Equal("15.2", f4.Text216.Text)
        Assert.Equal("48.3", f4.Text217.Text)
        Assert.Equal("3000 rpm", f4.Text219.Text)
        ' TextBox4 shows the number of TA8413 sets required for this load.
        Assert.Equal("TA8413 30w 1 Set", f4.TextBox4.Text)
        f4.ComboBox2.SelectedIndex = 1
        ' The 84 line's cable codes differ from the Form4 line's for the same length index.
        Assert.Equal("EU9615N10 1m", f4.TextBox2.Text)
        Assert.Equal("EU9635N10 1m", f4.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub AcMotorThroughBeltConveyorGetsTheEU9649TierOfItsPower()
        menu84.Button2.PerformClick()
        Dim f6 = Program.Forms.Form6_84
        Type(f6, "Text1=40 Text2=0.2 Text3=30 Text4=0.5 Text5=0.95 Text6=2000 Text7=0.05 Text8=1000 Text9=1 Text10=0 Text11=0.1 Text13=0.9 Text14=0.1 Text15=10 Text17=0.1 Text22=1.5")
        f6.Button1.PerformClick()
        Choose(f4, "AC 200 v", "750 w", "1/1", 1, 0, 1, 0)
        Assert.Equal("TS4622N1005E200", f4.Text211.Text)
        Assert.Equal("1068", f4.Text215.Text)
        Assert.Equal("103.7", f4.Text216.Text)
        Assert.Equal("326.9", f4.Text217.Text)
        Assert.Equal("1273.2 rpm", f4.Text219.Text)
        ' P_watt = (Eee_ 63.82 - Ecc_ 22.03) / 0.55 s, about 114.6 W: the 80 to 120 W tier.
        Assert.Equal(Global.Project1.My.Resources.COMM_EU9649N200_120W, f4.TextBox4.Text)
        f4.ComboBox2.SelectedIndex = 4
        ' Cable index 4 gives the 10 m code, as it does on the Form4 line.
        Assert.Equal("EU9614N100 10m", f4.TextBox3.Text)
        ' A short move never reaches the belt speed: the peak motor speed takes the gear once.
        f4.Button4.PerformClick()
        f6.Text8.Text = "20"
        f6.Button1.PerformClick()
        ' After the shorter move the ratio is 1/9, against 1/1 before, so this speed belongs to
        ' the new move and the new gear.
        Choose(f4, "AC 200 v", "750 w", "1/9", 1, 0)
        Assert.Equal("2291.8 rpm", f4.Text219.Text)
    End Sub

    <Fact>
    Public Sub LowVoltageMotorThroughIndexTableNeedsTwoTA8413Sets()
        ' The load torque of a ball screw selected before does not enter the index table's.
        BallScrew()
        Choose(f4, "DC 48 v", "200 w", "1/1", 3, 0, 0, 1)
        ' The 84 menu is hidden while Form4_84 is in use, and PerformClick does nothing on a
        ' hidden button, so it is shown first.
        menu84.Show()
        menu84.Button3.PerformClick()
        Dim f7 = Program.Forms.Form7_84
        Type(f7, "Text1=300 Text2=10 Text3=2700 Text4=7900 Text5=8 Text6=100 Text7=0.00001 Text8=500 Text9=1 Text10=0.1 Text11=1 Text12=0.1 Text13=30 Text14=30 Text17=0.9")
        f7.Button1.PerformClick()
        Choose(f4, "DC 24 v", "200 w", "1/1", 0, 0, 1, 2)
        Assert.Equal("TS4607N3307E520", f4.Text211.Text)
        Assert.Equal("3185.8", f4.Text215.Text)
        Assert.Equal("2503.4", f4.Text216.Text)
        Assert.Equal("1424.7", f4.Text217.Text)
        Assert.Equal("500 rpm", f4.Text219.Text)
        ' Compared with the DC 48 v ball-screw case, this 24 v motor with a heavier table requires
        ' two TA8413 sets.
        Assert.Equal("TA8413 30w 2 Sets", f4.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub ItemsFixedByTheLastPickTakeTheCandidateValues()
        Dim f3 = BallScrew()
        ' The ratio 1/25 leaves one motor: its voltage, wattage and size are fixed with it.
        f4.Combo4.SelectedIndex = 1
        f4.Combo5.SelectedIndex = 0
        Pick(f4.Combo6, "1/25")
        Assert.Equal("TS4607N1019E520", f4.Text211.Text)
        ' Going back and clicking Button1 again reloads the list, so the second pass starts from
        ' the full, unfiltered list.
        f4.Button4.PerformClick()
        f3.Button1.PerformClick()
        ' The voltage leaves one motor, whose only ratio 1 is fixed with it.
        f4.Combo4.SelectedIndex = 1
        f4.Combo5.SelectedIndex = 0
        f4.Combo7.SelectedIndex = 0
        f4.Combo8.SelectedIndex = 1
        Pick(f4.Combo1, "AC 100 v")
        Assert.Equal("TS4623N1001E100", f4.Text211.Text)
    End Sub

    <Fact>
    Public Sub PagingMovesTwelveRowsForwardAndBack()
        BallScrew()
        f4.Button2.PerformClick()
        ' The 84 line's row labels use □ before the frame size where the Form4 line uses mm.
        Assert.Equal("TS4622  □80 +1/1", f4.Text50(0).Text)
        f4.Button1.PerformClick()
        Assert.Equal("TS4601  □40 +1/1", f4.Text50(0).Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheListWithTheFixedIfVoltageAndNextShowsIt()
        BallScrew()
        Choose(f4, "DC 48 v", "200 w", "1/15", 2, 1)
        ' With no saved list on disk, Button8 does not show Form9.
        System.IO.File.Delete(MD1_txt_file)
        f4.Button8.PerformClick()
        Assert.False(Program.Forms.Form9.Visible)
        f4.ComboBox2.SelectedIndex = 2
        f4.Button7.PerformClick()
        Dim rows() As String = System.IO.File.ReadAllLines(MD1_txt_file)
        Assert.Equal(rows, System.IO.File.ReadAllLines(MD1_csv_file))
        ' The motor row holds the series, model, size, wattage, voltage and ratio, each quoted.
        Assert.Equal("""TS46 Series"",""TS4603N7018E620"",""60 mm"",""200 w"",""48 v"",""GIA 1/15""", rows(1))
        Assert.StartsWith("""TA8411 Series"",""TA8411D0200N0900"",""" & Global.Project1.My.Resources.COMM_17bit_ABS & """,""i/f  DC 24 v"",""EU9615N30 3m"",""EU9635N30 3m"",", rows(2))
        f4.Button8.PerformClick()
        Assert.True(Program.Forms.Form9.Visible)
        ' Form9's third line is the driver row of the list just saved.
        Assert.StartsWith("TA8411 Series    TA8411D0200N0900", Program.Forms.Form9.Text1.Lines(2))
    End Sub

    <Fact>
    Public Sub BackReturnsToTheInputFormAndClosingEndsTheForms()
        Dim f3 = BallScrew()
        f4.Button4.PerformClick()
        Assert.True(f3.Visible)
        Assert.Equal("50", f3.Text1.Text)
        f3.Button1.PerformClick()
        f4.Close()
        ' Closing Form4_84 runs OpenFormsClose, which disposes the hidden input form and the 84
        ' menu as well.
        Assert.True(f3.IsDisposed)
        Assert.True(menu84.IsDisposed)
    End Sub
End Class
