' Handles the form's natural-ventilation check, heater sizing, and throttle-damper and diaphragm
' sizing. Most sections reuse one shared duct calculator: they write flow (g), velocity limit
' (vmax), temperature (t), roughness (ComboBox2), resistance sum (sum) and length (L) into its
' controls, call press, and read back final, s, v, z, srasch and the duct index in ComboBox1. As
' used here, press(1) runs before ComboBox1 is read back as a pick, while press(2) runs after
' ComboBox1 has been set from a section's own list. The shared flag eto_podbor is raised while
' results are copied back, so the handlers that check it return early instead of recomputing or
' clearing. Heater sizing in KAL_rasch_Click is self-contained arithmetic on its own text boxes.
Imports Microsoft.Win32
Imports System.Drawing.Printing
Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region "======= РАСЧЕТ - ВЕНТ. ОБОРУДОВАНИЕ ========"

    ''' <summary>
    ''' Computes the loss for ducts already chosen. The horizontal run (z_g+z_r+z_o over L_g, duct
    ''' from ComboBox2_VE) and the vertical channel (z_v+z_a over H_v, duct from ComboBox1_VE) each
    ''' go through press(2), and their final values are summed into syst. The estest value is shown
    ''' beside it in grav. The velocity limit is reset to maxmax_v first.
    ''' </summary>
    Private Function VE_Raschet()
        syst.Text = ""
        grav.Text = ""
        ' Both duct lists need a pick; this exit comes before eto_podbor is raised, so the flag is
        ' left as it was.
        If ComboBox1_VE.SelectedIndex < 0 Then Label5_VE.Text = "*** ОШИБКА ***" & vbCrLf & "Выберете воздуховоды из выпадающего списка !" : Exit Function
        If ComboBox2_VE.SelectedIndex < 0 Then Label5_VE.Text = "*** ОШИБКА ***" & vbCrLf & "Выберете воздуховоды из выпадающего списка !" : Exit Function


        eto_podbor = True

        vmax.Text = CStr(maxmax_v)
        g.Text = G_VE.Text
        t.Text = t_v.Text

        ComboBox2.Text = k_g.Text
        sum.Text = CStr(CDec(z_g.Text) + CDec(z_r.Text) + CDec(z_o.Text))
        L.Text = L_g.Text
        ComboBox1.SelectedIndex = ComboBox2_VE.SelectedIndex
        press(2)

        ' final has to be kept now, because the second press(2) overwrites it.
        Dim pot As Decimal = CDec(final.Text)

        sum.Text = CStr(CDec(z_v.Text) + CDec(z_a.Text))
        L.Text = H_v.Text
        ComboBox1.SelectedIndex = ComboBox1_VE.SelectedIndex
        press(2)

        pot = pot + CDec(final.Text)
        syst.Text = pot
        grav.Text = estest(H_v.Text, t_v.Text, t_n.Text)


        eto_podbor = False
        ' Copies g back so G_VE shows the flow the shared calculator last held.
        G_VE.Text = g.Text        'при отладке включить
    End Function

    ''' <summary>
    ''' Lowers the velocity limit from 3 in steps of 0.05 until the combined loss of both runs is no
    ''' more than gr. On each pass press(1) picks a duct for each run, and the picks are stored in
    ''' ComboBox2_VE and ComboBox1_VE. Example: if the loss first reaches gr or below at limit 1.2,
    ''' that pass's ducts stay selected and syst shows its loss.
    ''' </summary>
    Private Function VE_Podbor()
        eto_podbor = True
        Dim gr As Decimal
        Dim otk As Boolean = False
        gr = estest(H_v.Text, t_v.Text, t_n.Text)


        g.Text = G_VE.Text
        t.Text = t_v.Text
        ComboBox2.Text = k_g.Text

        Dim pot As Decimal

        ' The counter is a Single, so repeated subtraction of 0.05 carries binary rounding; about
        ' 60 passes run from 3 down.
        For i As Single = 3 To 0.05 Step -0.05

            vmax.Text = CStr(i)
            sum.Text = CStr(CDec(z_g.Text) + CDec(z_r.Text) + CDec(z_o.Text))
            L.Text = L_g.Text
            press(1)
            ' Must be saved before the vertical run reuses ComboBox1.
            ComboBox2_VE.SelectedIndex = ComboBox1.SelectedIndex
            pot = CDec(final.Text)
            sum.Text = CStr(CDec(z_v.Text) + CDec(z_a.Text))
            L.Text = H_v.Text
            press(1)
            ComboBox1_VE.SelectedIndex = ComboBox1.SelectedIndex
            pot = pot + CDec(final.Text)
            G_VE.Text = g.Text        'при отладке включить


            ' Stops at the first, and therefore highest, limit that meets gr.
            If pot <= gr Then otk = True : Exit For
            ' Progress grows as the limit falls: 3 gives 0, 2 gives 100, 0.05 gives 295.
            ProgressBar1.Value = 300 - (i * 100)
        Next

        ProgressBar1.Value = 300
        If otk = True Then
            syst.Text = CStr(pot)
            grav.Text = CStr(gr)
        Else
            ' No limit was low enough. VE_Raschet recomputes with the ducts left by the last pass
            ' and with maxmax_v as the limit, then shows that loss.
            VE_Raschet()
        End If

        eto_podbor = False

    End Function

    Private Sub PUSK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PUSK.Click
        ' A failed check leaves TestVE's message in Label5_VE and stops here.
        If TestVE() > 0 Then Exit Sub
        VE_Podbor()
    End Sub

    Private Sub RASVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RASVE.Click
        If TestVE() > 0 Then Exit Sub

        VE_Raschet()
    End Sub

#End Region


    ''' <summary>
    ''' Returns 1 on the first problem found and 0 when every check passes. Blanks are tested first,
    ''' and the ElseIf chain reports only one range error. Val reads only a leading number with a
    ''' dot as the separator, so "18,5" is tested as 18, and text such as "abc" is tested as 0,
    ''' which fails the inner-temperature and flow ranges.
    ''' </summary>
    Private Function TestVE() As Byte
        Dim otv As Byte = 0
        If t_v.Text = "" Then otv = 1
        If t_n.Text = "" Then otv = 1
        If G_VE.Text = "" Then otv = 1
        If k_g.Text = "" Then otv = 1
        If z_r.Text = "" Then otv = 1
        If z_g.Text = "" Then otv = 1
        If z_o.Text = "" Then otv = 1
        If z_v.Text = "" Then otv = 1
        If z_a.Text = "" Then otv = 1
        If L_g.Text = "" Then otv = 1
        If H_v.Text = "" Then otv = 1


        If otv = 1 Then
            Label5_VE.Text = "*** ОШИБКА ***" & vbCrLf & "Одно из полей не заполнено!"
        ElseIf Val(t_v.Text) < 12 Or Val(t_v.Text) > 40 Then
            Label5_VE.Text = "*** ОШИБКА ***" & vbCrLf & "Проверьте внутреннюю температуру!"
            otv = 1
        ElseIf Val(t_n.Text) < -50 Or Val(t_n.Text) > 10 Then
            Label5_VE.Text = "*** ОШИБКА ***" & vbCrLf & "Проверьте наружную температуру!"
            MsgBox(Val(t_n.Text))
            otv = 1
        ElseIf Val(H_v.Text) < 1 Then
            Label5_VE.Text = "*** ОШИБКА ***" & vbCrLf & "Высота канала меньше 1 метра!"
            otv = 1
        ElseIf Val(G_VE.Text) < 10 Or Val(G_VE.Text) > 500 Then
            Label5_VE.Text = "*** ОШИБКА ***" & vbCrLf & "Расход воздуха выше или ниже допустимого(10-500)"
            otv = 1
        End If

        Return (otv)
    End Function

    ''' <summary>
    ''' Sizes a heater: the heat load comes from air flow and temperature rise, then water flow is
    ''' found for a dry and an irrigated section, plus a pipe diameter. Inputs are clamped and
    ''' written back, so the shown values match the ones used.
    ''' </summary>
    Private Sub KAL_rasch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAL_rasch.Click
        Try

            Dim L, tn, tv, Q, tg_su, G_su, th_su, tg_ts, th_ts, G_ts, diam As Decimal
            ' Assigning text to Decimal converts by the current culture; non-numeric text throws
            ' and ends in the Catch.
            L = KAL_L.Text
            tn = KAL_tn.Text
            tv = KAL_tv.Text


            If L < 0 Then L = 100
            If tn > 15 Then tn = 15
            If tn < -70 Then tn = -70
            ' tv is forced at least 1 above tn, then capped at 50. Since tn is at most 15, the cap
            ' cannot undo the first step.
            If tv < tn Then tv = tn + 1
            If tv > 50 Then tv = 50

            'новый расчет 
            Q = 1.2 * (L / 3600) * (tv - tn)


            ' Q above is 1.2 × flow per second × temperature rise; for example, L=3600, tn=-20,
            ' tv=20 gives 1.2×1×40 = 48.
            KAL_L.Text = L
            KAL_tn.Text = tn
            KAL_tv.Text = tv
            KAL_Q.Text = Math.Round(Q, 1)

            '=================  СУХАЯ ЧАСТЬ



            tg_su = KAL_tg_su.Text
            th_su = KAL_th_su.Text
            If tg_su < 55 Then tg_su = 55
            If tg_su > 100 Then tg_su = 100
            If th_su < 40 Then th_su = 40
            ' A return temperature above supply is set 7 below supply. Equal temperatures are
            ' kept, which makes the divisor below zero; that throws into the Catch.
            If th_su > tg_su Then th_su = tg_su - 7


            ' Water flow from Q, with 4.187 as the heat capacity of water. For example, Q=48 with
            ' 95/70 gives 3.6×48000/(25×4.187) ≈ 1650.8.
            G_su = 3.6 * (Q * 1000 / ((tg_su - th_su) * 4.187))
            KAL_tg_su.Text = tg_su
            KAL_th_su.Text = th_su
            KAL_G_su.Text = Math.Round(G_su, 1)

            '=========================  ОРОШУЕМАЯ ЧАСТЬ

            tg_ts = KAL_tg_ts.Text
            th_ts = KAL_th_ts.Text

            If tg_ts < 55 Then tg_ts = 55
            If tg_ts > 200 Then tg_ts = 200
            If th_ts < 40 Then th_ts = 40
            If th_ts > tg_ts Then th_ts = tg_ts - 7


            ' Same formula with the irrigated section's temperatures, whose supply may go up to
            ' 200.
            G_ts = 3.6 * (Q * 1000 / ((tg_ts - th_ts) * 4.187))
            KAL_tg_ts.Text = tg_ts
            KAL_th_ts.Text = th_ts
            KAL_G_ts.Text = Math.Round(G_ts, 1)

            '==========================  ДИАМЕТР ВОЗД. 

            diam = (4 * ((3.6 * (Q * 1000 / ((tg_ts - th_ts) * 4.187))) / 3600 / 0.6 / 1000) / pi) ^ 0.5 * 1000

            ' diam above recomputes G_ts and turns it into volume per second using a density of
            ' 1000. It then takes the cross-section at velocity 0.6 and returns the round diameter
            ' ×1000; G_ts 1650.8 gives about 31.
            KAL_diam.Text = Math.Round(diam)
        Catch ex As Exception
            msgred("Ошибка во введенных данных!")
            Timer2.Start()
            Exit Sub
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("mailto:support@ventcalc.example")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("mailto:office@company.example")
    End Sub

    Private Sub Label264_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label264.Click
        System.Diagnostics.Process.Start("mailto:support@ventcalc.example")
    End Sub

    Private Sub Label269_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("www.abok.ru")
    End Sub

    Private Sub KAL_L_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAL_L.TextChanged

    End Sub

    Private Sub KAL_tn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAL_tn.TextChanged

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("www.company.example")
    End Sub


#Region " ПОДБОР ДРОССЕЛЬНЫХ КЛАПАНОВ "

    ''' <summary>
    ''' Clears the damper outputs so earlier results do not stay beside changed inputs.
    ''' </summary>
    Private Sub clear_droskl()
        s_drkl.Text = ""
        v_drkl.Text = ""
        z_drkl.Text = ""
        srasch_drkl.Text = ""
        mes_drkl.Text = ""
        kms_drkl.Text = ""
        alfa_drkl.Text = ""
    End Sub

    ''' <summary>
    ''' Lets the shared calculator pick a duct for the damper's flow, velocity limit and
    ''' temperature. Roughness is 0,1, and the resistance sum and length are zero.
    ''' </summary>
    Private Sub podbor_droskl()
        clear_droskl()
        g.Text = g_drkl.Text
        vmax.Text = vmax_drkl.Text
        t.Text = t_drkl.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        press(1)
        ' Raised before ComboBox8 and the inputs are set, so raschet_droskl and the g_drkl/t_drkl
        ' TextChanged handlers return at once instead of recomputing or clearing these fields.
        eto_podbor = True
        ComboBox8.SelectedIndex = ComboBox1.SelectedIndex

        srasch_drkl.Text = srasch.Text
        s_drkl.Text = s.Text
        v_drkl.Text = v.Text
        g_drkl.Text = g.Text
        vmax_drkl.Text = vmax.Text
        t_drkl.Text = t.Text
        z_drkl.Text = z.Text
        eto_podbor = False
    End Sub

    Private Sub podbor_drkl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_drkl.Click
        podbor_droskl()
    End Sub

    ''' <summary>
    ''' Rebuilds the duct list for the chosen shape via find_tips and create_vvs. ComboBox7 is
    ''' filled with the values later passed to tdk: 1 alone for round, 1 to 5 for rectangular.
    ''' </summary>
    Private Sub krpr_droskl()
        clear_droskl()

        If krug_drkl.Checked = True Then
            find_tips = 0
            create_vvs()
            ComboBox7.Items.Clear()
            ComboBox7.Items.Add(1)
            ComboBox7.SelectedIndex = 0
        End If

        If pryam_drkl.Checked = True Then
            find_tips = 1
            create_vvs()
            ComboBox7.Items.Clear()
            ComboBox7.Items.Add(1)
            ComboBox7.Items.Add(2)
            ComboBox7.Items.Add(3)
            ComboBox7.Items.Add(4)
            ComboBox7.Items.Add(5)
            ComboBox7.SelectedIndex = 0
        End If
    End Sub

    Private Sub krug_drkl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krug_drkl.CheckedChanged
        ' Reacts only while bet_6 is visible.
        If bet_6.Visible = True Then krpr_droskl()
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        raschet_droskl()
    End Sub

    ''' <summary>
    ''' Recalculates with press(2) for a duct the user picks in ComboBox8. Unlike podbor_droskl, it
    ''' does not write vmax_drkl back.
    ''' </summary>
    Private Sub raschet_droskl()
        If eto_podbor = True Then Exit Sub
        clear_droskl()
        If ComboBox8.Text = "" Then Exit Sub

        g.Text = g_drkl.Text
        vmax.Text = vmax_drkl.Text
        t.Text = t_drkl.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        ComboBox1.SelectedIndex = ComboBox8.SelectedIndex
        press(2)
        eto_podbor = True

        srasch_drkl.Text = srasch.Text
        s_drkl.Text = s.Text
        v_drkl.Text = v.Text
        g_drkl.Text = g.Text
        t_drkl.Text = t.Text
        z_drkl.Text = z.Text
        eto_podbor = False
    End Sub

    Private Sub Pryamaya_drkl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pryamaya_drkl.CheckedChanged
        If bet_6.Visible = True Then PrObr_drkl()
    End Sub

    Private Sub PrObr_drkl()
        If (Pryamaya_drkl.Checked = True) Then labeldata_drkl.Text = "Погасить давление, Па"
        If (Obratnaya_drkl.Checked = True) Then labeldata_drkl.Text = "Угол α="
    End Sub

    ''' <summary>
    ''' Reverse mode takes an angle and gives the damper's loss. Direct mode scans angles for the
    ''' first one whose loss reaches a target. Both multiply z_drkl by the coefficient from
    ''' tdk(angle, ComboBox7 value).
    ''' </summary>
    Private Sub raschet_drkl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet_drkl.Click
        If data_drkl.Text = "" Then Exit Sub
        If z_drkl.Text = "" Then Exit Sub

        If Obratnaya_drkl.Checked = True Then
            Dim m As Short 'высота травер
            Dim h As Short 'найденный угол
            m = ComboBox7.SelectedItem
            ' CShort rounds fractions and throws on non-numeric text; the angle is then clamped to
            ' 0–90.
            h = CShort(data_drkl.Text)

            If h < 0 Then h = 0
            If h > 90 Then h = 90

            alfa_drkl.Text = CStr(h)
            kms_drkl.Text = tdk(h, m)
            mes_drkl.Text = Math.Round(CDec(kms_drkl.Text) * CDec(z_drkl.Text), 1)
            ' Losses above 5000 are shown as infinite.
            If CDbl(mes_drkl.Text) > 5000 Then mes_drkl.Text = "∞"
        End If

        If (Pryamaya_drkl.Checked = True) Then
            '=========================================================================================
            '                               ДРОСС. КЛАПАНА ПРЯМЫЕ  
            '=========================================================================================
            Dim h As Short '    погасить давление
            Dim m As Short '     высота травер
            Dim kms As Decimal
            Dim mesp As Decimal

            m = ComboBox7.SelectedItem
            ' h is Short, so a fractional target is rounded.
            h = data_drkl.Text

            ' Tries whole degrees from 0 to 90 and stops at the first angle where tdk(i,m)×z
            ' reaches h. For example, z=10 and h=150 stop at the first coefficient of at least 15.
            ' If no angle reaches h, the outputs keep their previous contents.
            For i As Short = 0 To 90
                kms = tdk(i, m)
                mesp = kms * CDec(z_drkl.Text)

                If h <= mesp Then
                    alfa_drkl.Text = CStr(i)
                    kms_drkl.Text = kms
                    mes_drkl.Text = Math.Round(mesp, 1)
                    Exit Sub
                End If
            Next



        End If


    End Sub

    Private Sub g_drkl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g_drkl.TextChanged
        If eto_podbor = True Then Exit Sub
        clear_droskl()
    End Sub

    Private Sub t_drkl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_drkl.TextChanged
        If eto_podbor = True Then Exit Sub
        clear_droskl()
    End Sub

#End Region

#Region "ДИАФРАГМЫ"

    Private Sub clear_drd()
        s_drd.Text = ""
        v_drd.Text = ""
        z_drd.Text = ""
        srasch_drd.Text = ""
        mes_drd.Text = ""
        kms_drd.Text = ""
        diam_drd.Text = ""
        fnaf_drd.Text = ""
    End Sub

    ''' <summary>
    ''' Same duct pick as podbor_droskl, for the diaphragm section and ComboBox10.
    ''' </summary>
    Private Sub podbor_drdiafr()
        clear_drd()
        g.Text = g_drd.Text
        vmax.Text = vmax_drd.Text
        t.Text = t_drd.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        press(1)
        eto_podbor = True
        ComboBox10.SelectedIndex = ComboBox1.SelectedIndex

        srasch_drd.Text = srasch.Text
        s_drd.Text = s.Text
        v_drd.Text = v.Text
        g_drd.Text = g.Text
        vmax_drd.Text = vmax.Text
        t_drd.Text = t.Text
        z_drd.Text = z.Text
        eto_podbor = False
    End Sub

    ''' <summary>
    ''' Same shape switch as for dampers, without a ComboBox7 list.
    ''' </summary>
    Private Sub krpr_drd()
        clear_drd()

        If krug_drd.Checked = True Then
            find_tips = 0
            create_vvs()
        End If

        If pryam_drd.Checked = True Then
            find_tips = 1
            create_vvs()

        End If
    End Sub

    Private Sub podbor_drd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles podbor_drd.Click
        podbor_drdiafr()
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        raschet_drdiafr()
    End Sub

    Private Sub raschet_drdiafr()
        If eto_podbor = True Then Exit Sub
        clear_drd()
        If ComboBox10.Text = "" Then Exit Sub

        g.Text = g_drd.Text
        vmax.Text = vmax_drd.Text
        t.Text = t_drd.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        ComboBox1.SelectedIndex = ComboBox10.SelectedIndex
        press(2)
        eto_podbor = True

        srasch_drd.Text = srasch.Text
        s_drd.Text = s.Text
        v_drd.Text = v.Text
        g_drd.Text = g.Text
        t_drd.Text = t.Text
        z_drd.Text = z.Text
        eto_podbor = False
    End Sub

    Private Sub krug_drd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krug_drd.CheckedChanged
        If bet_7.Visible = True Then krpr_drd()
    End Sub

    ''' <summary>
    ''' Unlike the shape handler, this runs without a bet_7 visibility check.
    ''' </summary>
    Private Sub pryamaya_drd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pryamaya_drd.CheckedChanged
        PrObr_drd()

    End Sub


    ''' <summary>
    ''' Direct mode takes a pressure to dissipate and disables the two reverse input choices.
    ''' Reverse mode enables them and labels the input as either a hole diameter or an area ratio.
    ''' </summary>
    Private Sub PrObr_drd()
        If pryamaya_drd.Checked = True Then
            labeldata_drd.Text = "Погасить давление, Па"
            zdiam_drd.Enabled = False
            zfnaf_drd.Enabled = False

        End If
        If Obratnaya_drd.Checked = True Then
            zdiam_drd.Enabled = True
            zfnaf_drd.Enabled = True
            If zdiam_drd.Checked = True Then labeldata_drd.Text = "Диаметр отв. диафр.мм"
            If zfnaf_drd.Checked = True Then labeldata_drd.Text = "Fо/Fп ="
        End If
    End Sub


    Private Sub zdiam_drd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zdiam_drd.CheckedChanged
        PrObr_drd()
    End Sub

    ''' <summary>
    ''' Sizes a diaphragm from the duct pressure z_drd and the duct area s_drd. The coefficient is
    ''' ((1 + 0.707√(1−f) − f)²)/f², where f is the hole-to-duct area ratio. For example, f=0.5
    ''' gives about 4.0, so z=20 gives a loss of about 80.
    ''' </summary>
    Private Sub raschet_drd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles raschet_drd.Click
        If z_drd.Text = "" Then Exit Sub
        If CDec(z_drd.Text) < 0.1 Then Exit Sub
        If ComboBox10.SelectedIndex < 0 Then Exit Sub
        If data_drd.Text = "" Then Exit Sub

        If pryamaya_drd.Checked = True Then
            ' tip is the "Тип" value of the Tips_DT row that the selected Vozd_DT entry points to
            ' through column a. It bounds the largest hole diameter tried.
            Dim tip As Short = Tips_DT.Rows((Vozd_DT.Rows(iocb(ComboBox10.SelectedIndex))("a")))("Тип")
            Dim st As Decimal = data_drd.Text
            If st < 1 Then st = 1
            If st > 1000 Then st = 1000

            Dim fkr, fnaf, mesp As Decimal
            Dim fkr1 As Integer

            ' Goes from the largest hole down to 25 in steps of 1. A smaller hole gives a larger
            ' coefficient, so the first diameter whose loss reaches st is the largest one that
            ' dissipates it. Each pass writes its values, so when tip is at least 25 and none
            ' qualifies, diameter 25 stays shown.
            For i As Short = tip To 25 Step -1 'от большего к меньшему (новая таблица) 
                ' fkr1 is an Integer, so the hole area is rounded to a whole number, and the ratio
                ' is then rounded to 2 places.
                fkr1 = pi * (i ^ 2) / 4
                fkr = Math.Round(CDec(fkr1 / s_drd.Text), 2)
                fnaf = Math.Round(CDec((1 + 0.707 * ((1 - fkr) ^ 0.5) - fkr) ^ 2 / fkr ^ 2), 4)
                fnaf_drd.Text = fkr
                diam_drd.Text = i
                kms_drd.Text = Math.Round(fnaf, 2)
                mesp = Math.Round(CDec(z_drd.Text * fnaf), 1)
                mes_drd.Text = mesp
                If st <= mesp Or mesp > 1000 Then Exit Sub
            Next


        End If

        If Obratnaya_drd.Checked = True Then

            If zdiam_drd.Checked = True Then

                Dim tip As Short = Tips_DT.Rows((Vozd_DT.Rows(iocb(ComboBox10.SelectedIndex))("a")))("Тип")
                Dim st As Short = data_drd.Text
                ' The entered diameter is capped at tip, then raised to at least 50; if tip is
                ' below 50, the result is 50.
                If st > tip Then st = tip
                If st < 50 Then st = 50


                Dim fkr, fnaf, mesp As Decimal
                Dim fkr1 As Integer

                fkr1 = pi * (st ^ 2) / 4
                fkr = Math.Round(CDec(fkr1 / s_drd.Text), 2)
                fnaf = Math.Round(CDec((1 + 0.707 * ((1 - fkr) ^ 0.5) - fkr) ^ 2 / fkr ^ 2), 4)
                fnaf_drd.Text = fkr
                diam_drd.Text = st
                kms_drd.Text = Math.Round(fnaf, 2)
                mesp = Math.Round(CDec(z_drd.Text * fnaf), 1)
                mes_drd.Text = mesp

            End If

            If zfnaf_drd.Checked = True Then

                ' The area ratio is clamped to 0.1–1, and the hole diameter is √(4·s·ratio/π). For
                ' example, s=31416 with 0.5 gives an area of 15708 and a diameter of 141.
                Dim st As Decimal = data_drd.Text

                If st > 1 Then st = 1
                If st < 0.1 Then st = 0.1

                Dim fnaf, mesp As Decimal
                Dim fkr2 As Integer
                Dim fkr1 As Short


                fkr2 = s_drd.Text * st
                fkr1 = ((fkr2 * 4) / pi) ^ 0.5

                fnaf = Math.Round(CDec((1 + 0.707 * ((1 - st) ^ 0.5) - st) ^ 2 / st ^ 2), 4)
                fnaf_drd.Text = st
                diam_drd.Text = fkr1
                kms_drd.Text = Math.Round(fnaf, 2)
                mesp = Math.Round(CDec(z_drd.Text * fnaf), 1)
                mes_drd.Text = mesp

            End If

        End If

    End Sub

    Private Sub Label263_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label263.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' End stops the whole program at once.
    ''' </summary>
    Private Sub Label305_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label305.Click
        End
    End Sub

#End Region

End Class
