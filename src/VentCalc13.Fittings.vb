' Handles the fitting calculations on the form: a table-driven interpolation of a coefficient, a
' clipboard export for AutoCAD, and three input blocks (the _dk section pair, the _po 90/45 pair
' and the _ko 90/45 pair). Each block copies its own inputs into the main fields g, vmax and t,
' resets ComboBox2, sum and L, and runs press. It then copies srasch, s, v, z and the rest back
' into its own fields. The shared eto_podbor flag is raised around that copy-back so that the
' block's TextChanged and SelectedIndexChanged handlers neither recalculate nor clear what was
' just written. Final results are always kms multiplied by the block's z value and rounded to one
' decimal.
Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The result comes from three linear interpolations. Two of them read columns c and e of tbn
    ''' at velocity skor, and the third blends those two values across the sheroh band from h to i.
    ''' </summary>
    Private Function koef_n(ByVal skor As [Decimal], ByVal sheroh As [Decimal]) As [Decimal] 'Функция определения значения коэффициента диффузора или конфузора
        ' The rounded value is what the row search below compares, so for example 15.004 becomes
        ' 15 and stays inside the tabulated range.
        skor = Decimal.Round(skor, 2) 'Округление значения скорости до двух знаков после запятой

        Dim a, b, c, e As Int16
        Dim h, i As [Decimal]
        Dim ind As Int16

        ' Any sheroh at or below 0.1, including exactly 0.1 and negative values, returns 1 with no
        ' table lookup. The later bands test from 0.1 inclusive, but 0.1 itself never reaches
        ' them.
        If sheroh <= 0.1 Then
            'Значение коэффициента диффузоров при sheroh<=0.1
            Return 1
        ElseIf sheroh >= 0.1 And sheroh < 1 Then
            'Интервал значений от 0.1 до 1
            c = 1
            ' Here c and e are the same column, so this band runs from a fixed 1 at sheroh 0.1 to
            ' the column 1 value at sheroh 1 (see the c = e check further down).
            e = 1
            h = 0.1
            i = 1

        ElseIf sheroh >= 1 And sheroh < 1.5 Then
            'Интервал значений от 1 до 1.5
            c = 1
            ' The later bands pair adjacent coefficient columns: 1 and 2 for sheroh 1 to 1.5, 2
            ' and 3 for 1.5 to 4, and 3 and 4 from 4 upward.
            e = 2
            h = 1
            i = 1.5

        ElseIf sheroh >= 1.5 And sheroh < 4 Then
            'Интервал значений от 1.5 до 4
            c = 2
            e = 3
            h = 1.5
            i = 4

        ElseIf sheroh >= 4 Then
            'Интервал значений от 4
            c = 3
            e = 4
            ' The open-ended top band uses 10 as its upper bound, so a sheroh above 10 is
            ' extrapolated past column 4 along the same line.
            h = 4
            i = 10

        End If

        ' Chooses the pair of adjacent tbn rows a and b whose column 0 velocities bracket skor.
        Select Case skor
            Case 0.2 To 15 'Если скорость находится между 0.2 и 15 м/с
                ' Scanning from row 58 downward finds the highest row whose column 0 does not
                ' exceed skor, and b is the row after it. This needs tbn to have rows up to 59
                ' with column 0 ascending. Example: if rows 10 and 11 hold 2.0 and 2.5 and skor is
                ' 2.3, then a = 10 and b = 11.
                For ind = 58 To 0 Step -1
                    If skor >= tbn(ind, 0) Then 'проверяется массив tbn на строку в которой Vn<= искомой скорости  
                        a = ind
                        b = a + 1
                        Exit For
                    End If
                Next

            ' Below the table the first two rows are used, so IntY3 extrapolates backward from
            ' them.
            Case Is < 0.2 'Если скорость находится меньше 0.2м/с
                a = 0
                b = 1

            ' Above 15 the last two rows are used, and the result is extrapolated forward.
            Case Is > 15 'Если скорость находится больше 15 м/с 
                a = 58
                b = 59

        End Select


        Dim Vn_min, Vn_max, Vn_iskomaya, KP_min, KP_max, KP_iskomaya As [Decimal]

        'Рассчет границ КС и значиний скорости для kp 
        Vn_min = tbn(a, 0)
        Vn_max = tbn(b, 0)
        Vn_iskomaya = skor
        KP_min = tbn(a, c)
        KP_max = tbn(b, c)
        ' In the first band the lower coefficient is pinned to 1, which matches the value returned
        ' for sheroh at or below 0.1, so the result does not jump at 0.1.
        If c = e Then
            KP_min = 1
            KP_max = 1
        End If
        ' KP_iskomaya is the column c coefficient at skor, and it becomes the value at the lower
        ' sheroh bound h.
        KP_iskomaya = IntY3(KP_min, KP_max, Vn_min, Vn_max, Vn_iskomaya)

        'Рассчет границ КС и значиний скорости для kc для интполяции по КС
        Dim KC_min1, KC_max1, Vn_min1, Vn_max1, Vn_iskomaya1, KC_1 As [Decimal]
        Vn_min1 = tbn(a, 0)
        Vn_max1 = tbn(b, 0)
        Vn_iskomaya1 = skor
        KC_min1 = tbn(a, e)
        KC_max1 = tbn(b, e)
        ' KC_1 is the column e coefficient at skor, and it becomes the value at the upper sheroh
        ' bound i.
        KC_1 = IntY3(KC_min1, KC_max1, Vn_min1, Vn_max1, Vn_iskomaya1)

        'Рассчет границ КС и значиний shroh для kc для интполяции по КС
        Dim Vn2, KC_min, KC_max, KC_minus, KC_max_minus, KC_iskomaya As [Decimal]

        Vn2 = sheroh
        KC_min = KP_iskomaya
        KC_max = KC_1
        KC_minus = h
        KC_max_minus = i

        ' Example in the first band: KP is 1, KC_1 is 1.4 and sheroh is 0.55, giving 1 + 0.4 / 0.9
        ' × 0.45 = 1.2. Each IntY3 call rounds to three decimals, so the intermediate values are
        ' rounded before this last step.
        KC_iskomaya = IntY3(KC_min, KC_max, KC_minus, KC_max_minus, Vn2)

        Return KC_iskomaya
    End Function

    ''' <summary>
    ''' Straight-line interpolation, or extrapolation outside X1..X2, of Y at X3. Example: (1, 2)
    ''' and (3, 4) at X3 = 2 give 3. If X1 equals X2, the Decimal division throws
    ''' DivideByZeroException.
    ''' </summary>
    Private Function IntY3(ByVal Y1 As [Decimal], ByVal Y2 As [Decimal], ByVal X1 As [Decimal], ByVal X2 As [Decimal], ByVal X3 As [Decimal]) As [Decimal]
        Dim Y3 As [Decimal]

        Y3 = Y1 + (Y2 - Y1) / (X2 - X1) * (X3 - X1)

        Y3 = Decimal.Round(Y3, 3)

        Return Y3
    End Function

    Private Sub podbor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor.Click
        press(1)
    End Sub

    ''' <summary>
    ''' When nothing is chosen in ComboBox1, this falls back to the same press(1) call the podbor
    ''' button makes.
    ''' </summary>
    Private Sub raschet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet.Click
        If ComboBox1.Text = "" Then
            press(1)
        Else
            press(2)
        End If
    End Sub

    Private Sub toCAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toCAD.Click
        Dim str As String
        Dim ind_vozd As Int16
        Try

            ' The index returned by iocb for the current ComboBox1 position is used as the Vozd_DT
            ' row.
            ind_vozd = iocb(ComboBox1.SelectedIndex)

            Select Case ind_vozd

                ' The first Tips_DT.Rows.Count rows of Vozd_DT are labelled from column "d" with
                ' the AutoCAD %%c diameter code, and the rows after them are labelled from column
                ' "u".
                Case 0 To Tips_DT.Rows.Count - 1
                    str = "%%c" & Vozd_DT.Rows(ind_vozd).Item("d") & vbNewLine & "L-" & g.Text & " (v=" & v.Text & "м/с)"
                Case Tips_DT.Rows.Count To Vozd_DT.Rows.Count - 1
                    str = Vozd_DT.Rows(ind_vozd).Item("u") & vbNewLine & "L-" & g.Text & " (v=" & v.Text & "м/с)"
            End Select
        Catch ex As Exception
            ' Any exception in the lookup, such as from an empty selection, puts this notice on
            ' the clipboard instead.
            str = "Данные отсутствуют"
        End Try
        Clipboard.SetDataObject(str)
        msgblack("В буфер обмена записана строка следующего содержания:" + vbNewLine + str + vbNewLine + "теперь данные можно вставить в AutoCAD [Command:PASTECLIP]")
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Resetting ComboBox3 raises its SelectedIndexChanged handler, which calls raschet_A and then
    ''' clear_dk_DK.
    ''' </summary>
    Private Sub clear_dk_A() 'Очищает выходную строку участка-А Doubke
        srasch_dk_a.Text = ""
        s_dk_a.Text = ""
        v_dk_a.Text = ""
        z_dk_k.Text = ""
        ComboBox3.SelectedIndex = -1
        clear_dk_DK()
    End Sub

    Private Sub clear_dk_B() 'Очищает выходную строку участка-B Doubke
        srasch_dk_b.Text = ""
        s_dk_b.Text = ""
        v_dk_b.Text = ""
        z_dk_d.Text = ""
        ComboBox4.SelectedIndex = -1
        clear_dk_DK()
    End Sub

    Private Sub clear_dk_DK() 'Очищает выходную строку DK
        kms_dk_k.Text = ""
        kms_dk_d.Text = ""
        mes_dk_k.Text = ""
        mes_dk_d.Text = ""
    End Sub

    ''' <summary>
    ''' The combined kms and mes results are cleared after each new selection because they depend on
    ''' both sections.
    ''' </summary>
    Private Sub podbor_dk_a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_dk_a.Click 'Подбор элементов раскладки и настройка заголовков для участка-А
        podbor_A()
        clear_dk_DK()
    End Sub

    Private Sub podbor_dk_b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_dk_b.Click 'Подбор элементов раскладки и пасстройка заголовков для участка-b
        podbor_B()
        clear_dk_DK()
    End Sub

    ''' <summary>
    ''' Runs the main selection with section A's inputs and then mirrors the main results into the
    ''' section A fields.
    ''' </summary>
    Private Sub podbor_A() 'Подбор элементов раскладки и пасстройка заголовков для участка-А
        g.Text = g_dk.Text
        vmax.Text = vmax_dk_a.Text
        t.Text = t_dk.Text

        ' ComboBox2, sum and L are forced to the same starting values every time, so the main
        ' calculation does not carry over state from earlier use of the form.
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0

        press(1)
        ' The flag must be raised before these writes. Setting ComboBox3 calls raschet_A, which
        ' would otherwise run press(2) again, and writing g_dk and t_dk raises their TextChanged
        ' handlers, which would otherwise clear both sections.
        eto_podbor = True
        ' The index is copied directly, so this relies on ComboBox3 listing the same items in the
        ' same order as ComboBox1.
        ComboBox3.SelectedIndex = ComboBox1.SelectedIndex
        srasch_dk_a.Text = srasch.Text
        s_dk_a.Text = s.Text
        v_dk_a.Text = v.Text
        z_dk_k.Text = z.Text
        g_dk.Text = g.Text
        vmax_dk_a.Text = vmax.Text
        t_dk.Text = t.Text
        eto_podbor = False

    End Sub

    ''' <summary>
    ''' Mirrors podbor_A for section B using vmax_dk_b, ComboBox4 and z_dk_d, while sharing g_dk and
    ''' t_dk with section A.
    ''' </summary>
    Private Sub podbor_B() 'Подбор элементов раскладки и пасстройка заголовков для участка-B
        g.Text = g_dk.Text
        vmax.Text = vmax_dk_b.Text
        t.Text = t_dk.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        press(1)
        eto_podbor = True
        ComboBox4.SelectedIndex = ComboBox1.SelectedIndex
        srasch_dk_b.Text = srasch.Text
        s_dk_b.Text = s.Text
        v_dk_b.Text = v.Text
        z_dk_d.Text = z.Text
        g_dk.Text = g.Text
        vmax_dk_b.Text = vmax.Text
        t_dk.Text = t.Text
        eto_podbor = False
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        raschet_A()
        clear_dk_DK()
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        raschet_B()
        clear_dk_DK()
    End Sub

    ''' <summary>
    ''' Returns at once while eto_podbor is set, so programmatic index changes made by podbor_A do
    ''' not trigger a recalculation. An empty ComboBox3 also skips the calculation.
    ''' </summary>
    Private Sub raschet_A() 'Расчет участка_А
        If eto_podbor = True Then Exit Sub
        If ComboBox3.Text <> "" Then
            g.Text = g_dk.Text
            vmax.Text = vmax_dk_a.Text
            t.Text = t_dk.Text
            ComboBox2.Text = "0,1"
            sum.Text = 0
            L.Text = 0

            ' ComboBox1 is driven from the section's own list before press(2), so the main
            ' calculation uses the element chosen for section A.
            ComboBox1.SelectedIndex = ComboBox3.SelectedIndex
            press(2)
            eto_podbor = True
            srasch_dk_a.Text = srasch.Text
            s_dk_a.Text = s.Text
            v_dk_a.Text = v.Text
            z_dk_k.Text = z.Text
            g_dk.Text = g.Text
            t_dk.Text = t.Text
            eto_podbor = False
        End If
    End Sub

    Private Sub raschet_B() 'Расчет участка_B
        If eto_podbor = True Then Exit Sub
        If ComboBox4.Text <> "" Then
            g.Text = g_dk.Text
            vmax.Text = vmax_dk_b.Text
            t.Text = t_dk.Text
            ComboBox2.Text = "0,1"
            sum.Text = 0
            L.Text = 0

            ComboBox1.SelectedIndex = ComboBox4.SelectedIndex

            press(2)
            eto_podbor = True
            srasch_dk_b.Text = srasch.Text
            s_dk_b.Text = s.Text
            v_dk_b.Text = v.Text
            z_dk_d.Text = z.Text
            g_dk.Text = g.Text
            t_dk.Text = t.Text
            eto_podbor = False
        End If
    End Sub

    ''' <summary>
    ''' Refreshes both sections first, then requires section A's s to be strictly greater than
    ''' section B's before computing the local coefficients for the K and D branches.
    ''' </summary>
    Private Sub raschet_dk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet_dk.Click
        raschet_A()
        raschet_B()
        ' A missing value in either section or in g_dk ends the calculation quietly, with no
        ' message.
        If s_dk_b.Text = "" Or s_dk_a.Text = "" Or g_dk.Text = "" Then Exit Sub
        If CDec(s_dk_a.Text) <= CDec(s_dk_b.Text) Then
            clear_dk_DK()
            msgred("ВНИМАНИЕ! Сечение участка-А должно быть больше сечения участка-Б! " + vbNewLine +
                    "Измените значения!")
            Exit Sub
        End If

        ' The K branch uses for_3 in both cases, and find_tips only decides whether the D branch
        ' uses for_1 or for_7. Only the values 0 and 1 compute anything.
        Select Case find_tips
            Case 0 '- расчет тройника со скосом - 3
                kms_dk_k.Text = for_3(Val(s_dk_b.Text), 0, Val(s_dk_a.Text), 0, Val(g_dk.Text)) 'kms для участка-K
                kms_dk_d.Text = for_1(Val(s_dk_b.Text), Val(s_dk_b.Text), Val(s_dk_a.Text), 0, Val(g_dk.Text))
                'расчет kms на участке-D: kms = n (при G c= Go) - 1 (при G = 0)
                'Первый параметр Fc определяет сечение с грузом, второй G c, третий общий расход
                'в данном случае он совпадает с G c и последний параметр, собственно, сам расход
                'в  кубических метра в секунду
                mes_dk_k.Text = Decimal.Round(CDec(kms_dk_k.Text * CDbl(z_dk_k.Text)), 1)
                ' mes is kms × z rounded to one decimal. For example, 0.35 × 12.4 = 4.34 becomes
                ' 4.3.
                mes_dk_d.Text = Decimal.Round(CDec(kms_dk_d.Text * CDbl(z_dk_d.Text)), 1)

            Case 1 '- расчет прямоточного тройника -7
                kms_dk_k.Text = for_3(Val(s_dk_b.Text), 0, Val(s_dk_a.Text), 0, Val(g_dk.Text)) 'kms для участка-K
                kms_dk_d.Text = for_7(Val(s_dk_b.Text), Val(s_dk_b.Text), Val(s_dk_a.Text), 0, Val(g_dk.Text))
                'расчет kms на участке-D: kms = n (при G c= Go) - 1 (при G = 0)
                'Первый параметр Fc определяет сечение с грузом, второй G c, третий общий расход
                'в данном случае он совпадает с G c и последний параметр, собственно, сам расход
                'в  кубических метра в секунду
                mes_dk_k.Text = Decimal.Round(CDec(kms_dk_k.Text * CDbl(z_dk_k.Text)), 1)
                mes_dk_d.Text = Decimal.Round(CDec(kms_dk_d.Text * CDbl(z_dk_d.Text)), 1)

        End Select

        msgblack("Расчет произведен!")

    End Sub

    ''' <summary>
    ''' Any user edit of g_dk invalidates both sections and the combined result. Writes made during
    ''' the copy-back are skipped by the flag.
    ''' </summary>
    Private Sub g_dk_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g_dk.TextChanged

        If eto_podbor = True Then Exit Sub

        clear_dk_A()
        clear_dk_B()
        clear_dk_DK()

    End Sub

    Private Sub t_dk_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_dk.TextChanged

        If eto_podbor = True Then Exit Sub

        clear_dk_A()
        clear_dk_B()
        clear_dk_DK()

    End Sub

    Private Sub podbor_op_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_op.Click
        podbor_OP9045()
        start_BHR_PO()
    End Sub

    ''' <summary>
    ''' start_BHR_PO is not guarded by eto_podbor, so it also runs when podbor_OP9045 or
    ''' clear_po9045 sets ComboBox5.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        raschet_OP_A()
        start_BHR_PO()
    End Sub

    ''' <summary>
    ''' Fills B_PO90 and B_PO45 with the two "Тип" values of the Tips_DT rows named by columns "a"
    ''' and "b" of the Vozd_DT row from get_indexofvoz(2). It then derives H and R for both turns.
    ''' </summary>
    Private Sub start_BHR_PO()
        Dim ind_vozd As Int16
        ind_vozd = get_indexofvoz(2) 'получение индекса по имени из массива воздуховодов
        B_PO90.BeginUpdate()
        B_PO90.Items.Clear()
        B_PO45.Items.Clear()
        ' Columns "a" and "b" of the Vozd_DT row hold Tips_DT row indices.
        B_PO90.Items.Add(Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("a")).Item("Тип"))
        B_PO90.Items.Add(Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("b")).Item("Тип"))
        B_PO45.Items.Add(Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("a")).Item("Тип"))
        B_PO45.Items.Add(Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("b")).Item("Тип"))
        B_PO90.SelectedIndex = 0
        B_PO45.SelectedIndex = 0
        ' The default selection is whichever of the two items compares greater under late-bound
        ' Object comparison.
        If B_PO90.Items(1) > B_PO90.Items(0) Then B_PO90.SelectedIndex = 1
        If B_PO45.Items(1) > B_PO45.Items(0) Then B_PO45.SelectedIndex = 1
        B_PO90.EndUpdate()
        rasch_BHR_PO90()
        rasch_BHR_PO45()
    End Sub

    ''' <summary>
    ''' Whichever of the two values is chosen as B, H gets the other one. When both are equal, the
    ''' first Case matches.
    ''' </summary>
    Private Sub rasch_BHR_PO90()
        Dim ind_vozd As Int16
        ind_vozd = get_indexofvoz(2) 'получение индекса по имени из массива воздуховодов для подключаемого желоба
        Select Case B_PO90.SelectedItem
            Case Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("a")).Item("Тип")
                H_PO90.Text = Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("b")).Item("Тип")
            Case Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("b")).Item("Тип")
                H_PO90.Text = Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("a")).Item("Тип")
        End Select

        ' R is 150 plus half of B. For example, B = 400 gives 350, and B = 125 gives 212.5 because
        ' the division produces a Double.
        R_PO90.Text = 150 + CInt(B_PO90.SelectedItem) / 2
        clear_po_90()

    End Sub

    ''' <summary>
    ''' Same derivation as rasch_BHR_PO90, applied to the 45 controls.
    ''' </summary>
    Private Sub rasch_BHR_PO45()
        Dim ind_vozd As Int16
        ind_vozd = get_indexofvoz(2) 'получение индекса по имени из массива воздуховодов для подключаемого желоба
        Select Case B_PO45.SelectedItem
            Case Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("a")).Item("Тип")
                H_PO45.Text = Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("b")).Item("Тип")
            Case Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("b")).Item("Тип")
                H_PO45.Text = Tips_DT.Rows(Vozd_DT.Rows(ind_vozd).Item("a")).Item("Тип")
        End Select

        R_PO45.Text = 150 + CInt(B_PO45.SelectedItem) / 2
        clear_po_45()

    End Sub

    Private Sub B_PO90_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_PO90.SelectedIndexChanged
        rasch_BHR_PO90()
    End Sub

    Private Sub B_PO45_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_PO45.SelectedIndexChanged
        rasch_BHR_PO45()
    End Sub

    Private Sub raschet_op90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet_po90.Click 'расчет элементов раскладки оперенного двойного прямого поворота 90
        ' Exits quietly unless B is selected and H, R and z_po all hold text.
        If B_PO90.SelectedItem < 0 Or H_PO90.Text = "" Or R_PO90.Text = "" Or z_po.Text = "" Then Exit Sub
        kms_po90.Text = ops_90(B_PO90.SelectedItem, H_PO90.Text, R_PO90.Text)
        ' The local coefficient returned by ops_90 is multiplied by z_po and rounded to one
        ' decimal.
        mes_po90.Text = Decimal.Round(CDec(kms_po90.Text * CDbl(z_po.Text)), 1)
        msgblack("Расчет произведен!")
    End Sub

    Private Sub raschet_op45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet_po45.Click 'расчет элементов раскладки оперенного двойного прямого поворота 45
        If B_PO45.SelectedItem < 0 Or H_PO45.Text = "" Or R_PO45.Text = "" Or z_po.Text = "" Then Exit Sub
        kms_po45.Text = ops_45(B_PO45.SelectedItem, H_PO45.Text, R_PO45.Text)
        mes_po45.Text = Decimal.Round(CDec(kms_po45.Text * CDbl(z_po.Text)), 1)
        msgblack("Расчет произведен!")
    End Sub

    ''' <summary>
    ''' Follows the same copy-out, press(1) and copy-back pattern as podbor_A for the _po block, and
    ''' also copies z into z_po.
    ''' </summary>
    Private Sub podbor_OP9045() 'Podbor elmentov ras byla'

        g.Text = g_po.Text
        vmax.Text = vmax_po.Text
        t.Text = t_po.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0

        press(1)
        eto_podbor = True
        ' While the flag is set, raschet_OP_A returns at once, but start_BHR_PO in the ComboBox5
        ' handler still runs.
        ComboBox5.SelectedIndex = ComboBox1.SelectedIndex
        srasch_po.Text = srasch.Text
        s_po.Text = s.Text
        v_po.Text = v.Text
        g_po.Text = g.Text
        vmax_po.Text = vmax.Text
        t_po.Text = t.Text
        z_po.Text = z.Text
        eto_podbor = False
    End Sub

    ''' <summary>
    ''' Same recalculation as raschet_A for the _po block, driven from ComboBox5 through press(2).
    ''' </summary>
    Private Sub raschet_OP_A() 'Расчет участка А для ПО
        If eto_podbor = True Then Exit Sub
        If ComboBox5.Text <> "" Then
            g.Text = g_po.Text
            vmax.Text = vmax_po.Text
            t.Text = t_po.Text
            ComboBox2.Text = "0,1"
            sum.Text = 0
            L.Text = 0

            ComboBox1.SelectedIndex = ComboBox5.SelectedIndex

            press(2)
            eto_podbor = True
            srasch_po.Text = srasch.Text
            s_po.Text = s.Text
            v_po.Text = v.Text
            g_po.Text = g.Text
            t_po.Text = t.Text
            z_po.Text = z.Text
            eto_podbor = False
        End If
    End Sub

    Private Sub clear_po_45()
        kms_po45.Text = ""
        mes_po45.Text = ""
    End Sub

    Private Sub clear_po_90()
        kms_po90.Text = ""
        mes_po90.Text = ""
    End Sub

    ''' <summary>
    ''' Clears every _po input and result. The flag around the ComboBox5 reset keeps raschet_OP_A
    ''' from recalculating.
    ''' </summary>
    Private Sub clear_po9045()
        s_po.Text = ""
        v_po.Text = ""
        z_po.Text = ""
        srasch_po.Text = ""
        eto_podbor = True
        ComboBox5.SelectedIndex = -1
        eto_podbor = False
        '---------------------------------------------------90-------------------------------
        B_PO90.Items.Clear()
        H_PO90.Text = ""
        R_PO90.Text = ""
        '---------------------------------------------------45-------------------------------
        B_PO45.Items.Clear()
        H_PO45.Text = ""
        R_PO45.Text = ""
        clear_po_45()
        clear_po_90()
    End Sub

    ''' <summary>
    ''' Edits of g_po made by the user discard the whole _po block. Copy-back writes are ignored
    ''' while eto_podbor is set.
    ''' </summary>
    Private Sub g_po_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g_po.TextChanged
        If eto_podbor = True Then Exit Sub
        clear_po_90()
        clear_po_45()
        clear_po9045()
    End Sub

    Private Sub t_po_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_po.TextChanged
        If eto_podbor = True Then Exit Sub
        clear_po_90()
        clear_po_45()
        clear_po9045()
    End Sub

    Private Sub podbor_ko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_ko.Click 'Podbor elmentov raskladki dlya kolenja 90 i 45
        podbor_ko9045()
        mes_ko45.Text = ""
        mes_ko90.Text = ""
    End Sub

    ''' <summary>
    ''' The mes fields are cleared even when this handler fires from podbor_ko9045 setting
    ''' ComboBox6.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        raschet_KO_A()
        mes_ko45.Text = ""
        mes_ko90.Text = ""
    End Sub

    Private Sub g_ko_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g_ko.TextChanged
        If eto_podbor = True Then Exit Sub
        clear_ko9045()
    End Sub

    Private Sub t_ko_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_ko.TextChanged
        If eto_podbor = True Then Exit Sub
        clear_ko9045()
    End Sub

    ''' <summary>
    ''' The flag keeps the ComboBox6 reset from running raschet_KO_A.
    ''' </summary>
    Private Sub clear_ko9045() 'clear for koleno 90 i 45
        s_ko.Text = ""

        v_ko.Text = ""

        z_ko.Text = ""

        srasch_ko.Text = ""
        mes_ko45.Text = ""
        mes_ko90.Text = ""
        eto_podbor = True
        ComboBox6.SelectedIndex = -1
        eto_podbor = False

    End Sub

    ''' <summary>
    ''' This requires kms_ko90 and kms_ko45 to hold text already. Both are then overwritten by
    ''' oks_90 and oks_45, and each result is multiplied by z_ko and rounded to one decimal.
    ''' </summary>
    Private Sub raschet_ko9045_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet_ko9045.Click
        If kms_ko90.Text = "" Or kms_ko45.Text = "" Or z_ko.Text = "" Then Exit Sub
        kms_ko90.Text = oks_90()
        mes_ko90.Text = Decimal.Round(CDec(kms_ko90.Text * CDbl(z_ko.Text)), 1)
        kms_ko45.Text = oks_45()
        mes_ko45.Text = Decimal.Round(CDec(kms_ko45.Text * CDbl(z_ko.Text)), 1)

        msgblack("Расчет произведен!")
    End Sub

    ''' <summary>
    ''' Follows the same selection pattern as podbor_OP9045 for the _ko block, and also fills D_ko90
    ''' and D_ko45 while the flag is still set.
    ''' </summary>
    Private Sub podbor_ko9045() 'Podbor elmentov ras byla'

        g.Text = g_ko.Text
        vmax.Text = vmax_ko.Text
        t.Text = t_ko.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0

        press(1)
        eto_podbor = True
        ComboBox6.SelectedIndex = ComboBox1.SelectedIndex
        srasch_ko.Text = srasch.Text
        s_ko.Text = s.Text
        v_ko.Text = v.Text
        g_ko.Text = g.Text
        vmax_ko.Text = vmax.Text
        t_ko.Text = t.Text
        z_ko.Text = z.Text
        ' ComboBox6's position for its own text is mapped through iocb to a Vozd_DT row, whose
        ' column "a" names the Tips_DT row that supplies "Тип". D_ko45 receives the same value.
        D_ko90.Text = Tips_DT.Rows(Vozd_DT.Rows(iocb(ComboBox6.Items.IndexOf(ComboBox6.Text))).Item("a")).Item("Тип")
        D_ko45.Text = D_ko90.Text
        eto_podbor = False
    End Sub
End Class
