Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class VentCalc13
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	''' <summary>
	''' Sets the size, position, font, colours and parent container of the branch-calculation
	''' controls and of the air-property and local-resistance groups. Every line dereferences a Me
	''' field, so those controls must already exist when this runs. DebuggerStepThrough makes the
	''' debugger step over the whole method.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeBranchLayout()
		' Label33 shows the area unit. Many labels here share TabIndex 3, but labels cannot take
		' focus, so the repeated value does not change the tab order of the input boxes.
		Me.Label33.Size = New System.Drawing.Size(36, 24)
		Me.Label33.TabIndex = 3
		Me.Label33.Text = "мм²"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label243
		'
		Me.Label243.BackColor = System.Drawing.Color.Transparent
		' The "!" suffix makes 6.75 a Single literal, the type the Font constructor expects. The
		' last argument is the GDI character set handed to the font.
		Me.Label243.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label243.ForeColor = System.Drawing.Color.Maroon
		Me.Label243.Location = New System.Drawing.Point(8, 184)
		Me.Label243.Name = "Label243"
		Me.Label243.Size = New System.Drawing.Size(104, 8)
		Me.Label243.TabIndex = 3
		' Label243 is drawn in maroon with a 6.75-point font in an 8-pixel-high box. Its caption
		' states that the neighbouring value is not used in the calculation.
		Me.Label243.Text = "(в расчете не исп.)"
		Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
		' Controls added to GroupBox1 are positioned relative to it. For example, Label41 at (4,
		' 20) lands at (12, 128) in GroupBox1's parent, because GroupBox1 itself sits at (8, 108).
		Me.GroupBox1.Controls.Add(Me.Label40)
		Me.GroupBox1.Controls.Add(Me.t)
		Me.GroupBox1.Controls.Add(Me.p)
		Me.GroupBox1.Controls.Add(Me.nu)
		Me.GroupBox1.Controls.Add(Me.Label41)
		Me.GroupBox1.Controls.Add(Me.Label44)
		Me.GroupBox1.Controls.Add(Me.Label47)
		Me.GroupBox1.Controls.Add(Me.Label48)
		Me.GroupBox1.Controls.Add(Me.Label52)
		Me.GroupBox1.Controls.Add(Me.Label53)
		' A group box's ForeColor is inherited by children that set none of their own. Label40,
		' Label41 and Label44 set no ForeColor, so they are drawn in Navy.
		Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
		Me.GroupBox1.Location = New System.Drawing.Point(8, 108)
		Me.GroupBox1.Name = "GroupBox1"
		' GroupBox1 spans y 108 to 200 (108 + 92). GroupBox4 starts at y 204, which leaves a
		' 4-pixel gap between the two groups.
		Me.GroupBox1.Size = New System.Drawing.Size(200, 92)
		Me.GroupBox1.TabIndex = 13
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Свойства воздуха"
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.Color.Transparent
		' Label40 holds a single "6" in a 6-point font at (80, 72). That point lies inside
		' Label47's bounds (x 0 to 96, y 60 to 87), so the digit is drawn over the end of that
		' label's area.
		Me.Label40.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label40.Location = New System.Drawing.Point(80, 72)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(4, 10)
		Me.Label40.TabIndex = 3
		Me.Label40.Text = "6"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		't
		'
		Me.t.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		' t uses the input styling shared by sum and the X_G_ boxes: pale yellow with bold
		' dark-red text. podbor_X_C, raschet_X_D and podbor_X_D overwrite its Text from X_t before
		' they call press.
		Me.t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.t.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.t.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		Me.t.Location = New System.Drawing.Point(96, 16)
		Me.t.Name = "t"
		Me.t.Size = New System.Drawing.Size(64, 21)
		Me.t.TabIndex = 3
		' t spans x 96 to 160, and Label48 with its °C caption starts at x 160, directly to its
		' right.
		Me.t.Text = "20"
		Me.t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'p
		'
		Me.p.BackColor = System.Drawing.Color.White
		Me.p.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.p.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.p.ForeColor = System.Drawing.Color.Brown
		Me.p.Location = New System.Drawing.Point(96, 40)
		Me.p.Name = "p"
		' p is ReadOnly with TabStop False, like nu, z and mes, so the user can neither type into
		' it nor tab to it. In this method these output boxes get a white background with brown
		' text.
		Me.p.ReadOnly = True
		Me.p.Size = New System.Drawing.Size(64, 21)
		Me.p.TabIndex = 0
		Me.p.TabStop = False
		Me.p.Text = "0"
		Me.p.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nu
		'
		Me.nu.BackColor = System.Drawing.Color.White
		Me.nu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.nu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.nu.ForeColor = System.Drawing.Color.Brown
		' nu sits 24 px below p (64 against 40), the same step as from t to p (16 to 40), which
		' gives three evenly spaced value rows.
		Me.nu.Location = New System.Drawing.Point(96, 64)
		Me.nu.Name = "nu"
		Me.nu.ReadOnly = True
		Me.nu.Size = New System.Drawing.Size(64, 21)
		Me.nu.TabIndex = 0
		Me.nu.TabStop = False
		Me.nu.Text = "0"
		Me.nu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.Color.Transparent
		Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label41.Location = New System.Drawing.Point(4, 20)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(88, 16)
		Me.Label41.TabIndex = 3
		Me.Label41.Text = "Температура t= "
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.Color.Transparent
		Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label44.Location = New System.Drawing.Point(0, 40)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(88, 16)
		Me.Label44.TabIndex = 3
		Me.Label44.Text = "Плотность p="
		Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.Color.Transparent
		Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label47.Location = New System.Drawing.Point(0, 60)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(96, 27)
		Me.Label47.TabIndex = 3
		Me.Label47.Text = "Кинематическая вязкость v*10  ="
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label48
		'
		Me.Label48.BackColor = System.Drawing.Color.Transparent
		Me.Label48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label48.Location = New System.Drawing.Point(160, 20)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(36, 16)
		Me.Label48.TabIndex = 3
		Me.Label48.Text = "°C"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label52
		'
		Me.Label52.BackColor = System.Drawing.Color.Transparent
		Me.Label52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label52.Location = New System.Drawing.Point(160, 44)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(35, 16)
		Me.Label52.TabIndex = 3
		Me.Label52.Text = "кг/м³"
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label53
		'
		Me.Label53.BackColor = System.Drawing.Color.Transparent
		Me.Label53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label53.Location = New System.Drawing.Point(160, 68)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(32, 16)
		Me.Label53.TabIndex = 3
		Me.Label53.Text = "м²/c"
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox4
		'
		Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
		' GroupBox4 holds z, sum and mes with their captions. The branch subs read z after press
		' and reset sum to 0 before it.
		Me.GroupBox4.Controls.Add(Me.Label54)
		Me.GroupBox4.Controls.Add(Me.z)
		Me.GroupBox4.Controls.Add(Me.Label55)
		Me.GroupBox4.Controls.Add(Me.Label56)
		Me.GroupBox4.Controls.Add(Me.sum)
		Me.GroupBox4.Controls.Add(Me.mes)
		Me.GroupBox4.Controls.Add(Me.Label57)
		Me.GroupBox4.Controls.Add(Me.Label58)
		Me.GroupBox4.ForeColor = System.Drawing.Color.Navy
		' At x 8 and y 204, GroupBox4 lies 4 px below GroupBox1's bottom edge at 200. Both groups
		' are 200 px wide, so they stack as one column.
		Me.GroupBox4.Location = New System.Drawing.Point(8, 204)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(200, 96)
		Me.GroupBox4.TabIndex = 16
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "Местные сопротивления"
		'
		'Label54
		'
		Me.Label54.BackColor = System.Drawing.Color.Transparent
		Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label54.Location = New System.Drawing.Point(4, 68)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(92, 24)
		Me.Label54.TabIndex = 3
		Me.Label54.Text = "Потери на местные сопрот."
		Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'z
		'
		Me.z.BackColor = System.Drawing.Color.White
		' z is read-only. After press, podbor_X_C, raschet_X_D and podbor_X_D copy its Text into
		' X_din_C or X_din_D.
		Me.z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.z.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.z.ForeColor = System.Drawing.Color.Brown
		Me.z.Location = New System.Drawing.Point(96, 20)
		Me.z.Name = "z"
		Me.z.ReadOnly = True
		Me.z.Size = New System.Drawing.Size(64, 21)
		Me.z.TabIndex = 0
		Me.z.TabStop = False
		Me.z.Text = "0"
		Me.z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label55
		'
		Me.Label55.BackColor = System.Drawing.Color.Transparent
		Me.Label55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label55.Location = New System.Drawing.Point(160, 24)
		Me.Label55.Name = "Label55"
		Me.Label55.Size = New System.Drawing.Size(28, 20)
		Me.Label55.TabIndex = 3
		Me.Label55.Text = "Па"
		Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label56
		'
		Me.Label56.BackColor = System.Drawing.Color.Transparent
		Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label56.Location = New System.Drawing.Point(4, 44)
		Me.Label56.Name = "Label56"
		Me.Label56.Size = New System.Drawing.Size(92, 24)
		Me.Label56.TabIndex = 3
		Me.Label56.Text = "КМС="
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'sum
		'
		Me.sum.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		' sum is editable and styled as an input, unlike z and mes. The branch subs set it to 0
		' before press, so any typed value is replaced when a leg is sized.
		Me.sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.sum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.sum.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		Me.sum.Location = New System.Drawing.Point(96, 44)
		Me.sum.Name = "sum"
		Me.sum.Size = New System.Drawing.Size(64, 21)
		Me.sum.TabIndex = 4
		Me.sum.Text = "0"
		Me.sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mes
		'
		Me.mes.BackColor = System.Drawing.Color.Snow
		Me.mes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		' The style combines Bold Or Italic, cast back to FontStyle. At 11.25 points this is the
		' largest text in GroupBox4, so the box is 25 px high instead of 21 and ends at y 93,
		' inside the 96-px group.
		Me.mes.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.mes.ForeColor = System.Drawing.Color.Black
		Me.mes.Location = New System.Drawing.Point(96, 68)
		Me.mes.Name = "mes"
		Me.mes.ReadOnly = True
		Me.mes.Size = New System.Drawing.Size(64, 25)
		Me.mes.TabIndex = 0
		Me.mes.TabStop = False
		Me.mes.Text = "0"
		Me.mes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label57
		'
		Me.Label57.BackColor = System.Drawing.Color.Transparent
		Me.Label57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label57.Location = New System.Drawing.Point(160, 72)
		Me.Label57.Name = "Label57"
		Me.Label57.Size = New System.Drawing.Size(24, 20)
		Me.Label57.TabIndex = 3
		Me.Label57.Text = "Па"
		Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label58
		'
		Me.Label58.BackColor = System.Drawing.Color.Transparent
		Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label58.Location = New System.Drawing.Point(4, 20)
		Me.Label58.Name = "Label58"
		Me.Label58.Size = New System.Drawing.Size(92, 24)
		Me.Label58.TabIndex = 3
		Me.Label58.Text = "Динамическое давление, Z="
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'bet_8
		'
		Me.bet_8.Controls.Add(Me.GroupBox22)
		' bet_8 holds only GroupBox22. GroupBox22 at (4, 4), sized 528 × 304, reaches x 532 and y
		' 308, so it fits the panel's 536 × 308 and its bottom meets the panel edge exactly. The
		' panel's Lavender ForeColor is not seen there, because GroupBox22 sets Navy itself.
		Me.bet_8.ForeColor = System.Drawing.Color.Lavender
		Me.bet_8.Location = New System.Drawing.Point(92, 76)
		Me.bet_8.Name = "bet_8"
		Me.bet_8.Size = New System.Drawing.Size(536, 308)
		Me.bet_8.TabIndex = 72
		'
		'GroupBox22
		'
		Me.GroupBox22.Controls.Add(Me.X_Combo_D)
		Me.GroupBox22.Controls.Add(Me.X_Combo_C)
		Me.GroupBox22.Controls.Add(Me.GroupBox25)
		Me.GroupBox22.Controls.Add(Me.GroupBox23)
		Me.GroupBox22.Controls.Add(Me.X_ras_N_AB)
		Me.GroupBox22.Controls.Add(Me.X_Combo_B)
		Me.GroupBox22.Controls.Add(Me.X_Combo_A)
		Me.GroupBox22.Controls.Add(Me.Label195)
		Me.GroupBox22.Controls.Add(Me.X_s_D)
		Me.GroupBox22.Controls.Add(Me.X_CCC)
		Me.GroupBox22.Controls.Add(Me.X_G_A)
		Me.GroupBox22.Controls.Add(Me.Label189)
		Me.GroupBox22.Controls.Add(Me.X_AAA)
		Me.GroupBox22.Controls.Add(Me.X_G_B)
		Me.GroupBox22.Controls.Add(Me.X_s_A)
		Me.GroupBox22.Controls.Add(Me.X_G_C)
		Me.GroupBox22.Controls.Add(Me.Label200)
		Me.GroupBox22.Controls.Add(Me.X_v_B)
		Me.GroupBox22.Controls.Add(Me.Label202)
		Me.GroupBox22.Controls.Add(Me.X_DDD)
		Me.GroupBox22.Controls.Add(Me.X_din_A)
		Me.GroupBox22.Controls.Add(Me.X_BBB)
		Me.GroupBox22.Controls.Add(Me.X_din_C)
		Me.GroupBox22.Controls.Add(Me.X_din_D)
		Me.GroupBox22.Controls.Add(Me.X_s_C)
		Me.GroupBox22.Controls.Add(Me.X_din_B)
		Me.GroupBox22.Controls.Add(Me.X_podb_A)
		Me.GroupBox22.Controls.Add(Me.X_G_D)
		Me.GroupBox22.Controls.Add(Me.X_podb_C)
		Me.GroupBox22.Controls.Add(Me.X_podb_B)
		Me.GroupBox22.Controls.Add(Me.X_v_A)
		Me.GroupBox22.Controls.Add(Me.X_s_B)
		Me.GroupBox22.Controls.Add(Me.X_v_D)
		Me.GroupBox22.Controls.Add(Me.X_v_C)
		Me.GroupBox22.Controls.Add(Me.X_podb_D)
		Me.GroupBox22.Controls.Add(Me.Label203)
		Me.GroupBox22.Controls.Add(Me.Label196)
		Me.GroupBox22.Controls.Add(Me.X_t)
		Me.GroupBox22.Controls.Add(Me.Label197)
		Me.GroupBox22.Controls.Add(Me.X_vmax)
		Me.GroupBox22.Controls.Add(Me.Label199)
		Me.GroupBox22.Controls.Add(Me.Label198)
		Me.GroupBox22.Controls.Add(Me.X_kms_N_AB)
		Me.GroupBox22.Controls.Add(Me.X_kms_N_AC)
		Me.GroupBox22.Controls.Add(Me.X_kms_N_AD)
		Me.GroupBox22.Controls.Add(Me.Label214)
		Me.GroupBox22.Controls.Add(Me.Label215)
		Me.GroupBox22.Controls.Add(Me.Label216)
		Me.GroupBox22.Controls.Add(Me.X_mes_N_AC)
		Me.GroupBox22.Controls.Add(Me.X_mes_N_AD)
		Me.GroupBox22.Controls.Add(Me.X_mes_N_AB)
		Me.GroupBox22.Controls.Add(Me.X_kms_V_AC)
		Me.GroupBox22.Controls.Add(Me.X_mes_V_AB)
		Me.GroupBox22.Controls.Add(Me.X_mes_V_AD)
		Me.GroupBox22.Controls.Add(Me.X_mes_V_AC)
		Me.GroupBox22.Controls.Add(Me.X_kms_V_AD)
		Me.GroupBox22.Controls.Add(Me.X_kms_V_AB)
		Me.GroupBox22.Controls.Add(Me.Label217)
		Me.GroupBox22.Controls.Add(Me.Label218)
		Me.GroupBox22.Controls.Add(Me.Label219)
		Me.GroupBox22.Controls.Add(Me.X_ras_N_AC)
		Me.GroupBox22.Controls.Add(Me.X_ras_N_AD)
		Me.GroupBox22.Controls.Add(Me.X_ras_V_AD)
		Me.GroupBox22.Controls.Add(Me.X_ras_V_AB)
		Me.GroupBox22.Controls.Add(Me.X_ras_V_AC)
		Me.GroupBox22.Controls.Add(Me.GroupBox24)
		' Podgot8 is added last. Its Click handler runs testelement, which is the only code shown
		' that enables the X_ras_ buttons.
		Me.GroupBox22.Controls.Add(Me.Podgot8)
		Me.GroupBox22.ForeColor = System.Drawing.Color.Navy
		Me.GroupBox22.Location = New System.Drawing.Point(4, 4)
		Me.GroupBox22.Name = "GroupBox22"
		' At 528 × 304, GroupBox22 holds the input grid in its top 128 px and the report, diagram
		' and buttons below.
		Me.GroupBox22.Size = New System.Drawing.Size(528, 304)
		Me.GroupBox22.TabIndex = 45
		Me.GroupBox22.TabStop = False
		Me.GroupBox22.Text = "Расчет ответвления"
		'
		'X_Combo_D
		'
		Me.X_Combo_D.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		' DropDownList lets the user only pick an existing item, so Text is either empty or one of
		' the Items. testelement relies on this when it looks the text up with Items.IndexOf.
		Me.X_Combo_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.X_Combo_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_Combo_D.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		' The four leg combos are stacked 20 px apart (A at y 42, B 62, C 82, D 102), one row per
		' leg, level with the flow boxes at y 44, 64 and 84.
		Me.X_Combo_D.Location = New System.Drawing.Point(208, 102)
		Me.X_Combo_D.Name = "X_Combo_D"
		Me.X_Combo_D.Size = New System.Drawing.Size(96, 23)
		' Tab order alternates between flow box and combo for each leg: X_G_A 1, X_Combo_A 2,
		' X_G_B 3, X_Combo_B 4, X_G_C 5, X_Combo_C 6 and X_Combo_D 8.
		Me.X_Combo_D.TabIndex = 8
		'
		'X_Combo_C
		'
		Me.X_Combo_C.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.X_Combo_C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.X_Combo_C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_Combo_C.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		Me.X_Combo_C.Location = New System.Drawing.Point(208, 82)
		Me.X_Combo_C.Name = "X_Combo_C"
		Me.X_Combo_C.Size = New System.Drawing.Size(96, 23)
		Me.X_Combo_C.TabIndex = 6
		'
		'GroupBox25
		'
		Me.GroupBox25.Controls.Add(Me.OUTTEXT8)
		' GroupBox25 holds the report box. At x 4 with width 234 it ends at x 238, just before
		' GroupBox23 at x 240.
		Me.GroupBox25.Location = New System.Drawing.Point(4, 128)
		Me.GroupBox25.Name = "GroupBox25"
		Me.GroupBox25.Size = New System.Drawing.Size(234, 168)
		Me.GroupBox25.TabIndex = 47
		Me.GroupBox25.TabStop = False
		Me.GroupBox25.Text = "Исходные данные для расчета"
		'
		'OUTTEXT8
		'
		Me.OUTTEXT8.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.OUTTEXT8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.OUTTEXT8.ForeColor = System.Drawing.Color.Navy
		' At (6, 16) with size 224 × 148, OUTTEXT8 ends at x 230 and y 164, inside GroupBox25's
		' 234 × 168.
		Me.OUTTEXT8.Location = New System.Drawing.Point(6, 16)
		' Multiline with a vertical scroll bar lets testelement append many lines separated by
		' vbNewLine. A long report scrolls instead of being cut off.
		Me.OUTTEXT8.Multiline = True
		Me.OUTTEXT8.Name = "OUTTEXT8"
		Me.OUTTEXT8.ReadOnly = True
		Me.OUTTEXT8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.OUTTEXT8.Size = New System.Drawing.Size(224, 148)
		Me.OUTTEXT8.TabIndex = 0
		Me.OUTTEXT8.TabStop = False
		Me.OUTTEXT8.Text = ""
		'
		'GroupBox23
		'
		Me.GroupBox23.Controls.Add(Me.XN_SA)
		' GroupBox23 holds the diagram: an image in XXX_N framed by the letter and marker labels.
		' Show_ABCD, Show_ABC and Show_ACD show or hide the B and D labels.
		Me.GroupBox23.Controls.Add(Me.XXX_N)
		Me.GroupBox23.Controls.Add(Me.XN_A)
		Me.GroupBox23.Controls.Add(Me.XN_B)
		Me.GroupBox23.Controls.Add(Me.XN_C)
		Me.GroupBox23.Controls.Add(Me.XN_D)
		Me.GroupBox23.Controls.Add(Me.XN_SB)
		Me.GroupBox23.Controls.Add(Me.XN_SD)
		Me.GroupBox23.Controls.Add(Me.XN_SC)
		' At (240, 128), sized 92 × 86, GroupBox23 ends at x 332 and y 214.
		Me.GroupBox23.Location = New System.Drawing.Point(240, 128)
		Me.GroupBox23.Name = "GroupBox23"
		Me.GroupBox23.Size = New System.Drawing.Size(92, 86)
		Me.GroupBox23.TabIndex = 46
		Me.GroupBox23.TabStop = False
		'
		'XN_SA
		'
		Me.XN_SA.BackColor = System.Drawing.Color.Transparent
		' The marker labels use the Wingdings symbol font with character set 2, so their Text
		' characters are drawn as symbols rather than as the letters in the code.
		Me.XN_SA.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.XN_SA.ForeColor = System.Drawing.Color.Navy
		Me.XN_SA.Location = New System.Drawing.Point(4, 38)
		Me.XN_SA.Name = "XN_SA"
		Me.XN_SA.Size = New System.Drawing.Size(14, 14)
		Me.XN_SA.TabIndex = 12
		Me.XN_SA.Text = "à"
		Me.XN_SA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'XXX_N
		'
		Me.XXX_N.BackColor = System.Drawing.Color.Black
		' XXX_N shows one picture from ImageList1, chosen by ImageIndex, in a 56 × 46 area
		' starting at (18, 20) inside GroupBox23.
		Me.XXX_N.ImageIndex = 11
		Me.XXX_N.ImageList = Me.ImageList1
		Me.XXX_N.Location = New System.Drawing.Point(18, 20)
		Me.XXX_N.Name = "XXX_N"
		Me.XXX_N.Size = New System.Drawing.Size(56, 46)
		Me.XXX_N.TabIndex = 41
		'
		'XN_A
		'
		Me.XN_A.BackColor = System.Drawing.Color.Transparent
		Me.XN_A.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.XN_A.ForeColor = System.Drawing.Color.Navy
		' The letters frame the image. A is at x 0 on its left, and B is at x 74, right at the
		' image's right edge (18 + 56). C is at y 10 above it, and D is at y 70, below its bottom
		' at 66 (20 + 46).
		Me.XN_A.Location = New System.Drawing.Point(0, 26)
		Me.XN_A.Name = "XN_A"
		Me.XN_A.Size = New System.Drawing.Size(20, 10)
		Me.XN_A.TabIndex = 12
		Me.XN_A.Text = "A"
		Me.XN_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'XN_B
		'
		Me.XN_B.BackColor = System.Drawing.Color.Transparent
		Me.XN_B.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.XN_B.ForeColor = System.Drawing.Color.Navy
		Me.XN_B.Location = New System.Drawing.Point(74, 26)
		Me.XN_B.Name = "XN_B"
		Me.XN_B.Size = New System.Drawing.Size(14, 12)
		Me.XN_B.TabIndex = 12
		Me.XN_B.Text = "B"
		Me.XN_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'XN_C
		'
		Me.XN_C.BackColor = System.Drawing.Color.Transparent
		Me.XN_C.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.XN_C.ForeColor = System.Drawing.Color.Navy
		Me.XN_C.Location = New System.Drawing.Point(50, 10)
		Me.XN_C.Name = "XN_C"
		Me.XN_C.Size = New System.Drawing.Size(8, 12)
		Me.XN_C.TabIndex = 12
		Me.XN_C.Text = "C"
		Me.XN_C.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'XN_D
		'
		Me.XN_D.BackColor = System.Drawing.Color.Transparent
		Me.XN_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.XN_D.ForeColor = System.Drawing.Color.Navy
		Me.XN_D.Location = New System.Drawing.Point(48, 70)
		Me.XN_D.Name = "XN_D"
		Me.XN_D.Size = New System.Drawing.Size(12, 12)
		Me.XN_D.TabIndex = 12
		Me.XN_D.Text = "D"
		Me.XN_D.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'XN_SB
		'
		Me.XN_SB.BackColor = System.Drawing.Color.Transparent
		Me.XN_SB.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.XN_SB.ForeColor = System.Drawing.Color.Navy
		Me.XN_SB.Location = New System.Drawing.Point(72, 38)
		Me.XN_SB.Name = "XN_SB"
		Me.XN_SB.Size = New System.Drawing.Size(20, 14)
		Me.XN_SB.TabIndex = 12
		Me.XN_SB.Text = "à"
		Me.XN_SB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'XN_SD
		'
		Me.XN_SD.BackColor = System.Drawing.Color.Transparent
		Me.XN_SD.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.XN_SD.ForeColor = System.Drawing.Color.Navy
		Me.XN_SD.Location = New System.Drawing.Point(36, 66)
		Me.XN_SD.Name = "XN_SD"
		Me.XN_SD.Size = New System.Drawing.Size(12, 16)
		Me.XN_SD.TabIndex = 12
		Me.XN_SD.Text = "â"
		Me.XN_SD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'XN_SC
		'
		Me.XN_SC.BackColor = System.Drawing.Color.Transparent
		Me.XN_SC.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.XN_SC.ForeColor = System.Drawing.Color.Navy
		Me.XN_SC.Location = New System.Drawing.Point(36, 10)
		Me.XN_SC.Name = "XN_SC"
		Me.XN_SC.Size = New System.Drawing.Size(12, 14)
		Me.XN_SC.TabIndex = 12
		Me.XN_SC.Text = "á"
		Me.XN_SC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_ras_N_AB
		'
		Me.X_ras_N_AB.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
		' The X_ras_ buttons share this flat blue style. clear_X_ABCD and testelement switch their
		' Enabled state at run time, and each Click runs the matching X_ras_ handler.
		Me.X_ras_N_AB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.X_ras_N_AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_ras_N_AB.ForeColor = System.Drawing.Color.White
		' At (334, 154) the button sits just right of GroupBox23, which ends at x 332 (240 + 92).
		Me.X_ras_N_AB.Location = New System.Drawing.Point(334, 154)
		Me.X_ras_N_AB.Name = "X_ras_N_AB"
		Me.X_ras_N_AB.Size = New System.Drawing.Size(94, 20)
		Me.X_ras_N_AB.TabIndex = 10
		Me.X_ras_N_AB.Text = "Проток A=>B"
		'
		'X_Combo_B
		'
		Me.X_Combo_B.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.X_Combo_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.X_Combo_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_Combo_B.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		Me.X_Combo_B.Location = New System.Drawing.Point(208, 62)
		Me.X_Combo_B.Name = "X_Combo_B"
		Me.X_Combo_B.Size = New System.Drawing.Size(96, 23)
		Me.X_Combo_B.TabIndex = 4
		'
		'X_Combo_A
		'
		Me.X_Combo_A.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.X_Combo_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.X_Combo_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_Combo_A.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		' Combos at x 208 with width 96 end at x 304. Label195's header at x 208 is 142 wide and
		' reaches x 350, where the area column starts.
		Me.X_Combo_A.Location = New System.Drawing.Point(208, 42)
		Me.X_Combo_A.Name = "X_Combo_A"
		Me.X_Combo_A.Size = New System.Drawing.Size(96, 23)
		Me.X_Combo_A.TabIndex = 2
		'
		'Label195
		'
		Me.Label195.BackColor = System.Drawing.Color.Transparent
		Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label195.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label195.Location = New System.Drawing.Point(208, 14)
		Me.Label195.Name = "Label195"
		Me.Label195.Size = New System.Drawing.Size(142, 28)
		Me.Label195.TabIndex = 44
		Me.Label195.Text = "Воздуховод"
		Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_s_D
		'
		Me.X_s_D.BackColor = System.Drawing.Color.White
		' X_s_D is read-only. The subs fill it from s, and testelement may replace it with "0".
		' The area column at x 350 lines up with Label200's header, and the speed column at x 408
		' with Label202's.
		Me.X_s_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.X_s_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_s_D.ForeColor = System.Drawing.Color.Brown
		Me.X_s_D.Location = New System.Drawing.Point(350, 104)
		Me.X_s_D.Name = "X_s_D"
		Me.X_s_D.ReadOnly = True
		Me.X_s_D.Size = New System.Drawing.Size(58, 21)
		Me.X_s_D.TabIndex = 15
		Me.X_s_D.TabStop = False
		Me.X_s_D.Text = ""
		Me.X_s_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'X_CCC
		'
		Me.X_CCC.BackColor = System.Drawing.Color.Transparent
		Me.X_CCC.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_CCC.ForeColor = System.Drawing.Color.Navy
		Me.X_CCC.Location = New System.Drawing.Point(132, 86)
		Me.X_CCC.Name = "X_CCC"
		Me.X_CCC.Size = New System.Drawing.Size(30, 18)
		Me.X_CCC.TabIndex = 12
		Me.X_CCC.Text = "C-"
		Me.X_CCC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_G_A
		'
		Me.X_G_A.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		' X_G_A is editable and is the first tab stop. The X_ras_ handlers and testelement read it
		' with CLng, which rounds a fractional entry, so the balance test compares whole numbers.
		Me.X_G_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.X_G_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_G_A.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		Me.X_G_A.Location = New System.Drawing.Point(164, 44)
		Me.X_G_A.Name = "X_G_A"
		' At x 164 with width 44, the flow box ends at x 208, exactly where the combos begin.
		Me.X_G_A.Size = New System.Drawing.Size(44, 21)
		Me.X_G_A.TabIndex = 1
		Me.X_G_A.Text = ""
		Me.X_G_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label189
		'
		Me.Label189.BackColor = System.Drawing.Color.Transparent
		' Label189 is the flow column header. At x 136 with width 72 it covers x 136 to 208, above
		' the flow boxes at x 164 to 208.
		Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label189.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label189.Location = New System.Drawing.Point(136, 14)
		Me.Label189.Name = "Label189"
		Me.Label189.Size = New System.Drawing.Size(72, 28)
		Me.Label189.TabIndex = 44
		Me.Label189.Text = "Расход [м³/ч]"
		Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_AAA
		'
		Me.X_AAA.BackColor = System.Drawing.Color.Transparent
		' The leg letters A-, B-, C- and D- sit at x 132 in rows y 46, 66, 86 and 106, each 2 px
		' below the top of its flow box at 44, 64, 84 and 104.
		Me.X_AAA.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_AAA.ForeColor = System.Drawing.Color.Navy
		Me.X_AAA.Location = New System.Drawing.Point(132, 46)
		Me.X_AAA.Name = "X_AAA"
		Me.X_AAA.Size = New System.Drawing.Size(30, 18)
		Me.X_AAA.TabIndex = 12
		Me.X_AAA.Text = "A-"
		Me.X_AAA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_G_B
		'
		Me.X_G_B.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.X_G_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.X_G_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_G_B.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		Me.X_G_B.Location = New System.Drawing.Point(164, 64)
		Me.X_G_B.Name = "X_G_B"
		Me.X_G_B.Size = New System.Drawing.Size(44, 21)
		Me.X_G_B.TabIndex = 3
		Me.X_G_B.Text = ""
		Me.X_G_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'X_s_A
		'
		Me.X_s_A.BackColor = System.Drawing.Color.White
		Me.X_s_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.X_s_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_s_A.ForeColor = System.Drawing.Color.Brown
		' X_s_A sits in row A at y 44. testelement divides the other areas by it, so the ratios
		' are only computed once this box holds a non-zero value.
		Me.X_s_A.Location = New System.Drawing.Point(350, 44)
		Me.X_s_A.Name = "X_s_A"
		Me.X_s_A.ReadOnly = True
		Me.X_s_A.Size = New System.Drawing.Size(58, 21)
		Me.X_s_A.TabIndex = 15
		Me.X_s_A.TabStop = False
		Me.X_s_A.Text = ""
		Me.X_s_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'X_G_C
		'
		Me.X_G_C.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.X_G_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.X_G_C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_G_C.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
		Me.X_G_C.Location = New System.Drawing.Point(164, 84)
		Me.X_G_C.Name = "X_G_C"
		Me.X_G_C.Size = New System.Drawing.Size(44, 21)
		Me.X_G_C.TabIndex = 5
		Me.X_G_C.Text = ""
		Me.X_G_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label200
		'
		Me.Label200.BackColor = System.Drawing.Color.Transparent
		Me.Label200.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label200.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label200.Location = New System.Drawing.Point(350, 14)
		Me.Label200.Name = "Label200"
		Me.Label200.Size = New System.Drawing.Size(58, 28)
		Me.Label200.TabIndex = 17
		Me.Label200.Text = "Сечение [мм²]"
		Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_v_B
		'
		Me.X_v_B.BackColor = System.Drawing.Color.White
		Me.X_v_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.X_v_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_v_B.ForeColor = System.Drawing.Color.Brown
		' X_v_B is read-only and is filled from v. It spans x 408 to 464, where the X_din_ column
		' begins.
		Me.X_v_B.Location = New System.Drawing.Point(408, 64)
		Me.X_v_B.Name = "X_v_B"
		Me.X_v_B.ReadOnly = True
		Me.X_v_B.Size = New System.Drawing.Size(56, 21)
		Me.X_v_B.TabIndex = 15
		Me.X_v_B.TabStop = False
		Me.X_v_B.Text = ""
		Me.X_v_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label202
		'
		Me.Label202.BackColor = System.Drawing.Color.Transparent
		Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label202.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.Label202.Location = New System.Drawing.Point(408, 14)
		Me.Label202.Name = "Label202"
		Me.Label202.Size = New System.Drawing.Size(56, 28)
		Me.Label202.TabIndex = 17
		Me.Label202.Text = "Скорость [м/с]"
		Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_DDD
		'
		Me.X_DDD.BackColor = System.Drawing.Color.Transparent
		' The Show_ subs set X_DDD's Visible, and testelement reads it to decide whether leg D is
		' range-checked and reported. Hiding this label therefore changes the calculation, not
		' only the layout.
		Me.X_DDD.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_DDD.ForeColor = System.Drawing.Color.Navy
		Me.X_DDD.Location = New System.Drawing.Point(132, 106)
		Me.X_DDD.Name = "X_DDD"
		Me.X_DDD.Size = New System.Drawing.Size(30, 18)
		Me.X_DDD.TabIndex = 12
		Me.X_DDD.Text = "D-"
		Me.X_DDD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_din_A
		'
		Me.X_din_A.BackColor = System.Drawing.Color.White
		' The X_din_ boxes hold the dynamic pressure copied from z. The X_ras_ handlers read only
		' the B, C and D boxes, never X_din_A.
		Me.X_din_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.X_din_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_din_A.ForeColor = System.Drawing.Color.Brown
		Me.X_din_A.Location = New System.Drawing.Point(464, 44)
		Me.X_din_A.Name = "X_din_A"
		Me.X_din_A.ReadOnly = True
		' At x 464 with width 60, the box ends at x 524, inside GroupBox22's 528-px width.
		Me.X_din_A.Size = New System.Drawing.Size(60, 21)
		Me.X_din_A.TabIndex = 15
		Me.X_din_A.TabStop = False
		Me.X_din_A.Text = ""
		Me.X_din_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'X_BBB
		'
		Me.X_BBB.BackColor = System.Drawing.Color.Transparent
		' X_BBB works like X_DDD. When it is hidden, testelement writes "0" into X_s_B and X_G_B
		' before the balance test, and the zero area is then replaced with A's area.
		Me.X_BBB.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_BBB.ForeColor = System.Drawing.Color.Navy
		Me.X_BBB.Location = New System.Drawing.Point(132, 66)
		Me.X_BBB.Name = "X_BBB"
		Me.X_BBB.Size = New System.Drawing.Size(30, 18)
		Me.X_BBB.TabIndex = 12
		Me.X_BBB.Text = "B-"
		Me.X_BBB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'X_din_C
		'
		Me.X_din_C.BackColor = System.Drawing.Color.White
		Me.X_din_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.X_din_C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
		Me.X_din_C.ForeColor = System.Drawing.Color.Brown
		Me.X_din_C.Location = New System.Drawing.Point(464, 84)
		Me.X_din_C.Name = "X_din_C"
		Me.X_din_C.ReadOnly = True
	End Sub
#End Region
	End Class
