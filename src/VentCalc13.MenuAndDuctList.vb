' Runs the panel menu, the status label, the filter of allowed duct size pairs with its saved
' settings, the buttons that open the search panels, and a set of resistance formulas. Tips_DT
' holds the sizes with an "Исп" in-use flag, and each Vozd_DT row points at two Tips_DT rows
' through "a" and "b". Sozdanie_perechnya_rezreshennih sets each pair's allowed flag u_1, then
' Zapolnenie_li_box_rezreshennih splits the allowed pairs into two lists by u_2 and saves kr_pr
' and vv_delitel to vvv.lst through FileSortList. Every control change reruns those two steps in
' that order. The first is needed because the second only reads u_1.
Option Explicit On

Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

    'разный костыль
    Default Public Property FileSortList(ByVal flnm As String) As System.Collections.SortedList
        Get
            ' Reads "<name>.lst" from the folder in dir as alternating key and value fields until
            ' end of file and returns them in a SortedList. A missing file makes FileOpen throw,
            ' and Starting depends on that exception. A duplicate key makes Add throw. A file with
            ' an odd number of fields fails on its last Input.
            Dim fileName As String
            Dim fileNum As Integer = FreeFile()
            fileName = dir & "\" & flnm & ".lst"
            Dim list As New System.Collections.SortedList
            FileOpen(fileNum, fileName, OpenMode.Input)
            Dim itemKey, itemValue As Object
            Do While Not EOF(fileNum)
                Input(fileNum, itemKey)
                Input(fileNum, itemValue)
                list.Add(itemKey, itemValue)
            Loop
            FileClose(fileNum)
            Return list
        End Get
        Set(ByVal value As System.Collections.SortedList)
            ' Replaces the whole file with each pair, written in the list's sorted key order, so
            ' Get reads back the same pairs. The count is narrowed to Short, so the list must hold
            ' fewer than 32768 entries.
            Dim i As Long
            Dim fileName As String
            Dim fileNum As Integer
            Dim count As Short = CShort(value.Count)
            fileNum = FreeFile()
            fileName = dir & "\" & flnm & ".lst"
            FileOpen(fileNum, fileName, OpenMode.Output)
            Dim itemKey, itemValue As Object
            For i = 0 To count - 1
                itemKey = value.GetKey(CInt(i))
                itemValue = value.GetByIndex(CInt(i))
                Write(fileNum, itemKey, itemValue)
            Next
            FileClose(fileNum)
        End Set
    End Property

    ''' <summary> скрыть все элементы и папки </summary>
    Private Sub hideall()
        ' Hides every top panel and, through hide_bet, every sub panel, so each menu handler
        ' starts from an empty area before it shows its own panel.
        alef_perechen.Hide()
        alef_main_gr.Hide()
        alef_ve.Hide()
        alef_kalor.Hide()
        alef_info.Hide()
        hide_bet()
    End Sub

    Private Sub m_k_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_k_1.Click
        hideall()
        alef_perechen.Show()
    End Sub

    Private Sub m_k_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_k_2.Click
        hideall()
        poisk_init()
        alef_main_gr.Show()
    End Sub

    Private Sub m_k_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_k_3.Click
        hideall()
        poisk_init()
        start_VE()
    End Sub

    Private Sub m_k_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_k_4.Click
        hideall()
        alef_kalor.Show()
    End Sub

    Private Sub m_k_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        hideall()
    End Sub

    Private Sub m_k_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        hideall()
    End Sub

    Private Sub m_k_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_k_7.Click
        hideall()
        alef_info.Show()
    End Sub

    Private Sub m_k_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_k_8.Click
        ' End stops the process at once, so the form's closing events do not run.
        hideall()
        End
    End Sub

    ''' <summary> отправить мсг синим </summary>
    Private Sub msgblack(ByVal ms As String)
        ' Refresh repaints the label at once, so the message shows even while a long step keeps
        ' the UI thread busy. msgred does the same in red on white.
        Label5.ForeColor = System.Drawing.Color.Blue
        Label5.BackColor = System.Drawing.Color.FromArgb(231, 223, 213)
        Label5.Text = ms
        Label5.Refresh()
    End Sub

    ''' <summary> отправить мсг красным</summary>
    Private Sub msgred(ByVal ms As String)
        Label5.ForeColor = System.Drawing.Color.Red
        Label5.BackColor = System.Drawing.Color.White
        Label5.Text = ms
        Label5.Refresh()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Clicking the status label replaces any message it shows with the text in reclam.
        msgblack(reclam)
    End Sub

    Private Sub B_M_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_M.Click
        ' No bounds check is made here, because Sozdanie_perechnya_rezreshennih clamps vv_delitel
        ' before using it. The refill that follows also saves the new value.
        vv_delitel = vv_delitel - 1
        Sozdanie_perechnya_rezreshennih()
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub B_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_B.Click
        vv_delitel = vv_delitel + 1
        Sozdanie_perechnya_rezreshennih()
        Zapolnenie_li_box_rezreshennih()
    End Sub

    ''' <summary>
    ''' Marks a Vozd_DT row allowed (u_1) only when three tests all pass: both of its sizes are in
    ''' use, the ratio of its sizes is within the limit, and its shape is switched on.
    ''' </summary>
    Private Sub Sozdanie_perechnya_rezreshennih()
        If vv_delitel < 0 Then
            vv_delitel = 0
        End If
        ' idx630 stays 0 when no row has Тип 630, and the limit is then pinned to the first row.
        Dim idx630, score, i, k As Short
        For i = 0 To Tips_DT.Rows.Count - 1
            If Tips_DT.Rows(i)("Тип") = 630 Then
                idx630 = i
                Exit For
            End If
        Next
        ' Example: if Тип 630 sits in row 7, vv_delitel is kept within 0 to 7. A B_B press at 7
        ' raises it to 8, and this step sets it back to 7.
        If vv_delitel > idx630 Then
            vv_delitel = idx630
        End If
        ' The limit is shown as Тип divided by 100, so a limit row with Тип 160 displays 1.6.
        ogran.Text = Tips_DT.Rows(vv_delitel)("Тип") / 100
        score = 0
        For k = 0 To Vozd_DT.Rows.Count - 1
            ' "a" and "b" hold row indices into Tips_DT, so this test needs both sizes of the pair
            ' to be marked in use.
            If Tips_DT.Rows(Vozd_DT.Rows(k)("a"))("Исп") = True And Tips_DT.Rows(Vozd_DT.Rows(k)("b"))("Исп") Then
                score = score + 1
            End If
            ' With a limit of 1.6, a pair with a = 100 and b = 150 gives 1.5 and passes, while b =
            ' 200 gives 2 and fails.
            If Tips_DT.Rows(Vozd_DT.Rows(k)("b"))("Тип") / Tips_DT.Rows(Vozd_DT.Rows(k)("a"))("Тип") <= Tips_DT.Rows(vv_delitel)("Тип") / 100 Then
                score = score + 1
            End If
            ' The first Tips_DT.Rows.Count rows are the round ducts and pass when round ducts are
            ' on (kr_pr 1 or 3); the rectangular rows after them pass when rectangular ducts are on
            ' (2 or 3).
            If k < Tips_DT.Rows.Count And (kr_pr = 1 Or kr_pr = 3) Or k >= Tips_DT.Rows.Count And (kr_pr = 2 Or kr_pr = 3) Then
                score = score + 1
            End If
            ' u_1 is cleared before the test, so a row that stops passing loses its mark. score is
            ' reset for the next row.
            Vozd_DT.Rows(k)("u_1") = False
            If score = 3 Then
                Vozd_DT.Rows(k)("u_1") = True
            End If
            score = 0
        Next
    End Sub

    ''' <summary>
    ''' Adds one item per Tips_DT row, in row order and checked by "Исп". varTIP_to_clb relies on
    ''' item i matching row i.
    ''' </summary>
    Private Sub Zapolnenie_ch_li_box_tiporazmerov()
        tiporazmer.BeginUpdate()
        tiporazmer.Items.Clear()
        Dim i As Short
        For i = 0 To Tips_DT.Rows.Count - 1
            tiporazmer.Items.Add(Tips_DT.Rows(i)("Тип"), Tips_DT.Rows(i)("Исп"))
        Next
        tiporazmer.EndUpdate()
    End Sub

    Private Sub Zapolnenie_li_box_rezreshennih()
        ' ReDim without Preserve gives new arrays on each refill. iopp1 maps a position in
        ' List_neisp to its Vozd_DT row, and iopp2 does the same for List_isp. Rows with u_1 False
        ' appear in neither list.
        ReDim iopp1(Vozd_DT.Rows.Count - 1)
        ReDim iopp2(Vozd_DT.Rows.Count - 1)
        List_neisp.BeginUpdate()
        List_neisp.Items.Clear()
        List_isp.BeginUpdate()
        List_isp.Items.Clear()
        Dim i As Short
        For i = 0 To Vozd_DT.Rows.Count - 1
            Select Case Vozd_DT.Rows(i)("u_1")
                Case True
                    Select Case Vozd_DT.Rows(i)("u_2")
                        Case True
                            List_isp.Items.Add(Vozd_DT.Rows(i)("u"))
                            iopp2(List_isp.Items.Count - 1) = i
                        Case False
                            List_neisp.Items.Add(Vozd_DT.Rows(i)("u"))
                            iopp1(List_neisp.Items.Count - 1) = i
                    End Select
            End Select
        Next
        List_neisp.EndUpdate()
        List_isp.EndUpdate()
        ' Every refill saves the settings, so each change to the filter is written to the file at
        ' once.
        save_1()
    End Sub

    Private Sub Starting()
        ' The type list is filled first because load_1 sets check states by item index. Any
        ' exception from load_1, such as the settings file not existing yet, leads to the defaults
        ' below.
        Zapolnenie_ch_li_box_tiporazmerov()
        Try
            load_1()
        Catch ex As Exception
            ' Changing these boxes fires their CheckedChanged handlers, which recompute kr_pr and
            ' rebuild the lists. The defaults are then saved and loaded again, and the info panel
            ' is shown.
            Check_krug.Checked = True
            Check_pram.Checked = True
            save_1()
            load_1()
            hideall()
            alef_info.Show()
        End Try
    End Sub

    ''' <summary> классы (размеров, исполнений) -> Колекшион</summary>
    Private Sub clb_to_varTIP()
        ' Clears every "Исп" flag and sets it again for each checked item. Each row is found
        ' through the table's primary key using the item's value, so the flags end up matching the
        ' check boxes.
        Dim i As Short
        Dim checkedIndex As Object
        For i = 0 To Tips_DT.Rows.Count - 1
            Tips_DT.Rows(i)("Исп") = False
        Next
        For Each checkedIndex In tiporazmer.CheckedIndices
            Tips_DT.Rows.Find(tiporazmer.Items(checkedIndex))("Исп") = True
        Next
    End Sub

    ''' <summary> Колекшион -> классы (размеров, исполнений) </summary>
    Private Sub varTIP_to_clb()
        Dim i As Short
        For i = 0 To Tips_DT.Rows.Count - 1
            Select Case Tips_DT.Rows(i)("Исп")
                Case True
                    ' Item i is assumed to be row i, which holds after
                    ' Zapolnenie_ch_li_box_tiporazmerov.
                    tiporazmer.SetItemCheckState(i, CheckState.Checked)
                Case False
                    tiporazmer.SetItemCheckState(i, CheckState.Unchecked)
            End Select
        Next
    End Sub

    ''' <summary> установки -> колекшион. по окнячко</summary>
    Private Sub save_1()
        Dim settings As New System.Collections.SortedList
        ' kr_pr codes the shapes as 1 for round only, 2 for rectangular only, 3 for both and 0 for
        ' none. The four tests cover each combination, so exactly one of them applies.
        If Check_krug.Checked And Not Check_pram.Checked Then
            kr_pr = 1
        End If
        If Not Check_krug.Checked And Check_pram.Checked Then
            kr_pr = 2
        End If
        If Check_krug.Checked And Check_pram.Checked Then
            kr_pr = 3
        End If
        If Not Check_krug.Checked And Not Check_pram.Checked Then
            kr_pr = 0
        End If
        settings.Add("kr_pr", kr_pr)
        settings.Add("vv_delitel", vv_delitel)
        ' Assigning to the default property overwrites vvv.lst with both values.
        FileSortList("vvv") = settings
        settings = Nothing
    End Sub

    ''' <summary> колекшион-> установок по окнячко</summary>
    Private Sub load_1()
        Dim settings As New System.Collections.SortedList
        ' The settings are read into memory before the check boxes change. Those changes fire the
        ' CheckedChanged handlers, whose refills call save_1 and rewrite the file with in-between
        ' values. The refill at the end of this method then writes the loaded values back.
        settings = FileSortList("vvv")
        varTIP_to_clb()
        ' A stored value outside 0 to 3 matches no case, so the check boxes keep their current
        ' state.
        kr_pr = CByte(settings("kr_pr"))
        Select Case kr_pr
            Case 0
                Check_krug.Checked = False
                Check_pram.Checked = False
            Case 1
                Check_krug.Checked = True
                Check_pram.Checked = False
            Case 2
                Check_krug.Checked = False
                Check_pram.Checked = True
            Case 3
                Check_krug.Checked = True
                Check_pram.Checked = True
        End Select
        vv_delitel = CShort(settings("vv_delitel"))
        Sozdanie_perechnya_rezreshennih()
        settings = Nothing
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub Check_krug_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_krug.CheckedChanged
        ' Uses the same four-way coding as save_1, then rebuilds the lists, which also saves the
        ' settings.
        If Check_krug.Checked And Not Check_pram.Checked Then
            kr_pr = 1
        End If
        If Not Check_krug.Checked And Check_pram.Checked Then
            kr_pr = 2
        End If
        If Check_krug.Checked And Check_pram.Checked Then
            kr_pr = 3
        End If
        If Not Check_krug.Checked And Not Check_pram.Checked Then
            kr_pr = 0
        End If
        Sozdanie_perechnya_rezreshennih()
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub Check_pram_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_pram.CheckedChanged
        If Check_krug.Checked And Not Check_pram.Checked Then
            kr_pr = 1
        End If
        If Not Check_krug.Checked And Check_pram.Checked Then
            kr_pr = 2
        End If
        If Check_krug.Checked And Check_pram.Checked Then
            kr_pr = 3
        End If
        If Not Check_krug.Checked And Not Check_pram.Checked Then
            kr_pr = 0
        End If
        Sozdanie_perechnya_rezreshennih()
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub sel_isp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sel_isp.Click
        Dim selIndex As Object
        ' Positions are turned into rows through iopp1 before the refill rebuilds the maps. The
        ' selected pairs then move to List_isp.
        For Each selIndex In List_neisp.SelectedIndices
            Vozd_DT.Rows(iopp1(selIndex))("u_2") = True
        Next
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub sel_neisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sel_neisp.Click
        Dim selIndex As Object
        For Each selIndex In List_isp.SelectedIndices
            ' The reverse of sel_isp_Click: the selected pairs in List_isp are found through iopp2
            ' and move back to List_neisp.
            Vozd_DT.Rows(iopp2(selIndex))("u_2") = False
        Next
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub all_isp_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles all_isp.Click
        Dim i As Short
        ' Takes every position in List_neisp, from 0 to Count − 1, through iopp1, so all allowed
        ' pairs become used.
        For i = 0 To List_neisp.Items.Count - 1
            Vozd_DT.Rows(iopp1(i))("u_2") = True
        Next
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub all_neisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles all_neisp.Click
        Dim i As Short
        For i = 0 To List_isp.Items.Count - 1
            Vozd_DT.Rows(iopp2(i))("u_2") = False
        Next
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub tiporazmer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tiporazmer.SelectedIndexChanged
        ' Copies the check states into "Исп" and then filters again. Unchecking a size removes
        ' every pair that uses it from both lists.
        clb_to_varTIP()
        Sozdanie_perechnya_rezreshennih()
        Zapolnenie_li_box_rezreshennih()
    End Sub

    Private Sub add_nest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles add_nest.Click
        ' Only sizes from 50 to 2000 inclusive are accepted, so 49 or 2001 are ignored. Text that
        ' is not a number makes CDbl throw.
        If CDbl(nestandart.Text) < 50 Then
            Exit Sub
        End If
        If CDbl(nestandart.Text) > 2000 Then
            Exit Sub
        End If
        ' A size that is already in the table, found by primary key, is ignored.
        If Tips_DT.Rows.Find(nestandart.Text) Is Nothing Then
            Dim newRow As DataRow = Tips_DT.NewRow()
            newRow("Исп") = True
            newRow("Тип") = nestandart.Text
            Tips_DT.Rows.Add(newRow)
            Tips_DT.AcceptChanges()
            ' A size below the one in the limit's row shifts that row down by one.
            If CDbl(nestandart.Text) < Tips_DT.Rows(vv_delitel)("Тип") Then
                vv_delitel = vv_delitel + 1
            End If
            DefoultVozd()
            ' The type list is rebuilt so the new size shows as checked, and then the pairs are
            ' filtered again against the possibly shifted limit.
            Zapolnenie_ch_li_box_tiporazmerov()
            Sozdanie_perechnya_rezreshennih()
            Zapolnenie_li_box_rezreshennih()
        End If
    End Sub

    Private Sub hide_bet()
        bet_01.Hide()
        bet_23.Hide()
        bet_4.Hide()
        bet_5.Hide()
        bet_6.Hide()
        bet_7.Hide()
        bet_8.Hide()
        ' 2 is the value for which LV_Click does nothing, so the LV toggle stays idle until a
        ' button sets 0 or 1.
        find_tips = 2
        ' No side from an earlier panel's branch A limits the next duct search.
        find_sidea = 0
    End Sub

    Private Sub hide_bets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hide_bets.Click
        hide_bet()
    End Sub

    Private Sub LV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LV.Click
        ' Switches find_tips between 0 and 1, rebuilds through create_vvs, and sets LV's image
        ' index to the new find_tips.
        Select Case find_tips
            Case 0
                find_tips = 1
                create_vvs()
                LV.ImageIndex = 1
            Case 1
                find_tips = 0
                create_vvs()
                LV.ImageIndex = 0
            Case 2
        End Select
    End Sub

    Private Sub B0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B0.Click
        ' hide_bet clears find_tips and find_sidea before each button sets its own panel and mode.
        ' B0 and B1 share bet_01, and B2 and B3 share bet_23; within each pair the handlers differ
        ' only in find_tips and the image index.
        hide_bet()
        bet_01.BringToFront()
        bet_01.Show()
        LV.ImageIndex = 0
        find_tips = 0
        create_vvs()
    End Sub

    Private Sub B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click
        hide_bet()
        bet_01.BringToFront()
        bet_01.Show()
        LV.ImageIndex = 1
        find_tips = 1
        create_vvs()
    End Sub

    Private Sub B2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2.Click
        hide_bet()
        bet_23.BringToFront()
        bet_23.Show()
        LPK.ImageIndex = 2
        LPD.ImageIndex = 2
        find_tips = 0
        create_vvs()
    End Sub

    Private Sub B3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3.Click
        hide_bet()
        bet_23.BringToFront()
        bet_23.Show()
        LPK.ImageIndex = 3
        LPD.ImageIndex = 3
        find_tips = 1
        create_vvs()
    End Sub

    Private Sub B4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B4.Click
        hide_bet()
        bet_4.BringToFront()
        bet_4.Show()
        find_tips = 0
        create_vvs()
    End Sub

    Private Sub B5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B5.Click
        hide_bet()
        bet_5.BringToFront()
        bet_5.Show()
        find_tips = 1
        create_vvs()
    End Sub

    Private Sub B6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B6.Click
        hide_bet()
        bet_6.BringToFront()
        bet_6.Show()
        ' B6 and B7 do not set find_tips, so it keeps the value 2 set by hide_bet.
        krpr_droskl()
        PrObr_drkl()
    End Sub

    Private Sub B7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B7.Click
        hide_bet()
        bet_7.BringToFront()
        bet_7.Show()
        krpr_drd()
        PrObr_drd()
    End Sub

    Private Sub B8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B8.Click
        ' B8 through B23 each pass their own number to vibor_formul.
        vibor_formul(8)
    End Sub

    Private Sub B9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B9.Click
        vibor_formul(9)
    End Sub

    Private Sub B10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B10.Click
        vibor_formul(10)
    End Sub

    Private Sub B11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B11.Click
        vibor_formul(11)
    End Sub

    Private Sub B12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B12.Click
        vibor_formul(12)
    End Sub

    Private Sub B13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B13.Click
        vibor_formul(13)
    End Sub

    Private Sub B14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B14.Click
        vibor_formul(14)
    End Sub

    Private Sub B15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B15.Click
        vibor_formul(15)
    End Sub

    Private Sub B16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B16.Click
        vibor_formul(16)
    End Sub

    Private Sub B17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B17.Click
        vibor_formul(17)
    End Sub

    Private Sub B18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B18.Click
        vibor_formul(18)
    End Sub

    Private Sub B19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B19.Click
        vibor_formul(19)
    End Sub

    Private Sub B20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B20.Click
        vibor_formul(20)
    End Sub

    Private Sub B21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B21.Click
        vibor_formul(21)
    End Sub

    Private Sub B22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B22.Click
        vibor_formul(22)
    End Sub

    Private Sub B23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B23.Click
        vibor_formul(23)
    End Sub

    Private Function uni_for(ByVal ind As Short, ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Double
        Dim res As Double
        ' ind selects for_1 through for_10. Any other value leaves res at 0, and 0 is returned.
        ' The Decimal results are widened to Double.
        Select Case ind
            Case 1
                res = for_1(s_p, s_o, s_u, g_o, g_u)
            Case 2
                res = for_2(s_p, s_o, s_u, g_o, g_u)
            Case 3
                res = for_3(s_p, s_o, s_u, g_o, g_u)
            Case 4
                res = for_4(s_p, s_o, s_u, g_o, g_u)
            Case 5
                res = for_5(s_p, s_o, s_u, g_o, g_u)
            Case 6
                res = for_6(s_p, s_o, s_u, g_o, g_u)
            Case 7
                res = for_7(s_p, s_o, s_u, g_o, g_u)
            Case 8
                res = for_8(s_p, s_o, s_u, g_o, g_u)
            Case 9
                res = for_9(s_p, s_o, s_u, g_o, g_u)
            Case 10
                res = for_10(s_p, s_o, s_u, g_o, g_u)
        End Select
        Return res
    End Function

    Private Function for_1(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        ' Each ratio is rounded to 2 places with Decimal.Round's default rounding to even, so s_p
        ' = 1 and s_u = 8 give 0.125, which becomes 0.12. Any ratio below 0.005 becomes 0.
        Dim rel_p As Decimal = Decimal.Round(CDec(s_p / s_u), 2)
        Dim rel_o As Decimal = Decimal.Round(CDec(s_o / s_u), 2)
        Dim rel_g As Decimal = Decimal.Round(CDec(g_o / g_u), 2)
        Dim rez As Decimal = 0
        ' rel_g = 1 divides by zero. A negative rel_o from a negative ratio has no real square
        ' root.
        rez = CDec((1 - rel_p ^ 0.5 + 0.5 * rel_g + 0.05) * (1.7 + (1 / (2 * rel_o) - 1) * rel_g - ((rel_p + rel_o) * rel_g) ^ 0.5) * (rel_p / (1 - rel_g)) ^ 2)
        rez = Decimal.Round(rez, 2)
        Return rez
    End Function

    Private Function for_2(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim rel_p As Decimal = Decimal.Round(CDec(s_p / s_u), 2)
        Dim rel_o As Decimal = Decimal.Round(CDec(s_o / s_u), 2)
        Dim rel_g As Decimal = Decimal.Round(CDec(g_o / g_u), 2)
        Dim rez As Decimal = 0
        ' Divides by rel_g and rel_o. If g_o = 1 and g_u = 300, rel_g rounds to 0 and the Decimal
        ' division throws.
        rez = CDec((-0.7 - 6.05 * (1 - rel_p) ^ 3) * (rel_o / rel_g) ^ 2 + (1.32 + 3.23 * (1 - rel_p) ^ 2) * rel_o / rel_g + (0.5 + 0.42 * rel_p) - 0.167 * rel_g / rel_o)
        rez = Decimal.Round(rez, 2)
        Return rez
    End Function

    Private Function for_3(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim rel_p As Decimal = Decimal.Round(CDec(s_p / s_u), 2)
        Dim rel_o As Decimal = Decimal.Round(CDec(s_o / s_u), 2)
        Dim rel_g As Decimal = Decimal.Round(CDec(g_o / g_u), 2)
        Dim rez As Decimal = 0
        ' Divides by 1 − rel_g and by rel_p, so g_o equal to g_u, or a rel_p that rounds to 0,
        ' stops with an exception.
        rez = CDec(0.45 * (rel_p / (1 - rel_g)) ^ 2 + (0.6 - 1.7 * rel_p) * rel_p / (1 - rel_g) - (0.25 - 0.9 * rel_p ^ 2) + 0.19 * (1 - rel_g) / rel_p)
        rez = Decimal.Round(rez, 2)
        Return rez
    End Function

    Private Function for_4(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim rel_p As Decimal = Decimal.Round(CDec(s_p / s_u), 2)
        Dim rel_o As Decimal = Decimal.Round(CDec(s_o / s_u), 2)
        Dim rel_g As Decimal = Decimal.Round(CDec(g_o / g_u), 2)
        Dim rez As Decimal = 0
        ' Example: s_o = 50, s_u = 100, g_o = 25 and g_u = 100 give rel_o 0.5, rel_g 0.25 and a
        ' ratio of 2. The result is 4 − 1.16 + 0.54 + 0.0125 = 3.3925, which rounds to 3.39.
        rez = CDec((rel_o / rel_g) ^ 2 - 0.58 * (rel_o / rel_g) + 0.54 + 0.025 * (rel_g / rel_o))
        rez = Decimal.Round(rez, 2)
        Return rez
    End Function

    Private Function for_5(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim rel_p As Decimal = Decimal.Round(CDec(s_p / s_u), 2)
        Dim rel_o As Decimal = Decimal.Round(CDec(s_o / s_u), 2)
        Dim rel_g As Decimal = Decimal.Round(CDec(g_o / g_u), 2)
        Dim rez As Decimal = 0
        ' ^ (1 / 3) takes the cube root of rel_p / rel_o. A rel_o that rounds to 0 makes that
        ' division throw.
        rez = CDec((0.2 * rel_g - 0.5 * (rel_p / rel_o) ^ (1 / 3)) * (rel_o / rel_g) ^ 2 + 3.5 * (rel_p * rel_o) / (rel_p + rel_o) ^ 2)
        rez = Decimal.Round(rez, 2)
        Return rez
    End Function

End Class
