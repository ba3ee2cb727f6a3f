' Handles a junction section of the form with an initial section A, a through-passage B and
' branches C and D: it sizes single branches through the form's shared calculation fields, checks
' the junction's area and flow ratios, and computes per-branch coefficients and losses. The layout
' routines show B, D or both, and testelement reads that visibility to decide which branches it
' zeroes and checks. testelement enables the six result buttons only when every ratio is within
' its limits, and each clear routine disables them again. The eto_podbor flag is raised while
' fields are written from code, and raschet_X_D returns at once while it is set.
Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region "КОТЛЫ"

    ''' <summary>
    ''' Copies branch C's flow and the shared vmax and t inputs into the general fields, resets
    ''' ComboBox2, sum and L, and runs press(1). The results are then copied back into C's fields,
    ''' including ComboBox1's selection. The flag is raised during the copy-back so that
    ''' raschet_X_D, which returns while the flag is set, does not run during these writes.
    ''' </summary>
    Private Sub podbor_X_C()
        g.Text = X_G_C.Text
        vmax.Text = X_vmax.Text
        t.Text = X_t.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        press(1)
        eto_podbor = True
        X_Combo_C.SelectedIndex = ComboBox1.SelectedIndex
        X_s_C.Text = s.Text
        X_v_C.Text = v.Text
        X_G_C.Text = g.Text
        X_t.Text = t.Text
        X_din_C.Text = z.Text
        eto_podbor = False
    End Sub

    ''' <summary>
    ''' Runs in the opposite direction to podbor_X_D: the user's choice in X_Combo_D is pushed into
    ''' ComboBox1 and press(2) runs, rather than press(1) choosing the selection. It does nothing
    ''' while a podbor routine or testelement holds the flag, or when no item is chosen for D.
    ''' </summary>
    Private Sub raschet_X_D()
        If eto_podbor Then Return
        If X_Combo_D.Text = "" Then Return
        g.Text = X_G_D.Text
        vmax.Text = X_vmax.Text
        t.Text = X_t.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        ComboBox1.SelectedIndex = X_Combo_D.SelectedIndex
        press(2)
        eto_podbor = True
        X_s_D.Text = s.Text
        X_v_D.Text = v.Text
        X_G_D.Text = g.Text
        X_t.Text = t.Text
        X_din_D.Text = z.Text
        eto_podbor = False
    End Sub

    ''' <summary>
    ''' Matches podbor_X_C for branch D. The flag stays raised while the selection and all the
    ''' values are copied back.
    ''' </summary>
    Private Sub podbor_X_D()
        g.Text = X_G_D.Text
        vmax.Text = X_vmax.Text
        t.Text = X_t.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        press(1)
        eto_podbor = True
        X_Combo_D.SelectedIndex = ComboBox1.SelectedIndex
        eto_podbor = False
        eto_podbor = True
        X_s_D.Text = s.Text
        X_v_D.Text = v.Text
        X_G_D.Text = g.Text
        X_t.Text = t.Text
        X_din_D.Text = z.Text
        eto_podbor = False
    End Sub

    ''' <summary>
    ''' Clears A's section, velocity and din fields and deselects its item. The flow field X_G_A is
    ''' left as it was. The shared clear then wipes every pair result and disables the result
    ''' buttons, so testelement must pass again before any recalculation.
    ''' </summary>
    Private Sub clear_XA()
        X_s_A.Text = ""
        X_v_A.Text = ""
        X_din_A.Text = ""
        X_Combo_A.SelectedIndex = -1
        clear_X_ABCD()
    End Sub

    Private Sub clear_XB()
        X_s_B.Text = ""
        X_v_B.Text = ""
        X_din_B.Text = ""
        X_Combo_B.SelectedIndex = -1
        clear_X_ABCD()
    End Sub

    Private Sub clear_XC()
        X_s_C.Text = ""
        X_v_C.Text = ""
        X_din_C.Text = ""
        X_Combo_C.SelectedIndex = -1
        clear_X_ABCD()
    End Sub

    Private Sub clear_XD()
        X_s_D.Text = ""
        X_v_D.Text = ""
        X_din_D.Text = ""
        X_Combo_D.SelectedIndex = -1
        clear_X_ABCD()
    End Sub

    ''' <summary>
    ''' Each result field is blanked and each of the six calculation buttons is disabled.
    ''' testelement is the code here that enables the buttons again, and it does so only after a
    ''' fully passing check.
    ''' </summary>
    Private Sub clear_X_ABCD()
        X_kms_N_AB.Text = ""
        X_kms_N_AC.Text = ""
        X_kms_N_AD.Text = ""

        X_kms_V_AB.Text = ""
        X_kms_V_AC.Text = ""
        X_kms_V_AD.Text = ""

        X_mes_N_AB.Text = ""
        X_mes_N_AC.Text = ""
        X_mes_N_AD.Text = ""

        X_mes_V_AB.Text = ""
        X_mes_V_AC.Text = ""
        X_mes_V_AD.Text = ""

        X_ras_N_AB.Enabled = False
        X_ras_N_AC.Enabled = False
        X_ras_N_AD.Enabled = False

        X_ras_V_AB.Enabled = False
        X_ras_V_AC.Enabled = False
        X_ras_V_AD.Enabled = False
    End Sub

    ''' <summary>
    ''' Four-way layout: shows every B and D control together with the AB and AD result controls.
    ''' The AC controls are not touched by any of the three layout routines.
    ''' </summary>
    Private Sub Show_ABCD()
        X_BBB.Visible = True
        X_DDD.Visible = True
        XN_B.Visible = True
        XN_D.Visible = True
        XN_SB.Visible = True
        XN_SD.Visible = True
        XV_B.Visible = True
        XV_D.Visible = True
        XV_SB.Visible = True
        XV_SD.Visible = True
        X_G_B.Visible = True
        X_s_B.Visible = True
        X_v_B.Visible = True
        X_din_B.Visible = True
        X_Combo_B.Visible = True
        X_podb_B.Visible = True
        X_G_D.Visible = True
        X_s_D.Visible = True
        X_v_D.Visible = True
        X_din_D.Visible = True
        X_Combo_D.Visible = True
        X_podb_D.Visible = True

        X_kms_N_AB.Visible = True
        X_kms_N_AD.Visible = True

        X_kms_V_AB.Visible = True
        X_kms_V_AD.Visible = True

        X_mes_N_AB.Visible = True
        X_mes_N_AD.Visible = True

        X_mes_V_AB.Visible = True
        X_mes_V_AD.Visible = True

        X_ras_N_AB.Visible = True
        X_ras_N_AD.Visible = True

        X_ras_V_AB.Visible = True
        X_ras_V_AD.Visible = True
    End Sub

    ''' <summary>
    ''' Three-way layout with the through-passage B and no D. Because X_DDD becomes hidden,
    ''' testelement skips the D ratio check and leaves D out of the report.
    ''' </summary>
    Private Sub Show_ABC()
        X_BBB.Visible = True
        X_DDD.Visible = False
        XN_B.Visible = True
        XN_D.Visible = False
        XN_SB.Visible = True
        XN_SD.Visible = False
        XV_B.Visible = True
        XV_D.Visible = False
        XV_SB.Visible = True
        XV_SD.Visible = False
        X_G_B.Visible = True
        X_s_B.Visible = True
        X_v_B.Visible = True
        X_din_B.Visible = True
        X_Combo_B.Visible = True
        X_podb_B.Visible = True
        X_G_D.Visible = False
        X_s_D.Visible = False
        X_v_D.Visible = False
        X_din_D.Visible = False
        X_Combo_D.Visible = False
        X_podb_D.Visible = False

        X_kms_N_AB.Visible = True
        X_kms_N_AD.Visible = False

        X_kms_V_AB.Visible = True
        X_kms_V_AD.Visible = False

        X_mes_N_AB.Visible = True
        X_mes_N_AD.Visible = False

        X_mes_V_AB.Visible = True
        X_mes_V_AD.Visible = False

        X_ras_N_AB.Visible = True
        X_ras_N_AD.Visible = False

        X_ras_V_AB.Visible = True
        X_ras_V_AD.Visible = False

    End Sub

    ''' <summary>
    ''' Layout without B. Hiding X_BBB makes testelement force B's section and flow to "0", and the
    ''' section is then replaced by A's section.
    ''' </summary>
    Private Sub Show_ACD()
        X_BBB.Visible = False
        X_DDD.Visible = True
        XN_B.Visible = False
        XN_D.Visible = True
        XN_SB.Visible = False
        XN_SD.Visible = True
        XV_B.Visible = False
        XV_D.Visible = True
        XV_SB.Visible = False
        XV_SD.Visible = True
        X_G_B.Visible = False
        X_s_B.Visible = False
        X_v_B.Visible = False
        X_din_B.Visible = False
        X_Combo_B.Visible = False
        X_podb_B.Visible = False
        X_G_D.Visible = True
        X_s_D.Visible = True
        X_v_D.Visible = True
        X_din_D.Visible = True
        X_Combo_D.Visible = True
        X_podb_D.Visible = True

        X_kms_N_AB.Visible = False
        X_kms_N_AD.Visible = True

        X_kms_V_AB.Visible = False
        X_kms_V_AD.Visible = True

        X_mes_N_AB.Visible = False
        X_mes_N_AD.Visible = True

        X_mes_V_AB.Visible = False
        X_mes_V_AD.Visible = True

        X_ras_N_AB.Visible = False
        X_ras_N_AD.Visible = True

        X_ras_V_AB.Visible = False
        X_ras_V_AD.Visible = True
    End Sub


#End Region

#Region "Расчеты X-А"

    ''' <summary>
    ''' Coefficient for the A-to-B pair, using C as the branch section and flow. The Double is
    ''' written to the text box and parsed back with CDbl, then multiplied by B's din value and
    ''' rounded to one decimal. For example, 0.35 × 12.4 = 4.34, which becomes 4.3. CLng throws on
    ''' text that is not numeric.
    ''' </summary>
    Private Sub X_ras_N_AB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_ras_N_AB.Click
        Dim s_prohod As Long
        Dim s_otvet, G_otvet, s_ishodnoe, G_ishodnoe As Long
        Dim kms As Double

        s_prohod = CLng(X_s_B.Text)
        s_otvet = CLng(X_s_C.Text)
        s_ishodnoe = CLng(X_s_A.Text)
        G_otvet = CLng(X_G_C.Text)
        G_ishodnoe = CLng(X_G_A.Text)

        kms = uni_for(f_na_pr, s_prohod, s_otvet, s_ishodnoe, G_otvet, G_ishodnoe)
        X_kms_N_AB.Text = kms

        X_mes_N_AB.Text = Math.Round(CDec(CDbl(X_kms_N_AB.Text) * CDbl(X_din_B.Text)), 1)
    End Sub

    ''' <summary>
    ''' Same as the AB handler, but it uses the branch formula f_na_ot and multiplies by C's din
    ''' value.
    ''' </summary>
    Private Sub X_ras_N_AC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_ras_N_AC.Click
        Dim s_prohod As Long
        Dim s_otvet, G_otvet, s_ishodnoe, G_ishodnoe As Long
        Dim kms As Double

        s_prohod = CLng(X_s_B.Text)
        s_otvet = CLng(X_s_C.Text)
        s_ishodnoe = CLng(X_s_A.Text)
        G_otvet = CLng(X_G_C.Text)
        G_ishodnoe = CLng(X_G_A.Text)

        kms = uni_for(f_na_ot, s_prohod, s_otvet, s_ishodnoe, G_otvet, G_ishodnoe)
        X_kms_N_AC.Text = kms

        X_mes_N_AC.Text = Math.Round(CDec(CDbl(X_kms_N_AC.Text) * CDbl(X_din_C.Text)), 1)
    End Sub

    ''' <summary>
    ''' Uses the branch formula with D's section and flow in place of C's, and multiplies by D's din
    ''' value.
    ''' </summary>
    Private Sub X_ras_N_AD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_ras_N_AD.Click
        Dim s_prohod As Long
        Dim s_otvet, G_otvet, s_ishodnoe, G_ishodnoe As Long
        Dim kms As Double

        s_prohod = CLng(X_s_B.Text)
        s_otvet = CLng(X_s_D.Text)
        s_ishodnoe = CLng(X_s_A.Text)
        G_otvet = CLng(X_G_D.Text)
        G_ishodnoe = CLng(X_G_A.Text)

        kms = uni_for(f_na_ot, s_prohod, s_otvet, s_ishodnoe, G_otvet, G_ishodnoe)

        X_kms_N_AD.Text = kms

        X_mes_N_AD.Text = Math.Round(CDec(CDbl(X_kms_N_AD.Text) * CDbl(X_din_D.Text)), 1)
    End Sub

    ''' <summary>
    ''' Matches X_ras_N_AB_Click but selects f_vs_pr for uni_for.
    ''' </summary>
    Private Sub X_ras_V_AB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_ras_V_AB.Click
        Dim s_prohod As Long
        Dim s_otvet, G_otvet, s_ishodnoe, G_ishodnoe As Long
        Dim kms As Double

        s_prohod = CLng(X_s_B.Text)
        s_otvet = CLng(X_s_C.Text)
        s_ishodnoe = CLng(X_s_A.Text)
        G_otvet = CLng(X_G_C.Text)
        G_ishodnoe = CLng(X_G_A.Text)

        kms = uni_for(f_vs_pr, s_prohod, s_otvet, s_ishodnoe, G_otvet, G_ishodnoe)
        X_kms_V_AB.Text = kms

        X_mes_V_AB.Text = Math.Round(CDec(CDbl(X_kms_V_AB.Text) * CDbl(X_din_B.Text)), 1)
    End Sub

    ''' <summary>
    ''' Matches X_ras_N_AC_Click but selects f_vs_ot.
    ''' </summary>
    Private Sub X_ras_V_AC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_ras_V_AC.Click
        Dim s_prohod As Long
        Dim s_otvet, G_otvet, s_ishodnoe, G_ishodnoe As Long
        Dim kms As Double

        s_prohod = CLng(X_s_B.Text)
        s_otvet = CLng(X_s_C.Text)
        s_ishodnoe = CLng(X_s_A.Text)
        G_otvet = CLng(X_G_C.Text)
        G_ishodnoe = CLng(X_G_A.Text)

        kms = uni_for(f_vs_ot, s_prohod, s_otvet, s_ishodnoe, G_otvet, G_ishodnoe)
        X_kms_V_AC.Text = kms

        X_mes_V_AC.Text = Math.Round(CDec(CDbl(X_kms_V_AC.Text) * CDbl(X_din_C.Text)), 1)
    End Sub

    ''' <summary>
    ''' Matches X_ras_N_AD_Click but selects f_vs_ot, again using D's section and flow.
    ''' </summary>
    Private Sub X_ras_V_AD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_ras_V_AD.Click
        Dim s_prohod As Long
        Dim s_otvet, G_otvet, s_ishodnoe, G_ishodnoe As Long
        Dim kms As Double

        s_prohod = CLng(X_s_B.Text)
        s_otvet = CLng(X_s_D.Text)
        s_ishodnoe = CLng(X_s_A.Text)
        G_otvet = CLng(X_G_D.Text)
        G_ishodnoe = CLng(X_G_A.Text)

        kms = uni_for(f_vs_ot, s_prohod, s_otvet, s_ishodnoe, G_otvet, G_ishodnoe)

        X_kms_V_AD.Text = kms

        X_mes_V_AD.Text = Math.Round(CDec(CDbl(X_kms_V_AD.Text) * CDbl(X_din_D.Text)), 1)
    End Sub

#End Region

#Region "Ответвления по ВСН"

    ''' <summary>
    ''' Normalizes the inputs, rejects unusable data, checks the area ratios against the min/max
    ''' limits, writes the report to OUTTEXT8 and enables the result buttons when no ratio fails.
    ''' </summary>
    Private Sub testelement() 'Проверка элементов
        Dim isOKc As Byte ' Результат проверки Fо(c)
        Dim isOKp As Byte ' Результат проверки Fп
        Dim isOKd As Byte ' Результат проверки Fо(d)

        Dim s_prohod As Long ' Сечение протока
        Dim s_otvet_1 As Long ' Сечение ответвления 1
        Dim s_otvet_2 As Long ' Сечение ответвления 2
        Dim s_ishodnoe As Long ' Исходное сечение
        Dim G_ishodnoe As Long ' Расход исходного участка
        Dim G_prohod As Long ' Расход протока
        Dim G_otvet1 As Long ' Расход 1 ответвления
        Dim G_otvet2 As Long ' Расход 2 ответвления

        Dim F_p As Decimal ' Fп
        Dim F_o_c As Decimal ' Fо(c)
        Dim L_o_c As Decimal ' Lо(c)
        Dim F_o_d As Decimal ' Fо(d)
        Dim L_o_d As Decimal ' Lо(d)

        ' Held raised while blank fields are filled in, so that raschet_X_D returns at once during
        ' these writes.
        eto_podbor = True

        ' With B hidden, B is zeroed. The next step then copies A's section into B, so the
        ' junction is treated as having a passage the same size as A. For example, with A = 500, B
        ' becomes 500 and Fп = 1.
        If Not X_BBB.Visible Then
            X_s_B.Text = "0"
            X_G_B.Text = "0"
        End If

        ' Val gives 0 for blank or non-numeric text, so these lines turn such fields into "0"
        ' before CLng. An empty B section takes A's value instead of 0.
        If Val(X_s_A.Text) = 0 Then
            X_s_A.Text = "0"
        End If
        If Val(X_s_B.Text) = 0 Then
            X_s_B.Text = X_s_A.Text
        End If
        If Val(X_s_C.Text) = 0 Then
            X_s_C.Text = "0"
        End If
        If Val(X_s_D.Text) = 0 Then
            X_s_D.Text = "0"
        End If

        If Val(X_G_A.Text) = 0 Then
            X_G_A.Text = "0"
        End If
        If Val(X_G_B.Text) = 0 Then
            X_G_B.Text = "0"
        End If
        If Val(X_G_C.Text) = 0 Then
            X_G_C.Text = "0"
        End If
        If Val(X_G_D.Text) = 0 Then
            X_G_D.Text = "0"
        End If

        eto_podbor = False

        s_prohod = CLng(X_s_B.Text)
        s_otvet_1 = CLng(X_s_C.Text)
        s_otvet_2 = CLng(X_s_D.Text)
        s_ishodnoe = CLng(X_s_A.Text)
        G_otvet1 = CLng(X_G_C.Text)
        G_otvet2 = CLng(X_G_D.Text)
        G_ishodnoe = CLng(X_G_A.Text)
        G_prohod = CLng(X_G_B.Text)

        isOKp = 0
        isOKc = 0
        isOKd = 0

        ' Rejects the data when the passage section, the initial section or the initial flow is
        ' zero; this also keeps the divisions below from dividing by zero. It also rejects the
        ' data when flows do not balance. Example: A = 1000 with B = 600, C = 400 and D = 0
        ' passes, while A = 1000 with B = 600 and C = 300 fails with the extra message asking to
        ' check the air flows.
        If s_prohod = 0 Or s_ishodnoe = 0 Or G_ishodnoe = 0 Or _
            Not G_ishodnoe = G_prohod + G_otvet1 + G_otvet2 Then
            OUTTEXT8.Clear()
            OUTTEXT8.AppendText("*** ОШИБКА ***" & vbNewLine)
            OUTTEXT8.AppendText("К расчету представлены неверные данные!" & vbNewLine)
            If Not G_ishodnoe = G_prohod + G_otvet1 + G_otvet2 Then
                OUTTEXT8.AppendText("Проверьте расходы воздуха!")
            End If
            Return
        End If
        ' The new report replaces what an earlier check wrote.
        OUTTEXT8.Clear()

        ' Runs only when find_tips is 1, as start_VE sets it. Each selected item is traced through
        ' iocb and Vozd_DT column "a" to a Tips_DT row's "Тип". A section with no selection copies
        ' A's type, so only sections that are actually selected can trigger the warning. If A is
        ' unselected, its type stays 0.
        If find_tips = 1 Then ' Идет поиск типов разветвлений
            Dim otvets(3) As Short
            If Not X_Combo_A.SelectedIndex <= -1 Then
                otvets(0) = Tips_DT.Rows(Vozd_DT.Rows(iocb(X_Combo_A.Items.IndexOf(X_Combo_A.Text)))("a"))("Тип")
            End If
            If Not X_Combo_B.SelectedIndex <= -1 Then
                otvets(1) = Tips_DT.Rows(Vozd_DT.Rows(iocb(X_Combo_B.Items.IndexOf(X_Combo_B.Text)))("a"))("Тип")
            Else
                otvets(1) = otvets(0)
            End If
            If Not X_Combo_C.SelectedIndex <= -1 Then
                otvets(2) = Tips_DT.Rows(Vozd_DT.Rows(iocb(X_Combo_C.Items.IndexOf(X_Combo_C.Text)))("a"))("Тип")
            Else
                otvets(2) = otvets(0)
            End If
            If Not X_Combo_D.SelectedIndex <= -1 Then
                otvets(3) = Tips_DT.Rows(Vozd_DT.Rows(iocb(X_Combo_D.Items.IndexOf(X_Combo_D.Text)))("a"))("Тип")
            Else
                otvets(3) = otvets(0)
            End If
            If Not ((otvets(0) = otvets(1)) And (otvets(0) = otvets(2)) And (otvets(0) = otvets(3))) Then
                OUTTEXT8.AppendText("*** Предупреждение ***" & vbNewLine)
                OUTTEXT8.AppendText("Высота всех участков должна быть одинаковой!" & vbNewLine)
            End If
        End If

        ' `/` on two Longs yields a Double, which is converted to Decimal and rounded to two
        ' places. Example: 400 / 500 gives Fп = 0.8. Lо values are flow shares, for example 400 /
        ' 1000 = 0.4.
        F_p = Math.Round(CDec(s_prohod / s_ishodnoe), 2)
        F_o_c = Math.Round(CDec(s_otvet_1 / s_ishodnoe), 2)
        L_o_c = Math.Round(CDec(G_otvet1 / G_ishodnoe), 2)
        F_o_d = Math.Round(CDec(s_otvet_2 / s_ishodnoe), 2)
        L_o_d = Math.Round(CDec(G_otvet2 / G_ishodnoe), 2)

        ' Status codes are 0 when in range, 1 when below the minimum (the section should grow) and
        ' 2 when above the maximum (the section should shrink). Fп uses the min_fp/max_fp pair and
        ' both branches share min_fo/max_fo.
        If F_p < min_fp Then isOKp = 1
        If F_p > max_fp Then isOKp = 2

        If F_o_c < min_fo Then isOKc = 1
        If F_o_c > max_fo Then isOKc = 2

        ' Branch D is judged only when its controls are visible, so a hidden D can never block the
        ' buttons.
        If F_o_d < min_fo And X_DDD.Visible Then isOKd = 1
        If F_o_d > max_fo And X_DDD.Visible Then isOKd = 2

        OUTTEXT8.AppendText("Расчет ответвления по ВСН 353-86" & vbNewLine)
        OUTTEXT8.AppendText("<Контрольные данные>:" & vbNewLine)
        OUTTEXT8.AppendText(r_dann8)
        OUTTEXT8.AppendText("<Расчетные данные>:" & vbNewLine)
        OUTTEXT8.AppendText("Fп = " & F_p & vbNewLine)
        OUTTEXT8.AppendText("Fо(c) = " & F_o_c & vbNewLine)
        OUTTEXT8.AppendText("Lо(c) = " & L_o_c & vbNewLine)
        If X_DDD.Visible Then
            OUTTEXT8.AppendText("Fо(d) = " & F_o_d & vbNewLine)
            OUTTEXT8.AppendText("Lо(d) = " & L_o_d & vbNewLine)
        End If
        OUTTEXT8.AppendText("*(c)или(d)-ответвления см.рис." & vbNewLine)

        If Not isOKp = 0 Then
            OUTTEXT8.AppendText("***ОШИБКА ***" & vbNewLine)
            OUTTEXT8.AppendText("Fп - вне допустимого диапазона значений" & vbNewLine)
            If isOKp = 1 Then OUTTEXT8.AppendText("/Требуется увеличить сечение протока [B]/" & vbNewLine)
            If isOKp = 2 Then OUTTEXT8.AppendText("/Требуется уменьшить сечение протока [B]/" & vbNewLine)
        End If

        If Not isOKc = 0 Then
            OUTTEXT8.AppendText("***ОШИБКА ***" & vbNewLine)
            OUTTEXT8.AppendText("Fо(c) - вне допустимого диапазона значений" & vbNewLine)
            If isOKc = 1 Then OUTTEXT8.AppendText("/Требуется увеличить сечение ответвления [C]/" & vbNewLine)
            If isOKc = 2 Then OUTTEXT8.AppendText("/Требуется уменьшить сечение ответвления [C]/" & vbNewLine)
        End If

        If Not isOKd = 0 Then
            OUTTEXT8.AppendText("***ОШИБКА ***" & vbNewLine)
            OUTTEXT8.AppendText("Fо(d) - вне допустимого диапазона значений" & vbNewLine)
            If isOKd = 1 Then OUTTEXT8.AppendText("/Требуется увеличить сечение ответвления [D]/" & vbNewLine)
            If isOKd = 2 Then OUTTEXT8.AppendText("/Требуется уменьшить сечение ответвления [D]/" & vbNewLine)
        End If

        ' Every code is 0 or more, so a zero sum means all checks passed. Only then are the six
        ' calculation buttons enabled.
        If (isOKp + isOKc + isOKd) = 0 Then
            X_ras_N_AB.Enabled = True
            X_ras_N_AC.Enabled = True
            X_ras_N_AD.Enabled = True

            X_ras_V_AB.Enabled = True
            X_ras_V_AC.Enabled = True
            X_ras_V_AD.Enabled = True

            OUTTEXT8.AppendText("КНОПКИ РАСЧЕТА АКТИВИРОВАНЫ >>>")
        End If

    End Sub

    ''' <summary>
    ''' The prepare button only starts the check, and it is that check which enables the calculation
    ''' buttons.
    ''' </summary>
    Private Sub Podgot8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Podgot8.Click
        testelement()
    End Sub

#End Region


    ''' <summary>
    ''' Sets find_tips to 1 so later checks compare section types, then calls create_vvs and shows
    ''' alef_ve.
    ''' </summary>
    Private Sub start_VE()
        find_tips = 1
        create_vvs()
        alef_ve.Show()
    End Sub

    ''' <summary>
    ''' Computes HH × (3463/(273+tcol) − 3463/(273+thot)), rounded to three decimals. Example: HH =
    ''' 10, thot = 20, tcol = −20 gives 13.687747 − 11.819113 = 1.868634, times 10, which rounds to
    ''' 18.686. The result is negative when tcol exceeds thot, and a temperature of −273 divides by
    ''' zero, which throws for Decimal.
    ''' </summary>
    Private Function estest(ByVal HH As Decimal, ByVal thot As Decimal, ByVal tcol As Decimal) As Decimal
        estest = HH * (3463 / (273 + tcol) - 3463 / (273 + thot))
        estest = Math.Round(estest, 3)
    End Function

End Class
