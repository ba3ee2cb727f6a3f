''' <summary>Расчет системы ВЕ and Расчет калорифера.</summary>
Public Class VeKalorTests
    Inherits FormTest

    <Fact>
    Public Sub ChosenPairIsCheckedAgainstTheDraft()
        m_k_3.PerformClick()
        RASVE.PerformClick()
        Assert.EndsWith("Выберете воздуховоды из выпадающего списка !", Label5_VE.Text)
        ' Without a chosen pair the calculation stops with a hint and leaves syst empty.
        Assert.Equal("", syst.Text)

        ComboBox1_VE.SelectedIndex = ComboBox1_VE.Items.IndexOf("140 x 140")
        ComboBox2_VE.SelectedIndex = ComboBox2_VE.Items.IndexOf("200 x 400")
        RASVE.PerformClick()
        Assert.Equal("3,189", grav.Text)
        Assert.Equal("22,09", syst.Text)

        syst.Text = ""
        t_v.Text = "50"
        RASVE.PerformClick()
        ' An inside temperature of 50 is refused and the result stays empty.
        Assert.EndsWith("Проверьте внутреннюю температуру!", Label5_VE.Text)
        Assert.Equal("", syst.Text)

        ' The minus key puts the sign in front, and the digit typed next keeps it.
        t_n.Text = "2"
        Raise(t_n, "OnKeyPress", New KeyPressEventArgs("-"c))
        ' The handler writes the sign itself and puts the caret at 2, the end of "-2".
        Assert.Equal(2, t_n.SelectionStart)
        Dim digit As New KeyPressEventArgs("5"c)
        Raise(t_n, "OnKeyPress", digit)
        ' The digit is left unhandled, so it would be typed after the sign.
        Assert.False(digit.Handled)
        Assert.Equal("-2", t_n.Text)
    End Sub

    <Fact>
    Public Sub PodborFindsAPairWithinTheDraft()
        m_k_3.PerformClick()
        PUSK.PerformClick()
        Assert.Equal({"125 x 710", "125 x 710"}, {ComboBox1_VE.Text, ComboBox2_VE.Text})
        Assert.Equal("3,189", grav.Text)
        Assert.Equal("2,55", syst.Text)
        ' The progress bar reaches 300 at the end of the pick.
        Assert.Equal(300, ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub HeaterLoadAndWaterFlows()
        m_k_4.PerformClick()
        KAL_rasch.PerformClick()
        ' 1.2 × 300/3600 × (20 + 28) = 4.8 kW.
        Assert.Equal({"4,8", "412,7", "68,8", "6"}, {KAL_Q.Text, KAL_G_su.Text, KAL_G_ts.Text, KAL_diam.Text})

        KAL_Q.Text = ""
        KAL_tv.Text = ""
        KAL_rasch.PerformClick()
        Assert.Equal("Ошибка во введенных данных!", Label5.Text)
        ' Empty inputs stop the calculation with an error message, and the load field stays empty.
        Assert.Equal("", KAL_Q.Text)
    End Sub
End Class
