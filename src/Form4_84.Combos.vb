' Event handlers for the form's eight combo boxes and its load event. Combo1, Combo2, Combo3 and
' Combo6 pull a number out of the selected text and store it in a shared field and its M_ field.
' Each sets retu_ to its own code and from_sel to the number, then runs get_data, get_onaji,
' shitei_write and f5_write in that order. Combo4, Combo5, Combo7 and Combo8 turn the selected
' index into a code and only call shitei_write. Load clears every selection flag that these
' handlers later set to 1.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form4_84
	Inherits System.Windows.Forms.Form
    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
        ' A list holding exactly one item makes the handler return without touching any state;
        ' every combo handler here starts with this check.
        If Combo1.Items.Count = 1 Then
            Exit Sub
        End If
        volt_select = 1
        Text1.Text = Combo1.Text
        volt_sel_data_s = Combo1.Text
        moji_leng = Len(volt_sel_data_s)
        ' Only 8- and 7-character texts are parsed, using the digits from position 4: "abc100xy"
        ' gives Mid "100", so 100. Any other length keeps the earlier volt_sel_data. Val reads
        ' leading digits and gives 0 when there are none.
        If moji_leng = 8 Then
            dumy_s = Mid(volt_sel_data_s, 4, 3)
            volt_sel_data = Val(dumy_s)
        End If
        If moji_leng = 7 Then
            dumy_s = Mid(volt_sel_data_s, 4, 2)
            volt_sel_data = Val(dumy_s)
        End If
        M_volt = volt_sel_data
        ' Column code 3 belongs to this combo; the other parsing handlers use 4, 9 and 8.
        retu_ = 3
        from_sel = M_volt
        get_data()
        get_onaji()
        shitei_write()
        ' list_st_num goes back to 1 before f5_write in every handler that reloads data.
        list_st_num = 1
        f5_write()
    End Sub
    Private Sub Combo2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo2.SelectedIndexChanged
        If Combo2.Items.Count = 1 Then
            Exit Sub
        End If
        watt_select = 1
        watt_sel_data_s = Combo2.Text
        Text2.Text = watt_sel_data_s
        moji_leng = Len(watt_sel_data_s)
        ' Drops the last two characters, so "200xy" becomes "200" and then 200.
        dumy_s = VB.Left(watt_sel_data_s, moji_leng - 2)
        watt_sel_data = Val(dumy_s)
        M_watt = watt_sel_data
        retu_ = 4
        from_sel = M_watt
        get_data()
        get_onaji()
        shitei_write()
        list_st_num = 1
        f5_write()
    End Sub
    Private Sub Combo3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo3.SelectedIndexChanged
        If Combo3.Items.Count = 1 Then
            Exit Sub
        End If
        size_select = 1
        size_sel_data_s = Combo3.Text
        Text3.Text = Combo3.Text
        moji_leng = Len(size_sel_data_s)
        ' Same parsing as Combo2: the last two characters are removed before Val.
        dumy_s = VB.Left(size_sel_data_s, moji_leng - 2)
        size_sel_data = Val(dumy_s)
        M_size = size_sel_data
        retu_ = 9
        from_sel = M_size
        get_data()
        get_onaji()
        shitei_write()
        list_st_num = 1
        f5_write()
    End Sub
    Private Sub Combo4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo4.SelectedIndexChanged
        If Combo4.Items.Count = 1 Then
            Exit Sub
        End If
        sens_select = 1
        ' Indexes 0 to 3 map to 32, 8, 9 and 2. Any other index, such as -1 after the list is
        ' cleared, leaves sens_ as it was, and M_sens still copies that old value.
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
            sens_ = 2
        End If
        M_sens = sens_
        sens_data_n = 1
        Text4.Text = Combo4.Text
        ' Unlike the parsing handlers, this one reloads no data and only calls shitei_write.
        shitei_write()
    End Sub
    Private Sub Combo5_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo5.SelectedIndexChanged
        If Combo5.Items.Count = 1 Then
            Exit Sub
        End If
        brk_select = 1
        ' Indexes 0 and 1 map to themselves; any other index keeps the earlier M_brk.
        If Combo5.SelectedIndex = 0 Then
            M_brk = 0
        End If
        If Combo5.SelectedIndex = 1 Then
            M_brk = 1
        End If
        brk_data_n = 1
        Text5.Text = Combo5.Text
        shitei_write()
    End Sub
    Private Sub Combo6_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo6.SelectedIndexChanged
        If Combo6.Items.Count = 1 Then
            Exit Sub
        End If
        gia_select = 1
        gia_sel_data_s = Combo6.Text
        Text6.Text = Combo6.Text
        moji_leng = Len(gia_sel_data_s)
        ' Right keeps all but the first two characters, so "xy15" becomes "15" and then 15.
        dumy_s = VB.Right(gia_sel_data_s, moji_leng - 2)
        gia_sel_data = Val(dumy_s)
        M_gia = gia_sel_data
        retu_ = 8
        from_sel = M_gia
        get_data()
        get_onaji()
        shitei_write()
        list_st_num = 1
        f5_write()
    End Sub
    Private Sub Combo7_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo7.SelectedIndexChanged
        If Combo7.Items.Count = 1 Then
            Exit Sub
        End If
        sheal_select = 1
        If Combo7.SelectedIndex = 0 Then
            M_sheal = 0
        End If
        If Combo7.SelectedIndex = 1 Then
            M_sheal = 1
        End If
        sheal_data_n = 1
        Text7.Text = Combo7.Text
        shitei_write()
    End Sub
    Private Sub Combo8_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo8.SelectedIndexChanged
        If Combo8.Items.Count = 1 Then
            Exit Sub
        End If
        shaft_select = 1
        ' Indexes 0, 1 and 2 map to 8, 4 and 1; any other index keeps the earlier M_shaft.
        If Combo8.SelectedIndex = 0 Then
            M_shaft = 8
        End If
        If Combo8.SelectedIndex = 1 Then
            M_shaft = 4
        End If
        If Combo8.SelectedIndex = 2 Then
            M_shaft = 1
        End If
        shaft_data_n = 1
        Text8.Text = Combo8.Text
        shitei_write()
    End Sub
    Private Sub Command2_Click()
        ' The flag is cleared before gamen_1 runs, so a second call does nothing until
        ' all_select_2 is set to 1 again.
        If all_select_2 = 1 Then
            all_select_2 = 0
            Call gamen_1()
        End If
    End Sub
    Private Sub Form4_84_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' volt_sel through gia_sel get the fixed values 1 to 4. All eight *_select flags start at
        ' 0 and only become 1 in their combo handlers.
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
        jp_ret_ = 0
        write_okflg = 0
        ' The form opens with Frame105 shown, Frame208 hidden and Button8 in grey.
        Frame105.Visible = True
        Frame208.Visible = False
        Button8.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
    End Sub
End Class
