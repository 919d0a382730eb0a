Option Strict Off
Option Explicit On
''' <summary>
''' The values that the forms share: mechanism codes, colours, file paths, the motor tables and
''' the selection state, as the VB6 program kept them in one module.
''' </summary>
Module Module1

	'機構の種類 (kikou_sel)
	Public Const bol_ As Short = 1 'ボールねじ
	Public Const blt_ As Short = 2 'ベルトコンベア
	Public Const ind_ As Short = 3 'インデックステーブル
	Public Const i2_all_ As Short = 4 'モータ仕様から選定

	Public Const pi_ As Double = 3.14159265358979
	Public Const rad_ As Double = pi_ / 180 '度→ラジアン

	'OLE カラー (&HBBGGRR)
	Public Const color_grn As Integer = &HC0FFC0 '未選択時 背景色
	Public Const color_whi As Integer = &HFFFFFF '確定済み 背景色
	Public Const color_red As Integer = &HFF '確定済み 文字色
	Public Const color_brk As Integer = &H0 '未確定時 文字色

	'ファイル (プログラムと同じフォルダ)
	Public data_file As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "motor_data.txt")
	Public MD1_txt_file As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "MD1.txt")
	Public MD1_csv_file As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "MD1.csv")

	'モータ一覧と候補
	Public zan_data(500, 14) As String
	Public zan_sel_data(500, 10) As String
	Public dumy_sel_data(500, 10) As String
	Public rd_data(23) As String
	Public volt_(500) As Short
	Public watt_(500) As Short
	Public size_(500) As Short
	Public gia_(500) As Short
	Public volt_data(500) As Short
	Public watt_data(500) As Short
	Public size_data(500) As Short
	Public gia_data(500) As Short

	'選択フラグと件数
	Public volt_select, watt_select, size_select, gia_select As Short
	Public sens_select, brk_select, sheal_select, shaft_select, i_f_volt_select As Short
	Public all_select_1, all_select_2, write_okflg, jp_ret_ As Short
	Public print_ As Short = 1 '0 の間は Timer1 が状態を表示しない
	Public volt_sel, watt_sel, size_sel, gia_sel As Short
	Public volt_data_n, watt_data_n, size_data_n, gia_data_n As Short
	Public sens_data_n, brk_data_n, sheal_data_n, shaft_data_n As Short
	Public sel_n, sel_n_d_, sel_data_n, sel_num, dum_loop_n, zan_sel_loop, list_st_num As Short
	Public retu_, from_sel, onaji_flg, moji_leng, kikou_sel As Short
	Public aa_, bb_, cc_, dd_, loop_y As Short

	'選択値
	Public M_volt, M_watt, M_size, M_gia, M_sens, M_brk, M_sheal, M_shaft As Short
	Public sens_, i_f_volt_ As Short
	Public volt_sel_data, watt_sel_data, size_sel_data, gia_sel_data As Short

	'文字列
	Public dumy_s, dum_data, text9_s, text16_s, f5_text16_s, kikou_s As String
	Public M_TS, M_N_ban, M_E_ban, M_TS_N_E, M_sirz, D_TA_N_E, D_seriz As String
	Public M_sens_s, M_size_s, M_watt_s, M_volt_s, GL_s, S_cable_, M_cable_, REJ_uni_, Y_M_D_T_s As String
	Public i_f_volt_s, i_f_volt_sel_data_s, volt_sel_data_s, watt_sel_data_s, size_sel_data_s, gia_sel_data_s As String

	'計算値
	Public dumy_, GL_, M_trq_, M_ins_, V_rpm_max_, V_M_rpm_, V_M_rad_, M_rev_, alf_ As Double
	Public t1_, t2_, t3_, t4_, t5_, m_, m1_, m2_, JC_, PB_, DB_, LB_, D_, DT_, LT_, DW_, LW_ As Double
	Public thet_, FA_, VM_, LA_, SL_, mu_, mu0_, eta_, eta_G_, rho_, rho_1_, rho_2_, Sf_, JG_, n_, l_ As Double
	Public F_, F0_, TL_, TL_d_, JB_, Jm_, Jm1_, Jm2_, JL_, JT_, JW1_, JW_, mw_, JMOT_, TMOT_ As Double
	Public Ta_, T_, T_hiri_, TL_hiri_, J_hiri_, T_rms_, T_rms_hiri_, Eee_, Ecc_, D_C_F, P_watt As Double
	Public Hi_volt, No_volt As Single

	''' <summary>
	''' Reads a motor list (one row a line, 14 fields) from the program's folder into zan_data(1..)
	''' and sets dum_loop_n to the number of rows.
	''' </summary>
	Public Sub zan_data_load(ByVal list_name As String)
		Dim fn As Integer = FreeFile()
		FileOpen(fn, System.IO.Path.Combine(My.Application.Info.DirectoryPath, list_name), OpenMode.Input)
		dum_loop_n = 0
		Do Until EOF(fn)
			dum_loop_n = dum_loop_n + 1
			For cc_ = 1 To 14
				Input(fn, zan_data(dum_loop_n, cc_))
			Next
		Loop
		FileClose(fn)
	End Sub

	''' <summary>
	''' Copies every motor of zan_data into the candidates, clears the choices and shows the
	''' selection form (Form4 or Form4_84) with the full list.
	''' </summary>
	Public Sub kouho_set(ByVal frm As Object)
		zan_sel_loop = 0
		' If dum_loop_n is 0, nothing is copied and sel_n keeps its previous value.
		For loop_i = 1 To dum_loop_n
			zan_sel_loop = zan_sel_loop + 1
			sel_n = zan_sel_loop

			''選択されたデータのコピー
			zan_sel_data(zan_sel_loop, 1) = zan_data(loop_i, 1)
			zan_sel_data(zan_sel_loop, 2) = zan_data(loop_i, 2)
			' Columns 3 to 10 are reordered, not copied in sequence: they take source columns 8,
			' 7, 12, 10, 13, 9, 6 and 14.
			zan_sel_data(zan_sel_loop, 3) = zan_data(loop_i, 8)
			zan_sel_data(zan_sel_loop, 4) = zan_data(loop_i, 7)
			zan_sel_data(zan_sel_loop, 5) = zan_data(loop_i, 12)
			zan_sel_data(zan_sel_loop, 6) = zan_data(loop_i, 10)
			zan_sel_data(zan_sel_loop, 7) = zan_data(loop_i, 13)
			zan_sel_data(zan_sel_loop, 8) = zan_data(loop_i, 9)
			zan_sel_data(zan_sel_loop, 9) = zan_data(loop_i, 6)
			zan_sel_data(zan_sel_loop, 10) = zan_data(loop_i, 14)

		Next

		volt_select = 0
		watt_select = 0
		size_select = 0
		gia_select = 0
		sens_select = 0
		brk_select = 0
		sheal_select = 0
		shaft_select = 0
		all_select_1 = 1
		list_st_num = 1

		' The filters are cleared first so these routines rebuild from the unfiltered state.
		frm.f5_write()
		frm.get_onaji()
		frm.first_combo()
		frm.shitei_write()
		frm.Frame105.Visible = True
		frm.Frame208.Visible = False
		frm.Visible = True
	End Sub

	''' <summary>
	''' Adds one input row to a mechanism's input form: the item's name, its text box and its unit,
	''' below the rows already there.
	''' </summary>
	Public Sub nyuryoku_gyou(ByVal frm As System.Windows.Forms.Form, ByVal box As System.Windows.Forms.TextBox, ByVal koumoku As String, ByVal tani As String)
		Dim y As Integer = 16 + 26 * (frm.Controls.Count \ 3)
		Dim label As New System.Windows.Forms.Label
		label.Text = koumoku
		label.SetBounds(16, y + 3, 250, 20)
		box.SetBounds(270, y, 90, 20)
		box.TabIndex = frm.Controls.Count \ 3
		Dim unit As New System.Windows.Forms.Label
		unit.Text = tani
		unit.SetBounds(366, y + 3, 90, 20)
		frm.Controls.Add(label)
		frm.Controls.Add(box)
		frm.Controls.Add(unit)
	End Sub

	''' <summary>
	''' Puts the motor-selection button below an input form's rows and sizes the form to hold them.
	''' </summary>
	Public Sub nyuryoku_kettei(ByVal frm As System.Windows.Forms.Form, ByVal button As System.Windows.Forms.Button, ByVal title As String)
		Dim rows As Integer = frm.Controls.Count \ 3
		button.SetBounds(270, 26 + 26 * rows, 120, 32)
		button.TabIndex = rows
		button.Text = "モータ選定"
		frm.Controls.Add(button)
		frm.ClientSize = New System.Drawing.Size(470, 74 + 26 * rows)
		frm.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		frm.MaximizeBox = False
		frm.Text = title
	End Sub

	''' <summary>
	''' Adds a menu button below the heading and the buttons already there, and sizes the menu.
	''' </summary>
	Public Sub menu_button(ByVal frm As System.Windows.Forms.Form, ByVal button As System.Windows.Forms.Button, ByVal text As String)
		Dim n As Integer = frm.Controls.Count - 1
		button.SetBounds(70, 70 + 46 * n, 300, 36)
		button.TabIndex = n
		button.Text = text
		frm.Controls.Add(button)
		frm.ClientSize = New System.Drawing.Size(440, 126 + 46 * n)
	End Sub

	''' <summary>
	''' Closes every open form of the program; closing the main form ends it.
	''' </summary>
	Public Sub OpenFormsClose()
		Dim forms(My.Application.OpenForms.Count - 1) As System.Windows.Forms.Form
		CType(My.Application.OpenForms, ICollection).CopyTo(forms, 0)
		For Each frm As System.Windows.Forms.Form In forms
			If Not frm.IsDisposed Then frm.Close()
		Next
	End Sub

End Module
