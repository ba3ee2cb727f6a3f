' Part of a form class that copies one tab's inputs into the main calculation fields and runs the
' calculation, builds lookup arrays from the duct table, filters keystrokes in numeric input
' fields and shows hover hints. raschet_KO_A fills the shared fields, calls press(2) and copies
' the results back while the eto_podbor flag is raised. poisk_init fills three arrays that run
' parallel to the rows of Vozd_DT. Each KeyPress handler hands its event and control to testkey
' with a mode number. Each MouseEnter handler shows a text through msgblack and starts Timer2,
' whose first tick puts reclam back and stops the timer.
Option Strict Off
Option Explicit On

Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the main calculation fields as a shared workspace: it writes this tab's inputs into
    ''' them, runs the calculation and reads the results back into the _ko fields.
    ''' </summary>
    Private Sub raschet_KO_A()
        ' eto_podbor is True only while the results are written back below. A call made while
        ' those fields are changing returns here without recomputing.
        If eto_podbor Then Exit Sub

        ' An empty ComboBox6 means no size is chosen, so nothing is copied or computed.
        If ComboBox6.Text = "" Then Exit Sub
        g.Text = g_ko.Text
        vmax.Text = vmax_ko.Text
        t.Text = t_ko.Text
        ' Roughness is fixed at "0,1" here. The comma form matches the decimal separator that
        ' testkey accepts.
        ComboBox2.Text = "0,1"
        ' Local resistance sum and length are both set to zero. With Option Strict Off, the
        ' integer 0 becomes the text "0".
        sum.Text = 0
        L.Text = 0
        ' The size is passed by position, so ComboBox1 and ComboBox6 must list their sizes in the
        ' same order.
        ComboBox1.SelectedIndex = ComboBox6.SelectedIndex
        ' The results are read from srasch, s, v and z after this call returns, so it must run
        ' before the copies below.
        press(2)
        ' Raised before the first write to a _ko field and lowered only after the last, so every
        ' write-back happens inside the guarded window.
        eto_podbor = True
        srasch_ko.Text = srasch.Text
        s_ko.Text = s.Text
        v_ko.Text = v.Text
        ' g and t are copied back too, so the _ko fields show these values as the main fields hold
        ' them after the run.
        g_ko.Text = g.Text
        t_ko.Text = t.Text
        z_ko.Text = z.Text
        ' Chained lookup: the chosen text gives its position in ComboBox6, iocb maps that position
        ' to a Vozd_DT row, that row's column "a" gives a Tips_DT row, and its "Тип" text is
        ' shown. The same text then goes to both the 90 and 45 fields.
        D_ko90.Text = Tips_DT.Rows(Vozd_DT.Rows(iocb(ComboBox6.Items.IndexOf(ComboBox6.Text)))("a"))("Тип")
        D_ko45.Text = D_ko90.Text
        eto_podbor = False
    End Sub
    Private Sub poisk_init()
        ' The three arrays run parallel to the Vozd_DT rows, one entry per row. An empty table
        ' gives arrays of length zero, and both loops are then skipped.
        ReDim poisk_s(Vozd_DT.Rows.Count - 1)
        ReDim poisk_d(Vozd_DT.Rows.Count - 1)
        ReDim poisk_db(Vozd_DT.Rows.Count - 1)
        Dim io As Short
        ' Every s and d entry is first set to zero, so rows skipped by the test below keep 0.
        For io = 0 To Vozd_DT.Rows.Count - 1
            poisk_s(io) = 0
            poisk_d(io) = 0
        Next
        For io = 0 To Vozd_DT.Rows.Count - 1
            ' A row is used only when both u_1 and u_2 are True. For example, a row with u_1 True
            ' and u_2 False keeps s = 0 and d = 0.
            If (Vozd_DT.Rows(io)("u_1") = True) And (Vozd_DT.Rows(io)("u_2") = True) Then
                poisk_s(io) = Vozd_DT.Rows(io)("s")
                ' Columns "a" and "b" hold Tips_DT row indexes, so poisk_d and poisk_db get the
                ' "Тип" texts of those two rows.
                poisk_d(io) = Tips_DT.Rows(Vozd_DT.Rows(io)("a"))("Тип")
                poisk_db(io) = Tips_DT.Rows(Vozd_DT.Rows(io)("b"))("Тип")
            End If
        Next
    End Sub
    ''' <summary>
    ''' Only keys typed into the control come here; text set from code is never checked. A mode
    ''' other than 1, 2 or 4 lets every key through.
    ''' </summary>
    Private Sub testkey(ByRef keypes As KeyPressEventArgs, ByVal mode As Byte, ByRef tbo As Object)
        ' testkey(e,1)- только целые числа
        ' testkey(e,2)- только числа (целые и чисто дробные)
        ' testkey(e,4)- только числа со знаком(отрицательные и положительные)
        Dim k As Short
        ' Setting Handled to True drops the key before the control inserts it. Keys that match an
        ' empty Case are left for the control to handle normally.
        Select Case mode
            Case 1
                k = AscW(keypes.KeyChar)
                Select Case k
                    ' Key codes 48 to 57 are the digits '0' to '9', 8 is Backspace and 13 is
                    ' Enter, so mode 1 accepts whole numbers only.
                    Case 48 To 57, 8, 13
                    Case Else
                        keypes.Handled = True
                End Select
            Case 2 'Только если поле не содержит десятичной точки или если точка не вводится
                k = AscW(keypes.KeyChar)
                Select Case k
                    Case 48 To 57, 8, 13
                    ' Code 44 is the comma, which serves as the decimal separator. It is refused
                    ' once the text already holds one: typing ',' into "125" is allowed, but into
                    ' "12,5" it is dropped. This also holds when the existing comma is selected
                    ' and about to be replaced.
                    Case 44
                        ' tbo is an Object, so .Text and IndexOf are bound at run time, which
                        ' Option Strict Off permits. Any control with a Text property works,
                        ' including the ComboBox passed at 155.
                        If tbo.Text.IndexOf(","c) > -1 Then keypes.Handled = True
                    Case Else
                        keypes.Handled = True
                End Select
            Case 4
                k = AscW(keypes.KeyChar)
                Select Case k
                    ' Mode 4 accepts the same digits, editing keys and single comma as mode 2, and
                    ' adds the minus handling below.
                    Case 48 To 57
                    Case 8, 13
                    Case 44
                        If tbo.Text.IndexOf(","c) > -1 Then keypes.Handled = True
                    ' The minus key is never inserted as typed. It toggles a single minus instead,
                    ' so the field holds at most one, and a minus added this way always sits at
                    ' the start. The caret goes to the end, so the digits typed next follow it.
                    Case 45
                        keypes.Handled = True
                        If tbo.Text.IndexOf("-"c) > -1 Then
                            ' Removes the first minus found, wherever it is: "-12" becomes "12",
                            ' and "12" becomes "-12" on the next press.
                            tbo.Text = tbo.Text.Remove(tbo.Text.IndexOf("-"c), 1)
                        Else
                            tbo.Text = "-" & tbo.Text
                        End If
                        ' Setting Text resets the caret, so it is moved explicitly to the end.
                        tbo.SelectionStart = tbo.Text.Length
                    Case Else
                        keypes.Handled = True
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Mode 2: digits, Backspace, Enter and at most one comma. Most handlers below use the same
    ''' mode.
    ''' </summary>
    Private Sub G_VE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles G_VE.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub k_g_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_g.KeyPress
        testkey(e, 2, sender)
    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this handler has no Handles clause, so it runs only for controls
    ''' attached to it in some other way.
    ''' </summary>
    Private Sub k_v_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        testkey(e, 2, sender)
    End Sub

    Private Sub z_v_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles z_v.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub z_g_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles z_g.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub H_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles H_v.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub L_VE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles L_g.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub z_r_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles z_r.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub z_o_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles z_o.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub z_a_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles z_a.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub t_v_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_v.KeyPress
        ' Mode 4 lets this field take a leading minus through the toggle in testkey.
        testkey(e, 4, sender)
    End Sub

    Private Sub t_n_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_n.KeyPress
        testkey(e, 4, sender)
    End Sub
    ''' <summary>
    ''' The hint for this field allows -30 to 50; mode 4 permits the minus sign, but the range
    ''' itself is not checked while typing.
    ''' </summary>
    Private Sub t_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t.KeyPress
        testkey(e, 4, sender)
    End Sub
    Private Sub vmax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub ComboBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        ' The sender here is a ComboBox. Its hint lists roughness values such as 0,1 and 1-1,5,
        ' and mode 2 allows the single comma they need.
        testkey(e, 2, sender)
    End Sub

    Private Sub sum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sum.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub L_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles L.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub g_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub g_dk_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g_dk.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub vmax_dk_a_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax_dk_a.KeyPress
        testkey(e, 2, sender)
    End Sub
    Private Sub t_dk_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_dk.KeyPress
        ' Mode 4, like the other temperature-style fields in this group, so a minus can be
        ' entered.
        testkey(e, 4, sender)
    End Sub
    Private Sub vmax_dk_b_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax_dk_b.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub g_ko_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g_ko.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub vmax_ko_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax_ko.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub t_ko_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_ko.KeyPress
        ' Mode 4, matching t, whose value raschet_KO_A copies this field into.
        testkey(e, 4, sender)
    End Sub

    Private Sub g_po_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g_po.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub vmax_po_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax_po.KeyPress
        testkey(e, 2, sender)
    End Sub
    Private Sub t_po_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_po.KeyPress
        ' Mode 4, the same as t_ko, so signed values can be entered.
        testkey(e, 4, sender)
    End Sub
    Private Sub x_t_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles X_t.KeyPress
        ' Mode 4 allows a sign; the X_G_ fields below use mode 2.
        testkey(e, 4, sender)
    End Sub

    Private Sub x_vmax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles X_vmax.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub A_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles X_G_A.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub B_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles X_G_B.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub C_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles X_G_C.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub D_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles X_G_D.KeyPress
        testkey(e, 2, sender)
    End Sub
    ' задать ограничение на описание преобразователей в расчетах:

    Private Sub Kal_L_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KAL_L.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub Kal_tn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KAL_tn.KeyPress
        ' Mode 4 lets this field take a minus.
        testkey(e, 4, sender)
    End Sub

    Private Sub Kal_tv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KAL_tv.KeyPress
        ' Mode 2, so a minus cannot be typed here, unlike KAL_tn just above.
        testkey(e, 2, sender)
    End Sub

    Private Sub Kal_tg_su_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KAL_tg_su.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub Kal_th_su_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KAL_th_su.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub Kal_tg_ts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KAL_tg_ts.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub Kal_th_ts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KAL_th_ts.KeyPress
        testkey(e, 2, sender)
    End Sub
    ' задать ограничение на описание преобразователей в расчетах закончил
    Private Sub nestandart_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nestandart.KeyPress
        ' Mode 1 allows whole numbers only: no comma and no minus.
        testkey(e, 1, sender)
    End Sub

    Private Sub g_drkl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g_drkl.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub t_drkl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_drkl.KeyPress
        ' Mode 4, as for the other t_ fields, so a minus is accepted.
        testkey(e, 4, sender)
    End Sub

    Private Sub data_drkl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles data_drkl.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub vmax_drkl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax_drkl.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub g_drd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles g_drd.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub t_drd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_drd.KeyPress
        ' Mode 4 here as well, matching t_drkl in the group above.
        testkey(e, 4, sender)
    End Sub

    Private Sub data_drd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles data_drd.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub vmax_drd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vmax_drd.KeyPress
        testkey(e, 2, sender)
    End Sub

    Private Sub tiporazmer_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tiporazmer.MouseEnter
        ' The hint stays until Timer2 next ticks. Timer2_Tick then restores the default text.
        msgblack("Здесь Вы можете определить те типоразмеры воздуховодов, которые будут участвовать в дальнейших расчетах. СНиП 41-03-2003 допускает только эти типоразмеры (считая от 100 мм и выше)!")
        Timer2.Start()
    End Sub

    Private Sub List_neisp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles List_neisp.MouseEnter
        msgblack("Некоторые отдельные воздуховоды могут не участвовать в расчетах. Выделите их в правом окне и нажмите кнопку [<].")
        Timer2.Start()
    End Sub

    Private Sub List_isp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles List_isp.MouseEnter
        msgblack("Перечень воздуховодов участвующих в расчетах. Воздуховоды можно исключать или возвращать в перечень используя" & vbCrLf & "выделение и кнопки [<][<<][>>][>].")
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Stopping on the first tick makes the timer one-shot. After one interval, the default reclam
    ''' text replaces whatever hint is showing.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        msgblack(reclam)
        Timer2.Stop()
    End Sub

    Private Sub g_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles g.MouseEnter
        ' The only hint built at hover time: v_max_rasch() is evaluated and passed to maxmax_g
        ' each time the mouse enters, so the G value shown follows the current duct list.
        msgblack("Введите в это поле расход воздуха через рассчитываемый воздуховод" & vbCrLf & "ВНИМАНИЕ! Предварительным расчетом установлено, что для определенного Вами перечня воздуховодов максимальное значение соответствует G=" & maxmax_g(v_max_rasch()) & "м³/час.")
        Timer2.Start()
    End Sub
    Private Sub vmax_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vmax.MouseEnter
        msgblack("Введите в это поле максимально допустимую скорость воздуха в воздуховоде. Эта величина регламентируется санитарными нормами, для жилых помещений не рекомендуется превышать 3-4 м/с, для офисных и административно-бытовых зданий 5-6 м/с, для промышленных предприятий допускается 7-12 м/с.")
        Timer2.Start()
    End Sub

    Private Sub t_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles t.MouseEnter
        msgblack("Введите в это поле температуру перемещаемого воздуха, допускаются значения от -30 до 50ºС")
        Timer2.Start()
    End Sub

    Private Sub sum_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles sum.MouseEnter
        msgblack("Введите в это поле сумму коэффициентов местных сопротивлений участка (если они Вам известны). По умолчанию для прямого участка КМС=0")
        Timer2.Start()
    End Sub

    Private Sub ComboBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseEnter
        ' The hint refers to the [Подбор/расчет] and [Только расчет] buttons, whose handlers are
        ' elsewhere in the class.
        msgblack("При нажатии кнопки [Подбор/расчет] в этом поле появится размер подходящего воздуховода для заданных условий, если Вы самостоятельно выберете воздуховод-[v] то для определения его характеристик" & vbCrLf & "нажмите кнопку-[Только расчет]")
        Timer2.Start()
    End Sub

    Private Sub ComboBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.MouseEnter
        msgblack("Коэффициент эквивалентной шероховатости стенки воздуховода, для стальных воздуховодов 0,1 мм, для бетона 1-1,5 мм, кирпичная кладка 4 мм, штукатурка по сетке 10 мм. Вы можете вводить так-же и другие значения, в этом случае необходимые коэффициенты вычисляются интерполяцией")
        Timer2.Start()
    End Sub

    Private Sub L_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles L.MouseEnter
        msgblack("Длина линейного участка рассчитываемого воздуховода в метрах.")
        Timer2.Start()
    End Sub

    Private Sub LV_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LV.MouseEnter
        ' The round/rectangular switch described in this hint is done by a click handler
        ' elsewhere, not here.
        msgblack("Наглядное изображение рассчитываемого элемента. При нажатии кнопки мышки происходит замена круглого на прямоугольное сечение и наоборот.")
        Timer2.Start()
    End Sub

    Private Sub nestandart_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles nestandart.MouseEnter
        ' Like the other hints, it shows the text and starts Timer2 so the default text returns
        ' after one tick.
        msgblack("Добавить нестандартное сечение воздуховода. Удалить нестандартное сечение из рачета можно сняв флажок в списке слева. При следующем запуске программы Vent-Calc снова будут отображаться только стандартные сечения!!!")
        Timer2.Start()
    End Sub
End Class
