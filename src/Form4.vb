' Computes drive-sizing torques and inertias for three mechanisms and shows candidate motors from
' a shared table. bol_sub, blt_sub and ind_sub each read their inputs from text boxes on Form3,
' Form6 or Form7, scale the shared motor limits by GL_, and write peak, load and RMS torques and
' their ratios to M_trq_ and M_ins_ into shared variables. get_data narrows the rows of
' zan_sel_data by one column, and get_onaji gathers the distinct values of four columns from the
' rows that remain. f5_write lists up to twelve rows in the Text50 grid and sets a status string,
' which Timer1 copies to the screen.
Option Strict Off
Option Explicit On
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form

    Public Sub bol_sub()

        m_ = Val(Form3.Text1.Text)
        JC_ = Val(Form3.Text2.Text)
        PB_ = Val(Form3.Text3.Text)
        DB_ = Val(Form3.Text4.Text)
        LB_ = Val(Form3.Text5.Text)

        thet_ = Val(Form3.Text10.Text)
        FA_ = Val(Form3.Text15.Text)
        VM_ = Val(Form3.Text6.Text)
        t1_ = Val(Form3.Text7.Text)
        ' t3_ reads the same box as t1_, so deceleration time always equals acceleration time.
        t3_ = Val(Form3.Text7.Text)
        LA_ = Val(Form3.Text8.Text)
        t5_ = Val(Form3.Text9.Text)
        SL_ = Val(Form3.Text17.Text)
        mu_ = Val(Form3.Text11.Text)
        mu0_ = Val(Form3.Text12.Text)
        eta_ = Val(Form3.Text13.Text)
        rho_ = Val(Form3.Text14.Text)
        Sf_ = Val(Form3.Text22.Text)

        '減速機ありなしの判断
        If GL_ <> 1 Then
            ' These are shared values changed in place, so each call applies GL_ to them once
            ' more.
            V_rpm_max_ = V_rpm_max_ * GL_
            M_trq_ = M_trq_ / GL_
        End If

        V_M_rpm_ = VM_ / PB_ * 60 * GL_
        M_rev_ = LA_ / PB_ * GL_
        ' The left side is the revolutions spent accelerating plus decelerating. Example: VM_=500,
        ' PB_=10, GL_=1 gives 3000 rpm; with t1_=0.1 that is 2.5+2.5=5 revolutions, fewer than
        ' M_rev_=30 for LA_=300, so the full speed is kept. Otherwise the speed is taken from
        ' M_rev_ and t1_.
        If (V_M_rpm_ / 60 * t1_ / 2) + (V_M_rpm_ / 60 * t3_ / 2) < M_rev_ Then
            V_M_rpm_ = VM_ / PB_ * 60 * GL_
        Else
            V_M_rpm_ = M_rev_ / t1_ * 60
        End If
        V_M_rad_ = VM_ / PB_ * 2 * pi_ * GL_

        alf_ = V_M_rad_ / t1_
        t2_ = LA_ / VM_ - t1_
        ' Here t5_ is halved before the three phase times are subtracted.
        t4_ = t5_ / 2 - t1_ - t2_ - t3_

        ' thet_ is scaled by rad_ before Sin and Cos, which take radians; 9.8 is gravity, so F_ is
        ' the external force plus the slope and friction parts of the weight.
        F_ = (FA_ + m_ * 9.8 * (System.Math.Sin(thet_ * rad_) + mu_ * System.Math.Cos(thet_ * rad_)))
        F0_ = F_ / 3
        ' The first term is the screw drive torque from F_ through lead PB_/1000 and efficiency
        ' eta_. The second is the preload friction term from mu0_ and F0_. The sum is divided by
        ' GL_ to refer it to the motor.
        TL_ = ((F_ * (PB_ / 1000) / (2 * pi_ * eta_)) + (mu0_ * F0_ * (PB_ / 1000) / (2 * pi_))) / GL_
        TL_d_ = TL_ * Sf_
        JB_ = pi_ / 32 * rho_ * (LB_ / 1000) * ((DB_ / 1000) ^ 4)
        Jm_ = m_ * ((PB_ / 1000 / (2 * pi_)) ^ 2)
        ' Screw, coupling and moving-mass inertias are summed and divided by GL_ squared to refer
        ' them to the motor shaft.
        JL_ = (JB_ + JC_ / 10000 + Jm_) / GL_ ^ 2

        JMOT_ = M_ins_
        TMOT_ = M_trq_
        Ta_ = (JL_ + JMOT_) * alf_
        T_ = Ta_ + TL_

        ' Percent of motor torque. J_hiri_ is total over motor inertia; for example JL_=3 and
        ' JMOT_=1 gives 4.
        T_hiri_ = T_ / TMOT_ * 100
        TL_hiri_ = TL_d_ / TMOT_ * 100
        J_hiri_ = (JL_ + JMOT_) / JMOT_

        ' Weighted RMS over the three phases, divided by t5_/2. Example: Ta_=0.3, TL_=0.1,
        ' t1_=t3_=0.1, t2_=0.5 and t5_=2 give sqrt(0.016+0.005+0.004)=0.158.
        T_rms_ = System.Math.Sqrt(((Ta_ + TL_) ^ 2 * t1_ + TL_ ^ 2 * t2_ + (Ta_ - TL_) ^ 2 * t3_) / (t5_ / 2))
        T_rms_hiri_ = T_rms_ / TMOT_ * 100
    End Sub
    Public Sub blt_sub()

        m1_ = Val(Form6.Text1.Text)
        JC_ = Val(Form6.Text2.Text)
        D_ = Val(Form6.Text3.Text)
        m2_ = Val(Form6.Text4.Text)
        eta_G_ = Val(Form6.Text5.Text)

        thet_ = Val(Form6.Text10.Text)
        FA_ = Val(Form6.Text15.Text)
        VM_ = Val(Form6.Text6.Text)
        t1_ = Val(Form6.Text7.Text)
        t3_ = Val(Form6.Text7.Text)
        LA_ = Val(Form6.Text8.Text)
        t5_ = Val(Form6.Text9.Text)
        SL_ = Val(Form6.Text17.Text)

        mu_ = Val(Form6.Text11.Text)
        eta_ = Val(Form6.Text13.Text)
        JG_ = Val(Form6.Text14.Text)

        Sf_ = Val(Form6.Text22.Text)
        ' Total efficiency takes eta_G_ twice, so 0.9, 0.95 and 0.95 give about 0.81.
        eta_ = eta_ * eta_G_ * eta_G_

        If GL_ <> 1 Then
            V_rpm_max_ = V_rpm_max_ * GL_
            M_trq_ = M_trq_ / GL_
        End If

        ' Pulley circumference is pi_*D_, so travel speed divided by it gives revolutions; for
        ' example VM_=314.16 and D_=100 give 60 rpm before GL_.
        V_M_rpm_ = VM_ / (pi_ * D_) * 60 * GL_
        M_rev_ = LA_ / (pi_ * D_) * GL_
        If (V_M_rpm_ / 60 * t1_ / 2) + (V_M_rpm_ / 60 * t3_ / 2) < M_rev_ Then
            V_M_rpm_ = VM_ / (pi_ * D_) * 60 * GL_
        Else
            V_M_rpm_ = M_rev_ / t1_ * 60
        End If
        V_M_rad_ = VM_ / (pi_ * D_) * 2 * pi_ * GL_

        alf_ = V_M_rad_ / t1_
        t2_ = LA_ / VM_ - t1_
        t4_ = t5_ - t1_ - t2_ - t3_
        F_ = (FA_ + m1_ * 9.8 * (System.Math.Sin(thet_ * rad_) + mu_ * System.Math.Cos(thet_ * rad_)))
        TL_ = F_ * (D_ / 1000) / (2 * eta_ * GL_)
        TL_d_ = TL_ * Sf_

        ' pi_ cancels, so this is m1_ times the squared pulley radius (D_/2000).
        Jm1_ = m1_ * ((pi_ * (D_ / 1000) / (2 * pi_)) ^ 2)
        Jm2_ = 1 / 8 * m2_ * ((D_ / 1000) ^ 2)

        ' Jm2_ is counted twice, once for each pulley.
        JL_ = (Jm1_ + 2 * Jm2_ + JC_ / 10000 + JG_ / 10000) / (GL_ ^ 2)

        JMOT_ = M_ins_
        TMOT_ = M_trq_
        Ta_ = (JL_ + JMOT_) * alf_
        T_ = Ta_ + TL_

        T_hiri_ = T_ / TMOT_ * 100
        TL_hiri_ = TL_d_ / TMOT_ * 100
        J_hiri_ = (JL_ + JMOT_) / JMOT_

        T_rms_ = System.Math.Sqrt(((Ta_ + TL_) ^ 2 * t1_ + TL_ ^ 2 * t2_ + (Ta_ - TL_) ^ 2 * t3_) / t5_)
        T_rms_hiri_ = T_rms_ / TMOT_ * 100

    End Sub
    Public Sub ind_sub()
        DT_ = Val(Form7.Text1.Text)
        LT_ = Val(Form7.Text2.Text)
        rho_1_ = Val(Form7.Text3.Text)
        rho_2_ = Val(Form7.Text4.Text)
        n_ = Val(Form7.Text5.Text)
        l_ = Val(Form7.Text6.Text)
        JC_ = Val(Form7.Text7.Text)
        VM_ = Val(Form7.Text8.Text)
        LA_ = Val(Form7.Text9.Text)
        t1_ = Val(Form7.Text10.Text)
        t3_ = Val(Form7.Text10.Text)
        t5_ = Val(Form7.Text11.Text)
        SL_ = Val(Form7.Text12.Text)
        DW_ = Val(Form7.Text13.Text)
        LW_ = Val(Form7.Text14.Text)
        eta_ = Val(Form7.Text17.Text)

        If GL_ <> 1 Then
            V_rpm_max_ = V_rpm_max_ * GL_
            M_trq_ = M_trq_ / GL_
        End If

        ' VM_ is used here directly as a rotational speed and LA_ as a rotation amount, with no
        ' lead or diameter conversion.
        If (VM_ / 60 * t1_ / 2) + (VM_ / 60 * t3_ / 2) < LA_ Then
            V_M_rpm_ = VM_ * GL_
        Else
            ' VM_ itself is overwritten, so t2_ below uses the reduced speed and comes out as
            ' LA_/(VM_/60)-t1_ = t1_.
            VM_ = LA_ / t1_ * 60
            V_M_rpm_ = VM_ * GL_
        End If
        V_M_rad_ = VM_ / 60 * 2 * pi_

        alf_ = V_M_rad_ / t1_
        t2_ = LA_ / (VM_ / 60) - t1_
        t4_ = t5_ - t1_ - t2_ - t3_

        JT_ = pi_ / 32 * rho_1_ * (LT_ / 1000) * ((DT_ / 1000) ^ 4)
        JW1_ = pi_ / 32 * rho_2_ * (LW_ / 1000) * ((DW_ / 1000) ^ 4)
        mw_ = pi_ / 4 * rho_2_ * (LW_ / 1000) * ((DW_ / 1000) ^ 2)
        ' Each of the n_ workpieces adds its own inertia plus mw_ times the square of the offset
        ' l_/1000 from the axis.
        JW_ = n_ * (JW1_ + mw_ * ((l_ / 1000) ^ 2))
        JL_ = (JT_ + JW_ + JC_) / (GL_ ^ 2)

        JMOT_ = M_ins_
        TMOT_ = M_trq_
        ' Load inertia is divided by eta_, and the sum times alf_ is divided by GL_.
        Ta_ = (JL_ / eta_ + JMOT_) * alf_ / GL_
        ' Only acceleration torque is counted for the index table, so there is no load torque.
        T_ = Ta_
        TL_ = 0

        T_hiri_ = T_ / TMOT_ * 100
        J_hiri_ = (JL_ + JMOT_) / JMOT_

        ' With TL_=0 this reduces to Ta_*sqrt((t1_+t3_)/t5_); for example t1_=t3_=0.2 and t5_=1.6
        ' gives Ta_/2.
        T_rms_ = System.Math.Sqrt(((Ta_ + TL_) ^ 2 * t1_ + TL_ ^ 2 * t2_ + (Ta_ - TL_) ^ 2 * t3_) / t5_)
        T_rms_hiri_ = T_rms_ / TMOT_ * 100

    End Sub

    ''' <summary>
    ''' When print_ is 0 both boxes are blanked; otherwise they show the shared strings that
    ''' f5_write and other code prepare.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        If print_ = 0 Then
            Text9.Text = ""
            Text116.Text = ""
        Else
            Text9.Text = text9_s
            Text116.Text = f5_text16_s
        End If
    End Sub
    Public Sub from_to()

    End Sub
    Public Sub f5_write()
        ' With no rows, the status message is set and the grid keeps its earlier contents.
        If sel_n > 0 Then

            f5_text16_s = sel_n & My.Resources.COMM_MSG_MOTORFOUND
        Else
            f5_text16_s = My.Resources.COMM_MSG_NOTSELECT
            Exit Sub
        End If

        sel_n_d_ = sel_n
        ' Limits the view to twelve rows from list_st_num. At seven cells per row this fills at
        ' most Text50(0) to Text50(83); for example list_st_num=5 with sel_n=30 shows rows 5 to
        ' 16.
        If sel_n > list_st_num + 11 Then sel_n_d_ = list_st_num + 11

        For aa_ = 0 To 83
            Text50(aa_).Text = ""
        Next aa_
        bb_ = 0
        For aa_ = list_st_num To sel_n_d_
            dumy_s = Val(zan_sel_data(aa_, 9))
            ' The first cell joins column 2, "  mm", the numeric value of column 9, " +1/" and
            ' column 8.
            dumy_s = zan_sel_data(aa_, 2) & "  mm" & dumy_s
            Text50(bb_).Text = dumy_s & " +1/" & zan_sel_data(aa_, 8)
            bb_ = bb_ + 1
            Text50(bb_).Text = zan_sel_data(aa_, 3)
            bb_ = bb_ + 1
            Text50(bb_).Text = zan_sel_data(aa_, 4)
            bb_ = bb_ + 1

            ' Columns 5, 6, 7 and 10 are shown rounded to one decimal place.
            dumy_ = Val(zan_sel_data(aa_, 5))
            Text50(bb_).Text = System.Math.Round(dumy_, 1)
            bb_ = bb_ + 1
            dumy_ = Val(zan_sel_data(aa_, 6))
            Text50(bb_).Text = System.Math.Round(dumy_, 1)
            bb_ = bb_ + 1
            dumy_ = Val(zan_sel_data(aa_, 7))
            Text50(bb_).Text = System.Math.Round(dumy_, 1)
            bb_ = bb_ + 1
            dumy_ = Val(zan_sel_data(aa_, 10))
            Text50(bb_).Text = System.Math.Round(dumy_, 1)
            bb_ = bb_ + 1

        Next aa_

        If kikou_sel = bol_ Then kikou_s = My.Resources.COMM_MECHA_BALLSCR
        If kikou_sel = blt_ Then kikou_s = My.Resources.COMM_MECHA_CONVEYOR
        If kikou_sel = ind_ Then kikou_s = My.Resources.COMM_MECHA_INDEX
        If kikou_sel = i2_all_ Then kikou_s = My.Resources.COMM_SEL_MOTORSPEC

        Label6.Text = kikou_s

    End Sub
    Public Sub get_onaji()

        loop_y = 0
        aa_ = 0
        bb_ = 0
        cc_ = 0
        dd_ = 0
        volt_data(loop_y) = 0
        watt_data(loop_y) = 0
        size_data(loop_y) = 0
        gia_data(loop_y) = 0


        ' For each row, columns 3, 4, 9 and 8 are each checked against the values already
        ' gathered, and only a value not yet seen is appended. volt_, watt_, size_ and gia_ are
        ' filled from index 1, and each matching _data_n holds its count. With sel_n=0 the counts
        ' keep their earlier values.
        For loop_y = 1 To sel_n
            sel_num = Val(zan_sel_data(loop_y, 1))
            volt_data(loop_y) = Val(zan_sel_data(loop_y, 3))
            watt_data(loop_y) = Val(zan_sel_data(loop_y, 4))
            size_data(loop_y) = Val(zan_sel_data(loop_y, 9))
            gia_data(loop_y) = Val(zan_sel_data(loop_y, 8))

            onaji_flg = 0
            If aa_ = 0 Then
                aa_ = aa_ + 1
                volt_(aa_) = volt_data(loop_y)
                volt_data_n = aa_
                onaji_flg = 1

            Else
                For ee_ = 1 To aa_
                    If volt_(ee_) = volt_data(loop_y) Then
                        onaji_flg = 1
                    End If
                Next
            End If

            If onaji_flg = 0 Then
                aa_ = aa_ + 1
                volt_(aa_) = volt_data(loop_y)
                volt_data_n = aa_
            End If

            onaji_flg = 0
            If bb_ = 0 Then
                bb_ = bb_ + 1
                watt_(bb_) = watt_data(loop_y)
                watt_data_n = bb_
                onaji_flg = 1

            Else
                For ee_ = 1 To bb_
                    If watt_(ee_) = watt_data(loop_y) Then
                        onaji_flg = 1
                    End If
                Next
            End If

            If onaji_flg = 0 Then
                bb_ = bb_ + 1
                watt_(bb_) = watt_data(loop_y)
                watt_data_n = bb_
            End If

            '１回目の動作に同じ
            onaji_flg = 0
            If cc_ = 0 Then
                cc_ = cc_ + 1
                size_(cc_) = size_data(loop_y)
                size_data_n = cc_
                onaji_flg = 1

            Else
                For ee_ = 1 To cc_
                    If size_(ee_) = size_data(loop_y) Then
                        onaji_flg = 1
                    End If
                Next
            End If


            If onaji_flg = 0 Then
                cc_ = cc_ + 1
                size_(cc_) = size_data(loop_y)
                size_data_n = cc_
            End If

            '１回目の動作に同じ
            onaji_flg = 0
            If dd_ = 0 Then
                dd_ = dd_ + 1
                gia_(dd_) = gia_data(loop_y)
                gia_data_n = dd_
                onaji_flg = 1

            Else
                For ee_ = 1 To dd_
                    If gia_(ee_) = gia_data(loop_y) Then
                        onaji_flg = 1
                    End If
                Next
            End If


            If onaji_flg = 0 Then
                dd_ = dd_ + 1
                gia_(dd_) = gia_data(loop_y)
                gia_data_n = dd_
            End If


        Next

    End Sub
    Public Sub get_data()

        bb_ = 0
        For aa_ = 1 To sel_n
            ' Keeps rows whose column retu_ equals from_sel, compacted to the front. sel_n becomes
            ' the number of matching rows.
            If Val(zan_sel_data(aa_, retu_)) = from_sel Then
                bb_ = bb_ + 1
                ' Matching rows are first copied into dumy_sel_data, then written back from row 1.
                ' Example: with sel_n=5 and matches in rows 2 and 4, sel_n becomes 2 and rows 3 to
                ' 5 keep their old contents.
                For cc_ = 1 To 10
                    dumy_sel_data(bb_, cc_) = zan_sel_data(aa_, cc_)
                Next

                sel_data_n = bb_
                sel_n = sel_data_n
            End If
        Next aa_
        sel_n = bb_
        bb_ = 0
        For dd_ = 1 To sel_n
            bb_ = bb_ + 1
            For cc_ = 1 To 10
                zan_sel_data(bb_, cc_) = dumy_sel_data(bb_, cc_)
            Next cc_
        Next dd_
    End Sub
End Class
