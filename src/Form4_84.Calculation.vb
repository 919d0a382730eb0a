' Sizes a motor for a ball screw, a belt conveyor or an index table, and manages the table of
' candidate motors shown on this form. Each of bol_sub, blt_sub and ind_sub reads its own input
' form into shared fields. Each derives the move profile, load torque and load inertia, then rates
' them against M_trq_ and M_ins_, so those values and GL_ must already be set. Candidate rows 1 to
' sel_n of zan_sel_data are filtered by get_data, reduced to distinct values by get_onaji and
' shown by f5_write.
Option Strict Off
Option Explicit On
Partial Friend Class Form4_84
	Inherits System.Windows.Forms.Form
	
	Sub bol_sub()
		m_ = Val(Form3_84.Text1.Text)
		JC_ = Val(Form3_84.Text2.Text)
		PB_ = Val(Form3_84.Text3.Text)
		DB_ = Val(Form3_84.Text4.Text)
		LB_ = Val(Form3_84.Text5.Text)
		thet_ = Val(Form3_84.Text10.Text)
		FA_ = Val(Form3_84.Text15.Text)
		VM_ = Val(Form3_84.Text6.Text)
		t1_ = Val(Form3_84.Text7.Text)
		t3_ = Val(Form3_84.Text7.Text)
		LA_ = Val(Form3_84.Text8.Text)
		t5_ = Val(Form3_84.Text9.Text)
		SL_ = Val(Form3_84.Text17.Text)
		mu_ = Val(Form3_84.Text11.Text)
		mu0_ = Val(Form3_84.Text12.Text)
		eta_ = Val(Form3_84.Text13.Text)
		rho_ = Val(Form3_84.Text14.Text)
		Sf_ = Val(Form3_84.Text22.Text)
		
		' Applies the gear ratio GL_ in place to the shared motor speed limit and torque; with a
		' ratio of 1 they stay as they are.
		If GL_ <> 1 Then
			V_rpm_max_ = V_rpm_max_ * GL_
			M_trq_ = M_trq_ / GL_
		End If
		
		V_M_rpm_ = VM_ / PB_ * 60 * GL_
		M_rev_ = LA_ / PB_ * GL_
		
		' Checks whether the turns used by the ramps fit inside the stroke. Example: VM_ 500, PB_
		' 10 and GL_ 1 give 3000 rpm, and LA_ 200 gives 20 turns. With t1_ = t3_ = 0.1 the ramps
		' use 50*0.05*2 = 5 turns, which is under 20, so the speed is kept. Otherwise the peak
		' becomes M_rev_ / t1_ * 60.
		If V_M_rpm_ / 60 * t1_ / 2 + V_M_rpm_ / 60 * t3_ / 2 < M_rev_ Then
			V_M_rpm_ = VM_ / PB_ * 60 * GL_
		Else
			V_M_rpm_ = M_rev_ / t1_ * 60
		End If
		
		V_M_rad_ = VM_ / PB_ * 2 * pi_ * GL_
		alf_ = V_M_rad_ / t1_
		t2_ = LA_ / VM_ - t1_
		t4_ = t5_ / 2 - t1_ - t2_ - t3_
		
		F_ = FA_ + m_ * 9.8 * (System.Math.Sin(thet_ * rad_) + mu_ * System.Math.Cos(thet_ * rad_))
		F0_ = F_ / 3
		' Load torque comes from the screw efficiency eta_ plus preload friction on F0_, a third
		' of F_, and is divided by GL_. TL_d_ adds the safety factor Sf_.
		TL_ = (F_ * (PB_ / 1000) / (2 * pi_ * eta_) + mu0_ * F0_ * (PB_ / 1000) / (2 * pi_)) / GL_
		TL_d_ = TL_ * Sf_
		' JB_ is the solid-cylinder inertia of the screw, and Jm_ is the mass reflected through
		' the lead. Both are added to JC_ and the sum is divided by GL_ squared.
		JB_ = pi_ / 32 * rho_ * (LB_ / 1000) * (DB_ / 1000) ^ 4
		Jm_ = m_ * (PB_ / 1000 / (2 * pi_)) ^ 2
		JL_ = (JB_ + JC_ / 10000 + Jm_) / GL_ ^ 2
		
		JMOT_ = M_ins_
		TMOT_ = M_trq_
		
		' The ratios below are percentages of the motor torque TMOT_. For example, T_ 0.5 against
		' TMOT_ 1.27 gives about 39.4.
		Ta_ = (JL_ + JMOT_) * alf_
		T_ = Ta_ + TL_
		
		T_hiri_ = T_ / TMOT_ * 100
		TL_hiri_ = TL_d_ / TMOT_ * 100
		J_hiri_ = (JL_ + JMOT_) / JMOT_
		
		' Weights the accelerating (Ta_ + TL_), constant (TL_) and decelerating (Ta_ - TL_)
		' torques by their times. The dwell t4_ adds no term.
		T_rms_ = System.Math.Sqrt(((Ta_ + TL_) ^ 2 * t1_ + TL_ ^ 2 * t2_ + (Ta_ - TL_) ^ 2 * t3_) / (t5_ / 2))
		
		T_rms_hiri_ = T_rms_ / TMOT_ * 100
		
	End Sub
	
	Sub blt_sub()
		
		m1_ = Val(Form6_84.Text1.Text)
		JC_ = Val(Form6_84.Text2.Text)
		D_ = Val(Form6_84.Text3.Text)
		m2_ = Val(Form6_84.Text4.Text)
		eta_G_ = Val(Form6_84.Text5.Text)
		thet_ = Val(Form6_84.Text10.Text)
		FA_ = Val(Form6_84.Text15.Text)
		VM_ = Val(Form6_84.Text6.Text)
		t1_ = Val(Form6_84.Text7.Text)
		t3_ = Val(Form6_84.Text7.Text)
		LA_ = Val(Form6_84.Text8.Text)
		t5_ = Val(Form6_84.Text9.Text)
		SL_ = Val(Form6_84.Text17.Text)
		mu_ = Val(Form6_84.Text11.Text)
		eta_ = Val(Form6_84.Text13.Text)
		JG_ = Val(Form6_84.Text14.Text)
		Sf_ = Val(Form6_84.Text22.Text)
		
		eta_ = eta_ * eta_G_
		eta_ = eta_ * eta_G_
		
		If GL_ <> 1 Then
			V_rpm_max_ = V_rpm_max_ * GL_
			M_trq_ = M_trq_ / GL_
		End If
		
		' Uses the pulley circumference pi_ * D_ where the ball screw uses the lead; the same ramp
		' check follows.
		V_M_rpm_ = VM_ / (pi_ * D_) * 60 * GL_
		M_rev_ = LA_ / (pi_ * D_) * GL_
		
		If V_M_rpm_ / 60 * t1_ / 2 + V_M_rpm_ / 60 * t3_ / 2 < M_rev_ Then
			V_M_rpm_ = VM_ / (pi_ * D_) * 60 * GL_
		Else
			V_M_rpm_ = M_rev_ / t1_ * 60
		End If
		
		V_M_rad_ = VM_ / (pi_ * D_) * 2 * pi_ * GL_
		alf_ = V_M_rad_ / t1_
		t2_ = LA_ / VM_ - t1_
		t4_ = t5_ - t1_ - t2_ - t3_
		
		F_ = FA_ + m1_ * 9.8 * (System.Math.Sin(thet_ * rad_) + mu_ * System.Math.Cos(thet_ * rad_))
		TL_ = F_ * (D_ / 1000) / (2 * eta_ * GL_)
		TL_d_ = TL_ * Sf_
		
		' Jm1_ reduces to m1_ times the radius squared. Jm2_ is half of m2_ times the radius
		' squared for one pulley and is counted twice in JL_.
		Jm1_ = m1_ * (pi_ * (D_ / 1000) / (2 * pi_)) ^ 2
		Jm2_ = 0.125 * m2_ * (D_ / 1000) ^ 2
		JL_ = (Jm1_ + 2 * Jm2_ + JC_ / 10000 + JG_ / 10000) / GL_ ^ 2
		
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
	
	Sub ind_sub()
		
		DT_ = Val(Form7_84.Text1.Text)
		LT_ = Val(Form7_84.Text2.Text)
		rho_1_ = Val(Form7_84.Text3.Text)
		rho_2_ = Val(Form7_84.Text4.Text)
		n_ = Val(Form7_84.Text5.Text)
		l_ = Val(Form7_84.Text6.Text)
		JC_ = Val(Form7_84.Text7.Text)
		VM_ = Val(Form7_84.Text8.Text)
		LA_ = Val(Form7_84.Text9.Text)
		t1_ = Val(Form7_84.Text10.Text)
		t3_ = Val(Form7_84.Text10.Text)
		t5_ = Val(Form7_84.Text11.Text)
		SL_ = Val(Form7_84.Text12.Text)
		DW_ = Val(Form7_84.Text13.Text)
		LW_ = Val(Form7_84.Text14.Text)
		eta_ = Val(Form7_84.Text17.Text)
		
		
		
		If GL_ <> 1 Then
			V_rpm_max_ = V_rpm_max_ * GL_
			M_trq_ = M_trq_ / GL_
		End If
		
		' Here VM_ is already in rpm and LA_ is compared directly with turns. If the ramps exceed
		' LA_, VM_ itself is overwritten with the peak.
		If VM_ / 60 * t1_ / 2 + VM_ / 60 * t3_ / 2 < LA_ Then
			V_M_rpm_ = VM_ * GL_
		Else
			VM_ = LA_ / t1_ * 60
			V_M_rpm_ = VM_ * GL_
		End If
		
		V_M_rad_ = VM_ / 60 * 2 * pi_
		alf_ = V_M_rad_ / t1_
		t2_ = LA_ / (VM_ / 60) - t1_
		t4_ = t5_ - t1_ - t2_ - t3_
		
		' Each of the n_ workpieces adds its own cylinder inertia plus mw_ times the square of its
		' offset l_.
		JT_ = pi_ / 32 * rho_1_ * (LT_ / 1000) * (DT_ / 1000) ^ 4
		JW1_ = pi_ / 32 * rho_2_ * (LW_ / 1000) * (DW_ / 1000) ^ 4
		mw_ = pi_ / 4 * rho_2_ * (LW_ / 1000) * (DW_ / 1000) ^ 2
		JW_ = n_ * (JW1_ + mw_ * (l_ / 1000) ^ 2)
		JL_ = (JT_ + JW_ + JC_) / GL_ ^ 2
		
		JMOT_ = M_ins_
		TMOT_ = M_trq_
		
		Ta_ = (JL_ / eta_ + JMOT_) * alf_ / GL_
		' Index-table torque is acceleration torque alone, with no load torque.
		T_ = Ta_
		TL_ = 0
		
		T_hiri_ = T_ / TMOT_ * 100
		J_hiri_ = (JL_ + JMOT_) / JMOT_
		
		T_rms_ = System.Math.Sqrt(((Ta_ + TL_) ^ 2 * t1_ + TL_ ^ 2 * t2_ + (Ta_ - TL_) ^ 2 * t3_) / t5_)
		
		T_rms_hiri_ = T_rms_ / TMOT_ * 100
		
	End Sub
	''' <summary>
	''' Blanks the two message boxes when print_ is 0 and refills them otherwise.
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
	
	Sub from_to()
		
	End Sub
	
	Sub f5_write()
		
		' With no candidates only the message is set, and the grid keeps its earlier contents.
		If sel_n > 0 Then
			f5_text16_s = sel_n & My.Resources.COMM_MSG_MOTORFOUND
		Else
			f5_text16_s = My.Resources.COMM_MSG_NOTSELECT
			Exit Sub
		End If
		
		sel_n_d_ = sel_n
		' The grid has 12 rows of 7 boxes, 84 in all, so at most 12 rows are shown. For example,
		' list_st_num 5 with sel_n 30 shows rows 5 to 16.
		If sel_n > list_st_num + 11 Then
			sel_n_d_ = list_st_num + 11
		End If
		
		
		
		For aa_ = 0 To 83
			Text50(aa_).Text = ""
		Next 
		bb_ = 0
		For aa_ = list_st_num To sel_n_d_
			
			dumy_s = Val(zan_sel_data(aa_, 9))
			
			dumy_s = zan_sel_data(aa_, 2) & "  □" & dumy_s
			Text50(bb_).Text = dumy_s & " +1/" & zan_sel_data(aa_, 8)
			bb_ = bb_ + 1
			Text50(bb_).Text = zan_sel_data(aa_, 3)
			bb_ = bb_ + 1
			Text50(bb_).Text = zan_sel_data(aa_, 4)
			bb_ = bb_ + 1
			dumy_ = Val(zan_sel_data(aa_, 5))
			Text50(bb_).Text = CStr(System.Math.Round(dumy_, 1))
			bb_ = bb_ + 1
			dumy_ = Val(zan_sel_data(aa_, 6))
			Text50(bb_).Text = CStr(System.Math.Round(dumy_, 1))
			bb_ = bb_ + 1
			dumy_ = Val(zan_sel_data(aa_, 7))
			Text50(bb_).Text = CStr(System.Math.Round(dumy_, 1))
			bb_ = bb_ + 1
			dumy_ = Val(zan_sel_data(aa_, 10))
			Text50(bb_).Text = CStr(System.Math.Round(dumy_, 1))
			bb_ = bb_ + 1
			
			
		Next 
		
		' If kikou_sel matches none of these, Label6 shows whatever kikou_s held before.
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
		
		Label6.Text = kikou_s
		
	End Sub
	
	
	''' <summary>
	''' Gathers the distinct values of columns 3, 4, 9 and 8 into volt_, watt_, size_ and gia_ from
	''' index 1, in first-seen order, with their counts in the *_data_n fields. When sel_n is 0 the
	''' counts are not reset.
	''' </summary>
	Sub get_onaji()
		loop_y = 0
		
		aa_ = 0
		bb_ = 0
		cc_ = 0
		dd_ = 0
		volt_data(loop_y) = 0
		watt_data(loop_y) = 0
		size_data(loop_y) = 0
		gia_data(loop_y) = 0
		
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
	
	
	
	''' <summary>
	''' Keeps only the rows whose column retu_ equals from_sel, moves them to the front in order,
	''' and sets sel_n to their count. Rows beyond that are left untouched. Example: with sel_n 5
	''' and matches at rows 2 and 4, those become rows 1 and 2 and sel_n becomes 2.
	''' </summary>
	Sub get_data()
		
		bb_ = 0
		For aa_ = 1 To sel_n
			
			If Val(zan_sel_data(aa_, retu_)) = from_sel Then
				bb_ = bb_ + 1
				For cc_ = 1 To 10
					dumy_sel_data(bb_, cc_) = zan_sel_data(aa_, cc_)
				Next 
				sel_data_n = bb_
				sel_n = sel_data_n
			End If
			
		Next 
		sel_n = bb_
		
		bb_ = 0
		For dd_ = 1 To sel_n
			bb_ = bb_ + 1
			For cc_ = 1 To 10
				zan_sel_data(bb_, cc_) = dumy_sel_data(bb_, cc_)
			Next 
		Next 
		
	End Sub
End Class
