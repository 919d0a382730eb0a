' Shows the result for a chosen motor. gamen_1 builds a model key from the gear, sensor and
' voltage settings, finds that key in a text data file and fills the display from the matching
' record. It then picks a part text from the power left over once the energy the supply can absorb
' is taken away. Choosing a cable in ComboBox2 sets write_okflg, which Button7 needs before it
' writes a summary to a text file and a CSV file. That write sets jp_ret_, which Button8 needs
' before it opens Form9. Button1 and Button2 page a list twelve entries at a time, and Button4
' goes back to the input form for kikou_sel.
Partial Friend Class Form4_84
    Inherits System.Windows.Forms.Form

    Public Sub gamen_1()
        ' M_N_ban has four characters. The gear choice sets the last two and the sensor choice
        ' sets the first two, and Left/Right keep the other half each time. For example, M_gia 1,
        ' M_sheal 0 and M_shaft 4 give "0001", and then M_brk 0, M_sens 32 and M_size 72 give
        ' "3301". Any combination not listed leaves "00" in that half.
        M_N_ban = "0000"
        '        gear
        If M_gia = 1 Then
            If M_sheal = 0 Then
                If M_shaft = 8 Then M_N_ban = VB.Left(M_N_ban, 2) & "00"
                If M_shaft = 4 Then M_N_ban = VB.Left(M_N_ban, 2) & "01"
                If M_shaft = 1 Then M_N_ban = VB.Left(M_N_ban, 2) & "02"
            Else
                If M_shaft = 8 Then M_N_ban = VB.Left(M_N_ban, 2) & "05"
                If M_shaft = 4 Then M_N_ban = VB.Left(M_N_ban, 2) & "06"
                If M_shaft = 1 Then M_N_ban = VB.Left(M_N_ban, 2) & "07"
            End If
        End If
        If M_gia = 5 Then M_N_ban = VB.Left(M_N_ban, 2) & "16"
        If M_gia = 9 Then M_N_ban = VB.Left(M_N_ban, 2) & "17"
        If M_gia = 15 Then M_N_ban = VB.Left(M_N_ban, 2) & "18"
        If M_gia = 25 Then M_N_ban = VB.Left(M_N_ban, 2) & "19"
        '        sensor
        If M_brk = 0 Then
            If M_sens = 32 Then
                ' M_size here still holds its value from before this lookup; the record overwrites
                ' it further down.
                If M_size < 60 Then M_N_ban = "30" & VB.Right(M_N_ban, 2)
                If M_size >= 60 Then M_N_ban = "33" & VB.Right(M_N_ban, 2)
            End If
            If M_sens = 8 Then M_N_ban = "10" & VB.Right(M_N_ban, 2)
            If M_sens = 9 Then M_N_ban = "20" & VB.Right(M_N_ban, 2)
            If M_sens = 2 Then M_N_ban = "15" & VB.Right(M_N_ban, 2)
        Else
            If M_sens = 32 Then
                If M_size < 60 Then M_N_ban = "80" & VB.Right(M_N_ban, 2)
                If M_size >= 60 Then M_N_ban = "83" & VB.Right(M_N_ban, 2)
            End If
            If M_sens = 8 Then M_N_ban = "60" & VB.Right(M_N_ban, 2)
            If M_sens = 9 Then M_N_ban = "70" & VB.Right(M_N_ban, 2)
            If M_sens = 2 Then M_N_ban = "65" & VB.Right(M_N_ban, 2)
        End If
        ' M_volt values 200, 100, 48 and 24 map to "200", "100", "620" and "520". Any other
        ' voltage leaves "000".
        M_E_ban = "000"
        If M_volt = 200 Then M_E_ban = "200"
        If M_volt = 100 Then M_E_ban = "100"
        If M_volt = 48 Then M_E_ban = "620"
        If M_volt = 24 Then M_E_ban = "520"
        ' The key is M_TS & "N" & four digits & "E" & three digits. With M_volt 48, the example
        ' above gives M_TS & "N3301E620". It must equal a record's first field exactly.
        M_TS_N_E = M_TS & "N" & M_N_ban & "E" & M_E_ban
        FileOpen(1, data_file, OpenMode.Input)
        ' This reads one field at a time until the key is found. If no record matches, Input runs
        ' past the end of the file and raises an error, and channel 1 is closed all the same.
        Try
            Do
                Input(1, dum_data)
            Loop Until dum_data = M_TS_N_E
            rd_data(1) = dum_data
            ' A record is the key followed by 22 more fields, stored in file order in rd_data(1)
            ' to rd_data(23).
            For loop_x = 2 To 23
                Input(1, rd_data(loop_x))
            Next
        Finally
            FileClose(1)
        End Try
        ' Fields used are 2 series, 3 size, 4 watts, 5 volts, 10 gear ratio, 11 D_TA_N_E, 12
        ' inertia scaled by 0.0001, 13 torque and 16 top rpm. Field 15 is shown only for i2_all_.
        M_sirz = rd_data(2)
        M_size = Val(rd_data(3))
        M_watt = Val(rd_data(4))
        M_volt = Val(rd_data(5))
        D_TA_N_E = rd_data(11)
        M_trq_ = Val(rd_data(13))
        M_ins_ = Val(rd_data(12)) * 0.0001
        GL_ = Val(rd_data(10))
        V_rpm_max_ = Val(rd_data(16))
        ' Hiding Frame105 and showing Frame208 puts the result panel in place of the earlier one.
        Frame105.Visible = False
        Frame208.Visible = True
        If (My.Settings.Culture = "ja-JP") Or (My.Settings.Culture = "zh-CN") Then
            Me.Size = New System.Drawing.Size(900, 700)
        ElseIf My.Settings.Culture = "en-US" Then
            Me.Size = New System.Drawing.Size(900, 700)
        End If
        Me.Refresh()
        Text210.Text = "TBL " & M_sirz & "  " & M_size & " mm"
        Text211.Text = M_TS_N_E
        Text212.Text = M_watt
        Text213.Text = M_volt & " v"
        Text214.Text = D_TA_N_E
        ' A ratio of 1 shows the no-gear text. Any other ratio shows as 1/GL_, so 9 becomes "1/9"
        ' followed by the gear text.
        If GL_ = 1 Then
            Text201.Text = My.Resources.COMM_GENSOKUKINASI
        Else
            Text201.Text = "1/" & GL_ & My.Resources.COMM_GENNSOKUKITUKI
        End If
        ' Only the routine that matches kikou_sel runs. T_hiri_, J_hiri_, T_rms_hiri_ and V_M_rpm_
        ' are shown right after, and for i2_all_ raw record fields replace them.
        If kikou_sel = bol_ Then bol_sub()
        If kikou_sel = blt_ Then blt_sub()
        If kikou_sel = ind_ Then ind_sub()
        Text215.Text = Math.Round(T_hiri_, 1)
        Text216.Text = Math.Round(J_hiri_, 1)
        Text217.Text = Math.Round(T_rms_hiri_, 1)
        If kikou_sel = i2_all_ Then
            Text215.Text = rd_data(13)
            Text216.Text = rd_data(12)
            Text217.Text = rd_data(15)
        End If
        dumy_ = Math.Round(V_M_rpm_, 1)
        Text219.Text = dumy_ & " rpm"
        If kikou_sel = i2_all_ Then
            Text219.Text = rd_data(16)
        End If

        Label216.Text = ""
        ' Eee_ is half of T_ times V_M_rad_ times t3_. That is the area under a power curve
        ' falling linearly from T_·V_M_rad_ to zero over t3_.
        Eee_ = T_ * V_M_rad_ * t3_ / 2
        ' Each voltage code sets Hi_volt, No_volt and D_C_F. The model-specific lines follow the
        ' general one so they override it; for example, "200" with "TS4614" ends with 0.00094. For
        ' "620" and "520" only the listed models set D_C_F.
        If M_E_ban = "200" Then D_C_F = 0.00054
        If M_E_ban = "200" Then Hi_volt = 400
        If M_E_ban = "200" Then No_volt = 280
        If M_E_ban = "200" And (M_TS = "TS4610" Or M_TS = "TS4613") Then D_C_F = 0.00094
        If M_E_ban = "200" And M_TS = "TS4614" Then D_C_F = 0.00094

        If M_E_ban = "100" Then D_C_F = 0.00054
        If M_E_ban = "100" Then Hi_volt = 200
        If M_E_ban = "100" Then No_volt = 140
        If M_E_ban = "100" And M_TS = "TS4609" Then D_C_F = 0.00094

        If M_E_ban = "620" Then Hi_volt = 58
        If M_E_ban = "620" Then No_volt = 48
        If M_E_ban = "620" And M_TS = "TS4601" Then D_C_F = 0.00047
        If M_E_ban = "620" And M_TS = "TS4602" Then D_C_F = 0.00078
        If M_E_ban = "620" And (M_TS = "TS4603" Or M_TS = "TS4606" Or M_TS = "TS4607") Then D_C_F = 0.001

        If M_E_ban = "520" Then Hi_volt = 32
        If M_E_ban = "520" Then No_volt = 24
        If M_E_ban = "520" And M_TS = "TS4601" Then D_C_F = 0.00047
        If M_E_ban = "520" And M_TS = "TS4602" Then D_C_F = 0.00078
        If M_E_ban = "520" And (M_TS = "TS4603" Or M_TS = "TS4606" Or M_TS = "TS4607") Then D_C_F = 0.001

        ' For "200" with D_C_F 0.00054: 0.5 × 0.00054 × (400² − 280²) = 0.5 × 0.00054 × 81600 ≈
        ' 22.03.
        Ecc_ = 0.5 * D_C_F * (Hi_volt ^ 2 - No_volt ^ 2)
        ' The surplus energy is averaged over t3_ + t4_ + t1_ to give a mean power. A negative
        ' result means Ecc_ covers all of Eee_.
        P_watt = (Eee_ - Ecc_) / (t3_ + t4_ + t1_)
        ' E = 1/2 L i1^2 - 1/2 L i0^2 = 1/2 L (i1^2-i0^2) =1/2 D_C_F(e1^2-e2^2)
        If P_watt < 0 Then dumy_s = My.Resources.COMM_KAISEITEIKOUFUYOU
        ' The two low-voltage codes split at 30 W: up to 30 gives one set, above 30 gives two
        ' sets. The 100 and 200 codes pick by band (up to 80, up to 120, up to 220), so 150.4 W
        ' lands in the 220 band. Above 220 the rounded wattage is shown with a message.
        If M_E_ban = "620" Or M_E_ban = "520" Then
            If P_watt > 0 And P_watt <= 30 Then dumy_s = "TA8413 30w 1 Set"
            If P_watt > 30 Then dumy_s = "TA8413 30w 2 Sets"
        End If
        If M_E_ban = "200" Or M_E_ban = "100" Then
            If P_watt > 0 And P_watt <= 80 Then dumy_s = My.Resources.COMM_EU9649N100_80W
            If P_watt > 80 And P_watt <= 120 Then dumy_s = My.Resources.COMM_EU9649N200_120W
            If P_watt > 120 And P_watt <= 220 Then dumy_s = My.Resources.COMM_EU9649N300_220W
            If P_watt > 220 Then dumy_s = Math.Round(P_watt, 0) & My.Resources.COMM_WATT_IJYOUTEIKOU
        End If
        TextBox4.Text = dumy_s
        ' REJ_uni_ keeps this text for the saved summary.
        REJ_uni_ = dumy_s
        text9_s = My.Resources.COMM_SITEI_END
        f5_text16_s = My.Resources.COMM_PLESESELPARTS
    End Sub
    Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
        ' Paging moves by twelve. Stepping back only when list_st_num is at least 13 keeps it at 1
        ' or more.
        If list_st_num >= 13 Then
            list_st_num = list_st_num - 12
            f5_write()
        End If
    End Sub
    Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
        ' The current page is entries list_st_num to list_st_num + 11, so this advances only if
        ' sel_n lies past it. For example, list_st_num 1 and sel_n 15 give 13.
        If sel_n > list_st_num + 11 Then
            list_st_num = list_st_num + 12
            f5_write()
        End If
    End Sub
    Private Sub Button6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button6.Click

    End Sub
    Private Sub Button4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button4.Click
        ' Hides this form and shows the input form for the current mechanism. Three cases also put
        ' the input message in text16_s; i2_all_ returns to Form1_84 without it.
        If kikou_sel = bol_ Then
            Visible = False
            text16_s = My.Resources.COMM_MSG_INPUT
            Form3_84.Visible = True
        End If
        If kikou_sel = blt_ Then
            Visible = False
            text16_s = My.Resources.COMM_MSG_INPUT
            Form6_84.Visible = True
        End If
        If kikou_sel = ind_ Then
            Visible = False
            text16_s = My.Resources.COMM_MSG_INPUT
            Form7_84.Visible = True
        End If
        If kikou_sel = i2_all_ Then
            Visible = False
            Form1_84.Visible = True
        End If
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub ComboBox5_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        text9_s = My.Resources.COMM_SAIKEISAN
        f5_text16_s = My.Resources.COMM_SITEI_END
    End Sub
    Private Sub Button7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Private Sub ComboBox2_SelectedIndexChanged_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Choosing any cable marks the result as writable, and Button7 checks this flag.
        write_okflg = 1
        If ComboBox2.SelectedIndex = 0 Then dumy_s = My.Resources.COMM_FUYOU
        If ComboBox2.SelectedIndex = 1 Then dumy_s = "EU9615N10 1m"
        If ComboBox2.SelectedIndex = 2 Then dumy_s = "EU9615N30 3m"
        If ComboBox2.SelectedIndex = 3 Then dumy_s = "EU9615N50 5m"
        If ComboBox2.SelectedIndex = 4 Then dumy_s = "EU9615N100 10m"
        TextBox2.Text = dumy_s
        S_cable_ = dumy_s
        If ComboBox2.SelectedIndex = 0 Then dumy_s = My.Resources.COMM_FUYOU
        ' The second cable text depends on whether the first six characters of D_TA_N_E, taken
        ' from the record, are "TA8411".
        If ComboBox2.SelectedIndex = 1 Then
            If VB.Left(D_TA_N_E, 6) = "TA8411" Then dumy_s = "EU9635N10 1m" Else dumy_s = "EU9614N10 1m"
        End If
        If ComboBox2.SelectedIndex = 2 Then
            If VB.Left(D_TA_N_E, 6) = "TA8411" Then dumy_s = "EU9635N30 3m" Else dumy_s = "EU9614N30 3m"
        End If
        If ComboBox2.SelectedIndex = 3 Then
            If VB.Left(D_TA_N_E, 6) = "TA8411" Then dumy_s = "EU9635N50 5m" Else dumy_s = "EU9614N50 5m"
        End If
        If ComboBox2.SelectedIndex = 4 Then
            If VB.Left(D_TA_N_E, 6) = "TA8411" Then dumy_s = "EU9635N100 10m" Else dumy_s = "EU9614N100 10m"
        End If
        TextBox3.Text = dumy_s
        M_cable_ = dumy_s
    End Sub
    Private Sub Button7_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button7.Click
        ' Nothing is written until a cable has been chosen in ComboBox2.
        If write_okflg = 1 Then
            Y_M_D_T_s = Now()
            If kikou_sel = bol_ Then kikou_s = My.Resources.COMM_MECHA_BALLSCR
            If kikou_sel = blt_ Then kikou_s = My.Resources.COMM_MECHA_CONVEYOR
            If kikou_sel = ind_ Then kikou_s = My.Resources.COMM_MECHA_INDEX
            If kikou_sel = i2_all_ Then kikou_s = My.Resources.COMM_SEL_MOTORSPEC
            M_size_s = M_size
            M_watt_s = M_watt
            M_volt_s = M_volt
            GL_s = GL_
            i_f_volt_s = " DC 24 v"
            If VB.Left(D_TA_N_E, 6) = "TA8411" Then dumy_s = VB.Left(D_TA_N_E, 6)
            If VB.Left(D_TA_N_E, 6) = "TA8410" Then dumy_s = VB.Left(D_TA_N_E, 6)
            D_seriz = dumy_s & " Series"
            ' Files 1 and 2 must match the loop below, which uses aa_ as the file number so both
            ' files get the same three lines. WriteLine quotes strings and separates fields with
            ' commas, and each file is closed after its lines.
            FileOpen(1, MD1_txt_file, OpenMode.Output)
            FileOpen(2, MD1_csv_file, OpenMode.Output)
            For aa_ = 1 To 2
                WriteLine(aa_, Y_M_D_T_s, kikou_s)
                WriteLine(aa_, M_sirz & " Series", M_TS_N_E, M_size & " mm", M_watt_s & " w", M_volt_s & " v", "GIA 1/" & GL_s)
                WriteLine(aa_, D_seriz, D_TA_N_E, M_sens_s, "i/f " & i_f_volt_s, S_cable_, M_cable_, REJ_uni_)
                FileClose(aa_)
            Next
            ' Setting jp_ret_ to 1 and recoloring Button8 allow Button8 to move on.
            jp_ret_ = 1
            Button8.BackColor = System.Drawing.Color.FromArgb(color_whi)
            f5_text16_s = My.Resources.COMM_MENUIDOUKA
        End If
    End Sub
    Private Sub Button8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button8.Click
        ' This runs only after a write. Form9 is cleared before it is shown.
        If jp_ret_ = 1 Then
            Form9.f9_clr()
            Visible = False
            Form9.Visible = True
        End If
    End Sub
    Private Sub Frame105_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Frame105.Enter
    End Sub
    ''' <summary>
    ''' Closing this window runs OpenFormsClose.
    ''' </summary>
    Private Sub Form4_84_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        OpenFormsClose()
    End Sub
    Private Sub Frame208_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Frame208.Enter
    End Sub
    Private Sub GroupBox2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GroupBox2.Enter
    End Sub
End Class
