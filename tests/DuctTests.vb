''' <summary>Расчет воздуховода: the straight duct and the fittings B0..B23.</summary>
Public Class DuctTests
    Inherits FormTest

    ''' <summary>
    ''' xUnit builds a new instance for every test, and the FormTest constructor has already deleted
    ''' the settings file and shown the form. Clicking m_k_2 then opens the panel that holds the
    ''' duct and fitting buttons. In PerechenTests, m_k_2 is the button that shows alef_main_gr.
    ''' </summary>
    Public Sub New()
        m_k_2.PerformClick()
    End Sub

    <Fact>
    Public Sub StraightDuctPicksAndComputes()
        ' The round pick works from 1800 / 3600 = 0,5 m³/s. At 5 m/s that needs 0,1 m² (100000
        ' mm²), and Ø 400 gives 0,5 / 0,12566 = 3,98 m/s.
        B0.PerformClick()
        g.Text = "1800"
        vmax.Text = "5"
        podbor.PerformClick()
        ' 1800 m³/h at 5 m/s needs 100000 mm²: Ø 355 has 98980, Ø 400 has 125664.
        Assert.Equal("Ø 400", ComboBox1.Text.Trim())
        Assert.Equal("100000", srasch.Text)
        Assert.Equal("3,98", v.Text)
        Assert.Equal("9,53", z.Text)
        toCAD.PerformClick()
        ' Round sizes go to the clipboard with the "%%c" prefix in place of "Ø", followed by a new
        ' line, the flow and the speed.
        Assert.Equal("%%c400" & vbNewLine & "L-1800 (v=3,98м/с)", Clipboard.GetText())

        ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf("   Ø 450")
        sum.Text = "2"
        L.Text = "10"
        raschet.PerformClick()
        ' Ø 450 has π × 225² = 159043 mm².
        Assert.Equal("159043", s.Text)
        Assert.Equal("11,90", mes.Text)
        Assert.Equal("2,55", tren.Text)
        ' The asserted results add up: 11,90 + 2,55 = 14,45.
        Assert.Equal("14,45", final.Text)

        ' LV switches to the rectangular ducts. 125 x 800 (ratio 6.4) is not in the list; 140 x 800
        ' is the first pair of 100000 mm² or more.
        Raise(LV, "OnClick", EventArgs.Empty)
        ' 201 is the rectangular count that PerechenTests finds for the default 6.3 side ratio.
        Assert.Equal(201, ComboBox1.Items.Count)
        podbor.PerformClick()
        Assert.Equal("140 x 800", ComboBox1.Text)
        ' 238 agrees with 2 × 140 × 800 / (140 + 800) = 238,3.
        Assert.Equal("238", d.Text)
        toCAD.PerformClick()
        Assert.StartsWith("140 x 800" & vbNewLine & "L-1800", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub RoughnessCorrectionFollowsTheChart()
        B0.PerformClick()
        ' Flow, duct, roughness: 0,32 m/s reads chart columns 1 and 2, 2,03 m/s columns 3 and 4,
        ' 8,12 m/s columns 2 and 3.
        For Each row In {({"900", "   Ø 1000", "1,2"}, "1,07"), ({"1800", "   Ø 560", "5"}, "1,72"), ({"1800", "   Ø 280", "3"}, "1,89")}
            ' B0 is clicked only once, so each row sets all three inputs before recalculating on
            ' the same form.
            g.Text = row.Item1(0)
            ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(row.Item1(1))
            ComboBox2.Text = row.Item1(2)
            raschet.PerformClick()
            Assert.Equal(row.Item2, sh.Text)
        Next
    End Sub

    <Fact>
    Public Sub ConfuserNeedsTheLargerSectionFirst()
        B2.PerformClick()
        g_dk.Text = "1800"
        vmax_dk_a.Text = "3"
        vmax_dk_b.Text = "8"
        podbor_dk_a.PerformClick()
        podbor_dk_b.PerformClick()
        raschet_dk.PerformClick()
        ' At 3 m/s section A needs 0,1667 m²: Ø 450 (0,159) is short and Ø 500 (0,196) is enough.
        ' At 8 m/s section B needs 0,0625 m²: Ø 280 (0,0616) is short and Ø 315 is enough.
        Assert.Equal({"Ø 500", "Ø 315"}, {ComboBox3.Text.Trim(), ComboBox4.Text.Trim()})
        Assert.Equal({"0,41", "0,11", "1,6", "2,7"}, {kms_dk_k.Text, kms_dk_d.Text, mes_dk_k.Text, mes_dk_d.Text})

        ' Giving section B the index of section A removes the narrowing from A to B. The
        ' calculation then leaves kms_dk_k empty and puts a warning in Label5.
        ComboBox4.SelectedIndex = ComboBox3.SelectedIndex
        raschet_dk.PerformClick()
        Assert.Equal("", kms_dk_k.Text)
        Assert.StartsWith("ВНИМАНИЕ! Сечение участка-А", Label5.Text)
    End Sub

    <Fact>
    Public Sub BendsGiveTheirCoefficients()
        B4.PerformClick()
        g_ko.Text = "1800"
        podbor_ko.PerformClick()
        raschet_ko9045.PerformClick()
        ' The losses here and for the throttle valve and diaphragm below equal the coefficient
        ' times 9,53, the value z showed for Ø 400 at 1800 m³/h. For example, 0,35 × 9,53 = 3,3.
        Assert.Equal({"400", "0,35", "3,3", "0,23", "2,2"}, {D_ko90.Text, kms_ko90.Text, mes_ko90.Text, kms_ko45.Text, mes_ko45.Text})

        B5.PerformClick()
        g_po.Text = "1800"
        podbor_op.PerformClick()
        ' 160 x 800 gives 128000 mm², the first rectangular area past the required 100000.
        Assert.Equal("160 x 800", ComboBox5.Text)
        Assert.Equal({"800", "160", "550"}, {CStr(B_PO90.SelectedItem), H_PO90.Text, R_PO90.Text})
        raschet_po90.PerformClick()
        raschet_po45.PerformClick()
        Assert.Equal({"0,82", "7,5", "0,56", "5,1"}, {kms_po90.Text, mes_po90.Text, kms_po45.Text, mes_po45.Text})
    End Sub

    <Fact>
    Public Sub ThrottleValveBothWays()
        B6.PerformClick()
        Assert.Equal(1, ComboBox7.Items.Count)
        g_drkl.Text = "1800"
        podbor_drkl.PerformClick()
        data_drkl.Text = "50"
        raschet_drkl.PerformClick()
        ' The smallest angle whose loss reaches 50 Pa.
        Assert.Equal({"37", "5,65", "53,8"}, {alfa_drkl.Text, kms_drkl.Text, mes_drkl.Text})

        Obratnaya_drkl.Checked = True
        data_drkl.Text = "30"
        raschet_drkl.PerformClick()
        ' In the reverse mode the entered value is taken as the angle, and 2,5 × 9,53 = 23,8.
        Assert.Equal({"30", "2,5", "23,8"}, {alfa_drkl.Text, kms_drkl.Text, mes_drkl.Text})

        pryam_drkl.Checked = True
        Assert.Equal(5, ComboBox7.Items.Count)
        Assert.Equal("100 x 100", ComboBox8.Items(0))
        podbor_drkl.PerformClick()
        ' Each row is the ComboBox7 item, the entered value and the expected coefficient. Items 3
        ' and 4 give the same 1,06 at 23.
        For Each row In {(3, "23", "1,06"), (4, "23", "1,06"), (5, "32", "2,06")}
            ComboBox7.SelectedItem = row.Item1
            data_drkl.Text = row.Item2
            raschet_drkl.PerformClick()
            Assert.Equal(row.Item3, kms_drkl.Text)
        Next
    End Sub

    <Fact>
    Public Sub DiaphragmByPressureHoleAndRatio()
        B7.PerformClick()
        g_drd.Text = "1800"
        podbor_drd.PerformClick()
        data_drd.Text = "50"
        raschet_drd.PerformClick()
        ' Found from a 50 Pa loss: (272 / 400)² = 0,46 and 5,31 × 9,53 = 50,6.
        Assert.Equal({"272", "0,46", "5,31", "50,6"}, {diam_drd.Text, fnaf_drd.Text, kms_drd.Text, mes_drd.Text})

        Obratnaya_drd.Checked = True
        data_drd.Text = "300"
        raschet_drd.PerformClick()
        ' Found from a 300 mm hole: (300 / 400)² = 0,5625, shown as 0,56.
        Assert.Equal({"300", "0,56", "2,63", "25,1"}, {diam_drd.Text, fnaf_drd.Text, kms_drd.Text, mes_drd.Text})

        zfnaf_drd.Checked = True
        data_drd.Text = "0,5"
        raschet_drd.PerformClick()
        ' Found from a 0,5 ratio: 400 × √0,5 = 282,8, shown as 283.
        Assert.Equal({"283", "0,5", "4,00", "38,1"}, {diam_drd.Text, fnaf_drd.Text, kms_drd.Text, mes_drd.Text})
    End Sub

    <Fact>
    Public Sub BranchLayoutChecksAndComputes()
        B11.PerformClick()
        X_G_A.Text = "1000"
        X_G_B.Text = "500"
        X_G_C.Text = "300"
        X_G_D.Text = "200"
        For Each pick In {X_podb_A, X_podb_B, X_podb_C, X_podb_D}
            pick.PerformClick()
        Next
        Assert.Equal({"Ø 315", "Ø 224", "Ø 180", "Ø 140"}, {X_Combo_A, X_Combo_B, X_Combo_C, X_Combo_D}.Select(Function(c) c.Text.Trim()))
        ' Legs B, C and D add up to the 1000 of leg A, so the preparation passes and enables the
        ' calculation buttons.
        Podgot8.PerformClick()
        ' 0,51 agrees with (224 / 315)² = 0,506.
        Assert.Contains("Fп = 0,51", OUTTEXT8.Text)
        Assert.Contains("формула № 4 таб. №3", OUTTEXT8.Text)
        Assert.EndsWith("КНОПКИ РАСЧЕТА АКТИВИРОВАНЫ >>>", OUTTEXT8.Text)
        For Each button In {X_ras_N_AB, X_ras_N_AC, X_ras_N_AD, X_ras_V_AB, X_ras_V_AC, X_ras_V_AD}
            button.PerformClick()
        Next
        Assert.Equal({"0,29", "2,2", "1,13", "7,3", "0,98", "7,7"}, {X_kms_N_AB.Text, X_mes_N_AB.Text, X_kms_N_AC.Text, X_mes_N_AC.Text, X_kms_N_AD.Text, X_mes_N_AD.Text})
        Assert.Equal({"0,35", "2,6", "1,16", "7,5", "1,23", "9,6"}, {X_kms_V_AB.Text, X_mes_V_AB.Text, X_kms_V_AC.Text, X_mes_V_AC.Text, X_kms_V_AD.Text, X_mes_V_AD.Text})

        ' 500 + 300 + 100 is not the 1000 of leg A.
        X_G_D.Text = "100"
        Podgot8.PerformClick()
        Assert.EndsWith("Проверьте расходы воздуха!", OUTTEXT8.Text)
        ' A failed flow check leaves the calculation buttons disabled.
        Assert.False(X_ras_N_AB.Enabled)
    End Sub

    <Fact>
    Public Sub BranchSideDoesNotLimitTheNextPanel()
        B16.PerformClick()
        X_G_A.Text = "1000"
        X_podb_A.PerformClick()
        B1.PerformClick()
        g.Text = "5000"
        vmax.Text = "5"
        podbor.PerformClick()
        ' 5000 m³/h at 5 m/s needs 277778 mm², and 280 x 1000 has 280000.
        Assert.Equal("280 x 1000", ComboBox1.Text)

        B17.PerformClick()
        X_Combo_A.SelectedIndex = X_Combo_A.Items.IndexOf("100 x 400")
        B18.PerformClick()
        X_G_A.Text = "2000"
        X_G_C.Text = "1200"
        X_G_D.Text = "800"
        X_podb_C.PerformClick()
        ' The 100 x 400 side set on the B17 panel does not carry over to the pick on B18. The pick
        ' returns 125 x 710.
        Assert.Equal("125 x 710", X_Combo_C.Text)
    End Sub

    <Fact>
    Public Sub NoUsableDuctKeepsTheWindow()
        m_k_1.PerformClick()
        Check_pram.Checked = False
        m_k_2.PerformClick()
        ' With rectangular ducts excluded from the list, B1 has no usable duct. It shows exactly
        ' one message and leaves the form open without showing bet_01.
        Assert.Equal(1, MessageBoxes(Sub() B1.PerformClick()))
        Assert.True(Visible)
        Assert.False(bet_01.Visible)
    End Sub
End Class
