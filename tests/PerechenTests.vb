Imports System.IO

''' <summary>
''' Each test starts from a form with no settings file, so the duct lists are built from the default
''' sizes and the default side ratio.
''' </summary>
Public Class PerechenTests
    Inherits FormTest

    <Fact>
    Public Sub FirstStartFillsTheDuctListFromTheDefaultSizes()
        Assert.Equal(20, tiporazmer.CheckedItems.Count)
        Dim used = Texts(List_isp)
        ' 20 round ducts, one per checked standard size.
        Assert.Equal(20, used.Count(Function(u) u.StartsWith("Ø")))
        ' Rectangular pairs up to the default 6.3 side ratio: 100 x 630 is in, 100 x 710 is not.
        Assert.Equal(201, used.Length - 20)
        Assert.Contains("100 x 630", used)
        Assert.DoesNotContain("100 x 710", used)
        Assert.Empty(List_neisp.Items)
        Assert.Equal("6,3", ogran.Text)
        Assert.True(alef_info.Visible)
        ' The first start writes the settings file that SettingsAreRestoredByTheNextStart reads
        ' back.
        Assert.True(File.Exists(SettingsFile))
    End Sub

    <Fact>
    Public Sub MenuButtonsShowTheirPanels()
        Dim panels = {alef_perechen, alef_main_gr, alef_ve, alef_kalor, alef_info}
        Dim buttons = {m_k_1, m_k_2, m_k_3, m_k_4, m_k_7}
        For i = 0 To buttons.Length - 1
            buttons(i).PerformClick()
            For j = 0 To panels.Length - 1
                ' Button i shows panel i and hides every other panel in the array.
                Assert.Equal(i = j, panels(j).Visible)
            Next
        Next
        ' Xvfb has no window manager to iconify the window, so only the call itself is checked.
        Raise(Label263, "OnClick", EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub HintLineAndTitleBar()
        Raise(List_isp, "OnMouseEnter", EventArgs.Empty)
        Assert.StartsWith("Перечень воздуховодов", Label5.Text)
        ' Clicking the hint line puts the title back at once.
        Raise(Label5, "OnClick", EventArgs.Empty)
        Assert.Equal("Vent-Calc V1.3", Label5.Text)
        Raise(tiporazmer, "OnMouseEnter", EventArgs.Empty)
        Assert.StartsWith("Здесь Вы можете", Label5.Text)
        ' A 1 ms interval lets Pump wait for Timer2 to restore the title and stop itself, instead
        ' of waiting out its normal delay.
        Timer2.Interval = 1
        Assert.True(Pump(Function() Label5.Text = "Vent-Calc V1.3" AndAlso Not Timer2.Enabled))

        Raise(Label1, "OnMouseEnter", EventArgs.Empty)
        ' The fade runs over message-loop ticks, so Pump keeps processing messages until the
        ' opacity reaches the target.
        Assert.True(Pump(Function() Opacity <= 0.5))
        Raise(Label1, "OnMouseLeave", EventArgs.Empty)
        Assert.True(Pump(Function() Opacity >= 1))

        Dim start = Location
        Raise(Label1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
        Raise(Label1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 30, 0))
        ' The move without a button records the start point (10, 10). The move with the left
        ' button then shifts the window by 40 − 10 = 30 and 30 − 10 = 20.
        Assert.Equal(New Drawing.Point(start.X + 30, start.Y + 20), Location)
    End Sub

    <Fact>
    Public Sub UncheckedSizeLeavesTheDuctLists()
        tiporazmer.SetItemChecked(19, False)
        ' Selecting the unchecked row is the step after which both lists are checked.
        tiporazmer.SelectedIndex = 19
        Dim all = Texts(List_isp).Concat(Texts(List_neisp))
        ' The size disappears from the round and rectangular entries of both lists.
        Assert.DoesNotContain(all, Function(u) u.Contains("1000"))
        Assert.Contains("Ø 900", all)
    End Sub

    <Fact>
    Public Sub SideRatioLimitStepsWithinItsRange()
        B_B.PerformClick()
        Assert.Equal("6,3", ogran.Text)
        B_M.PerformClick()
        ' One step down from 6,3 gives 5,6, so 100 x 630 (6.3) drops out and 100 x 560 (5.6)
        ' stays.
        Assert.Equal("5,6", ogran.Text)
        Assert.DoesNotContain("100 x 630", Texts(List_isp))
        Assert.Contains("100 x 560", Texts(List_isp))
        For i = 1 To 20
            B_M.PerformClick()
        Next
        ' From 6,3 the steps run 5,6, 5, 4,5, … 1,12, 1, reaching 1 after 16 clicks. The extra
        ' clicks leave it at 1.
        Assert.Equal("1", ogran.Text)
        ' At ratio 1 only square pairs remain: 20 round plus 20 squares.
        Assert.Equal(40, List_isp.Items.Count)
        Assert.Contains("1000 x 1000", Texts(List_isp))
    End Sub

    <Fact>
    Public Sub SectionTypesFilterTheDuctLists()
        Check_krug.Checked = False
        Assert.DoesNotContain(Texts(List_isp), Function(u) u.StartsWith("Ø"))
        Check_pram.Checked = False
        Assert.Empty(List_isp.Items)
        Check_krug.Checked = True
        Assert.Equal(20, List_isp.Items.Count)
        Assert.All(Texts(List_isp), Sub(u) Assert.StartsWith("Ø", u))
    End Sub

    <Fact>
    Public Sub MoveButtonsMoveDuctsBetweenTheLists()
        Dim total = List_isp.Items.Count
        List_isp.SetSelected(0, True)
        ' Index 20 is the first rectangular item, since the 20 round sizes come first.
        List_isp.SetSelected(20, True)
        sel_neisp.PerformClick()
        Assert.Equal({"Ø 100", "100 x 100"}, Texts(List_neisp))
        Assert.Equal(total - 2, List_isp.Items.Count)
        List_neisp.SetSelected(1, True)
        sel_isp.PerformClick()
        Assert.Equal({"Ø 100"}, Texts(List_neisp))
        all_neisp.PerformClick()
        Assert.Empty(List_isp.Items)
        Assert.Equal(total, List_neisp.Items.Count)
        all_isp.PerformClick()
        Assert.Empty(List_neisp.Items)
        Assert.Equal(total, List_isp.Items.Count)
    End Sub

    <Fact>
    Public Sub NonStandardSizeJoinsTheLists()
        For Each outside In {"20", "2500"}
            nestandart.Text = outside
            add_nest.PerformClick()
        Next
        ' 20 and 2500 are both refused, so the size list stays at 20.
        Assert.Equal(20, tiporazmer.Items.Count)

        ' 150 lies below the limit's 630 row, which moves down one and still sets 6.3.
        nestandart.Text = "150"
        add_nest.PerformClick()
        Assert.Equal(21, tiporazmer.Items.Count)
        Assert.Equal("6,3", ogran.Text)
        Assert.Contains("Ø 150", Texts(List_isp))
        ' 900 / 150 = 6, which is within the 6.3 limit.
        Assert.Contains("150 x 900", Texts(List_isp))

        ' The round rows are the first 21 now.
        Check_krug.Checked = False
        Assert.DoesNotContain("Ø 1000", Texts(List_isp))
        Check_krug.Checked = True
        Check_pram.Checked = False
        ' Only the 21 round sizes remain, now including Ø 150.
        Assert.Equal(21, List_isp.Items.Count)
        Assert.Contains("Ø 1000", Texts(List_isp))
    End Sub

    <Fact>
    Public Sub NonStandardSizeAboveTheLimitKeepsIt()
        For i = 1 To 14
            B_M.PerformClick()
        Next
        ' Fourteen steps down from 6,3 reach 1,25.
        Assert.Equal("1,25", ogran.Text)
        nestandart.Text = "300"
        add_nest.PerformClick()
        ' Adding 300 does not reset a limit that was set below the default.
        Assert.Equal("1,25", ogran.Text)
    End Sub

    <Fact>
    Public Sub SettingsAreRestoredByTheNextStart()
        Check_krug.Checked = False
        B_M.PerformClick()
        ' The second form reads the settings the first one saved. It also skips the info panel,
        ' which only a first use shows.
        Using nextStart As New VentCalc13
            nextStart.Show()
            Assert.False(nextStart.Check_krug.Checked)
            Assert.True(nextStart.Check_pram.Checked)
            Assert.Equal("5,6", nextStart.ogran.Text)
            Assert.DoesNotContain(Texts(nextStart.List_isp), Function(u) u.StartsWith("Ø"))
            Assert.False(nextStart.alef_info.Visible)
        End Using
    End Sub
End Class
