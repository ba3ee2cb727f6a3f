Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets fixed positions, sizes, colours, fonts and captions for the left-hand menu buttons and
    ''' for two 544x364 panels. One panel holds duct size lists and the other holds heater inputs.
    ''' The method also parents child controls into those panels and into their group boxes. Every
    ''' control field it touches must already exist, because each statement uses the field directly
    ''' and a Nothing field throws NullReferenceException at that statement. The DebuggerStepThrough
    ''' attribute makes the debugger step over this body instead of into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMenuAndDuctListLayout()
        ' Label4 is a 632x4 strip with no text. At y=392 it sits just below m_k_8, whose bottom is
        ' 364+24=388, and below both panels, whose bottom is 24+364=388, leaving a 4-pixel gap. It
        ' spans x 4 to 636, under the menu column and the panel area, which ends at 88+544=632.
        ' This method sets no BackColor for it, so its colour comes from defaults or from other
        ' code.
        Me.Label4.Location = New System.Drawing.Point(4, 392)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(632, 4)
        Me.Label4.TabIndex = 60
        ' The menu buttons m_k_3, m_k_4, m_k_7 and m_k_8 share one style: flat, background
        ' RGB(128,128,255), text RGB(255,255,192), Arial Narrow 8.25 pt. Restyling one of them
        ' without the others breaks the uniform column.
        Me.m_k_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m_k_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ' The last Font constructor argument is the GDI character-set byte; every font in this
        ' method passes the same value.
        Me.m_k_3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_k_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ' All menu buttons sit at x=8 and are 76 wide, so the column spans x 8 to 84, leaving 4
        ' pixels before the panels that start at x=88. m_k_3 covers y 104 to 140 and m_k_4 starts
        ' at 144. That 4-pixel gap repeats lower down: m_k_7 ends at 360 and m_k_8 starts at 364.
        Me.m_k_3.Location = New System.Drawing.Point(8, 104)
        Me.m_k_3.Name = "m_k_3"
        Me.m_k_3.Size = New System.Drawing.Size(76, 36)
        ' TabIndex only ranks controls that share a parent. If these buttons share one, Tab visits
        ' m_k_3 (57), then m_k_4 (59), then m_k_8 (63).
        Me.m_k_3.TabIndex = 57
        Me.m_k_3.Text = "Расчет системы ВЕ"
        Me.m_k_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m_k_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m_k_4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_k_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.m_k_4.Location = New System.Drawing.Point(8, 144)
        Me.m_k_4.Name = "m_k_4"
        Me.m_k_4.Size = New System.Drawing.Size(76, 36)
        Me.m_k_4.TabIndex = 59
        ' The two "Расчет" buttons are 36 high. The shorter "О программе.." and "ВЫХОД" buttons
        ' are 28 and 24 high.
        Me.m_k_4.Text = "Расчет калорифера"
        ' Label6 is a second 632x4 strip at the same x and width as Label4, placed 84 pixels lower
        ' and painted blue.
        Me.Label6.BackColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(4, 476)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(632, 4)
        Me.Label6.TabIndex = 58
        Me.m_k_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m_k_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m_k_7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_k_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.m_k_7.Location = New System.Drawing.Point(8, 332)
        Me.m_k_7.Name = "m_k_7"
        Me.m_k_7.Size = New System.Drawing.Size(76, 28)
        Me.m_k_7.TabIndex = 54
        ' TabStop False drops m_k_7 from keyboard Tab traversal despite its low TabIndex of 54. It
        ' still responds to mouse clicks.
        Me.m_k_7.TabStop = False
        Me.m_k_7.Text = "О программе.."
        Me.m_k_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m_k_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m_k_8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_k_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.m_k_8.Location = New System.Drawing.Point(8, 364)
        Me.m_k_8.Name = "m_k_8"
        Me.m_k_8.Size = New System.Drawing.Size(76, 24)
        Me.m_k_8.TabIndex = 63
        Me.m_k_8.Text = "ВЫХОД"
        ' The order of Controls.Add sets z-order: in WinForms a control added earlier is drawn in
        ' front of those added later. Several large labels here serve as backdrops. add_nest and
        ' nestandart come before Label260; ogran, B_B, B_M, Check_pram and Check_krug come before
        ' Label9 and Label10; and all of these come before Label11. That keeps each small control
        ' visible on top of the label whose rectangle contains it. Moving a backdrop label earlier
        ' in this list would hide the controls inside it.
        Me.alef_perechen.Controls.Add(Me.add_nest)
        Me.alef_perechen.Controls.Add(Me.nestandart)
        Me.alef_perechen.Controls.Add(Me.Label260)
        Me.alef_perechen.Controls.Add(Me.Label8)
        Me.alef_perechen.Controls.Add(Me.Label7)
        Me.alef_perechen.Controls.Add(Me.tiporazmer)
        Me.alef_perechen.Controls.Add(Me.ogran)
        Me.alef_perechen.Controls.Add(Me.B_B)
        Me.alef_perechen.Controls.Add(Me.B_M)
        Me.alef_perechen.Controls.Add(Me.Check_pram)
        Me.alef_perechen.Controls.Add(Me.Check_krug)
        Me.alef_perechen.Controls.Add(Me.Label9)
        Me.alef_perechen.Controls.Add(Me.Label10)
        Me.alef_perechen.Controls.Add(Me.Label11)
        Me.alef_perechen.Controls.Add(Me.List_neisp)
        Me.alef_perechen.Controls.Add(Me.Label12)
        Me.alef_perechen.Controls.Add(Me.Label13)
        Me.alef_perechen.Controls.Add(Me.List_isp)
        Me.alef_perechen.Controls.Add(Me.all_isp)
        Me.alef_perechen.Controls.Add(Me.sel_isp)
        Me.alef_perechen.Controls.Add(Me.all_neisp)
        Me.alef_perechen.Controls.Add(Me.sel_neisp)
        Me.alef_perechen.Controls.Add(Me.Label14)
        Me.alef_perechen.Controls.Add(Me.Label15)
        Me.alef_perechen.Controls.Add(Me.Label16)
        Me.alef_perechen.Controls.Add(Me.Label17)
        ' alef_perechen covers x 88 to 632 and y 24 to 388, the exact rectangle alef_kalor gets
        ' further down. Which panel the user sees therefore depends on Visible or z-order, not on
        ' position.
        Me.alef_perechen.Location = New System.Drawing.Point(88, 24)
        Me.alef_perechen.Name = "alef_perechen"
        Me.alef_perechen.Size = New System.Drawing.Size(544, 364)
        Me.alef_perechen.TabIndex = 65
        Me.add_nest.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.add_nest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.add_nest.ForeColor = System.Drawing.Color.White
        ' add_nest (x 148 to 184) sits right of nestandart (x 104 to 144). Both are at y 316 to
        ' 336, inside the lower part of Label260.
        Me.add_nest.Location = New System.Drawing.Point(148, 316)
        Me.add_nest.Name = "add_nest"
        Me.add_nest.Size = New System.Drawing.Size(36, 20)
        Me.add_nest.TabIndex = 50
        ' Like the other panel buttons, add_nest has TabStop False, so it is reached only with the
        ' mouse.
        Me.add_nest.TabStop = False
        Me.add_nest.Text = "Доб"
        Me.nestandart.BackColor = System.Drawing.Color.Lavender
        Me.nestandart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nestandart.ForeColor = System.Drawing.Color.Black
        Me.nestandart.Location = New System.Drawing.Point(104, 316)
        ' MaxLength 4 limits only what the user types: "1500" fits but "15000" does not. Text
        ' assigned by code is not cut. Nothing in this method checks that the entry is numeric.
        Me.nestandart.MaxLength = 4
        Me.nestandart.Name = "nestandart"
        Me.nestandart.Size = New System.Drawing.Size(40, 20)
        Me.nestandart.TabIndex = 44
        Me.nestandart.TabStop = False
        Me.nestandart.Text = "150"
        Me.nestandart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' Label260 spans y 272 to 340. Its TopCenter alignment keeps the caption in the upper
        ' part, above nestandart and add_nest at y 316.
        Me.Label260.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label260.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label260.Location = New System.Drawing.Point(96, 272)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(96, 68)
        Me.Label260.TabIndex = 46
        Me.Label260.Text = "Добавить нестандартный типоразмер"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' Labels 8, 15, 16 and 17 are blue 4-pixel bars that frame the panel. Label8 is the top
        ' bar at y 0, Label15 the bottom bar at y 360, and Label16 and Label17 are the 360-high
        ' sides at x 0 and x 540. Together they enclose x 0 to 544 and y 0 to 364, the panel's
        ' full size.
        Me.Label8.BackColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(540, 4)
        Me.Label8.TabIndex = 55
        ' Label7 is the header for List_isp: same x (388) and width (148), directly above it at y
        ' 24. Label12 does the same for List_neisp at x 208.
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(388, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 16)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Используемые"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tiporazmer.BackColor = System.Drawing.Color.Lavender
        Me.tiporazmer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' CheckOnClick True makes a single click both select an item and toggle its check mark.
        ' With the default False, the first click only selects. tiporazmer (x 16 to 92) lies
        ' inside Label11, left of the label column that starts at x 96.
        Me.tiporazmer.CheckOnClick = True
        Me.tiporazmer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tiporazmer.ForeColor = System.Drawing.Color.Black
        Me.tiporazmer.Location = New System.Drawing.Point(16, 40)
        Me.tiporazmer.Name = "tiporazmer"
        Me.tiporazmer.Size = New System.Drawing.Size(76, 302)
        Me.tiporazmer.TabIndex = 34
        Me.ogran.BackColor = System.Drawing.Color.Lavender
        Me.ogran.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ogran.ForeColor = System.Drawing.Color.Black
        Me.ogran.Location = New System.Drawing.Point(120, 136)
        Me.ogran.Name = "ogran"
        ' ReadOnly stops the user from editing ogran, so only code changes its text. It sits at y
        ' 136 to 156, between B_B (y 108 to 132) and B_M (y 160 to 184), all inside Label9.
        Me.ogran.ReadOnly = True
        Me.ogran.Size = New System.Drawing.Size(48, 20)
        Me.ogran.TabIndex = 44
        Me.ogran.Text = "TextBox1"
        Me.ogran.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' B_B and B_M reuse the menu buttons' background with white text. TabStop False makes them
        ' mouse-only, so their shared TabIndex of 50 with add_nest has no effect on keyboard
        ' order.
        Me.B_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_B.ForeColor = System.Drawing.Color.White
        Me.B_B.Location = New System.Drawing.Point(104, 108)
        Me.B_B.Name = "B_B"
        Me.B_B.Size = New System.Drawing.Size(80, 24)
        Me.B_B.TabIndex = 50
        Me.B_B.TabStop = False
        Me.B_B.Text = "Увеличить"
        Me.B_M.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.B_M.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_M.ForeColor = System.Drawing.Color.White
        Me.B_M.Location = New System.Drawing.Point(104, 160)
        Me.B_M.Name = "B_M"
        Me.B_M.Size = New System.Drawing.Size(80, 24)
        Me.B_M.TabIndex = 47
        Me.B_M.TabStop = False
        Me.B_M.Text = "Уменьшить"
        Me.Check_pram.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Check_pram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_pram.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check_pram.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        ' Check_pram spans y 244 to 264 and Check_krug spans y 228 to 248, so they overlap by 4
        ' pixels. Check_pram is added first, so it draws over Check_krug in that strip.
        Me.Check_pram.Location = New System.Drawing.Point(108, 244)
        Me.Check_pram.Name = "Check_pram"
        Me.Check_pram.Size = New System.Drawing.Size(72, 20)
        Me.Check_pram.TabIndex = 36
        Me.Check_pram.Text = "Прямоуг."
        Me.Check_krug.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Check_krug.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Check_krug.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Check_krug.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Check_krug.Location = New System.Drawing.Point(108, 228)
        Me.Check_krug.Name = "Check_krug"
        Me.Check_krug.Size = New System.Drawing.Size(72, 20)
        Me.Check_krug.TabIndex = 35
        Me.Check_krug.Text = "Круглые"
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' At 6.75 pt, Label9's font is smaller than the 8.25 pt used by the other captions. Its
        ' top-aligned text fills the area above B_B at y 108.
        Me.Label9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(96, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 152)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "Ограничение отношения длинн сторон для воздуховодов прямоугольного сечения"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        ' Label10 spans y 200 to 268 and frames the two Check_ controls. It sits 8 pixels below
        ' Label9, which ends at 192, and 4 pixels above Label260, which starts at 272.
        Me.Label10.Location = New System.Drawing.Point(96, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 68)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Выбрать тип сечения"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        ' Label11 is the 192x324 backdrop covering x 8 to 200 and y 24 to 348 for the whole left
        ' section. It is added after tiporazmer and the three smaller label boxes, so it draws
        ' behind them. Its centred caption shows only where no child covers it.
        Me.Label11.Location = New System.Drawing.Point(8, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 324)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Закрепить типоразмер"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' List_neisp and List_isp are matched: same size, font, item height and selection mode.
        ' They differ only in x (208 vs 388) and TabIndex. Code that treats them as a pair depends
        ' on keeping them alike.
        Me.List_neisp.BackColor = System.Drawing.Color.Lavender
        Me.List_neisp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_neisp.ColumnWidth = 57
        Me.List_neisp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.List_neisp.ForeColor = System.Drawing.Color.Black
        ' With ItemHeight 14, about 22 rows fit in the 310-pixel height before the list scrolls.
        Me.List_neisp.ItemHeight = 14
        Me.List_neisp.Location = New System.Drawing.Point(208, 40)
        Me.List_neisp.Name = "List_neisp"
        ' MultiExtended lets the user select many items with Shift and Ctrl. Any handler reading
        ' the selection must handle several items, or none.
        Me.List_neisp.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.List_neisp.Size = New System.Drawing.Size(148, 310)
        Me.List_neisp.TabIndex = 38
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(208, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(148, 16)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Не используемые"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Label13 spans x 208 to 536, one title over both list headers and the button strip
        ' between them.
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(208, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(328, 16)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Воздуховоды"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.List_isp.BackColor = System.Drawing.Color.Lavender
        Me.List_isp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.List_isp.ColumnWidth = 57
        Me.List_isp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.List_isp.ForeColor = System.Drawing.Color.Black
        Me.List_isp.ItemHeight = 14
        Me.List_isp.Location = New System.Drawing.Point(388, 40)
        Me.List_isp.Name = "List_isp"
        Me.List_isp.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.List_isp.Size = New System.Drawing.Size(148, 310)
        Me.List_isp.TabIndex = 37
        ' The four arrow buttons fill the gap between the lists, at x 360 to 384, after List_neisp
        ' ends at 356 and before List_isp starts at 388. They are stacked 76 high with 4-pixel
        ' gaps: all_isp y 28 to 104, sel_isp 108 to 184, sel_neisp 188 to 264, all_neisp 268 to
        ' 344. The ">>" and ">" captions point toward List_isp, and "<" and "<<" toward
        ' List_neisp.
        Me.all_isp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.all_isp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.all_isp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.all_isp.ForeColor = System.Drawing.Color.White
        Me.all_isp.Location = New System.Drawing.Point(360, 28)
        Me.all_isp.Name = "all_isp"
        Me.all_isp.Size = New System.Drawing.Size(24, 76)
        Me.all_isp.TabIndex = 49
        ' All four arrows have TabStop False. Keyboard order in this panel is therefore tiporazmer
        ' (34), Check_krug (35), Check_pram (36), List_isp (37), List_neisp (38), then ogran (44).
        ' nestandart also has 44 but is skipped, and the labels take no focus.
        Me.all_isp.TabStop = False
        Me.all_isp.Text = ">>"
        Me.sel_isp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sel_isp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sel_isp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sel_isp.ForeColor = System.Drawing.Color.White
        Me.sel_isp.Location = New System.Drawing.Point(360, 108)
        Me.sel_isp.Name = "sel_isp"
        Me.sel_isp.Size = New System.Drawing.Size(24, 76)
        Me.sel_isp.TabIndex = 52
        Me.sel_isp.TabStop = False
        Me.sel_isp.Text = ">"
        Me.all_neisp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.all_neisp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.all_neisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.all_neisp.ForeColor = System.Drawing.Color.White
        Me.all_neisp.Location = New System.Drawing.Point(360, 268)
        Me.all_neisp.Name = "all_neisp"
        Me.all_neisp.Size = New System.Drawing.Size(24, 76)
        Me.all_neisp.TabIndex = 51
        Me.all_neisp.TabStop = False
        Me.all_neisp.Text = "<<"
        Me.sel_neisp.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.sel_neisp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sel_neisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sel_neisp.ForeColor = System.Drawing.Color.White
        Me.sel_neisp.Location = New System.Drawing.Point(360, 188)
        Me.sel_neisp.Name = "sel_neisp"
        Me.sel_neisp.Size = New System.Drawing.Size(24, 76)
        Me.sel_neisp.TabIndex = 48
        Me.sel_neisp.TabStop = False
        Me.sel_neisp.Text = "<"
        ' Label14 is the title bar for Label11's section: same x (8) and width (192), covering y 8
        ' to 24 and ending where Label11 begins.
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(192, 16)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "СТАНДАРТЫ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.BackColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(0, 360)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(544, 4)
        Me.Label15.TabIndex = 56
        Me.Label16.BackColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(4, 360)
        Me.Label16.TabIndex = 53
        Me.Label17.BackColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(540, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(4, 360)
        Me.Label17.TabIndex = 54
        ' Only direct children go into alef_kalor. The water fields sit one or two levels down, in
        ' GroupBox29 and its nested GroupBox27 and GroupBox28. Each child's Location is measured
        ' from its own container, so moving a control to another Controls.Add list shifts where it
        ' appears.
        Me.alef_kalor.Controls.Add(Me.KAL_rasch)
        Me.alef_kalor.Controls.Add(Me.GroupBox29)
        Me.alef_kalor.Controls.Add(Me.GroupBox26)
        Me.alef_kalor.Controls.Add(Me.Label207)
        Me.alef_kalor.Controls.Add(Me.Label208)
        Me.alef_kalor.Controls.Add(Me.Label209)
        Me.alef_kalor.Controls.Add(Me.Label210)
        Me.alef_kalor.Controls.Add(Me.Label211)
        Me.alef_kalor.Controls.Add(Me.Label242)
        ' ForeColor is an ambient property, so children that set none inherit Lavender. GroupBox29
        ' (Navy) and KAL_rasch (White) set their own and override it.
        Me.alef_kalor.ForeColor = System.Drawing.Color.Lavender
        Me.alef_kalor.Location = New System.Drawing.Point(88, 24)
        Me.alef_kalor.Name = "alef_kalor"
        Me.alef_kalor.Size = New System.Drawing.Size(544, 364)
        Me.alef_kalor.TabIndex = 73
        Me.KAL_rasch.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KAL_rasch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KAL_rasch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_rasch.ForeColor = System.Drawing.Color.White
        ' KAL_rasch at y 232 sits just below GroupBox29, whose bottom is 60+168=228. Its TabIndex
        ' of 7 is ranked only among alef_kalor's direct children.
        Me.KAL_rasch.Location = New System.Drawing.Point(44, 232)
        Me.KAL_rasch.Name = "KAL_rasch"
        Me.KAL_rasch.Size = New System.Drawing.Size(140, 24)
        Me.KAL_rasch.TabIndex = 7
        Me.KAL_rasch.Text = "Расчет"
        Me.GroupBox29.Controls.Add(Me.GroupBox27)
        Me.GroupBox29.Controls.Add(Me.GroupBox28)
        Me.GroupBox29.Controls.Add(Me.Label241)
        Me.GroupBox29.Controls.Add(Me.KAL_diam)
        Me.GroupBox29.ForeColor = System.Drawing.Color.Navy
        ' GroupBox29 covers x 192 to 504 and y 60 to 228. It holds the two side-by-side group
        ' boxes above and the diameter row below them.
        Me.GroupBox29.Location = New System.Drawing.Point(192, 60)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(312, 168)
        Me.GroupBox29.TabIndex = 72
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Вода"
        ' GroupBox27 and GroupBox28 are mirror images: both 144x124 with the same child layout,
        ' placed at x 8 and x 160. That leaves an 8-pixel gap, since 8+144=152. They share
        ' TabIndex 71, so TabIndex does not decide which one Tab enters first.
        Me.GroupBox27.Controls.Add(Me.Label227)
        Me.GroupBox27.Controls.Add(Me.KAL_G_su)
        Me.GroupBox27.Controls.Add(Me.Label228)
        Me.GroupBox27.Controls.Add(Me.Label229)
        Me.GroupBox27.Controls.Add(Me.Label230)
        Me.GroupBox27.Controls.Add(Me.Label231)
        Me.GroupBox27.Controls.Add(Me.KAL_tg_su)
        Me.GroupBox27.Controls.Add(Me.KAL_th_su)
        Me.GroupBox27.Controls.Add(Me.Label232)
        Me.GroupBox27.Controls.Add(Me.Label239)
        Me.GroupBox27.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox27.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(144, 124)
        Me.GroupBox27.TabIndex = 71
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Смесительный узел"
        ' Every caption label in both boxes shares TabIndex 58. Labels take no focus, so the
        ' duplicate does not affect Tab traversal.
        Me.Label227.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label227.ForeColor = System.Drawing.Color.Navy
        Me.Label227.Location = New System.Drawing.Point(4, 96)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(20, 12)
        Me.Label227.TabIndex = 58
        Me.Label227.Text = "G="
        Me.KAL_G_su.BackColor = System.Drawing.Color.White
        Me.KAL_G_su.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_G_su.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_G_su.ForeColor = System.Drawing.Color.Black
        Me.KAL_G_su.Location = New System.Drawing.Point(28, 92)
        Me.KAL_G_su.MaxLength = 10
        Me.KAL_G_su.Name = "KAL_G_su"
        ' KAL_G_su is ReadOnly with TabStop False and starts empty, so it shows only what code
        ' writes there. MaxLength 10 limits typing, not assigned text.
        Me.KAL_G_su.ReadOnly = True
        ' The field ends at x 28+84=112, the same right edge as KAL_G_ts (32+80). That lines both
        ' "кг/ч" labels up at x 116.
        Me.KAL_G_su.Size = New System.Drawing.Size(84, 26)
        Me.KAL_G_su.TabIndex = 47
        Me.KAL_G_su.TabStop = False
        Me.KAL_G_su.Text = ""
        Me.KAL_G_su.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label228.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label228.ForeColor = System.Drawing.Color.Navy
        Me.Label228.Location = New System.Drawing.Point(116, 96)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(26, 16)
        Me.Label228.TabIndex = 58
        Me.Label228.Text = "кг/ч"
        Me.Label229.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label229.ForeColor = System.Drawing.Color.Navy
        Me.Label229.Location = New System.Drawing.Point(100, 56)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(18, 16)
        Me.Label229.TabIndex = 58
        Me.Label229.Text = "°C"
        Me.Label230.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label230.ForeColor = System.Drawing.Color.Navy
        Me.Label230.Location = New System.Drawing.Point(100, 32)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(18, 16)
        Me.Label230.TabIndex = 58
        Me.Label230.Text = "°C"
        Me.Label231.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label231.ForeColor = System.Drawing.Color.Navy
        Me.Label231.Location = New System.Drawing.Point(24, 32)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(20, 16)
        Me.Label231.TabIndex = 58
        Me.Label231.Text = "tх="
        ' The "tг=" field (KAL_tg_su) is tinted RGB(255,224,192) and the "tх=" field (KAL_th_su)
        ' RGB(192,255,255). GroupBox28 uses the same pair of tints. Each field sits 4 pixels above
        ' its caption, at y 52 and 28 against captions at y 56 and 32, and a "°C" label follows at
        ' x 100.
        Me.KAL_tg_su.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KAL_tg_su.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_tg_su.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_tg_su.ForeColor = System.Drawing.Color.Black
        Me.KAL_tg_su.Location = New System.Drawing.Point(56, 52)
        Me.KAL_tg_su.MaxLength = 4
        Me.KAL_tg_su.Name = "KAL_tg_su"
        Me.KAL_tg_su.Size = New System.Drawing.Size(44, 22)
        ' Within GroupBox27, TabIndex 3 for KAL_th_su and 4 for KAL_tg_su send Tab to the upper
        ' field first, matching their vertical order. Both are editable, with defaults of 70 and
        ' 80.
        Me.KAL_tg_su.TabIndex = 4
        Me.KAL_tg_su.Text = "80"
        Me.KAL_tg_su.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KAL_th_su.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KAL_th_su.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_th_su.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_th_su.ForeColor = System.Drawing.Color.Black
        Me.KAL_th_su.Location = New System.Drawing.Point(56, 28)
        Me.KAL_th_su.MaxLength = 4
        Me.KAL_th_su.Name = "KAL_th_su"
        Me.KAL_th_su.Size = New System.Drawing.Size(44, 22)
        Me.KAL_th_su.TabIndex = 3
        Me.KAL_th_su.Text = "70"
        Me.KAL_th_su.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label232.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label232.ForeColor = System.Drawing.Color.Navy
        Me.Label232.Location = New System.Drawing.Point(24, 56)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(20, 16)
        Me.Label232.TabIndex = 58
        Me.Label232.Text = "tг="
        ' Label239 spans y 76 to 88 across the box's width and captions the G row below it at y 92
        ' to 118.
        Me.Label239.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label239.ForeColor = System.Drawing.Color.Navy
        Me.Label239.Location = New System.Drawing.Point(4, 76)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(136, 12)
        Me.Label239.TabIndex = 58
        Me.Label239.Text = "Циркуляционный расход"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' GroupBox28 repeats GroupBox27's layout under different names: Label233 to Label240,
        ' KAL_G_ts, KAL_tg_ts and KAL_th_ts. Code reading one box must use the matching _ts names
        ' for this one.
        Me.GroupBox28.Controls.Add(Me.Label233)
        Me.GroupBox28.Controls.Add(Me.KAL_G_ts)
        Me.GroupBox28.Controls.Add(Me.Label234)
        Me.GroupBox28.Controls.Add(Me.Label235)
        Me.GroupBox28.Controls.Add(Me.Label236)
        Me.GroupBox28.Controls.Add(Me.Label237)
        Me.GroupBox28.Controls.Add(Me.KAL_tg_ts)
        Me.GroupBox28.Controls.Add(Me.KAL_th_ts)
        Me.GroupBox28.Controls.Add(Me.Label238)
        Me.GroupBox28.Controls.Add(Me.Label240)
        Me.GroupBox28.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox28.Location = New System.Drawing.Point(160, 12)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(144, 124)
        Me.GroupBox28.TabIndex = 71
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Система теплоснабжения"
        Me.Label233.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label233.ForeColor = System.Drawing.Color.Navy
        ' Label233 sits at x 8 rather than Label227's 4. KAL_G_ts correspondingly starts at 32
        ' instead of 28 and is 4 pixels narrower, so the right edges still match.
        Me.Label233.Location = New System.Drawing.Point(8, 96)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(20, 12)
        Me.Label233.TabIndex = 58
        Me.Label233.Text = "G="
        Me.KAL_G_ts.BackColor = System.Drawing.Color.White
        Me.KAL_G_ts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_G_ts.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_G_ts.ForeColor = System.Drawing.Color.Black
        Me.KAL_G_ts.Location = New System.Drawing.Point(32, 92)
        Me.KAL_G_ts.MaxLength = 10
        Me.KAL_G_ts.Name = "KAL_G_ts"
        Me.KAL_G_ts.ReadOnly = True
        Me.KAL_G_ts.Size = New System.Drawing.Size(80, 26)
        Me.KAL_G_ts.TabIndex = 47
        Me.KAL_G_ts.TabStop = False
        Me.KAL_G_ts.Text = ""
        Me.KAL_G_ts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label234.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label234.ForeColor = System.Drawing.Color.Navy
        Me.Label234.Location = New System.Drawing.Point(116, 96)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(26, 16)
        Me.Label234.TabIndex = 58
        Me.Label234.Text = "кг/ч"
        Me.Label235.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label235.ForeColor = System.Drawing.Color.Navy
        Me.Label235.Location = New System.Drawing.Point(100, 56)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(18, 16)
        Me.Label235.TabIndex = 58
        Me.Label235.Text = "°C"
        Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label236.ForeColor = System.Drawing.Color.Navy
        Me.Label236.Location = New System.Drawing.Point(100, 32)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(18, 16)
        Me.Label236.TabIndex = 58
        Me.Label236.Text = "°C"
        Me.Label237.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label237.ForeColor = System.Drawing.Color.Navy
        Me.Label237.Location = New System.Drawing.Point(24, 32)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(20, 16)
        Me.Label237.TabIndex = 58
        Me.Label237.Text = "tх="
        Me.KAL_tg_ts.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KAL_tg_ts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_tg_ts.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_tg_ts.ForeColor = System.Drawing.Color.Black
        Me.KAL_tg_ts.Location = New System.Drawing.Point(56, 52)
        Me.KAL_tg_ts.MaxLength = 4
        Me.KAL_tg_ts.Name = "KAL_tg_ts"
        Me.KAL_tg_ts.Size = New System.Drawing.Size(44, 22)
        Me.KAL_tg_ts.TabIndex = 6
        ' The defaults here are 130 for KAL_tg_ts and 70 for KAL_th_ts, against 80 and 70 in
        ' GroupBox27. MaxLength 4 still allows three-digit typed values such as 130.
        Me.KAL_tg_ts.Text = "130"
        Me.KAL_tg_ts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KAL_th_ts.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KAL_th_ts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_th_ts.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_th_ts.ForeColor = System.Drawing.Color.Black
        Me.KAL_th_ts.Location = New System.Drawing.Point(56, 28)
        Me.KAL_th_ts.MaxLength = 4
        Me.KAL_th_ts.Name = "KAL_th_ts"
        Me.KAL_th_ts.Size = New System.Drawing.Size(44, 22)
        ' TabIndex 5 and 6 continue the 3 and 4 used in GroupBox27. They are compared only within
        ' GroupBox28, so they do not set the order between the two boxes.
        Me.KAL_th_ts.TabIndex = 5
        Me.KAL_th_ts.Text = "70"
        Me.KAL_th_ts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label238.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label238.ForeColor = System.Drawing.Color.Navy
        Me.Label238.Location = New System.Drawing.Point(24, 56)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(20, 16)
        Me.Label238.TabIndex = 58
        Me.Label238.Text = "tг="
        Me.Label240.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label240.ForeColor = System.Drawing.Color.Navy
        Me.Label240.Location = New System.Drawing.Point(4, 76)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(136, 12)
        Me.Label240.TabIndex = 58
        Me.Label240.Text = "Циркуляционный расход"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label241.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label241.ForeColor = System.Drawing.Color.Navy
        ' Label241 runs from x 8 to 224 and is right-aligned, so its text ends just before
        ' KAL_diam at x 232 to 304. Both sit at y 140, below the group boxes, which end at
        ' 12+124=136.
        Me.Label241.Location = New System.Drawing.Point(8, 140)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(216, 24)
        Me.Label241.TabIndex = 58
        Me.Label241.Text = "Рекомендуемый диаметр подводящих трубопроводов теплоснабжения [мм] ="
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.KAL_diam.BackColor = System.Drawing.Color.White
        Me.KAL_diam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_diam.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_diam.ForeColor = System.Drawing.Color.Black
        Me.KAL_diam.Location = New System.Drawing.Point(232, 140)
        Me.KAL_diam.MaxLength = 10
        Me.KAL_diam.Name = "KAL_diam"
        ' KAL_diam matches the G fields: ReadOnly, TabStop False and empty at start, so it shows
        ' only a value written by code. Its caption gives the unit as millimetres.
        Me.KAL_diam.ReadOnly = True
        Me.KAL_diam.Size = New System.Drawing.Size(72, 22)
        Me.KAL_diam.TabIndex = 47
        Me.KAL_diam.TabStop = False
        Me.KAL_diam.Text = ""
        Me.KAL_diam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' GroupBox26 is filled children first, like the other boxes. At x 40 it starts left of
        ' GroupBox29's x 192, and its top y of 60 matches GroupBox29's.
        Me.GroupBox26.Controls.Add(Me.Label212)
        Me.GroupBox26.Controls.Add(Me.KAL_L)
        Me.GroupBox26.Controls.Add(Me.Label213)
        Me.GroupBox26.Controls.Add(Me.Label223)
        Me.GroupBox26.Controls.Add(Me.Label222)
        Me.GroupBox26.Controls.Add(Me.Label220)
        Me.GroupBox26.Controls.Add(Me.KAL_tv)
        Me.GroupBox26.Controls.Add(Me.KAL_tn)
        Me.GroupBox26.Controls.Add(Me.Label221)
        Me.GroupBox26.Controls.Add(Me.Label224)
        Me.GroupBox26.Controls.Add(Me.Label225)
        Me.GroupBox26.Controls.Add(Me.Label226)
        Me.GroupBox26.Controls.Add(Me.KAL_Q)
        Me.GroupBox26.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox26.Location = New System.Drawing.Point(40, 60)
        Me.GroupBox26.Name = "GroupBox26"
    End Sub

End Class
