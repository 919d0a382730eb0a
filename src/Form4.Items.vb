' Drives the form's specification pickers: first_combo puts every selection flag back to 0 and
' refills the nine combo boxes with their candidate lists, and shitei_write then redraws them from
' the shared candidate arrays (volt_, watt_, size_, gia_), their counts and the selection flags.
' Any field whose count is exactly 1 is treated as decided: its value goes into the matching M_
' variable, its label into the paired text box, and its combo is locked to a single "decided"
' entry in white with red text. A first gear ratio above 1 also forces the oil seal and shaft end
' fields to decided. When every flag is 1 and Frame208 is hidden, shitei_write calls gamen_1; if
' any flag is still 0 it stores the not-selected message in text9_s.
Option Strict Off
Option Explicit On
Partial Friend Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its visibility is the last gate in shitei_write: when every field is selected and this frame
    ''' is visible, all_select_2 stays 0 and gamen_1 is not called.
    ''' </summary>
    Public WithEvents Frame208 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Interface drive voltage picker; first_combo fills it with two fixed DC entries, and
    ''' shitei_write locks it once i_f_volt_select is 1.
    ''' </summary>
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Rebuilds the pickers from the current candidate counts and flags, then decides whether the
    ''' specification is complete. Unlike first_combo it does not clear Combo4, Combo5, Combo7,
    ''' Combo8 or ComboBox1 up front; those are cleared only where a field gets locked.
    ''' </summary>
    Public Sub shitei_write()

        ' Only the four combos fed from candidate arrays are emptied here, so each refill below
        ' starts from nothing and repeated calls do not pile up entries.
        Combo1.Items.Clear()
        Combo2.Items.Clear()
        Combo3.Items.Clear()
        Combo6.Items.Clear()
        '電圧の指定
        If volt_select = 1 Then '指定電圧あり
            ' With the flag already set, a single candidate is re-read into M_volt; with several
            ' candidates and the flag set, the combo stays empty here.
            If volt_data_n = 1 Then
                volt_select = 1
                M_volt = volt_(1)
            End If
        Else
            ' Voltage labels get AC for 200 and 100 and DC for 48 and 24; for example, a candidate
            ' of 48 is listed as "DC 48 v".
            For aa_ = 1 To volt_data_n
                If volt_(aa_) = 200 Or volt_(aa_) = 100 Then dumy_s = "AC " & CStr(volt_(aa_)) & " v"
                If volt_(aa_) = 48 Or volt_(aa_) = 24 Then dumy_s = "DC " & CStr(volt_(aa_)) & " v"
                Combo1.Items.Add(dumy_s)
            Next
            ' Assigning Text only shows the prompt in the edit area; no list item is selected.
            Me.Combo1.Text = My.Resources.COMM_MSG_KUDOUDENNATU '"駆動電圧を指定してください"
        End If
        If watt_select = 1 Then '指定あり
            If watt_data_n = 1 Then
                watt_select = 1
                M_watt = watt_(1)
            End If
        Else
            ' Each wattage gets a " w" suffix, so a candidate of 400 is listed as "400 w".
            For aa_ = 1 To watt_data_n
                Combo2.Items.Add(CStr(watt_(aa_)) & " w")
            Next
            Me.Combo2.Text = My.Resources.COMM_MSG_WATTSUU '"ワット数を指定してください"
        End If
        If size_select = 1 Then '指定あり
            If size_data_n = 1 Then
                size_select = 1
                M_size = size_(1)
            End If
        Else
            ' Size candidates take their unit suffix from the COMM_MSG_KAKU resource, so the
            ' wording follows the active culture.
            For aa_ = 1 To size_data_n
                Combo3.Items.Add(CStr(size_(aa_)) & My.Resources.COMM_MSG_KAKU)
            Next
            Me.Combo3.Text = My.Resources.COMM_MSG_KAKUSUU '"あたり極数を指定してください"
        End If
        ' Gear ratios are handled here only when gia_select is 1; with the flag at 0 nothing is
        ' added, and Combo6 is refilled further down in the gear count check instead.
        If gia_select = 1 Then '指定あり
            If gia_data_n = 1 Then
                M_gia = gia_(1)
                ' A ratio of 1 leaves oil seal and shaft end open to choose, so whichever of them
                ' is not yet chosen gets the prompt and a green background.
                If gia_(1) = 1 Then
                    If sheal_select = 0 Then
                        Text7.Text = My.Resources.COMM_SIZE_SITEI '"指定してください。"
                        Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn)
                    End If
                    If shaft_select = 0 Then
                        Text8.Text = My.Resources.COMM_SIZE_SITEI '"指定してください。"
                        Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '設定済み背景色（緑）
                    End If
                End If
            Else
                ' Ratios are listed as fractions in the order they appear in gia_.
                For aa_ = 1 To gia_data_n
                    Combo6.Items.Add("1/" & CStr(gia_(aa_)))
                Next
                Me.Combo6.Text = My.Resources.COMM_GENSOKUHE '"減速機比を指定してください"
            End If
        End If

        ' A single voltage candidate sets the flag and the voltage even if the user chose nothing.
        ' The combo is cleared, so the confirmed entry is its only item and index 0 selects it.
        If volt_data_n = 1 Then
            volt_select = 1
            M_volt = volt_(1)
            If volt_(1) = 200 Or volt_(1) = 100 Then dumy_s = "AC " & CStr(volt_(1)) & " v"
            If volt_(1) = 48 Or volt_(1) = 24 Then dumy_s = "DC " & CStr(volt_(1)) & " v"
            ' The decided voltage label goes to Text1, while Combo1 itself only shows the
            ' "decided" entry.
            Text1.Text = dumy_s
            Combo1.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
            Combo1.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
            Combo1.Items.Clear()
            Combo1.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
            Combo1.SelectedIndex = 0
        Else
            ' The prompt includes the candidate count. Japanese puts the count first, English and
            ' Chinese put COMM_Please before it, and any other culture leaves Text1 unchanged.
            ' With 3 voltages under ja-JP the text is "3" followed by COMM_VOL_SITEI.
            If My.Settings.Culture = "ja-JP" Then
                Text1.Text = CStr(volt_data_n) & My.Resources.COMM_VOL_SITEI '"電圧を指定してください"
            ElseIf My.Settings.Culture = "en-US" Or My.Settings.Culture = "zh-CN" Then
                Text1.Text = My.Resources.COMM_Please & CStr(volt_data_n) & My.Resources.COMM_VOL_SITEI
            End If
        End If

        ' Same decided pattern for wattage, except Combo2 is not cleared first: the decided entry
        ' is appended to whatever the listing loop above left in it, and SelectedIndex 0 picks the
        ' first item.
        If watt_data_n = 1 Then
            watt_select = 1
            M_watt = watt_(1)
            dumy_s = CStr(watt_(1)) & " w"
            Text2.Text = dumy_s
            Combo2.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
            Combo2.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
            Combo2.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
            Combo2.SelectedIndex = 0
        Else
            If My.Settings.Culture = "ja-JP" Then
                Text2.Text = CStr(watt_data_n) & My.Resources.COMM_WATT_SITEI '"ワットを指定してください"
            ElseIf My.Settings.Culture = "en-US" Or My.Settings.Culture = "zh-CN" Then
                Text2.Text = My.Resources.COMM_Please & CStr(watt_data_n) & My.Resources.COMM_WATT_SITEI '"ワットを指定してください"
            End If
        End If

        ' Size follows the wattage pattern, and Combo3 is likewise not cleared before the decided
        ' entry is appended.
        If size_data_n = 1 Then
            size_select = 1
            M_size = size_(1)
            dumy_s = CStr(size_(1)) & My.Resources.COMM_MSG_KAKU
            Text3.Text = dumy_s
            Combo3.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
            Combo3.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
            Combo3.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
            Combo3.SelectedIndex = 0
        Else
            If My.Settings.Culture = "ja-JP" Then
                Text3.Text = CStr(size_data_n) & My.Resources.COMM_SIZE_SITEI '"サイズを指定してください"
            ElseIf My.Settings.Culture = "en-US" Or My.Settings.Culture = "zh-CN" Then
                Text3.Text = My.Resources.COMM_Please & CStr(size_data_n) & My.Resources.COMM_SIZE_SITEI
            End If
        End If

        ' Gear ratio is decided from its count alone; this branch also settles what the seal and
        ' shaft fields may show.
        If gia_data_n = 1 Then
            gia_select = 1
            M_gia = gia_(1)
            ' The ratio is shown as a fraction. For example, a ratio of 30 shows "1/30".
            dumy_s = "1/" & CStr(gia_(1))
            Text6.Text = dumy_s
            Combo6.Items.Clear()
            Combo6.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
            Combo6.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
            Combo6.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
            Combo6.SelectedIndex = 0
            ' For a ratio of 1, oil seal and shaft end stay open, so each one not yet chosen shows
            ' its prompt.
            If gia_(1) = 1 Then
                If sheal_select = 0 Then
                    Text7.Text = My.Resources.COMM_OIL_SITEI '"指定してください"
                End If
                If shaft_select = 0 Then
                    Text8.Text = My.Resources.COMM_JIKUTAN_SITEI '"指定してください"
                End If
            End If
            ' For a ratio above 1, oil seal and shaft end cannot be chosen. Both flags and counts
            ' are forced to 1 and both combos are locked. Setting the counts to 1 also sends the
            ' seal and shaft blocks below into their decided branches.
            If gia_(1) > 1 Then
                sheal_select = 1
                shaft_select = 1
                sheal_data_n = 1
                shaft_data_n = 1
                Text7.Text = My.Resources.COMM_SITEIDEKIMASEN '"この場合はオイルシールについて指定できません"
                Text8.Text = My.Resources.COMM_SITEIDEKIMASEN '"この場合は軸端について指定できません"
                Combo7.Items.Clear()
                Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
                Combo7.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
                Combo7.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
                Combo7.SelectedIndex = 0
                Combo8.Items.Clear()
                Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
                Combo8.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
                Combo8.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
                Combo8.SelectedIndex = 0
            End If
        Else
            If My.Settings.Culture = "ja-JP" Then
                Text6.Text = CStr(gia_data_n) & My.Resources.COMM_GENSOKUKI_SITEI '"減速機を指定してください"
            ElseIf My.Settings.Culture = "en-US" Or My.Settings.Culture = "zh-CN" Then
                Text6.Text = My.Resources.COMM_Please & CStr(gia_data_n) & My.Resources.COMM_GENSOKUKI_SITEI '"減速機を指定してください"
            End If
            ' Combo6 is refilled here because it was cleared at the start and the gear block above
            ' fills it only when gia_select was 1.
            Combo6.Items.Clear()
            For aa_ = 1 To gia_data_n
                Combo6.Items.Add("1/" & CStr(gia_(aa_)))
            Next
            Me.Combo6.Text = My.Resources.COMM_GENSOKUHE '"減速機比を指定してください"
        End If

        ' M_sens holds a code, not a list index: 32, 8, 9, 1 and 2 each map to a sensor label
        ' resource.
        If sens_data_n = 1 Then
            sens_select = 1
            If M_sens = 32 Then dumy_s = My.Resources.COMM_RESOLVER_SENSOR
            If M_sens = 8 Then dumy_s = My.Resources.COMM_17bit_INC
            If M_sens = 9 Then dumy_s = My.Resources.COMM_17bit_ABS
            If M_sens = 1 Then dumy_s = My.Resources.COMM_2000CT_INC
            If M_sens = 2 Then dumy_s = My.Resources.COMM_2048CT_INC
            Text4.Text = dumy_s
            ' The label is kept in M_sens_s as well as shown in Text4.
            M_sens_s = dumy_s
            Combo4.Items.Clear()
            Combo4.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
            Combo4.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
            Combo4.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
            Combo4.SelectedIndex = 0
        Else
            ' Unlike the four array-fed fields, the sensor prompt carries no count and does not
            ' depend on culture.
            Text4.Text = My.Resources.COMM_4SYURUI_SENSOR '"センサーの内から選択してください。"
        End If

        ' M_brk 0 shows the no-brake label and 1 shows the with-brake label.
        If brk_data_n = 1 Then
            brk_select = 1
            If M_brk = 0 Then dumy_s = My.Resources.COMM_BRAKE_NASI
            If M_brk = 1 Then dumy_s = My.Resources.COMM_BRAKE_ARI
            Text5.Text = dumy_s
            Combo5.Items.Clear()
            Combo5.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
            Combo5.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
            Combo5.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
            Combo5.SelectedIndex = 0
        Else
            Text5.Text = My.Resources.COMM_BRAKE_SITEI '"ブレーキの仕様を指定してください"
        End If

        ' The text depends on the first gear ratio. For a ratio of 1, M_sheal 0 means no seal and
        ' any other value means with seal. For a ratio above 1 the cannot-specify message is shown
        ' instead. Both branches lock Combo7 in the same way.
        If sheal_data_n = 1 Then
            sheal_select = 1
            If gia_(1) = 1 Then
                If M_sheal = 0 Then
                    dumy_s = My.Resources.COMM_OIL_NASI 'オイルシールなし
                Else
                    dumy_s = My.Resources.COMM_OIL_TUKI 'オイルシールあり
                End If
                Text7.Text = dumy_s
                Combo7.Items.Clear()
                Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
                Combo7.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
                Combo7.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
                Combo7.SelectedIndex = 0
            End If
            If gia_(1) > 1 Then
                Text7.Text = My.Resources.COMM_SITEIDEKIMASEN '"この場合はオイルシールについて指定できません"
                Combo7.Items.Clear()
                Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
                Combo7.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
                Combo7.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
                Combo7.SelectedIndex = 0
            End If
        Else
            Text7.Text = My.Resources.COMM_OIL_SITEI '"オイルシールを指定してください"
        End If

        ' Shaft end codes are 8, 4 and 1, each mapped to its own label; for a ratio above 1 the
        ' cannot-specify message replaces the label.
        If shaft_data_n = 1 Then
            shaft_select = 1
            If gia_(1) = 1 Then
                If M_shaft = 8 Then dumy_s = My.Resources.COMM_JIKU_MARU
                If M_shaft = 4 Then dumy_s = My.Resources.COMM_JIKU_NIMENN
                If M_shaft = 1 Then dumy_s = My.Resources.COMM_JIKU_KEY
                Text8.Text = dumy_s
                Combo8.Items.Clear()
                Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
                Combo8.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
                Combo8.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
                Combo8.SelectedIndex = 0
            End If
            If gia_(1) > 1 Then
                Text8.Text = My.Resources.COMM_SITEIDEKIMASEN '"この場合は軸端について指定できません"
                Combo8.Items.Clear()
                Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi) '確定済み背景色（白）
                Combo8.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red) '確定済み文字色（赤）
                Combo8.Items.Add(My.Resources.COMM_KETTEI) '"決定しました"
                Combo8.SelectedIndex = 0
            End If
        Else
            Text8.Text = My.Resources.COMM_JIKUTAN_SITEI '"軸端を指定してください"
        End If

        ' The interface voltage label comes from the stored string i_f_volt_sel_data_s rather than
        ' from a candidate array.
        If i_f_volt_select = 1 Then
            TextBox1.Text = i_f_volt_sel_data_s
            ComboBox1.Items.Clear()
            ComboBox1.BackColor = System.Drawing.ColorTranslator.FromOle(color_whi)
            ComboBox1.ForeColor = System.Drawing.ColorTranslator.FromOle(color_red)
            ComboBox1.Items.Add(My.Resources.COMM_KETTEI)
            ComboBox1.SelectedIndex = 0
        Else
            TextBox1.Text = My.Resources.COMM_SEL_IFVOLT
        End If

        '上記が選択されたか　全て選択された場合と　とりあえず必須項目　のどちらかを表示する

        If volt_select = 1 Then
            ' The nesting checks the nine flags in a fixed order. If any flag is still 0,
            ' COMM_MISENTAKU is stored in text9_s. Only when all are 1 does all_select_2 get a
            ' value, and that value comes from Frame208's visibility.
            If watt_select = 1 Then
                If size_select = 1 Then
                    ' M_TS is read from zan_sel_data(1, 2) as soon as voltage, wattage and size
                    ' are selected, even if later fields are still open.
                    M_TS = zan_sel_data(1, 2)
                    If gia_select = 1 Then
                        If sens_select = 1 Then
                            If brk_select = 1 Then
                                If sheal_select = 1 Then
                                    If shaft_select = 1 Then
                                        If i_f_volt_select = 1 Then
                                            ' A visible Frame208 holds back completion:
                                            ' all_select_2 becomes 0 even though every field is
                                            ' selected.
                                            If Me.Frame208.Visible = True Then
                                                all_select_2 = 0
                                            Else
                                                all_select_2 = 1
                                            End If
                                        Else
                                            text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
                                        End If
                                    Else
                                        text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
                                    End If
                                Else
                                    text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
                                End If
                            Else
                                text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
                            End If
                        Else
                            text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
                        End If
                    Else
                        text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
                    End If
                Else
                    text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
                End If
            Else
                text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
            End If
        Else
            text9_s = My.Resources.COMM_MISENTAKU '"項目が未選択です"
        End If

        ' The flag is reset to 0 before gamen_1 runs, so it does not stay at 1 into the next call.
        If all_select_2 = 1 Then
            all_select_2 = 0
            gamen_1()
        End If

    End Sub

    ''' <summary>
    ''' Returns every picker to the unselected state. The volt, watt, size and gia counts are left
    ''' alone because the loops below use them as list lengths. The sensor, brake, seal and shaft
    ''' counts are zeroed so that shitei_write shows their prompts instead of locking them.
    ''' </summary>
    Public Sub first_combo()
        '全てのコンボの選択フラグをクリア

        volt_select = 0
        watt_select = 0
        size_select = 0
        gia_select = 0
        sens_select = 0
        brk_select = 0
        sheal_select = 0
        shaft_select = 0
        i_f_volt_select = 0
        ' With these counts at 0, none of the sensor, brake, seal or shaft blocks in shitei_write
        ' takes its decided branch until a count is set to 1 again.
        sens_data_n = 0
        brk_data_n = 0
        sheal_data_n = 0
        shaft_data_n = 0

        '全てのコンボを初期化

        Combo1.Items.Clear() '電圧
        ' Green marks a field as unselected; shitei_write switches a field to a white background
        ' with red text once it is decided.
        Combo1.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        Combo2.Items.Clear() 'ワット
        Combo2.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        Combo3.Items.Clear() 'サイズ
        Combo3.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        Combo6.Items.Clear() '減速機
        Combo6.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        Combo4.Items.Clear() 'センサー
        Combo4.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        Combo5.Items.Clear() 'ブレーキ
        Combo5.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        Combo7.Items.Clear() 'オイルシール
        Combo7.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        Combo8.Items.Clear() '軸端
        Combo8.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        ComboBox1.Items.Clear() 'IFつまり駆動基板用電圧
        ComboBox1.BackColor = System.Drawing.ColorTranslator.FromOle(color_grn) '未選択時　背景色は緑

        ' Voltage labels use the same AC/DC rule as in shitei_write, so both methods list
        ' identical entries.
        For aa_ = 1 To volt_data_n
            If volt_(aa_) = 200 Or volt_(aa_) = 100 Then dumy_s = "AC " & CStr(volt_(aa_)) & " v"
            If volt_(aa_) = 48 Or volt_(aa_) = 24 Then dumy_s = "DC " & CStr(volt_(aa_)) & " v"
            Combo1.Items.Add(dumy_s)
        Next
        ' Black text marks an undecided field; the decided red is applied only in shitei_write.
        Combo1.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        Me.Combo1.Text = My.Resources.COMM_MSG_KUDOUDENNATU '"駆動電圧を指定してください"
        '----------------------------

        For aa_ = 1 To watt_data_n
            Me.Combo2.Items.Add(CStr(watt_(aa_)) & " w")
        Next
        Combo2.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        Me.Combo2.Text = My.Resources.COMM_MSG_WATTSUU '"ワット数を指定してください"
        '----------------------------
        For aa_ = 1 To size_data_n
            Me.Combo3.Items.Add(CStr(size_(aa_)) & My.Resources.COMM_MSG_KAKU)
        Next
        Combo3.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        Me.Combo3.Text = My.Resources.COMM_MSG_KAKUSUU '"あたり極数を指定してください"
        '----------------------------

        For aa_ = 1 To gia_data_n
            Me.Combo6.Items.Add("1/" & CStr(gia_(aa_)))
        Next
        Combo6.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        Me.Combo6.Text = My.Resources.COMM_GENSOKUHE '"減速機比を指定してください"
        '----------------------------
        Combo4.Items.Add(My.Resources.COMM_RESOLVER)
        ' Sensor, brake, oil seal and shaft lists are fixed resource entries rather than array
        ' candidates; the sensor list always has five entries.
        Combo4.Items.Add(My.Resources.COMM_17bit_INC)
        Combo4.Items.Add(My.Resources.COMM_17bit_ABS)
        Combo4.Items.Add(My.Resources.COMM_2000_INC)
        Combo4.Items.Add(My.Resources.COMM_2048_INC)

        Combo4.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        Me.Combo4.Text = My.Resources.COMM_SENSOR '"センサーの種類を指定してください"
        '----------------------------

        Combo5.Items.Add(My.Resources.COMM_NASI)
        ' Brake offers two entries, the none and with labels shared with the oil seal list.
        Combo5.Items.Add(My.Resources.COMM_TUKI)

        Combo5.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        Me.Combo5.Text = My.Resources.COMM_Brake '"ブレーキの有無を指定してください"
        '----------------------------

        Combo7.Items.Add(My.Resources.COMM_NASI)
        Combo7.Items.Add(My.Resources.COMM_TUKI)

        Combo7.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        Me.Combo7.Text = My.Resources.COMM_OIL_SEAL '"オイルシールの有無を指定してください"
        '----------------------------

        Combo8.Items.Add(My.Resources.COMM_MARUJIKU)
        ' Shaft end offers three fixed shapes, matching the three shaft codes that shitei_write
        ' labels.
        Combo8.Items.Add(My.Resources.COMM_D_CUT)
        Combo8.Items.Add(My.Resources.COMM_Key_MIZU)

        Combo8.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        Me.Combo8.Text = My.Resources.COMM_JIKUTANNKEIJYOU '"軸端の形状を指定してください"
        '----------------------------
        ComboBox1.Items.Add("DC 24 v")
        ' The interface voltage list is two fixed DC entries, independent of the drive voltage
        ' candidates in volt_.
        ComboBox1.Items.Add("DC 5 v")

        ComboBox1.ForeColor = System.Drawing.ColorTranslator.FromOle(color_brk) '未確定時　自動選択文字色は黒
        ' As with the other pickers, the prompt sits in the edit area with no item selected until
        ' the user chooses one.
        Me.ComboBox1.Text = My.Resources.COMM_IFVOLT

    End Sub

    Private Sub Timer2_Timer()

    End Sub

End Class
