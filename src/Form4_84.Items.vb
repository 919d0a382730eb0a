' Fills eight selection combo boxes (Combo1–Combo8) and their status text boxes (Text1–Text8) from
' candidate arrays and counts kept in shared state. A group counts as decided when its select flag
' is 1. first_combo resets every select flag and the sens/brk/sheal/shaft counts, paints each
' combo green and loads the full candidate lists. shitei_write then rebuilds the lists and fixes
' any group with exactly one candidate, showing a single KETTEI entry in white on red. Once all
' eight flags are 1 and Frame208 is hidden, it calls gamen_1.
Option Strict Off
Option Explicit On
Partial Friend Class Form4_84
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs in two passes. The first pass refills Combo1–3 only for groups whose flag is not 1. The
	''' second pass works by candidate count and sets flags, M_ values, texts and colours. A final
	''' chained check decides whether to move on.
	''' </summary>
	Sub shitei_write()
		' After these clears, a group whose flag is already 1 has no list items until the count
		' pass adds KETTEI.
		Combo1.Items.Clear()
		Combo2.Items.Clear()
		Combo3.Items.Clear()
		Combo6.Items.Clear()
		
		If volt_select = 1 Then
			If volt_data_n = 1 Then
				volt_select = 1
				' Setting volt_select to 1 again changes nothing here, since it is already 1; only
				' M_volt is refreshed from the single candidate.
				M_volt = volt_(1)
			End If
		Else
			For aa_ = 1 To volt_data_n
				' dumy_s is assigned only for 200, 100, 48 or 24: 200 gives "AC 200 v" and 24
				' gives "DC 24 v". Any other value adds whatever dumy_s already held.
				If volt_(aa_) = 200 Or volt_(aa_) = 100 Then
					dumy_s = "AC " & volt_(aa_) & " v"
				End If
				If volt_(aa_) = 48 Or volt_(aa_) = 24 Then
					dumy_s = "DC " & volt_(aa_) & " v"
				End If
				Combo1.Items.Add(dumy_s)
			Next aa_
			' Assigning Text puts the prompt in the edit area without selecting any list item.
			Combo1.Text = My.Resources.COMM_MSG_KUDOUDENNATU
		End If
		
		If watt_select = 1 Then
			If watt_data_n = 1 Then
				watt_select = 1
				M_watt = watt_(1)
			End If
		Else
			For aa_ = 1 To watt_data_n
				Combo2.Items.Add(watt_(aa_) & " w")
			Next aa_ 
			Combo2.Text = My.Resources.COMM_MSG_WATTSUU
		End If
		
		If size_select = 1 Then
			If size_data_n = 1 Then
				size_select = 1
				M_size = size_(1)
			End If
		Else
			For aa_ = 1 To size_data_n
				Combo3.Items.Add(size_(aa_) & My.Resources.COMM_MSG_KAKU)
			Next aa_ 
			Combo3.Text = My.Resources.COMM_MSG_KAKUSUU
		End If
		
		If gia_select = 1 Then
			If gia_data_n = 1 Then
				' The sheal/shaft texts set below are overwritten by the count pass whenever
				' gia_data_n is 1.
				M_gia = gia_(1)
				If gia_(1) = 1 Then
					If sheal_select = 0 Then
						Text7.Text = My.Resources.COMM_SIZE_SITEI
						Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
					End If
					If shaft_select = 0 Then
						Text8.Text = My.Resources.COMM_SIZE_SITEI
						Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
					End If
				End If
			Else
				' Unlike volt, watt and size, Combo6 is refilled here when gia_select is already
				' 1. When gia_select is not 1 this pass adds nothing, and the count pass fills
				' Combo6 instead.
				For aa_ = 1 To gia_data_n
					Combo6.Items.Add("1/" & gia_(aa_))
				Next aa_ 
				Combo6.Text = My.Resources.COMM_GENSOKUHE
			End If
		End If
		
		
		
		' This pass goes by count, not by the select flag. One candidate forces volt_select to 1
		' and sets M_volt even if nothing was picked.
		If volt_data_n = 1 Then
			volt_select = 1
			M_volt = volt_(1)
			If volt_(1) = 200 Or volt_(1) = 100 Then
				dumy_s = "AC " & volt_(1) & " v"
			End If
			If volt_(1) = 48 Or volt_(1) = 24 Then
				dumy_s = "DC " & volt_(1) & " v"
			End If
			Text1.Text = dumy_s
			Combo1.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
			Combo1.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
			' Clearing drops the first-pass voltage list, so KETTEI is the only item and index 0
			' selects it.
			Combo1.Items.Clear()
			Combo1.Items.Add(My.Resources.COMM_KETTEI)
			Combo1.SelectedIndex = 0
		ElseIf My.Settings.Culture = "ja-JP" Then 
			Text1.Text = volt_data_n & My.Resources.COMM_VOL_SITEI
		ElseIf My.Settings.Culture = "en-US" Or My.Settings.Culture = "zh-CN" Then 
			Text1.Text = My.Resources.COMM_Please & volt_data_n & My.Resources.COMM_VOL_SITEI
		End If
		
		If watt_data_n = 1 Then
			watt_select = 1
			M_watt = watt_(1)
			dumy_s = watt_(1) & " w"
			Text2.Text = dumy_s
			Combo2.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
			Combo2.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
			' Combo2 is not cleared again here, so KETTEI is appended after any items the first
			' pass added, and index 0 is the first item in the list.
			Combo2.Items.Add(My.Resources.COMM_KETTEI)
			Combo2.SelectedIndex = 0
		ElseIf My.Settings.Culture = "ja-JP" Then 
			Text2.Text = watt_data_n & My.Resources.COMM_WATT_SITEI
		ElseIf My.Settings.Culture = "en-US" Or My.Settings.Culture = "zh-CN" Then 
			Text2.Text = My.Resources.COMM_Please & watt_data_n & My.Resources.COMM_WATT_SITEI
		End If
		
		If size_data_n = 1 Then
			size_select = 1
			M_size = size_(1)
			dumy_s = size_(1) & My.Resources.COMM_MSG_KAKU
			Text3.Text = dumy_s
			Combo3.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
			Combo3.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
			Combo3.Items.Add(My.Resources.COMM_KETTEI)
			Combo3.SelectedIndex = 0
		ElseIf My.Settings.Culture = "ja-JP" Then 
			Text3.Text = size_data_n & My.Resources.COMM_SIZE_SITEI
		ElseIf My.Settings.Culture = "en-US" Or My.Settings.Culture = "zh-CN" Then 
			Text3.Text = My.Resources.COMM_Please & size_data_n & My.Resources.COMM_SIZE_SITEI
		End If
		
		If gia_data_n = 1 Then
			gia_select = 1
			M_gia = gia_(1)
			dumy_s = "1/" & gia_(1)
			Text6.Text = dumy_s
			' Cleared because the first pass may have filled Combo6 when gia_select was 1.
			Combo6.Items.Clear()
			Combo6.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
			Combo6.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
			Combo6.Items.Add(My.Resources.COMM_KETTEI)
			Combo6.SelectedIndex = 0
			
			' With a ratio of 1, only the sheal and shaft groups still unselected get their prompt
			' texts.
			If gia_(1) = 1 Then
				If sheal_select = 0 Then
					Text7.Text = My.Resources.COMM_OIL_SITEI
				End If
				If shaft_select = 0 Then
					Text8.Text = My.Resources.COMM_JIKUTAN_SITEI
				End If
			End If
			' A ratio above 1 forces sheal and shaft to selected with a count of 1. Their blocks
			' below then take the single-candidate branch and show SITEIDEKIMASEN.
			If gia_(1) > 1 Then
				sheal_select = 1
				shaft_select = 1
				sheal_data_n = 1
				shaft_data_n = 1
				Text7.Text = My.Resources.COMM_SITEIDEKIMASEN
				Text8.Text = My.Resources.COMM_SITEIDEKIMASEN
				
				Combo7.Items.Clear()
				Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
				Combo7.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
				Combo7.Items.Add(My.Resources.COMM_KETTEI)
				Combo7.SelectedIndex = 0
				
				Combo8.Items.Clear()
				Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
				Combo8.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
				Combo8.Items.Add(My.Resources.COMM_KETTEI)
				Combo8.SelectedIndex = 0
			End If
		Else
			If My.Settings.Culture = "ja-JP" Then 
				Text6.Text = gia_data_n & My.Resources.COMM_GENSOKUKI_SITEI
			ElseIf My.Settings.Culture = "en-US" Or My.Settings.Culture = "zh-CN" Then 
				Text6.Text = My.Resources.COMM_Please & gia_data_n & My.Resources.COMM_GENSOKUKI_SITEI
			End If
			Combo6.Items.Clear()
			' Combo6 lists every ratio as "1/n", so a candidate of 50 appears as "1/50".
			For aa_ = 1 To gia_data_n
				
				Combo6.Items.Add("1/" & gia_(aa_))
			Next aa_ 
			Combo6.Text = My.Resources.COMM_GENSOKUHE
		End If
		
		' The sensor label comes from M_sens, which is set outside this method; there is no
		' candidate array here. Codes 32, 8, 9 and 2 each map to a label, and any other code keeps
		' the previous dumy_s, which is also stored in M_sens_s.
		If sens_data_n = 1 Then
			sens_select = 1
			If M_sens = 32 Then
				dumy_s = My.Resources.COMM_RESOLVER_SENSOR
			End If
			If M_sens = 8 Then
				dumy_s = My.Resources.COMM_17bit_INC
			End If
			If M_sens = 9 Then
				dumy_s = My.Resources.COMM_17bit_ABS
			End If
			If M_sens = 2 Then
				dumy_s = My.Resources.COMM_2048CT_INC
			End If
			
			Text4.Text = dumy_s
			M_sens_s = dumy_s
			
			Combo4.Items.Clear()
			Combo4.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
			Combo4.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
			Combo4.Items.Add(My.Resources.COMM_KETTEI)
			Combo4.SelectedIndex = 0
		Else
			Text4.Text = My.Resources.COMM_4SYURUI_SENSOR
		End If
		
		If brk_data_n = 1 Then
			brk_select = 1
			' Only M_brk 0 or 1 assigns a label; any other value reuses the previous dumy_s.
			If M_brk = 0 Then
				dumy_s = My.Resources.COMM_BRAKE_NASI
			End If
			If M_brk = 1 Then
				dumy_s = My.Resources.COMM_BRAKE_ARI
			End If
			Text5.Text = dumy_s
			
			Combo5.Items.Clear()
			Combo5.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
			Combo5.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
			Combo5.Items.Add(My.Resources.COMM_KETTEI)
			Combo5.SelectedIndex = 0
		Else
			Text5.Text = My.Resources.COMM_BRAKE_SITEI
		End If
		
		If sheal_data_n = 1 Then
			sheal_select = 1
			' This tests gia_(1), not M_gia. If gia_(1) is below 1, neither branch runs and only
			' sheal_select is set.
			If gia_(1) = 1 Then
				If M_sheal = 0 Then
					dumy_s = My.Resources.COMM_OIL_NASI
				Else
					dumy_s = My.Resources.COMM_OIL_TUKI
				End If
				Text7.Text = dumy_s
				
				Combo7.Items.Clear()
				Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
				Combo7.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
				Combo7.Items.Add(My.Resources.COMM_KETTEI)
				Combo7.SelectedIndex = 0
			End If
			If gia_(1) > 1 Then
				Text7.Text = My.Resources.COMM_SITEIDEKIMASEN
				
				Combo7.Items.Clear()
				Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
				Combo7.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
				Combo7.Items.Add(My.Resources.COMM_KETTEI)
				Combo7.SelectedIndex = 0
			End If
		Else
			Text7.Text = My.Resources.COMM_OIL_SITEI
		End If
		
		If shaft_data_n = 1 Then
			shaft_select = 1
			If gia_(1) = 1 Then
				' Shaft codes 8, 4 and 1 each pick a label; any other code keeps the previous
				' dumy_s.
				If M_shaft = 8 Then
					dumy_s = My.Resources.COMM_JIKU_MARU
				End If
				If M_shaft = 4 Then
					dumy_s = My.Resources.COMM_JIKU_NIMENN
				End If
				If M_shaft = 1 Then
					dumy_s = My.Resources.COMM_JIKU_KEY
				End If
				Text8.Text = dumy_s
				
				Combo8.Items.Clear()
				Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
				Combo8.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
				Combo8.Items.Add(My.Resources.COMM_KETTEI)
				Combo8.SelectedIndex = 0
			End If
			If gia_(1) > 1 Then
				Text8.Text = My.Resources.COMM_SITEIDEKIMASEN
				
				Combo8.Items.Clear()
				Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
				Combo8.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
				Combo8.Items.Add(My.Resources.COMM_KETTEI)
				Combo8.SelectedIndex = 0
			End If
		Else
			Text8.Text = My.Resources.COMM_JIKUTAN_SITEI
		End If
		
		If volt_select = 1 Then
			
			If watt_select = 1 Then
				
				If size_select = 1 Then
					
					' M_TS is read from zan_sel_data(1, 2) as soon as volt, watt and size are
					' selected, before the remaining flags are checked.
					M_TS = zan_sel_data(1, 2)
					
					If gia_select = 1 Then
						
						If sens_select = 1 Then
							
							If brk_select = 1 Then
								
								If sheal_select = 1 Then
									
									If shaft_select = 1 Then
										
										' all_select_2 becomes 1 only when every flag is 1 and
										' Frame208 is hidden. If any flag is not 1, text9_s gets
										' COMM_MISENTAKU and all_select_2 keeps its earlier value.
										If Frame208.Visible = True Then
											all_select_2 = 0
										Else
											all_select_2 = 1
										End If
									Else
										text9_s = My.Resources.COMM_MISENTAKU
									End If
								Else
									text9_s = My.Resources.COMM_MISENTAKU
								End If
							Else
								text9_s = My.Resources.COMM_MISENTAKU
							End If
						Else
							text9_s = My.Resources.COMM_MISENTAKU
						End If
					Else
						text9_s = My.Resources.COMM_MISENTAKU
					End If
				Else
					text9_s = My.Resources.COMM_MISENTAKU
				End If
			Else
				text9_s = My.Resources.COMM_MISENTAKU
			End If
		Else
			text9_s = My.Resources.COMM_MISENTAKU
		End If
		If all_select_2 = 1 Then
			' The flag is cleared before gamen_1 runs, so it does not stay at 1 afterwards.
			all_select_2 = 0
			gamen_1()
		End If
	End Sub
	
	''' <summary>
	''' Puts every group back to undecided before shitei_write reads the flags and counts. The volt,
	''' watt, size and gia counts and arrays are kept, because they drive the lists built below.
	''' </summary>
	Sub first_combo()
		volt_select = 0
		watt_select = 0
		size_select = 0
		gia_select = 0
		sens_select = 0
		brk_select = 0
		sheal_select = 0
		shaft_select = 0
		i_f_volt_select = 0
		
		' Zeroing these counts stops shitei_write from auto-fixing sensor, brake, sheal or shaft
		' until the counts are set again elsewhere.
		sens_data_n = 0
		brk_data_n = 0
		sheal_data_n = 0
		shaft_data_n = 0
		
		Combo1.Items.Clear()
		Combo1.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
		Combo2.Items.Clear()
		Combo2.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
		Combo3.Items.Clear()
		Combo3.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
		Combo6.Items.Clear()
		Combo6.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
		Combo4.Items.Clear()
		Combo4.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
		Combo5.Items.Clear()
		Combo5.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
		Combo7.Items.Clear()
		Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
		Combo8.Items.Clear()
		Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
		
		For aa_ = 1 To volt_data_n
			' Uses the same 200/100 AC and 48/24 DC labelling as shitei_write, with the same reuse
			' of dumy_s for other values.
			If volt_(aa_) = 200 Or volt_(aa_) = 100 Then
				dumy_s = "AC " & volt_(aa_) & " v"
			End If
			If volt_(aa_) = 48 Or volt_(aa_) = 24 Then
				dumy_s = "DC " & volt_(aa_) & " v"
			End If
			Combo1.Items.Add(dumy_s)
		Next aa_
		' color_brk is used for the text colour while the combo is still undecided; shitei_write
		' later switches a decided combo to color_red on color_whi.
		Combo1.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk)
		Combo1.Text = My.Resources.COMM_MSG_KUDOUDENNATU

		For aa_ = 1 To watt_data_n
			Combo2.Items.Add(watt_(aa_) & " w")
		Next aa_ 
		Combo2.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk)
		Combo2.Text = My.Resources.COMM_MSG_WATTSUU
		
		For aa_ = 1 To size_data_n
			Combo3.Items.Add(size_(aa_) & My.Resources.COMM_MSG_KAKU)
		Next aa_ 
		Combo3.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk)
		Combo3.Text = My.Resources.COMM_MSG_KAKUSUU
		
		For aa_ = 1 To gia_data_n
			Combo6.Items.Add("1/" & gia_(aa_))
		Next aa_ 
		Combo6.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk)
		Combo6.Text = My.Resources.COMM_GENSOKUHE
		
		' Combo4, Combo5, Combo7 and Combo8 get fixed resource lists rather than lists built from
		' candidate arrays.
		Combo4.Items.Add(My.Resources.COMM_RESOLVER)
		Combo4.Items.Add(My.Resources.COMM_17bit_INC)
		Combo4.Items.Add(My.Resources.COMM_17bit_ABS)
		Combo4.Items.Add(My.Resources.COMM_2048_INC)
		
		Combo4.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk)
		Combo4.Text = My.Resources.COMM_SENSOR
		
		Combo5.Items.Add(My.Resources.COMM_NASI)
		Combo5.Items.Add(My.Resources.COMM_TUKI)
		
		Combo5.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk)
		Combo5.Text = My.Resources.COMM_Brake
		
		Combo7.Items.Add(My.Resources.COMM_NASI)
		Combo7.Items.Add(My.Resources.COMM_TUKI)
		
		Combo7.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk)
		Combo7.Text = My.Resources.COMM_OIL_SEAL
		
		Combo8.Items.Add(My.Resources.COMM_MARUJIKU)
		Combo8.Items.Add(My.Resources.COMM_D_CUT)
		Combo8.Items.Add(My.Resources.COMM_Key_MIZU)
		
		Combo8.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk)
		Combo8.Text = My.Resources.COMM_JIKUTANNKEIJYOU
	End Sub
	
	Private Sub Timer2_Timer()
	End Sub


End Class
