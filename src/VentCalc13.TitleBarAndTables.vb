' Lets the form be dragged by Label1, and fades its opacity down and back up through Timer1 as the
' pointer enters and leaves Label1. On load it runs the startup calls. It also builds two
' DataTables in dSet. One holds nominal sizes, each with a used flag. The other is derived from it
' and holds round and rectangular sections with their area and equivalent diameter. CreateDBASE
' adds the columns and attaches the tables, so it must run before DefoultTips and DefoultVozd. A
' second call would try to add the same columns and tables again. DefoultVozd builds its rows only
' from the rows already in Tips_DT.
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic


Partial Public Class VentCalc13
    Inherits Form

    ''' <summary>
    ''' Last pointer position inside Label1 while no button is held, used as the drag anchor.
    ''' </summary>
    Private t_x As Short
    Private t_y As Short
    ''' <summary>
    ''' Opacity step applied on each timer tick: negative fades out, positive fades back in, zero
    ''' stops the timer.
    ''' </summary>
    Private t_o As Decimal
    Public Const pi As Double = 3.14159265358979


    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        Dim dx, dy As Short
        ' The anchor is not updated while dragging because the label moves with the form, so the
        ' pointer keeps the same offset on it; with the anchor at (10,5) and the pointer at
        ' (14,5), the form moves 4 pixels right.
        dx = e.X - t_x
        dy = e.Y - t_y
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Left = Me.Left + dx
            Me.Top = Me.Top + dy
        Else
            t_x = e.X
            t_y = e.Y
        End If
    End Sub


    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        ' Fades by 0.05 per tick while the pointer is over the label.
        t_o = -0.05
        Timer1.Enabled = True
        Timer1.Start()
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        ' Restores twice as fast, 0.1 per tick.
        t_o = 0.1
        Timer1.Enabled = True
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Clamps the fade to the range from half to full opacity; from 1.0 the fade takes about
        ' ten ticks to reach the lower limit, and the next tick stops the timer.
        If Me.Opacity <= 0.5 And t_o < 0 Then t_o = 0
        If Me.Opacity >= 1 And t_o > 0 Then t_o = 0
        If t_o = 0 Then
            Timer1.Enabled = False
            Timer1.Stop()
        Else
            Me.Opacity = Me.Opacity + t_o
        End If
    End Sub
    Private Sub VentGidroCalc1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        msgblack(reclam)
        hideall() : lmain() : hideall() : Starting() : Me.alef_perechen.Show()
    End Sub

    Private Sub CreateDBASE()
        'Создаем пустые таблицы в наборе 
        Tips_DT.Columns.Add("Тип", GetType(Int16))
        Tips_DT.Columns.Add("Исп", GetType(Boolean))
        Dim PrimaryKey_TN(0) As DataColumn
        PrimaryKey_TN(0) = Tips_DT.Columns("Тип")
        ' With Тип as the key, adding a row with a size that is already present throws.
        Tips_DT.PrimaryKey = PrimaryKey_TN


        Vozd_DT.Columns.Add("u", GetType(String))
        Vozd_DT.Columns.Add("a", GetType(Long))
        Vozd_DT.Columns.Add("b", GetType(Long))
        Vozd_DT.Columns.Add("s", GetType(Long))
        Vozd_DT.Columns.Add("d", GetType(Long))
        Vozd_DT.Columns.Add("u_1", GetType(Boolean))
        Vozd_DT.Columns.Add("u_2", GetType(Boolean))
        ' The one-element key array set on Tips_DT is reused here for Vozd_DT.
        PrimaryKey_TN(0) = Vozd_DT.Columns("u")
        ' Labels in u must be unique; round labels start with "   Ø ", so they cannot clash with
        ' the "a x b" labels.
        Vozd_DT.PrimaryKey = PrimaryKey_TN
        ''Добавляем таблицы в набор 
        dSet.Tables.Add(Tips_DT)
        dSet.Tables.Add(Vozd_DT)
        dSet.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Replaces any existing sizes with 20 standard ones, from 100 to 1000, all marked as used.
    ''' </summary>
    Private Sub DefoultTips()
        Tips_DT.Clear()
        'Вставляем Types!: Тип и состояние 
        Dim i_1 As DataRow = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 100
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 125
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 140
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 160
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 180
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 200
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 224
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 250
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 280
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 315
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 355
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 400
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 450
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 500
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 560
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 630
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 710
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 800
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 900
        Tips_DT.Rows.Add(i_1)

        i_1 = Tips_DT.NewRow
        i_1.Item("Исп") = True : i_1.Item("Тип") = 1000
        Tips_DT.Rows.Add(i_1)

        ' Makes the default view sort by the primary key, in ascending order of size.
        Tips_DT.DefaultView.ApplyDefaultSort = True

    End Sub
    Private Sub DefoultVozd()
        'Вставляем Types!: Тип и состояние 
        Dim i_1 As DataRow
        Dim temp_int16 As Int16
        Dim temp_bool As Boolean
        Dim i, k_i, j, k_j As Int16
        Dim PrimaryKey_TN(0) As DataColumn
        ' The key is dropped so that swapping Тип values between rows cannot briefly create a
        ' duplicate key.
        Tips_DT.PrimaryKey = Nothing
        k_i = Tips_DT.Rows.Count - 1
        ' Sorts the rows in place by Тип, swapping Исп together with it, so row indexes follow
        ' ascending size.
        For i = 0 To k_i
            For j = i To k_i
                If Tips_DT.Rows(i).Item("Тип") > Tips_DT.Rows(j).Item("Тип") Then
                    temp_int16 = Tips_DT.Rows(j).Item("Тип") : Tips_DT.Rows(j).Item("Тип") = Tips_DT.Rows(i).Item("Тип")
                    Tips_DT.Rows(i).Item("Тип") = temp_int16
                    temp_bool = Tips_DT.Rows(j).Item("Исп") : _
                    Tips_DT.Rows(j).Item("Исп") = Tips_DT.Rows(i).Item("Исп") : _
                    Tips_DT.Rows(i).Item("Исп") = temp_bool
                End If
            Next
        Next
        PrimaryKey_TN(0) = Tips_DT.Columns("Тип")
        Tips_DT.PrimaryKey = PrimaryKey_TN
        Vozd_DT.Clear()
        ' One round entry per size: a and b both hold its index, and s = πd²/4; for 100 this is
        ' 7853.98, stored as 7854 in the Long column.
        For i = 0 To k_i
            i_1 = Vozd_DT.NewRow
            i_1.Item("u") = "   Ø " & Tips_DT.Rows(i).Item("Тип")
            i_1.Item("a") = i
            i_1.Item("b") = i
            i_1.Item("s") = pi * Tips_DT.Rows(i).Item("Тип") ^ 2 / 4
            i_1.Item("d") = Tips_DT.Rows(i).Item("Тип")
            i_1.Item("u_1") = True
            i_1.Item("u_2") = True
            Vozd_DT.Rows.Add(i_1)
        Next
        ' One rectangle per pair with j ≤ k_j, so 20 sizes give 210 rectangles in addition to the
        ' 20 round entries.
        For j = 0 To k_i
            For k_j = j To k_i
                i_1 = Vozd_DT.NewRow
                i_1.Item("u") = Tips_DT.Rows(j).Item("Тип") & " x " & Tips_DT.Rows(k_j).Item("Тип")
                i_1.Item("a") = j
                i_1.Item("b") = k_j
                i_1.Item("s") = Tips_DT.Rows(j).Item("Тип") * Tips_DT.Rows(k_j).Item("Тип")
                ' The equivalent diameter is 2ab/(a+b); for 100 x 200 it is 20000/300 = 66.67,
                ' stored as 67.
                i_1.Item("d") = (2 * Tips_DT.Rows(j).Item("Тип") * _
                       Tips_DT.Rows(k_j).Item("Тип")) / _
                                       (Tips_DT.Rows(j).Item("Тип") + Tips_DT.Rows(k_j).Item("Тип"))
                i_1.Item("u_1") = True
                i_1.Item("u_2") = True
                Vozd_DT.Rows.Add(i_1)
            Next
        Next
    End Sub


End Class
