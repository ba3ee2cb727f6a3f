' Holds the branch-node part of the form: choosing a node variant sets limits, formula numbers,
' visible column panels and reference text, and the column handlers then compute each section A–D.
' Each compute or select routine loads one column's inputs into the form's shared calculation
' controls (g, vmax, t, ComboBox1 and others), calls press, and copies s, v, g, t and z back into
' that column's fields. The eto_podbor flag is raised around these writes so the TextChanged and
' selection handlers ignore them. When B_ravno_A is set, choosing a section in column A or B makes
' the same choice in the other. Editing a column's flow, the shared temperature or the speed limit
' clears stored results so stale values are not kept.
Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only ind values 8 to 23 match any case; any other value changes only the two image indices
    ''' and keeps every other setting from the previous call. The first Select must run before the
    ''' text is built, because the text embeds the formula numbers it sets.
    ''' </summary>
    Private Sub vibor_formul(ByVal ind As Short)
        'выбор обсчитываемого формуляра
        hide_bet() 'отключаем отображение всех формуляров
        ' The variants come in four groups of four. Example: ind 13 falls in 12–15, giving f_vs_ot
        ' = 5, f_na_ot = 6, max_fo = 0.65 and find_tips = 0.
        Select Case ind
            Case 8, 9, 10, 11
                min_fp = 0.5
                max_fp = 1
                min_fo = 0.1
                max_fo = 0.65
                f_vs_pr = 1
                f_vs_ot = 2
                f_na_pr = 3
                f_na_ot = 4
                ' With find_tips = 0, raschet_X_A and podbor_X_A set find_sidea to 0 instead of
                ' looking it up in Tips_DT.
                find_tips = 0
            Case 12, 13, 14, 15
                min_fp = 0.5
                max_fp = 1
                min_fo = 0.1
                max_fo = 0.65
                f_vs_pr = 1
                f_vs_ot = 5
                f_na_pr = 3
                f_na_ot = 6
                find_tips = 0
            ' The rectangular groups raise max_fo to 0.8 and set find_tips to 1, which turns on
            ' the Tips_DT lookup for column A.
            Case 16, 17, 18, 19
                min_fp = 0.5
                max_fp = 1
                min_fo = 0.1
                max_fo = 0.8
                f_vs_pr = 7
                f_vs_ot = 8
                f_na_pr = 3
                f_na_ot = 9
                find_tips = 1
            ' Identical to the 16–19 group except f_na_ot, which is 10 here instead of 9.
            Case 20, 21, 22, 23
                min_fp = 0.5
                max_fp = 1
                min_fo = 0.1
                max_fo = 0.8
                f_vs_pr = 7
                f_vs_ot = 8
                f_na_pr = 3
                f_na_ot = 10
                find_tips = 1
        End Select
        ' Runs for any ind, including values that match no case above.
        XXX_N.ImageIndex = ind
        XXX_V.ImageIndex = ind
        ' The panel layout depends only on the position of ind within its group of four. Example:
        ' ind 18 is the third of 16–19, so columns A, C and D are shown and B_ravno_A is False.
        Select Case ind
            Case 8, 12, 16, 20
                Show_ABC()
                ' Only the first variant of each group ties column B to column A; raschet_X_A,
                ' podbor_X_A, raschet_X_B and podbor_X_B read this flag to copy the section choice
                ' across.
                B_ravno_A = True
            Case 9, 13, 17, 21
                Show_ABC()
                B_ravno_A = False
            Case 10, 14, 18, 22
                Show_ACD()
                B_ravno_A = False
            Case 11, 15, 19, 23
                Show_ABCD()
                B_ravno_A = False
        End Select
        ' The text reads the f_ fields set by the first Select, while the table numbers are
        ' written into each case. Example: ind 12 gives a branch line for discharge reading
        ' formula 6, table 2.
        Select Case ind
            Case 8
                r_dann8 = "1) Узел - круглого сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.1 рис. a" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №3" & vbCrLf
            Case 9
                r_dann8 = "1) Узел - круглого сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.1 рис. б" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №3" & vbCrLf
            Case 10
                r_dann8 = "1) Узел - круглого сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.1 рис. в" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №3" & vbCrLf
            Case 11
                r_dann8 = "1) Узел - круглого сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.1 рис. г" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №3" & vbCrLf
            Case 12
                r_dann8 = "1) Узел - круглого сечения, схема - II" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.1 рис. д" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                ' From variant 12 on, the discharge-branch line cites table 2 instead of table 3.
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №2" & vbCrLf
            Case 13
                r_dann8 = "1) Узел - круглого сечения, схема - II" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.1 рис. е" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №2" & vbCrLf
            Case 14
                r_dann8 = "1) Узел - круглого сечения, схема - II" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.1 рис. ж" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №2" & vbCrLf
            Case 15
                r_dann8 = "1) Узел - круглого сечения, схема - II" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.1 рис. и" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №1" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №1" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №2" & vbCrLf
            Case 16
                ' The rectangular variants cite drawing 5 and tables 5 and 4 instead of drawing 1
                ' and table 1.
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.5 рис. а" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 17
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.5 рис. б" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 18
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.5 рис. г" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 19
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.5 рис. д" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 20
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.5 рис. ж" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 21
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.5 рис. и" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 22
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.5 рис. л" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №4" & vbCrLf
            Case 23
                r_dann8 = "1) Узел - прямоугольного сечения, схема - I" & vbCrLf
                r_dann8 &= "2) Чертёж - черт.5 рис. м" & vbCrLf
                r_dann8 &= "3) Номера расчетных формул по прил.1 и" & vbCrLf
                r_dann8 &= "таблиц по прил.2 (ВСН 353-86)" & vbCrLf
                r_dann8 &= "3.1) Всасывание(слияние потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_vs_pr & " таб. №5" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_vs_ot & " таб. №5" & vbCrLf
                r_dann8 &= "3.2) Нагнетание(разделение потоков)" & vbCrLf
                r_dann8 &= "-проток-        формула № " & f_na_pr & " таб. №3" & vbCrLf
                r_dann8 &= "-ответвление- формула № " & f_na_ot & " таб. №4" & vbCrLf
        End Select

        ' Raised so that blanking the flow and section fields does not run their TextChanged
        ' handlers; the four clear calls below then reset every column once, directly.
        eto_podbor = True
        X_G_A.Text = ""
        X_G_B.Text = ""
        X_G_C.Text = ""
        X_G_D.Text = ""
        X_s_A.Text = ""
        X_s_B.Text = ""
        X_s_C.Text = ""
        X_s_D.Text = ""
        bet_8.BringToFront()
        bet_8.Show()
        clear_XA()
        clear_XB()
        clear_XC()
        clear_XD()
        ' Must be lowered before the user edits anything, or every guarded handler and every
        ' raschet_X_ routine would keep returning at once.
        eto_podbor = False
        create_vvs()

        ' The output box is reset to usage instructions each time a variant is chosen.
        OUTTEXT8.Clear()
        OUTTEXT8.AppendText("Модуль расчета ответвлений" & vbCrLf)
        OUTTEXT8.AppendText("по ВСН 353-86 - активирован!" & vbCrLf)
        OUTTEXT8.AppendText("1.Введите данные" & vbCrLf)
        OUTTEXT8.AppendText("2.Нажмите кнопку [Подготовка и проверка...]" & vbCrLf)
        OUTTEXT8.AppendText("3.После проверки корректности кнопки для расчета КМС будут активированы" & vbCrLf)
        OUTTEXT8.AppendText("4.В этом окне будут выведены исходные данные используемые в расчеты и ссылки на таблицы в ВСН 353-86, для возможности самостоятельной проверки результатов!" & vbCrLf)
        OUTTEXT8.AppendText("5.ВНИМАНИЕ! Программа производит расчет по формулам, поэтому результаты могут незначительно отличаться от табличных." & vbCrLf)

    End Sub

    '**************************************************************************************************************************
    'обработчики данных в формуляре
    '**************************************************************************************************************************

    Private Sub X_G_A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_G_A.TextChanged
        ' Ignores changes written by the form's own routines, which set this flag around their
        ' writes.
        If eto_podbor Then Exit Sub
        clear_XA()
    End Sub
    Private Sub X_G_B_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_G_B.TextChanged
        If eto_podbor Then Exit Sub
        clear_XB()
    End Sub
    Private Sub X_G_C_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_G_C.TextChanged
        If eto_podbor Then Exit Sub
        clear_XC()
    End Sub
    Private Sub X_G_D_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_G_D.TextChanged
        If eto_podbor Then Exit Sub
        clear_XD()
    End Sub
    ''' <summary>
    ''' Picking a section recomputes this column and then clears the combined results. clear_X_ABCD
    ''' runs even when raschet_X_A returns at once because the flag is raised, as it is inside
    ''' podbor_X_A.
    ''' </summary>
    Private Sub X_Combo_A_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_Combo_A.SelectedIndexChanged
        raschet_X_A()
        clear_X_ABCD()
    End Sub
    Private Sub X_Combo_B_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_Combo_B.SelectedIndexChanged
        raschet_X_B()
        clear_X_ABCD()
    End Sub
    Private Sub X_Combo_C_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_Combo_C.SelectedIndexChanged
        raschet_X_C()
        clear_X_ABCD()
    End Sub
    Private Sub X_Combo_D_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_Combo_D.SelectedIndexChanged
        raschet_X_D()
        clear_X_ABCD()
    End Sub
    ''' <summary>
    ''' The select button lets press choose the section, then clears the combined results.
    ''' </summary>
    Private Sub X_podb_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_podb_A.Click
        podbor_X_A()
        clear_X_ABCD()
    End Sub
    Private Sub X_podb_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_podb_B.Click
        podbor_X_B()
        clear_X_ABCD()
    End Sub
    Private Sub X_podb_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_podb_C.Click
        podbor_X_C()
        clear_X_ABCD()
    End Sub
    Private Sub X_podb_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_podb_D.Click
        podbor_X_D()
        clear_X_ABCD()
    End Sub
    ''' <summary>
    ''' Temperature is shared by all columns, so any user change invalidates all four.
    ''' </summary>
    Private Sub X_t_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_t.TextChanged
        If eto_podbor Then Exit Sub
        clear_XA()
        clear_XB()
        clear_XC()
        clear_XD()
    End Sub
    ''' <summary>
    ''' Unlike the other inputs this one has no flag check; the compute and select routines only
    ''' read X_vmax, so their own writes never trigger it.
    ''' </summary>
    Private Sub X_vmax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X_vmax.TextChanged
        clear_XA()
        clear_XB()
        clear_XC()
        clear_XD()
    End Sub
    '**************************************************************************************************************************
    'расчет формуляра
    '**************************************************************************************************************************
    Private Sub raschet_X_A()
        ' Stops the recomputation when podbor_X_A or raschet_X_B changes X_Combo_A while the flag
        ' is raised.
        If eto_podbor Then Exit Sub
        ' With no section chosen, nothing is computed and the existing results stay.
        If X_Combo_A.Text <> "" Then
            ' Every column goes through the same shared controls, so one column's inputs are
            ' loaded, press runs, and outputs are read back before another column can use them.
            g.Text = X_G_A.Text
            vmax.Text = X_vmax.Text
            t.Text = X_t.Text
            ComboBox2.Text = "0,1"
            sum.Text = 0
            L.Text = 0
            ' Copies the section by position, so the two combo boxes are treated as listing items
            ' in the same order.
            ComboBox1.SelectedIndex = X_Combo_A.SelectedIndex
            find_sidea = 0
            press(2)
            If find_tips = 1 Then
                ' The chosen item's position in X_Combo_A passes through iocb to a Vozd_DT row;
                ' that row's "a" value selects a Tips_DT row, whose "Тип" value is stored. The
                ' value is set after press has run, so it is left for code that reads find_sidea
                ' later.
                find_sidea = Tips_DT.Rows(Vozd_DT.Rows(iocb(X_Combo_A.Items.IndexOf(X_Combo_A.Text)))("a"))("Тип")
            Else
                find_sidea = 0
            End If
            ' Without the flag, writing X_G_A and X_t would run their handlers and clear the
            ' results just written.
            eto_podbor = True
            X_s_A.Text = s.Text
            X_v_A.Text = v.Text
            X_G_A.Text = g.Text
            X_t.Text = t.Text
            X_din_A.Text = z.Text
            eto_podbor = False
            ' The flag is lowered first, so this assignment runs X_Combo_B's handler and computes
            ' column B. That call sets X_Combo_A to the index it already has, which raises no
            ' further selection event, so the chain ends.
            If B_ravno_A Then X_Combo_B.SelectedIndex = X_Combo_A.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' No flag check or empty-section check. press(1) chooses the section in ComboBox1, and its
    ''' index is then copied into column A.
    ''' </summary>
    Private Sub podbor_X_A()
        g.Text = X_G_A.Text
        vmax.Text = X_vmax.Text
        t.Text = X_t.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        find_sidea = 0
        press(1)
        ' Raised before the combo is set, so the handler's raschet_X_A returns at once instead of
        ' running press a second time.
        eto_podbor = True
        X_Combo_A.SelectedIndex = ComboBox1.SelectedIndex
        If find_tips = 1 Then
            ' Runs after the selection is written, so X_Combo_A.Text is the item press picked.
            find_sidea = Tips_DT.Rows(Vozd_DT.Rows(iocb(X_Combo_A.Items.IndexOf(X_Combo_A.Text)))("a"))("Тип")
        Else
            find_sidea = 0
        End If
        X_s_A.Text = s.Text
        X_v_A.Text = v.Text
        X_G_A.Text = g.Text
        X_t.Text = t.Text
        X_din_A.Text = z.Text
        eto_podbor = False
        ' Runs with the flag lowered, so column B is fully recomputed with the same section.
        If B_ravno_A Then X_Combo_B.SelectedIndex = X_Combo_A.SelectedIndex
    End Sub

    ''' <summary>
    ''' Works like raschet_X_A but does no Tips_DT lookup, so find_sidea keeps whatever value it
    ''' last had.
    ''' </summary>
    Private Sub raschet_X_B()
        If eto_podbor Then Exit Sub
        If X_Combo_B.Text <> "" Then
            g.Text = X_G_B.Text
            vmax.Text = X_vmax.Text
            t.Text = X_t.Text
            ComboBox2.Text = "0,1"
            sum.Text = 0
            L.Text = 0
            ComboBox1.SelectedIndex = X_Combo_B.SelectedIndex
            press(2)
            eto_podbor = True
            X_s_B.Text = s.Text
            X_v_B.Text = v.Text
            X_G_B.Text = g.Text
            X_t.Text = t.Text
            X_din_B.Text = z.Text
            eto_podbor = False
            ' Mirrors back to A. When A already has this index, no event is raised and the
            ' back-and-forth stops.
            If B_ravno_A Then X_Combo_A.SelectedIndex = X_Combo_B.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Works like podbor_X_A for column B, without the find_sidea lookup.
    ''' </summary>
    Private Sub podbor_X_B()
        g.Text = X_G_B.Text
        vmax.Text = X_vmax.Text
        t.Text = X_t.Text
        ComboBox2.Text = "0,1"
        sum.Text = 0
        L.Text = 0
        press(1)
        eto_podbor = True
        ' The flag is raised, so the handler's raschet_X_B returns at once, while its clear_X_ABCD
        ' still runs.
        X_Combo_B.SelectedIndex = ComboBox1.SelectedIndex
        X_s_B.Text = s.Text
        X_v_B.Text = v.Text
        X_G_B.Text = g.Text
        X_t.Text = t.Text
        X_din_B.Text = z.Text
        eto_podbor = False
        If B_ravno_A Then X_Combo_A.SelectedIndex = X_Combo_B.SelectedIndex
    End Sub

    ''' <summary>
    ''' Column C is never tied to another column, so there is no mirroring step after the results
    ''' are copied.
    ''' </summary>
    Private Sub raschet_X_C()
        If eto_podbor Then Exit Sub
        If X_Combo_C.Text <> "" Then
            g.Text = X_G_C.Text
            vmax.Text = X_vmax.Text
            t.Text = X_t.Text
            ComboBox2.Text = "0,1"
            sum.Text = 0
            L.Text = 0
            ComboBox1.SelectedIndex = X_Combo_C.SelectedIndex
            press(2)
            ' Keeps the X_t write from clearing every column's results.
            eto_podbor = True
            X_s_C.Text = s.Text
            X_v_C.Text = v.Text
            X_G_C.Text = g.Text
            X_t.Text = t.Text
            X_din_C.Text = z.Text
            eto_podbor = False
        End If
    End Sub

End Class
