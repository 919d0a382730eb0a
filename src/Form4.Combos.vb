' Handles selection changes in eight combo boxes by copying each choice into its matching text box
' and into module-level M_ values and flags, then passing it to shared routines. Combo1, Combo2,
' Combo3 and Combo6 parse a number from the item text, set retu_ and from_sel, and call get_data,
' get_onaji, shitei_write and f5_write in that order, with list_st_num reset to 1 before the last
' call. The other four boxes map the selected index to a fixed code and call only shitei_write.
' Form4_Load clears the select flags these handlers set.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form
	Public WithEvents Label214 As System.Windows.Forms.Label
	Public WithEvents Label212 As System.Windows.Forms.Label
	Public WithEvents Label211 As System.Windows.Forms.Label
	Public WithEvents Label210 As System.Windows.Forms.Label
	Public WithEvents Label209 As System.Windows.Forms.Label
	Public WithEvents Label208 As System.Windows.Forms.Label
	Public WithEvents Label207 As System.Windows.Forms.Label
	Public WithEvents Label206 As System.Windows.Forms.Label
	Public WithEvents Label204 As System.Windows.Forms.Label
	Public WithEvents Label203 As System.Windows.Forms.Label
	Public WithEvents Label202 As System.Windows.Forms.Label
	Public WithEvents Label201 As System.Windows.Forms.Label

	Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
		
		' A list that holds a single item is ignored and no state changes, so selecting in it does
		' nothing.
		If Combo1.Items.Count = 1 Then
			Exit Sub
		End If
		volt_select = 1
		
		
		Text1.Text = Combo1.Text
		
		volt_sel_data_s = Combo1.Text
		
		moji_leng = Len(volt_sel_data_s)
		' The number starts at the fourth character: an 8-character text yields three digits and a
		' 7-character text yields two. For example, "ABC100XY" gives Mid 4,3 = "100", which
		' becomes 100. Any other length leaves volt_sel_data at its previous value.
		If moji_leng = 8 Then
			dumy_s = Mid(volt_sel_data_s, 4, 3)
			volt_sel_data = CShort(Val(dumy_s))
		End If
		
		If moji_leng = 7 Then
			dumy_s = Mid(volt_sel_data_s, 4, 2)
			volt_sel_data = CShort(Val(dumy_s))
		End If
		M_volt = volt_sel_data
		
		' Each parsing handler sets its own retu_ code (3, 4, 9 or 8) together with from_sel
		' immediately before get_data.
		retu_ = 3
		
		from_sel = M_volt
		Call get_data()
		
		get_onaji()
		
		
		Call shitei_write()
		
		' The list start number goes back to 1 after every new selection, before f5_write runs.
		list_st_num = 1
		Call f5_write()
		
	End Sub

	Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
		If Combo2.Items.Count = 1 Then
			Exit Sub
		End If
		watt_select = 1
		watt_sel_data_s = Combo2.Text
		Text2.Text = watt_sel_data_s
		
		moji_leng = Len(watt_sel_data_s)
		' Left with length minus 2 drops the last two characters, so "200XY" becomes "200" and
		' then 200. Left needs a non-negative length, so the text must have at least two
		' characters.
		dumy_s = VB.Left(watt_sel_data_s, moji_leng - 2)
		
		' Val returns a Double, and CShort raises an overflow error for values outside -32768 to
		' 32767.
		watt_sel_data = CShort(Val(dumy_s))
		M_watt = watt_sel_data
		
		retu_ = 4
		
		from_sel = M_watt
		Call get_data()
		
		get_onaji()
		
		Call shitei_write()
		
		list_st_num = 1
		Call f5_write()
		
	End Sub
	
	Private Sub Combo3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo3.SelectedIndexChanged
		
		If Combo3.Items.Count = 1 Then
			Exit Sub
		End If
		size_select = 1
		size_sel_data_s = Combo3.Text
		Text3.Text = Combo3.Text
		
		moji_leng = Len(size_sel_data_s)
		dumy_s = VB.Left(size_sel_data_s, moji_leng - 2)
		size_sel_data = CShort(Val(dumy_s))
		
		M_size = size_sel_data
		
		retu_ = 9
		
		from_sel = M_size
		Call get_data()
		
		get_onaji()
		
		Call shitei_write()
		
		list_st_num = 1
		Call f5_write()
		
	End Sub
	
	Private Sub Combo4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo4.SelectedIndexChanged
		
		If Combo4.Items.Count = 1 Then
			Exit Sub
		End If
		sens_select = 1
		
		' The index maps to a code: 0 to 32, 1 to 8, 2 to 9, 3 to 1, 4 to 2. Any other
		' index keeps the previous sens_.
		If Combo4.SelectedIndex = 0 Then
			sens_ = 32
		End If
		If Combo4.SelectedIndex = 1 Then
			sens_ = 8
		End If
		If Combo4.SelectedIndex = 2 Then
			sens_ = 9
		End If
		If Combo4.SelectedIndex = 3 Then
			sens_ = 1
		End If
		If Combo4.SelectedIndex = 4 Then
			sens_ = 2
		End If
		
		M_sens = sens_
		
		sens_data_n = 1
		
		Text4.Text = Combo4.Text
		
		Call shitei_write()
		
	End Sub
	
	Private Sub Combo5_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo5.SelectedIndexChanged
		
		If Combo5.Items.Count = 1 Then
			Exit Sub
		End If
		brk_select = 1
		' Any index other than 0 or 1 leaves M_brk unchanged.
		If Combo5.SelectedIndex = 0 Then
			M_brk = 0
		End If
		If Combo5.SelectedIndex = 1 Then
			M_brk = 1
		End If
		
		brk_data_n = 1
		
		Text5.Text = Combo5.Text
		
		Call shitei_write()
		
	End Sub
	
	Private Sub Combo6_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo6.SelectedIndexChanged
		
		If Combo6.Items.Count = 1 Then
			Exit Sub
		End If
		gia_select = 1
		gia_sel_data_s = Combo6.Text
		
		Text6.Text = Combo6.Text
		moji_leng = Len(gia_sel_data_s)
		' Right with length minus 2 drops the first two characters instead, so "XY15" becomes "15"
		' and then 15.
		dumy_s = VB.Right(gia_sel_data_s, moji_leng - 2)
		gia_sel_data = CShort(Val(dumy_s))
		M_gia = gia_sel_data
		
		retu_ = 8
		
		from_sel = M_gia
		Call get_data()
		
		get_onaji()
		
		Call shitei_write()
		
		list_st_num = 1
		Call f5_write()
		
	End Sub
	
	Private Sub Combo7_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo7.SelectedIndexChanged
		
		
		If Combo7.Items.Count = 1 Then
			Exit Sub
		End If
		sheal_select = 1
		' Any index other than 0 or 1 leaves M_sheal unchanged.
		If Combo7.SelectedIndex = 0 Then
			M_sheal = 0
		End If
		If Combo7.SelectedIndex = 1 Then
			M_sheal = 1
		End If
		
		sheal_data_n = 1
		
		Text7.Text = Combo7.Text
		
		Call shitei_write()
		
		
	End Sub
	
	Private Sub Combo8_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo8.SelectedIndexChanged
		
		If Combo8.Items.Count = 1 Then
			Exit Sub
		End If
		shaft_select = 1
		' The codes are 8, 4 and 1 for indices 0 to 2.
		If Combo8.SelectedIndex = 0 Then
			M_shaft = 8
		End If
		If Combo8.SelectedIndex = 1 Then
			M_shaft = 4
		End If
		If Combo8.SelectedIndex = 2 Then
			M_shaft = 1
		End If
		
		' Any index past 2 keeps the previous M_shaft.
		shaft_data_n = 1
		
		Text8.Text = Combo8.Text
		
		Call shitei_write()
		
		
	End Sub
	Private Sub Command2_Click()
		' The flag is cleared before gamen_1 runs, so a repeated click does nothing until
		' all_select_2 is set to 1 again.
		If all_select_2 = 1 Then
			all_select_2 = 0
			Call gamen_1()
		End If
	End Sub
	
	Private Sub Form4_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' The four parsing categories receive the fixed numbers 1 to 4 in volt, watt, size, gia
		' order.
		volt_sel = 1
		watt_sel = 2
		size_sel = 3
		gia_sel = 4
		
		volt_select = 0
		watt_select = 0
		size_select = 0
		gia_select = 0
		sens_select = 0
		brk_select = 0
		sheal_select = 0
		shaft_select = 0
		i_f_volt_select = 0
		
		write_okflg = 0
		jp_ret_ = 0
		
		' The form opens with Frame105 shown and Frame208 hidden.
		Frame105.Visible = True
		Frame208.Visible = False
		
		' Button8 starts with the gray background RGB 192, 192, 192.
		Button8.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
		
	End Sub
End Class
