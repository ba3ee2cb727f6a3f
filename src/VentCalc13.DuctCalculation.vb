Option Explicit On
Imports System.Math


Partial Public Class VentCalc13

    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Maps a ComboBox1 position to a Vozd_DT row index. create_vvs sizes it to the whole table, so
    ''' slots past the listed ducts stay 0.
    ''' </summary>
    Private iocb() As Short
    ''' <summary>
    ''' Last ComboBox1 index; -1 means no usable duct.
    ''' </summary>
    Private max_ind As Short


    'Комбобоксы на форме
    'Текстбоксы на форме


#Region " Старый поиск "

    'Старый код
    Private Function for_6(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim kper As Decimal = 0
        Dim f_p As Decimal
        Dim f_o As Decimal
        Dim g As Decimal
        'Расчетные коэффициенты из номограммы

        f_p = Decimal.Round(CDec(s_p / s_u), 2)
        f_o = Decimal.Round(CDec(s_o / s_u), 2)
        g = Decimal.Round(CDec(g_o / g_u), 2)
        'Начальные условия
        kper = 0
        'Реальные вычисления
        kper = (f_o / g) ^ 2 - 1.25 * f_o / g + 1.03 - 0.083 * g / f_o
        kper = Decimal.Round(kper, 2)
        for_6 = kper
    End Function

    Private Function for_7(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim kper As Decimal = 0
        Dim f_p As Decimal
        Dim f_o As Decimal
        Dim g As Decimal
        'Расчетные коэффициенты из номограммы

        f_p = Decimal.Round(CDec(s_p / s_u), 2)
        f_o = Decimal.Round(CDec(s_o / s_u), 2)
        g = Decimal.Round(CDec(g_o / g_u), 2)
        'Начальные условия
        kper = 0
        'Реальные вычисления
        kper = (1 - f_p ^ 0.5 + 0.5 * g + 0.05) * (1.5 + (1 / (2 * f_o) - 1) * g - ((f_p + f_o) * g) ^ 0.5) * (f_p / (1 - g)) ^ 2
        kper = Decimal.Round(kper, 2)
        for_7 = kper
    End Function

    Private Function for_8(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim kper As Decimal = 0
        Dim f_p As Decimal
        Dim f_o As Decimal
        Dim g As Decimal
        'Расчетные коэффициенты из номограммы

        f_p = Decimal.Round(CDec(s_p / s_u), 2)
        f_o = Decimal.Round(CDec(s_o / s_u), 2)
        g = Decimal.Round(CDec(g_o / g_u), 2)
        'Начальные условия
        kper = 0
        'Реальные вычисления
        kper = (-0.5 * (f_p / f_o) + 4.1 * ((f_p / f_o) ^ 1.25) * (g ^ 1.5) * ((f_p + f_o) ^ (-2 * (1 - 0.15 / g * (f_p / f_o) ^ (1 / 2))))) * (f_o / g) ^ 2
        kper = Decimal.Round(kper, 2)
        for_8 = kper
    End Function

    Private Function for_9(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim kper As Decimal = 0
        Dim f_p As Decimal
        Dim f_o As Decimal
        Dim g As Decimal
        'Расчетные коэффициенты из номограммы

        f_p = Decimal.Round(CDec(s_p / s_u), 2)
        f_o = Decimal.Round(CDec(s_o / s_u), 2)
        g = Decimal.Round(CDec(g_o / g_u), 2)
        'Начальные условия
        kper = 0
        'Реальные вычисления
        kper = (f_o / g) ^ 2 - 0.42 * (f_o / g) + 0.81 - 0.06 * (g / f_o) ^ 2
        kper = Decimal.Round(kper, 2)
        for_9 = kper
    End Function

    Private Function for_10(ByVal s_p As Long, ByVal s_o As Long, ByVal s_u As Long, ByVal g_o As Long, ByVal g_u As Long) As Decimal
        Dim kper As Decimal = 0
        Dim f_p As Decimal
        Dim f_o As Decimal
        Dim g As Decimal
        'Расчетные коэффициенты из номограммы

        f_p = Decimal.Round(CDec(s_p / s_u), 2)
        f_o = Decimal.Round(CDec(s_o / s_u), 2)
        g = Decimal.Round(CDec(g_o / g_u), 2)
        'Начальные условия
        kper = 0
        'Реальные вычисления
        kper = (f_o / g) ^ 2 - 1.24 * (f_o / g) + 0.74 - 0.033 * (g / f_o)
        kper = Decimal.Round(kper, 2)
        for_10 = kper
    End Function

    Private Function ops_90(ByVal b As Integer, ByVal h As Integer, ByVal r As Integer) As Double
        Dim ops As Double

        ' ops_45 uses the same expression with 0.171 in place of 0.25; b and h must be nonzero.
        ops = 0.25 * (b / h) ^ 0.25 * (1.07 * 2.7182818 ^ (2 / (2 * r / b + 1)) - 1) ^ 2
        ops = Decimal.Round(CDec(ops), 2)
        ops_90 = ops
    End Function

    Private Function ops_45(ByVal b As Integer, ByVal h As Integer, ByVal r As Integer) As Double
        Dim ops As Double
        ops = 0.171 * (b / h) ^ 0.25 * (1.07 * 2.7182818 ^ (2 / (2 * r / b + 1)) - 1) ^ 2
        ops = Decimal.Round(CDec(ops), 2)
        ops_45 = ops
    End Function

    Private Function oks_90() As Double
        oks_90 = 0.35
    End Function

    Private Function oks_45() As Double
        oks_45 = 0.23
    End Function

#End Region

    'Заполнение списка доступных воздуховодов - набор_воздуховодов
    Friend Sub create_vvs()
        Dim ii As Short
        Dim imax As Short
        'Копируем весь список доступных в список для расчета!
        ReDim iocb(Vozd_DT.Rows.Count - 1)

        ' Vozd_DT is split at Tips_DT.Rows.Count: find_tips 0 covers rows below that boundary, 1
        ' the rows from it to the end, and 2 the whole table. Any other value leaves the
        ' range as row 0 only.
        Select Case find_tips
            'Нужно найти только сечение
            Case 0
                'При найденном сечении нужно искать все ТИПЫ
                ii = 0
                imax = Tips_DT.Rows.Count - 1

            Case 1
                'При найденном ТИПЕ нужно искать только сеч. только в ТИПЕ воздуховодов
                ii = Tips_DT.Rows.Count
                imax = Vozd_DT.Rows.Count - 1

            Case 2
                'При найденном сечении искать ВсЕ
                ii = 0
                imax = Vozd_DT.Rows.Count - 1
        End Select

        'Заполняем списки
        ComboBox1.Items.Clear()
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()
        ComboBox5.Items.Clear()
        ComboBox6.Items.Clear()
        ComboBox8.Items.Clear()
        ComboBox10.Items.Clear()
        X_Combo_A.Items.Clear()
        X_Combo_B.Items.Clear()
        X_Combo_C.Items.Clear()
        X_Combo_D.Items.Clear()
        ComboBox1_VE.Items.Clear()
        ComboBox2_VE.Items.Clear()

        ' Only rows in the range picked above with both u_1 and u_2 True are listed; kol_voz,
        ' max_s and min_s use the same range and flags, so all of them must change together.
        For i As Short = ii To imax
            If (Vozd_DT.Rows(i)("u_1") = True) And (Vozd_DT.Rows(i)("u_2") = True) Then
                ComboBox1.Items.Add(Vozd_DT.Rows(i)("u"))
                ComboBox3.Items.Add(Vozd_DT.Rows(i)("u"))
                ComboBox4.Items.Add(Vozd_DT.Rows(i)("u"))
                ComboBox5.Items.Add(Vozd_DT.Rows(i)("u"))
                ComboBox6.Items.Add(Vozd_DT.Rows(i)("u"))
                ComboBox8.Items.Add(Vozd_DT.Rows(i)("u"))
                ComboBox10.Items.Add(Vozd_DT.Rows(i)("u"))
                X_Combo_A.Items.Add(Vozd_DT.Rows(i)("u"))
                X_Combo_B.Items.Add(Vozd_DT.Rows(i)("u"))
                X_Combo_C.Items.Add(Vozd_DT.Rows(i)("u"))
                X_Combo_D.Items.Add(Vozd_DT.Rows(i)("u"))
                ComboBox1_VE.Items.Add(Vozd_DT.Rows(i)("u"))
                ComboBox2_VE.Items.Add(Vozd_DT.Rows(i)("u"))
                ' iocb is indexed by ComboBox1 position, not by row; every list gets the same item
                ' here, so one position means the same duct in all thirteen lists.
                iocb(ComboBox1.Items.Count - 1) = i
            End If
        Next i

        max_ind = CShort(ComboBox1.Items.Count - 1)

        ' With no usable duct the fitting panels are hidden, but the roughness list below is still
        ' filled.
        If max_ind < 0 Then
            MsgBox("Нет доступных воздуховодов для расчета!" & vbCrLf & _
                        "Создайте список доступных воздуховодов!")
            hide_bet()
        End If

        ComboBox2.Items.Clear()
        ' The values use a comma as the decimal separator, and CDec reads ComboBox2.Text with the
        ' current culture, so they parse as fractions only where that separator is a comma.
        ComboBox2.Items.Add("0,1")
        ComboBox2.Items.Add("1")
        ComboBox2.Items.Add("1,5")
        ComboBox2.Items.Add("4")
        ComboBox2.Items.Add("10")
        ComboBox2.SelectedIndex = 0

    End Sub

#Region " Забиваем параметры "

    'Расход воздуха G м3/ч - ввод с клавиатуры
    Private Function g_rasch() As Decimal
        If g.Text = "" Then g.Text = 0
        g_rasch = CDec(g.Text)

        If g_rasch < 1 Then g_rasch = 1
        ' The cap is maxmax_g at the current maximum velocity. With no usable duct max_s is 0, so
        ' a flow raised to 1 above is cut to 0 here.
        If g_rasch > maxmax_g(v_max_rasch) Then g_rasch = maxmax_g(v_max_rasch)
    End Function

    'Максимально допустимая скорость V м/с - ввод с клавиатуры - программа берет значение в диапазоне 0.01 - 15
    Private Function v_max_rasch() As Decimal
        If vmax.Text = "" Then vmax.Text = CStr(maxmax_v)
        v_max_rasch = CDec(vmax.Text)

        ' The lower bound keeps s_rasch from dividing by zero.
        If v_max_rasch < 0.01 Then v_max_rasch = 0.01
        If v_max_rasch > maxmax_v Then v_max_rasch = maxmax_v
    End Function

    'Расчётное сечение, мм2, определяем по формуле 
    '            Sp = G/(3600*Vmax) * 1000000  мм2
    Private Function s_rasch() As Decimal
        ' Example: G = 1800 m³/h and Vmax = 5 m/s give 0.1 m², which is 100,000 mm².
        s_rasch = (g_rasch() / 3600 / v_max_rasch()) * 1000000
    End Function

    Private Function t_rasch() As Decimal
        If t.Text = "" Then t.Text = "20"
        t_rasch = CDec(t.Text)

        If t_rasch > 50 Then t_rasch = 50
        If t_rasch < -30 Then t_rasch = -30
    End Function

    'Функция возвращает Плотность воздуха для введенной температуры
    Private Function plot_rasch() As Decimal
        plot_rasch = plotnost(t_rasch())
    End Function

    'Функция возвращает Кинематическая_вязкость воздуха для введенной температуры
    Private Function vyaz_rasch() As Decimal
        vyaz_rasch = vyazkost(t_rasch())
    End Function

    'Функция возвращает индекс Воздуховода по его индексу с учетом размерного ряда
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function get_indexofvoz(ByVal mode As Byte) As Decimal
        Dim ind_vozd As Decimal
        Dim kk As Short, imax As Short

        'Вернем общий индекс по найденным расчетам
        ind_vozd = -1
        'Найдем номер точки в отсортированном массиве общего перечня воздуховодов, где S >= S_расчетному
        Dim i_raschsech As Integer = CInt(s_rasch())

        Select Case mode
            Case 1
                'Номер элемент в таблице воздуховодов

                Select Case find_tips
                    Case 0
                        kk = 0
                        imax = Tips_DT.Rows.Count - 1

                        For i As Short = kk To imax
                            ' The first row whose section is at least the required one is taken,
                            ' so this is the smallest fitting duct only while poisk_s ascends
                            ' within the range.
                            If poisk_s(i) >= i_raschsech Then
                                ind_vozd = i
                                Exit For
                            End If
                        Next i
                    Case 1
                        kk = Tips_DT.Rows.Count
                        imax = Vozd_DT.Rows.Count - 1

                        For i As Short = kk To imax
                            If poisk_s(i) >= i_raschsech Then
                                ' A nonzero find_sidea also requires poisk_d or poisk_db to equal
                                ' it; 0 turns this filter off.
                                If find_sidea = 0 Then
                                    ind_vozd = i
                                    Exit For
                                Else
                                    If poisk_d(i) = find_sidea Then
                                        ind_vozd = i
                                        Exit For
                                    Else
                                        If poisk_db(i) = find_sidea Then
                                            ind_vozd = i
                                            Exit For
                                        End If
                                    End If
                                End If
                            End If
                        Next i
                    Case 2
                        kk = 0
                        imax = Vozd_DT.Rows.Count - 1

                        For i As Short = kk To imax
                            If poisk_s(i) >= i_raschsech Then
                                ind_vozd = i
                                Exit For
                            End If
                        Next i
                End Select

            Case 2
                'Из Воздуховода в индекс таблицы воздуховодов
                ind_vozd = iocb(ComboBox1.Items.IndexOf(ComboBox1.Text))
        End Select

        get_indexofvoz = ind_vozd
    End Function

    'Функция возвращает стандартное сечение S (мм2) расчётного Воздуховода с учетом размерного ряда
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function get_standart_s(ByVal mode As Byte) As Decimal
        get_standart_s = CDec(Vozd_DT.Rows(CInt(get_indexofvoz(mode)))("s"))
    End Function

    'Функция возвращает Наибольшую скорость движения воздуха в стандартном сечении при учете размерного ряда
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function get_standart_v(ByVal mode As Byte) As Decimal
        ' Uses the chosen standard section, not the required one, so in mode 1 the velocity does
        ' not exceed the maximum. Example: 1800 m³/h through 100,000 mm² gives 5 m/s.
        get_standart_v = (g_rasch() / 3600) / (get_standart_s(mode) / 1000000)
    End Function

    'Функция возвращает Эквивалентный диаметр воздуховода d (мм) с учетом размерного ряда
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function get_diam_eq(ByVal mode As Byte) As Decimal
        get_diam_eq = CDec(Vozd_DT.Rows(CInt(get_indexofvoz(mode)))("d"))
    End Function

    'Функция возвращает Коэффициент шероховатости
    Private Function get_koef_sher() As Decimal
        If ComboBox2.Text = "" Then ComboBox2.Text = "0,1"
        get_koef_sher = CDec(ComboBox2.Text)

        If get_koef_sher < 0.1 Then get_koef_sher = 0.1
        If get_koef_sher > 15 Then get_koef_sher = 15
    End Function

    'Функция возвращает показатель степени при учете размерного ряда
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function get_koef_sher_n(ByVal mode As Byte) As Decimal
        get_koef_sher_n = koef_n(get_standart_v(mode), get_koef_sher)
    End Function

    'Функция возвращает Сумма коэффициентов местных сопротивлений
    Private Function sum_zeta() As Decimal
        If sum.Text = "" Then sum.Text = "0"
        sum_zeta = CDec(sum.Text)

        If sum_zeta < 0 Then sum_zeta = 0
        If sum_zeta > 100 Then sum_zeta = 100
    End Function

    'Функция возвращает Длина воздуховода на расчетном участке
    Private Function dlina_voz() As Decimal
        If L.Text = "" Then L.Text = "0"
        dlina_voz = CDec(L.Text)

        If dlina_voz < 0 Then dlina_voz = 0
        If dlina_voz > 1000 Then dlina_voz = 1000
    End Function

    'Функция возвращает Удельную силу трения R (Па/м) с учетом размерного ряда
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function udel_tren(ByVal mode As Byte) As Decimal
        ' The bracket raised to 0.25 and multiplied by 0.11 is the friction factor, built from
        ' roughness over diameter and a flow term. Dividing it by the diameter in metres and
        ' multiplying by the dynamic pressure from udel_mest gives Pa per metre.
        udel_tren = 0.11 * ((get_koef_sher / get_diam_eq(mode) + 68 / (0.0354 * g_rasch() / ((get_diam_eq(mode) / 10) * (vyaz_rasch() / 1000000)))) ^ 0.25) / (get_diam_eq(mode) / 1000) * udel_mest(mode)
    End Function

    'Функция возвращает Удельное меcтное сопротивление Z Па
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function udel_mest(ByVal mode As Byte) As Decimal
        ' Dynamic pressure ρv²/2. Example: 1.204 kg/m³ at 5 m/s gives 15.05 Pa.
        udel_mest = plot_rasch() * (get_standart_v(mode) ^ 2) / 2
    End Function

    'Функция возвращает Треного давление Pтр воздуховода на расчетном участке Па
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function tren_pa(ByVal mode As Byte) As Decimal
        tren_pa = dlina_voz() * udel_tren(mode)
    End Function

    'Функция возвращает Местное давление Pмс воздуховода на расчетном участке Па
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function mest_pa(ByVal mode As Byte) As Decimal
        ' Example: a resistance sum of 2 with 15.05 Pa gives 30.1 Pa.
        mest_pa = sum_zeta() * udel_mest(mode)
    End Function

    'Функция возвращает Общее давление Pобщ воздуховода на расчетном участке Па
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function final_pa(ByVal mode As Byte) As Decimal
        ' Each helper re-reads the text boxes and repeats the duct search, so every result
        ' reflects whatever the boxes hold at the moment of the call.
        final_pa = mest_pa(mode) + tren_pa(mode)
    End Function

    'Функция возвращает Возвращает название Воздуховода с учетом размерного ряда
    'Mode = 1 - происходит поиск Воздуховода по Раcчетному сечению с учетом размерного ряда
    'Mode = 2 - происходит поиск Воздуховода по Типу с учетом размерного ряда
    Private Function vozd(ByVal mode As Byte) As Object
        ' Returns the ComboBox1 item equal to the row's u, so that row must be one of the listed
        ' ducts.
        vozd = ComboBox1.Items.Item(ComboBox1.Items.IndexOf(Vozd_DT.Rows(CInt(get_indexofvoz(mode)))("u")))
    End Function

    '----------------------
    'Определяем величины 
    '----------------------

    'Значение расхода воздуха Gmax, м3/ч, определяется по формуле
    '            Gmax = Vmax*S*3600/1000000
    Friend Function GetMaxG(ByVal VVV As Decimal) As Decimal
        GetMaxG = maxmax_g(VVV)
    End Function

    'Действительная скорость движения воздуха в сечении при учете размерного ряда, м/с
    '            v = (G/(3600*S) * 1000000  м/с
    Friend Function GetRealV(ByVal GGG As Decimal) As Decimal
        ' Writes the flow and the 15 m/s limit into the form boxes as a side effect, so the search
        ' takes the smallest section allowed at that velocity. Example: 5400 m³/h needs 100,000
        ' mm².
        g.Text = CStr(GGG)
        vmax.Text = CStr(maxmax_v)
        GetRealV = Decimal.Round(GGG * 1000000 / (get_standart_s(1) * 3600), 2)
    End Function

#End Region

#Region " Пересчет после клика на выборах "

    'Пересчет
    'с выводом на форму - не висит
    'Параметр, значение которого закинуто в своем режиме. В этом режиме определяется остальное.
    Private Function press(ByVal mode As Byte) As Decimal
        ' Each input is written back after its default and clamping, so the boxes show exactly
        ' what the later steps read; this has to come before the results below.
        g.Text = g_rasch()
        vmax.Text = v_max_rasch()
        srasch.Text = Decimal.Round(s_rasch(), 0)
        t.Text = t_rasch()
        p.Text = plot_rasch()
        nu.Text = vyaz_rasch()

        ' In mode 2 the search reads ComboBox1.Text, so the selection must already name the duct.
        ' In mode 1 the selection is set from the search result.
        ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(Vozd_DT.Rows(CInt(get_indexofvoz(mode)))("u"))
        ComboBox2.Text = get_koef_sher()
        s.Text = get_standart_s(mode)
        v.Text = Decimal.Round(get_standart_v(mode), 2)
        d.Text = get_diam_eq(mode)
        sh.Text = Decimal.Round(get_koef_sher_n(mode), 2)
        z.Text = Decimal.Round(udel_mest(mode), 2)
        ru.Text = Decimal.Round(udel_tren(mode), 2)

        sum.Text = sum_zeta()
        L.Text = dlina_voz()
        mes.Text = Decimal.Round(mest_pa(mode), 2)
        tren.Text = Decimal.Round(tren_pa(mode), 2)
        final.Text = Decimal.Round(final_pa(mode), 2)

        ' Returns the total as displayed, rounded to 2 places, by parsing it back from the text
        ' box.
        press = CDec(final.Text)
    End Function
    'Получение значения PA по заданным параметрам
    '
    ' GG - входная величина расход
    ' VV - входная/выходная величина скорость
    ' TT - входная величина температура
    ' IndexV - входная/выходная величина индекс
    Friend Function get_pa(ByVal GG As Decimal, ByRef VV As Decimal, ByVal TT As Decimal, ByRef IndexV As Short _
                           , ByVal sh As Decimal, ByVal ZZ As Decimal, ByVal LL As Decimal) As Decimal

        ' An IndexV of -1 picks the duct by required section and returns its row index through
        ' IndexV; any other value is used as a Vozd_DT row directly. VV goes in as the maximum
        ' velocity and comes back as the actual one.
        If IndexV = -1 Then
            g.Text = CStr(GG)
            vmax.Text = CStr(VV)
            t.Text = CStr(TT)
            ComboBox2.Text = CStr(sh)
            sum.Text = CStr(ZZ)
            L.Text = CStr(LL)

            get_pa = press(1)

            IndexV = get_indexofvoz(1)
            VV = CDec(v.Text)
        Else
            g.Text = CStr(GG)
            ' The maximum velocity still limits the flow in this branch, because g_rasch caps it
            ' with maxmax_g at this velocity.
            vmax.Text = CStr(VV)
            t.Text = CStr(TT)
            ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(Vozd_DT.Rows(IndexV)("u"))
            ComboBox1.Refresh()
            ComboBox2.Text = CStr(sh)
            sum.Text = CStr(ZZ)
            L.Text = CStr(LL)

            get_pa = press(2)

            VV = CDec(v.Text)
        End If

    End Function

    'Количество подходящих воздуховодов с учетом дискриминации по Тип.==
    '
    'Номенклатура(ко-во)
    Friend Function kol_voz() As Short
        Dim kk As Short
        Dim imax As Short

        kol_voz = 0
        'Режим
        Select Case find_tips
            Case 0
                'Только Сечение
                kk = 0
                imax = Tips_DT.Rows.Count - 1

            Case 1
                'Только Тип
                kk = Tips_DT.Rows.Count
                imax = Vozd_DT.Rows.Count - 1

            Case 2
                'Ни Сечения ни тип
                kk = 0
                imax = Vozd_DT.Rows.Count - 1
        End Select

        ' Counts the same rows that create_vvs lists, so for the same find_tips it equals
        ' ComboBox1.Items.Count.
        For i As Short = kk To imax
            If (Vozd_DT.Rows(i)("u_1") = True) And (Vozd_DT.Rows(i)("u_2") = True) Then
                kol_voz += 1
            End If
        Next i
    End Function

#End Region

    'Максимальное сечение
    Private Function max_s() As Long
        Dim kk As Short
        Dim imax As Short

        ' Stays 0 when no row in the range is flagged, which also makes maxmax_g 0.
        max_s = 0
        'Режим
        Select Case find_tips
            Case 0
                'Только Сечение
                kk = 0
                imax = Tips_DT.Rows.Count - 1

            Case 1
                'Только Тип
                kk = Tips_DT.Rows.Count
                imax = Vozd_DT.Rows.Count - 1

            Case 2
                'Ни Сечения ни тип
                kk = 0
                imax = Vozd_DT.Rows.Count - 1
        End Select

        For i As Short = kk To imax
            If ((Vozd_DT.Rows(i)("u_1") = True) And (Vozd_DT.Rows(i)("u_2") = True)) Then
                If (Vozd_DT.Rows(i)("s") >= max_s) Then
                    max_s = Vozd_DT.Rows(i)("s")
                End If
            End If
        Next i
    End Function

    Private Function min_s() As Long
        Dim kk As Short
        Dim imax As Short

        'Режим
        Select Case find_tips
            Case 0
                'Только Сечение
                kk = 0
                imax = Tips_DT.Rows.Count - 1

            Case 1
                'Только Тип
                kk = Tips_DT.Rows.Count
                imax = Vozd_DT.Rows.Count - 1

            Case 2
                'Ни Сечения ни тип
                kk = 0
                imax = Vozd_DT.Rows.Count - 1
        End Select
        'Определяем самый последний, который может подойти!
        min_s = (Vozd_DT.Rows(imax)("s") + 1)

        For i As Short = imax To kk Step -1
            If ((Vozd_DT.Rows(i)("u_1") = True) And (Vozd_DT.Rows(i)("u_2") = True)) Then
                If (Vozd_DT.Rows(i)("s") <= min_s) Then
                    min_s = Vozd_DT.Rows(i)("s")
                End If
            End If
        Next i

        If min_s = (Vozd_DT.Rows(imax)("s") + 1) Then
            'Если осталось то что осталось, то равно 0 (нет воздуховодов для расчета!)
            min_s = 0
        End If

    End Function

    Private Function plotnost(ByVal t As Decimal) As Decimal
        'Функция возвращает Плотность воздуха
        plotnost = CDec(353 / (273.15 + t))
        plotnost = Decimal.Round(plotnost, 3)
    End Function

    Private Function vyazkost(ByVal t As Decimal) As Decimal
        'Функция возвращает Кинематическая_вязкость воздуха
        vyazkost = CDec(17.12 * (384 / (t + 273 + 111)) * (((t + 273) / 273) ^ 1.5) / plotnost(t))
        vyazkost = Decimal.Round(vyazkost, 3)
    End Function

    'Максимальный расход для заданной скорости и наибольшего сечения воздуховода в таблице (с ограничением по сечению)
    Friend Function maxmax_g(ByVal mv As Decimal) As Decimal
        ' 0.0036 is 3600/1,000,000 and turns m/s times mm² into m³/h; Fix drops the fraction.
        ' Example: 15 m/s and 100,000 mm² give 5400 m³/h.
        maxmax_g = CDec(Fix(mv * max_s() * 0.0036))
    End Function

End Class
