Public Class i2_all_Form5

    Public Sub New()
        InitializeComponent()
        AddHandler Me.Load, AddressOf i2_all_Form5_Load
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        zan_sel_loop = 0
        ' If dum_loop_n is 0, nothing is copied and sel_n keeps its previous value.
        For loop_i = 1 To dum_loop_n
            zan_sel_loop = zan_sel_loop + 1
            sel_n = zan_sel_loop

            ''選択されたデータのコピー
            zan_sel_data(zan_sel_loop, 1) = zan_data(loop_i, 1)
            dumy_s = zan_sel_data(zan_sel_loop, 1)
            zan_sel_data(zan_sel_loop, 2) = zan_data(loop_i, 2)
            dumy_s = zan_sel_data(zan_sel_loop, 2)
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

        ' The filters are cleared first so these Form4 routines rebuild from the unfiltered state.
        Form4.f5_write()
        Form4.get_onaji()
        Form4.first_combo()
        Form4.shitei_write()
        Form4.Frame105.Visible = True
        Form4.Frame208.Visible = False
        Me.Visible = False
        Form4.Visible = True
        Me.Visible = False

    End Sub
End Class
