' gamen_1 builds a motor model key from the selection globals, finds it in data_file and reads the
' fields that follow. It then shows the motor's specs and the results of the calculation routine
' for the chosen mechanism, and compares the motion's energy with what the DC link capacitor can
' hold to pick a part text. The event handlers page a list, go back to the input form, set the I/F
' voltage, and pick cable part codes from D_TA_N_E and M_N_ban. They also write a text and a CSV
' file and then allow moving on to Form9. All state passes through shared globals, so gamen_1 must
' run before ComboBox2 and Button7, ComboBox2 must run before Button7 will write, and Button7 must
' write before Button8 does anything.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Result boxes filled by gamen_1. Text210 shows series and size, Text211 the model key,
    ''' Text212 and Text213 watts and volts, Text214 D_TA_N_E, Text215 to Text217 the calculated
    ''' values, Text219 speed, and Text201 the gear text.
    ''' </summary>
    Public WithEvents Text219 As System.Windows.Forms.TextBox
    Public WithEvents Text217 As System.Windows.Forms.TextBox
    Public WithEvents Text216 As System.Windows.Forms.TextBox
    Public WithEvents Text215 As System.Windows.Forms.TextBox
    Public WithEvents Text214 As System.Windows.Forms.TextBox
    Public WithEvents Text213 As System.Windows.Forms.TextBox
    Public WithEvents Text212 As System.Windows.Forms.TextBox
    Public WithEvents Text211 As System.Windows.Forms.TextBox
    Public WithEvents Text210 As System.Windows.Forms.TextBox
    Public WithEvents Text201 As System.Windows.Forms.TextBox
    Public WithEvents Label216 As System.Windows.Forms.Label

    ''' <summary>
    ''' Builds M_TS_N_E from M_N_ban, a four-character code, and M_E_ban, a three-character code. It
    ''' uses that key to load rd_data, which sets M_size, M_volt and the gear values from the file.
    ''' Those values then feed the display and the energy check.
    ''' </summary>
    Sub gamen_1()

        '----- pander gia brake ban set --------------------------------
        M_N_ban = "0000"
        ' The last two characters of M_N_ban come from M_gia, M_sheal and M_shaft. For example,
        ' M_gia=1, M_sheal=0 and M_shaft=4 give "0001". If M_gia=1 and M_shaft is not 8, 4 or 1,
        ' or if M_gia is not one of the listed values, the suffix stays "00".
        If M_gia = 1 Then
            If M_sheal = 0 Then
                If M_shaft = 8 Then
                    M_N_ban = VB.Left(M_N_ban, 2) & "00"
                End If
                If M_shaft = 4 Then
                    M_N_ban = VB.Left(M_N_ban, 2) & "01"
                End If
                If M_shaft = 1 Then
                    M_N_ban = VB.Left(M_N_ban, 2) & "02"
                End If
            Else
                If M_shaft = 8 Then
                    M_N_ban = VB.Left(M_N_ban, 2) & "05"
                End If
                If M_shaft = 4 Then
                    M_N_ban = VB.Left(M_N_ban, 2) & "06"
                End If
                If M_shaft = 1 Then
                    M_N_ban = VB.Left(M_N_ban, 2) & "07"
                End If
            End If
        End If
        ' These gear values set the suffix whatever M_sheal and M_shaft are.
        If M_gia = 5 Then
            M_N_ban = VB.Left(M_N_ban, 2) & "16"
        End If
        If M_gia = 9 Then
            M_N_ban = VB.Left(M_N_ban, 2) & "17"
        End If
        If M_gia = 15 Then
            M_N_ban = VB.Left(M_N_ban, 2) & "18"
        End If
        If M_gia = 25 Then
            M_N_ban = VB.Left(M_N_ban, 2) & "19"
        End If
        '----- Pander enc. ban set  ------------------------------
        If M_brk = 0 Then
            If M_sens = 32 Then
                If M_size < 60 Then
                    M_N_ban = "30" & VB.Right(M_N_ban, 2)
                Else
                    M_N_ban = "33" & VB.Right(M_N_ban, 2)
                End If
            End If
            If M_sens = 8 Then
                M_N_ban = "10" & VB.Right(M_N_ban, 2)
            End If
            If M_sens = 9 Then
                M_N_ban = "20" & VB.Right(M_N_ban, 2)
            End If
            If M_sens = 1 Then
                M_N_ban = "13" & VB.Right(M_N_ban, 2)
            End If
            If M_sens = 2 Then
                M_N_ban = "15" & VB.Right(M_N_ban, 2)
            End If
        Else
            If M_sens = 32 Then
                If M_size < 60 Then
                    M_N_ban = "80" & VB.Right(M_N_ban, 2)
                Else
                    M_N_ban = "83" & VB.Right(M_N_ban, 2)
                End If
            End If
            If M_sens = 8 Then
                M_N_ban = "60" & VB.Right(M_N_ban, 2)
            End If
            If M_sens = 9 Then
                M_N_ban = "70" & VB.Right(M_N_ban, 2)
            End If
            If M_sens = 1 Then
                M_N_ban = "63" & VB.Right(M_N_ban, 2)
            End If
            If M_sens = 2 Then
                M_N_ban = "65" & VB.Right(M_N_ban, 2)
            End If
        End If

        '--電圧バン
        M_E_ban = "000"
        ' 48 V and 24 V motors take "620" and "520"; any other voltage leaves "000".
        If M_volt = 200 Then M_E_ban = "200"
        If M_volt = 100 Then M_E_ban = "100"
        If M_volt = 48 Then M_E_ban = "620"
        If M_volt = 24 Then M_E_ban = "520"

        ' The key has the form M_TS & "N" & four characters & "E" & three characters. For example,
        ' "TS4602", "1001" and "620" give "TS4602N1001E620".
        M_TS_N_E = M_TS & "N" & M_N_ban & "E" & M_E_ban

        ' The file is read field by field until one equals the key, so the key must exist in
        ' data_file; if it does not, Input runs past the end of the file and throws, and the file
        ' is closed all the same.
        FileOpen(1, data_file, OpenMode.Input)
        Try
            ' Input returns one comma-delimited field per call, so the key is compared against
            ' every field in the file, not only the first field of each record.
            Do
                Input(1, dum_data)
            Loop Until dum_data = M_TS_N_E
            rd_data(1) = dum_data
            ' The 22 fields that follow the key fill rd_data(2) to rd_data(23). rd_data(1) keeps
            ' the key itself.
            For loop_x = 2 To 23
                Input(1, rd_data(loop_x))
                dumy_s = rd_data(loop_x)
            Next
        Finally
            FileClose(1)
        End Try

        '----------------------------------------

        M_sirz = rd_data(2)
        M_size = Val(rd_data(3))
        M_watt = Val(rd_data(4))

        M_volt = Val(rd_data(5))

        D_TA_N_E = rd_data(11)

        M_trq_ = Val(rd_data(13))
        M_ins_ = Val(rd_data(12)) * 0.0001
        GL_ = Val(rd_data(10))     'mOTER GEARANNN
        V_rpm_max_ = Val(rd_data(16))   'max rpm

        Frame105.Visible = False
        Frame208.Visible = True

        ' All three listed cultures get the same 900x700 size. Any other culture keeps the current
        ' size.
        If (My.Settings.Culture = "ja-JP") Or (My.Settings.Culture = "zh-CN") Then
            Me.Size = New Size(900, 700)
        ElseIf My.Settings.Culture = "en-US" Then
            Me.Size = New Size(900, 700)
        End If
        Me.Refresh()


        Me.Text210.Text = "TBL " & M_sirz & "  " & M_size & " mm"

        Me.Text211.Text = M_TS_N_E

        Me.Text212.Text = CStr(M_watt)
        Me.Text213.Text = CStr(M_volt) & " v"

        '   M_volt =+ i_f_volt_△, matar code 5 ==> 1?, 
        If (i_f_volt_ = 24) And (M_volt = 200) Then
            dumy_s = VB.Left(D_TA_N_E, 10) & "4" & VB.Right(D_TA_N_E, 5)
        End If
        If (i_f_volt_ = 24) And (M_volt = 100) Then
            dumy_s = VB.Left(D_TA_N_E, 10) & "3" & VB.Right(D_TA_N_E, 5)
        End If
        If (i_f_volt_ = 5) And (M_volt = 200) Then
            dumy_s = VB.Left(D_TA_N_E, 10) & "2" & VB.Right(D_TA_N_E, 5)
        End If
        If (i_f_volt_ = 5) And (M_volt = 100) Then
            dumy_s = VB.Left(D_TA_N_E, 10) & "1" & VB.Right(D_TA_N_E, 5)
        End If

        D_TA_N_E = dumy_s
        Me.Text214.Text = D_TA_N_E

        ' A gear ratio of 1 shows the no-reducer resource text. A ratio of 30 shows "1/30"
        ' followed by the reducer resource text.
        If GL_ = 1 Then
            Me.Text201.Text = My.Resources.COMM_GENSOKUKINASI
        Else
            Me.Text201.Text = "1/" & GL_ & My.Resources.COMM_GENNSOKUKITUKI
        End If

        '#### vel and torque cal ######
        '  '計算 raitu size data--------

        If kikou_sel = bol_ Then bol_sub()
        If kikou_sel = blt_ Then blt_sub()
        If kikou_sel = ind_ Then ind_sub()

        'VEL
        Me.Text215.Text = CStr(Math.Round(T_hiri_, 1))
        Me.Text216.Text = CStr(Math.Round(J_hiri_, 1))
        Me.Text217.Text = CStr(Math.Round(T_rms_hiri_, 1))

        'iall
        If kikou_sel = i2_all_ Then
            Me.Text215.Text = rd_data(13)
            Me.Text216.Text = rd_data(12)
            Me.Text217.Text = rd_data(15)

        End If

        dumy_ = Math.Round(V_M_rpm_, 1)
        Me.Text219.Text = CStr(dumy_) & " rpm"
        If kikou_sel = i2_all_ Then
            Me.Text219.Text = rd_data(16)
        End If
        '----starage capecitor--
        Label216.Text = ""

        'hoznentai ene. surtai
        Eee_ = T_ * V_M_rad_ * t3_ * 0.5

        ' The capacitance and the high and nominal voltages depend on M_E_ban. Some M_TS models
        ' then take a larger capacitance.
        If M_E_ban = "200" Then
            D_C_F = 0.00094
            Hi_volt = 400.0F

            No_volt = 280.0F      'maba ???

            If (M_TS = "TS4610") Or (M_TS = "TS4613") Then
                D_C_F = 0.00141
            End If
            If (M_TS = "TS4614") Then
                D_C_F = 0.00141
            End If
        End If

        If M_E_ban = "100" Then
            D_C_F = 0.00094
            Hi_volt = 200.0F

            No_volt = 140.0F      'maba ???

            If M_TS = "TS4609" Then
                D_C_F = 0.00141
            End If
        End If

        If M_E_ban = "620" Then

            Hi_volt = 58.0F

            No_volt = 48.0F      'maba ???

            If M_TS = "TS4601" Then
                D_C_F = 0.00047
            End If
            If M_TS = "TS4602" Then
                D_C_F = 0.00078
            End If
            If (M_TS = "TS4603") Or (M_TS = "TS4606") Or (M_TS = "TS4607") Then
                D_C_F = 0.001
            End If
        End If

        If M_E_ban = "520" Then

            Hi_volt = 32.0F

            No_volt = 24.0F      'maba ???

            If M_TS = "TS4601" Then
                D_C_F = 0.00047
            End If
            If M_TS = "TS4602" Then
                D_C_F = 0.00078
            End If
            If (M_TS = "TS4603") Or (M_TS = "TS4606") Or (M_TS = "TS4607") Then
                D_C_F = 0.001
            End If
        End If

        ' This is the energy the DC link capacitor takes as its voltage rises from No_volt to
        ' Hi_volt. For 200 V: 0.5 * 0.00094 * (400^2 - 280^2) = 38.352. For 100 V: 0.5 * 0.00094 *
        ' (200^2 - 140^2) = 9.588.
        Ecc_ = 0.5 * D_C_F * (Hi_volt ^ 2 - No_volt ^ 2)


        '超える電力
        P_watt = (Eee_ - Ecc_) / (t3_ + t4_ + t1_)
        If P_watt < 0 Then
            dumy_s = My.Resources.COMM_KAISEITEIKOUFUYOU
        End If

        ' Low-voltage motors use a 30 W limit. Up to 30 W is one set, and more than 30 W is two
        ' sets.
        If (M_E_ban = "620") Or (M_E_ban = "520") Then
            If ((P_watt > 0) And (P_watt <= 30)) Then
                dumy_s = "TA8413 30w 1 Set"
            End If
            If (P_watt > 30) Then
                dumy_s = "TA8413 30w 2 Sets"
            End If

        End If
        ' Mains-voltage motors use an 80 W limit. Above it, the text is the rounded wattage with a
        ' resource suffix; for example, 123.4 gives "123" and the suffix.
        If (M_E_ban = "200") Or (M_E_ban = "100") Then
            If ((P_watt > 0) And (P_watt <= 80)) Then
                dumy_s = "EUA1290N100 80w "
            End If
            If (P_watt > 80) Then
                dumy_s = CStr(Math.Round(P_watt, 0)) & My.Resources.COMM_WATT_IJYOUTEIKOU
            End If
        End If

        TextBox4.Text = dumy_s
        ' Button7 writes REJ_uni_ as the last field of the third output line.
        REJ_uni_ = dumy_s  'for csv title

        text9_s = My.Resources.COMM_SITEI_END
        f5_text16_s = My.Resources.COMM_PLESESELPARTS   '2003 7.17

    End Sub

    ''' <summary>
    ''' The list is paged 12 entries at a time from list_st_num. This button goes back a page only
    ''' when the start is at least 13, for example from 13 to 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If list_st_num >= 13 Then
            list_st_num = list_st_num - 12
            f5_write()
        Else

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This button moves forward only when sel_n shows entries past the current page. For
        ' example, with list_st_num=1 and sel_n=13, the start becomes 13.
        If sel_n > list_st_num + 11 Then
            list_st_num = list_st_num + 12
            f5_write()
        Else

        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

    End Sub

    ''' <summary>
    ''' Hides this form and shows the input form for the current mechanism. For i2_all_ it goes to
    ''' Form1 without setting text16_s.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If kikou_sel = bol_ Then
            Me.Visible = False
            text16_s = My.Resources.COMM_MSG_INPUT
            Form3.Visible = True
        End If
        If kikou_sel = blt_ Then
            Me.Visible = False

            text16_s = My.Resources.COMM_MSG_INPUT
            Form6.Visible = True
        End If
        If kikou_sel = ind_ Then
            Me.Visible = False
            text16_s = My.Resources.COMM_MSG_INPUT
            Form7.Visible = True
        End If
        If kikou_sel = i2_all_ Then
            Me.Visible = False
            Form1.Visible = True
        End If
    End Sub

    Private Sub Frame208_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame208.Enter

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)  'sirz

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) 'size

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)  'shalft

    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)  'sheal

        ' Sets the status texts that ask for a recalculation.
        text9_s = My.Resources.COMM_SAIKEISAN
        f5_text16_s = My.Resources.COMM_SITEI_END
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' A list with one item changes nothing. Index 0 selects 24 V and index 1 selects 5 V. Any
    ''' other index keeps the previous text. gamen_1 reads i_f_volt_ when it builds D_TA_N_E.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Items.Count = 1 Then Exit Sub
        i_f_volt_select = 1
        If ComboBox1.SelectedIndex = 0 Then
            i_f_volt_ = 24
            i_f_volt_sel_data_s = "DC 24 v"
        End If

        If ComboBox1.SelectedIndex = 1 Then
            i_f_volt_ = 5
            i_f_volt_sel_data_s = "DC 5 v"
        End If

        'Constant Values of I/F Voltage from (Sele data)
        i_f_volt_s = i_f_volt_sel_data_s

        TextBox1.Text = ComboBox1.Text
        shitei_write()

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Setting write_okflg here is what lets Button7 write the files.
        write_okflg = 1
        If ComboBox2.SelectedIndex = 0 Then
            dumy_s = My.Resources.COMM_FUYOU
        End If
        If ComboBox2.SelectedIndex = 1 Then
            ' The extension cable uses the EUA1283 codes when character 10 of D_TA_N_E is "3" and
            ' character 14 is "1". Otherwise it uses the EUA1281 codes. Index 0 gives the
            ' not-needed resource text.
            If Mid$(D_TA_N_E, 10, 1) = "3" And Mid$(D_TA_N_E, 14, 1) = "1" Then
                dumy_s = "EUA1283N10 1m"
            Else
                dumy_s = "EUA1281N10 1m"
            End If
        End If

        If ComboBox2.SelectedIndex = 2 Then
            If Mid$(D_TA_N_E, 10, 1) = "3" And Mid$(D_TA_N_E, 14, 1) = "1" Then
                dumy_s = "EUA1283N30 3m"
            Else
                dumy_s = "EUA1281N30 3m"
            End If
        End If
        If ComboBox2.SelectedIndex = 3 Then
            If Mid$(D_TA_N_E, 10, 1) = "3" And Mid$(D_TA_N_E, 14, 1) = "1" Then
                dumy_s = "EUA1283N50 5m"
            Else
                dumy_s = "EUA1281N50 5m"
            End If
        End If
        If ComboBox2.SelectedIndex = 4 Then
            If Mid$(D_TA_N_E, 10, 1) = "3" And Mid$(D_TA_N_E, 14, 1) = "1" Then
                dumy_s = "EUA1283N100 10m"
            Else
                dumy_s = "EUA1281N100 10m"
            End If
        End If
        TextBox2.Text = dumy_s  ' subt extNsion Cable and length


        S_cable_ = dumy_s ' for Csv
        'M_Cable
        If ComboBox2.SelectedIndex = 0 Then
            dumy_s = My.Resources.COMM_FUYOU
        End If
        If ComboBox2.SelectedIndex = 1 Then
            dumy_s = "EUA1280N10 1m"
            ' The motor cable uses the EUA1292 codes when the first digit of M_N_ban is 6 or more,
            ' which happens only on the brake branch in gamen_1. For example, "6301" at index 2
            ' gives "EUA1292N30 3m".
            dumy_ = Val(VB.Left(M_N_ban, 1))
            If dumy_ >= 6 Then
                dumy_s = "EUA1292N10 1m"
            End If
        End If
        If ComboBox2.SelectedIndex = 2 Then
            dumy_s = "EUA1280N30 3m"

            dumy_ = Val(VB.Left(M_N_ban, 1))
            If dumy_ >= 6 Then
                dumy_s = "EUA1292N30 3m"
            End If
        End If
        If ComboBox2.SelectedIndex = 3 Then
            dumy_s = "EUA1280N50 5m"

            dumy_ = Val(VB.Left(M_N_ban, 1))
            If dumy_ >= 6 Then
                dumy_s = "EUA1292N50 5m"
            End If
        End If
        If ComboBox2.SelectedIndex = 4 Then
            dumy_s = "EUA1280N100 10m"

            dumy_ = Val(VB.Left(M_N_ban, 1))
            If dumy_ >= 6 Then
                dumy_s = "EUA1292N100 10m"
            End If
        End If
        TextBox3.Text = dumy_s ' motor_Line_cable and length
        M_cable_ = dumy_s ' for Csv
    End Sub

    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' Nothing is written until a cable length has been chosen.
        If write_okflg = 1 Then

            Y_M_D_T_s = CStr(Now)

            If kikou_sel = bol_ Then
                kikou_s = My.Resources.COMM_MECHA_BALLSCR
            End If
            If kikou_sel = blt_ Then
                kikou_s = My.Resources.COMM_MECHA_CONVEYOR
            End If
            If kikou_sel = ind_ Then
                kikou_s = My.Resources.COMM_MECHA_INDEX
            End If
            If kikou_sel = i2_all_ Then
                kikou_s = My.Resources.COMM_SEL_MOTORSPEC
            End If
            M_size_s = CStr(M_size)
            M_watt_s = CStr(M_watt)
            M_volt_s = CStr(M_volt)
            GL_s = CStr(GL_)
            ' D_seriz is the first seven characters of D_TA_N_E followed by " Series".
            dumy_s = VB.Left(D_TA_N_E, 7)
            D_seriz = dumy_s & " Series"

            ' Output mode overwrites both files.
            FileOpen(1, MD1_txt_file, OpenMode.Output)           '書きｺﾐﾓｰﾄﾞ
            FileOpen(2, MD1_csv_file, OpenMode.Output)         '書きｺﾐﾓｰﾄﾞ

            ' The loop variable doubles as the file number, so the same three lines go to file 1
            ' (text) and file 2 (CSV). Each file is then closed. WriteLine writes each line as
            ' comma-separated fields with strings in quotes.
            For aa_ = 1 To 2
                WriteLine(aa_, Y_M_D_T_s, kikou_s)
                WriteLine(aa_, M_sirz & " Series", M_TS_N_E, M_size_s & " mm", M_watt_s & " w", M_volt_s & " v", "GIA 1/" & GL_s)
                WriteLine(aa_, D_seriz, D_TA_N_E, M_sens_s, "i/f " & i_f_volt_s, S_cable_, M_cable_, REJ_uni_)
                FileClose(aa_)
            Next

            ' jp_ret_ = 1 is the condition Button8 checks before moving to Form9.
            jp_ret_ = 1
            Me.Button8.BackColor = System.Drawing.Color.FromArgb(color_whi)
            f5_text16_s = My.Resources.COMM_MENUIDOUKA    'intel 1/6000 select and push

        End If      'write okflg
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Form9 is cleared and shown only after Button7 has written the files.
        If jp_ret_ = 1 Then

            Form9.f9_clr()
            Me.Visible = False
            Form9.Visible = True
        End If

    End Sub

    Private Sub Form4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this form calls OpenFormsClose.
        OpenFormsClose()
    End Sub

End Class
