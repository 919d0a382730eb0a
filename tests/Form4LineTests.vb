Imports Project1

''' <summary>The Form4 line: from the menu through the input forms and Form4 to the saved list.</summary>
Public Class Form4LineTests
    Implements IDisposable
    ''' <summary>
    ''' Each test builds its own Program, but the Module1 fields such as data_file and the MD1 paths
    ''' are shared by every test, so a test that changes one must restore it.
    ''' </summary>
    Private ReadOnly program As New Program()
    Private menu As Form1
    Private f4 As Form4

    Public Sub New()
        menu = program.Start()
        ' Form4 is fetched once and reused: every path below ends on this same instance, and each
        ' pass through kouho_set clears its choices and hides Frame208 again.
        f4 = Program.Forms.Form4
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        program.Dispose()
    End Sub

    ''' <summary>
    ''' The menu's Button4 leads to the i2_all_ input form, whose Button1 loads the whole motor list
    ''' into Form4 with no mechanism load to check.
    ''' </summary>
    Private Sub BySpec()
        menu.Button4.PerformClick()
        Program.Forms.i2_all_Form5.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub SpecPathNarrowsToOneMotorAndShowsItsCatalogueRecord()
        BySpec()
        Assert.True(f4.Visible)
        ' kouho_set sets list_st_num to 1, so the first row of the Text50 array shows the first
        ' candidate of the list.
        Assert.Equal("TS4612  mm40 +1/1", f4.Text50(0).Text)
        Pick(f4.Combo1, "AC 200 v")
        Wait()
        ' The status texts are read only after Wait(), because the shared print_ flag notes that
        ' Timer1 is what displays the state.
        Assert.Equal("12" & Global.Project1.My.Resources.COMM_MSG_MOTORFOUND, f4.Text116.Text)
        Assert.Equal(Global.Project1.My.Resources.COMM_MISENTAKU, f4.Text9.Text)
        Pick(f4.Combo2, "100 w")
        ' One size is left, so it is fixed at once: red on white.
        Assert.Equal(Global.Project1.My.Resources.COMM_KETTEI, f4.Combo3.Text)
        Assert.Equal(Color.Red.ToArgb(), f4.Combo3.ForeColor.ToArgb())
        Assert.Equal("40mm", f4.Text3.Text)
        Choose(f4, "AC 200 v", "100 w", "1/9", 2, 1)
        ' A ratio above 1 fixes the oil seal and the shaft end.
        Assert.Equal(Global.Project1.My.Resources.COMM_SITEIDEKIMASEN, f4.Text7.Text)
        ' Frame208 stays hidden after the candidate is narrowed, until a ComboBox1 entry is
        ' chosen.
        Assert.False(f4.Frame208.Visible)
        f4.ComboBox1.SelectedIndex = 0
        Assert.True(f4.Frame208.Visible)
        Assert.Equal("TS4607N7017E200", f4.Text211.Text)
        Assert.Equal("SDA0100N134S0000", f4.Text214.Text)
        Assert.Equal("1/9" & Global.Project1.My.Resources.COMM_GENNSOKUKITUKI, f4.Text201.Text)
        Assert.Equal("2.448", f4.Text215.Text)
        Assert.Equal("0.0529", f4.Text216.Text)
        Assert.Equal("7.2675", f4.Text217.Text)
        Assert.Equal("666", f4.Text219.Text)
        Wait()
        Assert.Equal(Global.Project1.My.Resources.COMM_SITEI_END, f4.Text9.Text)
    End Sub

    ''' <summary>
    ''' Type fills the form's text boxes from the name=value pairs, and the voltage, wattage and
    ''' ratio picked afterwards narrow the list to the asserted motor.
    ''' </summary>
    Private Sub BallScrew()
        menu.Button1.PerformClick()
        Dim f3 = Program.Forms.Form3
        Type(f3, "Text1=50 Text2=0.1 Text3=10 Text4=20 Text5=500 Text6=500 Text7=0.1 Text8=300 Text9=2 Text10=0 Text11=0.1 Text12=0.3 Text13=0.9 Text14=7900 Text15=0 Text17=0.01 Text22=1.5")
        f3.Button1.PerformClick()
        ' Button1 hides the input form rather than closing it, which is what lets Button4 on Form4
        ' bring it back later.
        Assert.False(f3.Visible)
        Assert.Equal(Global.Project1.My.Resources.COMM_MECHA_BALLSCR, f4.Label6.Text)
        Choose(f4, "AC 200 v", "400 w", "1/1", 0, 0, 0, 0)
        f4.ComboBox1.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub BallScrewPathShowsTheRatiosOfBolSub()
        BallScrew()
        Assert.Equal("TS4610N3300E200", f4.Text211.Text)
        Assert.Equal("SDA0400N112S0100", f4.Text214.Text)
        Assert.Equal("63", f4.Text215.Text)
        Assert.Equal("8.6", f4.Text216.Text)
        Assert.Equal("25.6", f4.Text217.Text)
        Assert.Equal("3000 rpm", f4.Text219.Text)
        Assert.Equal(Global.Project1.My.Resources.COMM_KAISEITEIKOUFUYOU, f4.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub BeltConveyorPathShowsTheRatiosOfBltSubThroughTheGear()
        menu.Button2.PerformClick()
        Dim f6 = Program.Forms.Form6
        Type(f6, "Text1=20 Text2=0.2 Text3=50 Text4=0.5 Text5=0.95 Text6=1000 Text7=0.2 Text8=1000 Text9=3 Text10=0 Text11=0.1 Text13=0.9 Text14=0.1 Text15=10 Text17=0.1 Text22=1.5")
        f6.Button1.PerformClick()
        Choose(f4, "AC 200 v", "750 w", "1/9", 1, 0)
        f4.ComboBox1.SelectedIndex = 0
        Assert.Equal("TS4613N1017E200", f4.Text211.Text)
        Assert.Equal("29.1", f4.Text215.Text)
        Assert.Equal("2.4", f4.Text216.Text)
        Assert.Equal("9.3", f4.Text217.Text)
        Assert.Equal("3437.7 rpm", f4.Text219.Text)
        ' A short move never reaches the belt speed: the peak motor speed takes the gear once.
        f4.Button4.PerformClick()
        ' Only the move length changes, from 1000 to 50, so the lower peak speed of 859.4 rpm
        ' against 3437.7 rpm comes from the shorter move alone.
        f6.Text8.Text = "50"
        f6.Button1.PerformClick()
        Choose(f4, "AC 200 v", "750 w", "1/9", 1, 0)
        f4.ComboBox1.SelectedIndex = 0
        Assert.Equal("859.4 rpm", f4.Text219.Text)
    End Sub

    <Fact>
    Public Sub IndexTablePathShowsTheRatiosOfIndSub()
        ' The load torque of a ball screw selected before does not enter the index table's.
        BallScrew()
        ' Form4's Button4 hid the menu's path, and PerformClick does nothing on a hidden button,
        ' so the menu is shown first.
        menu.Show()
        menu.Button3.PerformClick()
        Dim f7 = Program.Forms.Form7
        Type(f7, "Text1=200 Text2=10 Text3=2700 Text4=7900 Text5=4 Text6=60 Text7=0.00001 Text8=60 Text9=0.25 Text10=0.1 Text11=1 Text12=0.1 Text13=20 Text14=20 Text17=0.9")
        f7.Button1.PerformClick()
        Choose(f4, "AC 200 v", "750 w", "1/1", 4, 0, 1, 2)
        f4.ComboBox1.SelectedIndex = 0
        Assert.Equal("TS4613N1507E200", f4.Text211.Text)
        Assert.Equal("14.8", f4.Text215.Text)
        Assert.Equal("58.2", f4.Text216.Text)
        Assert.Equal("6.6", f4.Text217.Text)
        Assert.Equal("60 rpm", f4.Text219.Text)
    End Sub

    <Fact>
    Public Sub PagingMovesTwelveRowsForwardAndBack()
        BySpec()
        ' Going back from the first page leaves the first row where it was.
        f4.Button1.PerformClick()
        Assert.Equal("TS4612  mm40 +1/1", f4.Text50(0).Text)
        f4.Button2.PerformClick()
        Assert.Equal("TS4614  mm80 +1/1", f4.Text50(0).Text)
        Assert.Equal("TS4614  mm80 +1/25", f4.Text50(7).Text)
        Assert.Equal("", f4.Text50(14).Text)
        ' A second forward press leaves the first row unchanged, so paging stops at the last page,
        ' where Text50(14) is empty.
        f4.Button2.PerformClick()
        Assert.Equal("TS4614  mm80 +1/1", f4.Text50(0).Text)
        f4.Button1.PerformClick()
        Assert.Equal("TS4612  mm40 +1/1", f4.Text50(0).Text)
        Assert.Equal("TS4607  mm40 +1/1", f4.Text50(14).Text)
    End Sub

    <Fact>
    Public Sub CableCodesFollowTheDriverAndTheBrake()
        BySpec()
        ' 17-bit absolute sensor on a 60 mm frame: the driver's 10th and 14th characters are 3 and 1.
        Choose(f4, "AC 200 v", "400 w", "1/5", 2, 1)
        f4.ComboBox1.SelectedIndex = 0
        f4.ComboBox2.SelectedIndex = 2
        Assert.Equal("EUA1283N30 3m", f4.TextBox2.Text)
        Assert.Equal("EUA1292N30 3m", f4.TextBox3.Text)

        ' From the spec path, Button4 returns to the menu, and BySpec then restarts from a cleared
        ' selection.
        f4.Button4.PerformClick()
        Assert.True(menu.Visible)
        BySpec()
        ' The same sensor on a 40 mm frame, without brake.
        Choose(f4, "AC 200 v", "100 w", "1/25", 2, 0)
        f4.ComboBox1.SelectedIndex = 0
        f4.ComboBox2.SelectedIndex = 4
        Assert.Equal("EUA1281N100 10m", f4.TextBox2.Text)
        Assert.Equal("EUA1280N100 10m", f4.TextBox3.Text)
        ' Choosing the first cable entry replaces the code with COMM_FUYOU.
        f4.ComboBox2.SelectedIndex = 0
        Assert.Equal(Global.Project1.My.Resources.COMM_FUYOU, f4.TextBox2.Text)
    End Sub

    Private Sub ToOneMotor()
        BySpec()
        Choose(f4, "AC 100 v", "200 w", "1/1", 3, 0, 1, 1)
        f4.ComboBox1.SelectedIndex = 1
        ' The files are deleted so the save tests can tell whether Button7 wrote anything;
        ' File.Delete does not fail when a file is absent.
        System.IO.File.Delete(MD1_txt_file)
        System.IO.File.Delete(MD1_csv_file)
    End Sub

    <Fact>
    Public Sub SaveWritesBothFilesOnlyAfterACableLengthIsChosen()
        ToOneMotor()
        f4.Button7.PerformClick()
        ' With no cable length chosen, Button7 writes neither file.
        Assert.False(System.IO.File.Exists(MD1_txt_file))
        f4.ComboBox2.SelectedIndex = 1
        f4.Button7.PerformClick()
        Dim rows() As String = System.IO.File.ReadAllLines(MD1_txt_file)
        Assert.Equal(rows, System.IO.File.ReadAllLines(MD1_csv_file))
        ' The three rows are a heading row, the motor row and the driver row, written identically
        ' to the .txt and the .csv.
        Assert.Equal(3, rows.Length)
        Assert.EndsWith("""" & Global.Project1.My.Resources.COMM_SEL_MOTORSPEC & """", rows(0))
        Assert.Equal("""TS46 Series"",""TS4609N1306E100"",""60 mm"",""200 w"",""100 v"",""GIA 1/1""", rows(1))
        Assert.StartsWith("""SDB0200 Series"",""SDB0200N141S0100"",""" & Global.Project1.My.Resources.COMM_2000CT_INC & """,""i/f DC 5 v"",""EUA1281N10 1m"",""EUA1280N10 1m"",", rows(2))
    End Sub

    <Fact>
    Public Sub NextShowsTheSavedListOnForm9OnlyAfterASave()
        ToOneMotor()
        ' With MD1_txt_file deleted, Button8 stays on Form4.
        f4.Button8.PerformClick()
        Assert.True(f4.Visible)
        f4.ComboBox2.SelectedIndex = 3
        f4.Button7.PerformClick()
        f4.Button8.PerformClick()
        Dim f9 = Program.Forms.Form9
        Assert.False(f4.Visible)
        Assert.True(f9.Visible)
        Dim lines() As String = f9.Text1.Lines
        ' Form9 parses the quoted CSV fields and joins them with four spaces, so lines(1) is the
        ' motor row with its quotes removed.
        Assert.StartsWith("TS46 Series    TS4609N1306E100    60 mm", lines(1))
        Assert.EndsWith("EUA1281N50 5m    EUA1280N50 5m    " & Global.Project1.My.Resources.COMM_KAISEITEIKOUFUYOU, lines(2))
        f9.Visible = False
        f4.Visible = True
        f4.Button8.PerformClick()
        ' Equal lines after a second showing mean the list is emptied before it is shown again;
        ' otherwise VisibleChanged would append the rows a second time.
        Assert.Equal(lines, f9.Text1.Lines)
        f9.Close()
        ' Form9's FormClosed calls OpenFormsClose, which closes the main menu along with every
        ' other open form.
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub AMissingCatalogueRecordFailsOnlyItsOwnLookup()
        Dim catalogue As String = data_file
        ' data_file is a module field, so pointing it at a temporary copy without the
        ' TS4609N1306E100 record affects only the lookups made while it is swapped.
        data_file = System.IO.Path.GetTempFileName()
        Try
            System.IO.File.WriteAllLines(data_file, Array.FindAll(System.IO.File.ReadAllLines(catalogue), Function(l) Not l.StartsWith("TS4609N1306E100,")))
            BySpec()
            Choose(f4, "AC 100 v", "200 w", "1/1", 3, 0, 1, 1)
            ' Choosing the motor is the step that reads the catalogue, and ThrowsAny accepts any
            ' exception type from that failed lookup.
            Assert.ThrowsAny(Of Exception)(Sub() f4.ComboBox1.SelectedIndex = 1)
        Finally
            System.IO.File.Delete(data_file)
            ' Restoring the path in Finally keeps the real catalogue for every later test, even
            ' when the assertion fails.
            data_file = catalogue
        End Try
        f4.Button4.PerformClick()
        ToOneMotor()
        ' The same choice succeeds once the path is restored, so the catalogue is read anew at
        ' each lookup and the failure leaves no lasting state.
        Assert.Equal("TS4609N1306E100", f4.Text211.Text)
    End Sub

    <Fact>
    Public Sub BackReturnsToTheInputFormWithItsInputsKept()
        menu.Button1.PerformClick()
        Dim f3 = Program.Forms.Form3
        f3.Text1.Text = "50"
        f3.Button1.PerformClick()
        ' Form4's Button4 returns to the hidden input form, and its text boxes still hold what was
        ' typed.
        f4.Button4.PerformClick()
        Assert.False(f4.Visible)
        Assert.True(f3.Visible)
        Assert.Equal("50", f3.Text1.Text)
    End Sub

    <Fact>
    Public Sub ClosingForm4ClosesTheOpenForms()
        BySpec()
        f4.Close()
        Assert.True(menu.IsDisposed)
        ' OpenFormsClose copies OpenForms into an array before closing, because closing a form
        ' changes that collection during the loop.
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub
End Class
