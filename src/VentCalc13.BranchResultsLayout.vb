Imports System.Math
Imports System.Drawing.Color

Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Component Initialization "

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeBranchResultsLayout()
        ' The resource manager is built from the VentCalc13 type, so it looks in that form's
        ' embedded resources. Its only use in this method is loading Label1.Image further down.
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VentCalc13))
        '
        'X_din_C
        '
        Me.X_din_C.Size = New System.Drawing.Size(60, 21)
        ' At 60 by 21, this box matches X_din_B and X_din_D, so every row of the dynamic-pressure
        ' column has the same width.
        Me.X_din_C.TabIndex = 15
        ' With TabStop off, the Tab key skips this result box. That is why many output boxes can
        ' share TabIndex 15 without changing keyboard focus order.
        Me.X_din_C.TabStop = False
        ' Result boxes start blank. Nothing in this method writes a computed value into them.
        Me.X_din_C.Text = ""
        ' Right alignment makes numbers of different lengths line up on their last digit, which
        ' keeps the result columns easy to read.
        Me.X_din_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_din_D
        '
        Me.X_din_D.BackColor = System.Drawing.Color.White
        ' X_din_D uses the output style that all result boxes in this method share: white
        ' background, single flat border, Arial 9 regular, brown text and read-only. Keep new
        ' result cells in the same style so users can tell outputs from inputs.
        Me.X_din_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The last Font argument is the GDI character-set byte. Every Arial, Microsoft Sans Serif
        ' and Arial Narrow font here passes the same value, and the Wingdings fonts pass 2. Copy
        ' the same value when adding labels with Cyrillic text.
        Me.X_din_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_din_D.ForeColor = System.Drawing.Color.Brown
        ' The upper results grid has three columns. X_s starts at x 350 and is 58 wide, ending at
        ' 408. X_v starts at 408 and is 56 wide, ending at 464. X_din starts at 464 and is 60
        ' wide, ending at 524. Rows sit at y 44 (A), 64 (B), 84 (C) and 104 (D).
        Me.X_din_D.Location = New System.Drawing.Point(464, 104)
        Me.X_din_D.Name = "X_din_D"
        ' Read-only lets the user select and copy the value but not type into it. That keeps the
        ' displayed result tied to the calculation.
        Me.X_din_D.ReadOnly = True
        ' Rows are 20 pixels apart but boxes are 21 high. Neighbouring boxes overlap by one pixel,
        ' so their single borders merge into one grid line.
        Me.X_din_D.Size = New System.Drawing.Size(60, 21)
        Me.X_din_D.TabIndex = 15
        Me.X_din_D.TabStop = False
        Me.X_din_D.Text = ""
        Me.X_din_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_s_C
        '
        Me.X_s_C.BackColor = System.Drawing.Color.White
        Me.X_s_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_s_C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_s_C.ForeColor = System.Drawing.Color.Brown
        ' Row C of the X_s column. y 84 is 20 below row B at 64 and 20 above row D at 104.
        Me.X_s_C.Location = New System.Drawing.Point(350, 84)
        Me.X_s_C.Name = "X_s_C"
        Me.X_s_C.ReadOnly = True
        ' Width 58 takes this box from x 350 to exactly 408, where the X_v column begins, so the
        ' two columns touch with no gap.
        Me.X_s_C.Size = New System.Drawing.Size(58, 21)
        Me.X_s_C.TabIndex = 15
        Me.X_s_C.TabStop = False
        Me.X_s_C.Text = ""
        Me.X_s_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_din_B
        '
        Me.X_din_B.BackColor = System.Drawing.Color.White
        Me.X_din_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_din_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_din_B.ForeColor = System.Drawing.Color.Brown
        ' Row B of the dynamic-pressure column. x 464 is where the X_v column (408 plus 56) ends.
        Me.X_din_B.Location = New System.Drawing.Point(464, 64)
        Me.X_din_B.Name = "X_din_B"
        Me.X_din_B.ReadOnly = True
        Me.X_din_B.Size = New System.Drawing.Size(60, 21)
        Me.X_din_B.TabIndex = 15
        Me.X_din_B.TabStop = False
        Me.X_din_B.Text = ""
        Me.X_din_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_podb_A
        '
        Me.X_podb_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ' The four X_podb buttons share this look: flat, light blue-violet background
        ' (128,128,255) and pale yellow text (255,255,128). They differ only in Name and vertical
        ' position.
        Me.X_podb_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ' A 6.75-point font lets the caption "Подбор" fit inside a button only 48 by 20 pixels.
        Me.X_podb_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_podb_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ' The button column starts at x 302. With width 48 it ends at 350, where X_s begins.
        ' Button tops at 46, 66, 86 and 106 are two pixels below the result rows at 44, 64, 84 and
        ' 104, so each button sits centred on its row.
        Me.X_podb_A.Location = New System.Drawing.Point(302, 46)
        Me.X_podb_A.Name = "X_podb_A"
        Me.X_podb_A.Size = New System.Drawing.Size(48, 20)
        ' All four X_podb buttons share TabIndex 13. When values tie, WinForms orders these
        ' buttons by their position in the container's control collection, not by this number.
        Me.X_podb_A.TabIndex = 13
        Me.X_podb_A.Text = "Подбор"
        ' BottomCenter pushes the small caption down to the lower edge of the 20-pixel-high
        ' button.
        Me.X_podb_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'X_G_D
        '
        Me.X_G_D.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ' X_G_D uses the input style shared with X_t and X_vmax: light yellow background
        ' (255,255,192), bold dark-red text (192,0,0). ReadOnly is not set, and TabStop keeps its
        ' default, so the user can type here.
        Me.X_G_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_G_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_G_D.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' x 164, y 104 puts this input on row D, the same height as the row-D result cells on the
        ' right.
        Me.X_G_D.Location = New System.Drawing.Point(164, 104)
        Me.X_G_D.Name = "X_G_D"
        Me.X_G_D.Size = New System.Drawing.Size(44, 21)
        ' Editable fields use low TabIndex values (7 here, 16 and 17 for X_t and X_vmax). The
        ' read-only outputs use 15 but are removed from tabbing.
        Me.X_G_D.TabIndex = 7
        Me.X_G_D.Text = ""
        Me.X_G_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_podb_C
        '
        Me.X_podb_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.X_podb_C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.X_podb_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_podb_C.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ' Row C button. y 86 is 2 pixels below the X_s_C and X_v_C boxes at 84.
        Me.X_podb_C.Location = New System.Drawing.Point(302, 86)
        Me.X_podb_C.Name = "X_podb_C"
        Me.X_podb_C.Size = New System.Drawing.Size(48, 20)
        Me.X_podb_C.TabIndex = 13
        Me.X_podb_C.Text = "Подбор"
        Me.X_podb_C.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'X_podb_B
        '
        Me.X_podb_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.X_podb_B.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.X_podb_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_podb_B.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ' Row B button. It is 20 pixels below X_podb_A at 46 and 20 above X_podb_C at 86.
        Me.X_podb_B.Location = New System.Drawing.Point(302, 66)
        Me.X_podb_B.Name = "X_podb_B"
        Me.X_podb_B.Size = New System.Drawing.Size(48, 20)
        Me.X_podb_B.TabIndex = 13
        Me.X_podb_B.Text = "Подбор"
        Me.X_podb_B.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'X_v_A
        '
        Me.X_v_A.BackColor = System.Drawing.Color.White
        Me.X_v_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_v_A.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_v_A.ForeColor = System.Drawing.Color.Brown
        ' Velocity column cell for row A. The top of the grid is y 44, directly below header
        ' Label203, which ends at 42.
        Me.X_v_A.Location = New System.Drawing.Point(408, 44)
        Me.X_v_A.Name = "X_v_A"
        Me.X_v_A.ReadOnly = True
        ' Width 56 takes this box from x 408 to 464, where the X_din column begins.
        Me.X_v_A.Size = New System.Drawing.Size(56, 21)
        Me.X_v_A.TabIndex = 15
        Me.X_v_A.TabStop = False
        Me.X_v_A.Text = ""
        Me.X_v_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_s_B
        '
        Me.X_s_B.BackColor = System.Drawing.Color.White
        Me.X_s_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_s_B.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_s_B.ForeColor = System.Drawing.Color.Brown
        ' Row B of the X_s column. x 350 is exactly where the X_podb buttons (302 plus 48) end.
        Me.X_s_B.Location = New System.Drawing.Point(350, 64)
        Me.X_s_B.Name = "X_s_B"
        Me.X_s_B.ReadOnly = True
        Me.X_s_B.Size = New System.Drawing.Size(58, 21)
        Me.X_s_B.TabIndex = 15
        Me.X_s_B.TabStop = False
        Me.X_s_B.Text = ""
        Me.X_s_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_v_D
        '
        Me.X_v_D.BackColor = System.Drawing.Color.White
        Me.X_v_D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_v_D.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_v_D.ForeColor = System.Drawing.Color.Brown
        ' Row D of the velocity column. It lines up horizontally with X_G_D and X_din_D at y 104.
        Me.X_v_D.Location = New System.Drawing.Point(408, 104)
        Me.X_v_D.Name = "X_v_D"
        Me.X_v_D.ReadOnly = True
        Me.X_v_D.Size = New System.Drawing.Size(56, 21)
        Me.X_v_D.TabIndex = 15
        Me.X_v_D.TabStop = False
        Me.X_v_D.Text = ""
        Me.X_v_D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_v_C
        '
        Me.X_v_C.BackColor = System.Drawing.Color.White
        Me.X_v_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_v_C.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_v_C.ForeColor = System.Drawing.Color.Brown
        ' Row C of the velocity column, at the same x 408 as X_v_A, X_v_B and X_v_D.
        Me.X_v_C.Location = New System.Drawing.Point(408, 84)
        Me.X_v_C.Name = "X_v_C"
        Me.X_v_C.ReadOnly = True
        Me.X_v_C.Size = New System.Drawing.Size(56, 21)
        Me.X_v_C.TabIndex = 15
        Me.X_v_C.TabStop = False
        Me.X_v_C.Text = ""
        Me.X_v_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_podb_D
        '
        Me.X_podb_D.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.X_podb_D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.X_podb_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_podb_D.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ' Row D button. It is the last of the four, at y 106, which is 60 pixels below X_podb_A at
        ' 46.
        Me.X_podb_D.Location = New System.Drawing.Point(302, 106)
        Me.X_podb_D.Name = "X_podb_D"
        Me.X_podb_D.Size = New System.Drawing.Size(48, 20)
        Me.X_podb_D.TabIndex = 13
        Me.X_podb_D.Text = "Подбор"
        Me.X_podb_D.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        ' The Fixed3D border marks this as a column header, unlike the flat-bordered data cells
        ' below it.
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label203.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The header is 60 wide at x 464, matching the X_din column. At 28 high starting from y
        ' 14, it ends at 42, leaving a 2-pixel gap above the first row at 44.
        Me.Label203.Location = New System.Drawing.Point(464, 14)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(60, 28)
        Me.Label203.TabIndex = 17
        ' The caption reads "Дин. давл. [Па]" (dynamic pressure in pascals) and names the X_din
        ' column beneath it.
        Me.Label203.Text = "Дин. давл. [Па]"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.Transparent
        Me.Label196.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The caption runs from x 8 to 68, which leaves a 2-pixel gap before the X_t input at x
        ' 70.
        Me.Label196.Location = New System.Drawing.Point(8, 16)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(60, 20)
        Me.Label196.TabIndex = 14
        Me.Label196.Text = "Темпер. t= "
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_t
        '
        Me.X_t.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.X_t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_t.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_t.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' X_t and X_vmax share the left edge x 70 and sit 24 pixels apart (y 18 and 42), forming a
        ' small two-row input block at the top left.
        Me.X_t.Location = New System.Drawing.Point(70, 18)
        Me.X_t.Name = "X_t"
        Me.X_t.Size = New System.Drawing.Size(48, 21)
        Me.X_t.TabIndex = 16
        ' "20" is the initial text of the temperature field. The user sees it until they edit it,
        ' and Label197 to its right shows the unit "°C".
        Me.X_t.Text = "20"
        Me.X_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The unit label starts at x 116, inside the last 2 pixels of X_t (70 plus 48 is 118).
        Me.Label197.Location = New System.Drawing.Point(116, 16)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(22, 24)
        Me.Label197.TabIndex = 13
        Me.Label197.Text = "°C"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_vmax
        '
        Me.X_vmax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.X_vmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_vmax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_vmax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' The limit-velocity input sits directly under X_t at the same x. Its width of 42 ends at
        ' 112.
        Me.X_vmax.Location = New System.Drawing.Point(70, 42)
        Me.X_vmax.Name = "X_vmax"
        Me.X_vmax.Size = New System.Drawing.Size(42, 21)
        Me.X_vmax.TabIndex = 17
        ' "4" is the initial text of the velocity limit. Label198 to the right gives the unit
        ' "м/c", and Label199 on the left is the caption.
        Me.X_vmax.Text = "4"
        Me.X_vmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The caption is 68 wide from x 2, ending at 70 where X_vmax begins. It is 24 high so its
        ' text can wrap onto a second line.
        Me.Label199.Location = New System.Drawing.Point(2, 40)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(68, 24)
        Me.Label199.TabIndex = 11
        Me.Label199.Text = "Ограничить скорость V="
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The unit label at x 110 starts 2 pixels inside X_vmax, which ends at 112.
        Me.Label198.Location = New System.Drawing.Point(110, 42)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(26, 20)
        Me.Label198.TabIndex = 8
        Me.Label198.Text = "м/c"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_kms_N_AB
        '
        Me.X_kms_N_AB.BackColor = System.Drawing.Color.White
        ' X_kms_N_AB starts the upper branch table, under header Label214. Its rows are 154 (AB),
        ' 174 (AC) and 194 (AD). The КМС column is at x 428 and the ΔP column at x 476, both 48
        ' wide. Like the top grid, this table ends at x 524.
        Me.X_kms_N_AB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_N_AB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_N_AB.ForeColor = System.Drawing.Color.Brown
        ' The first data row at y 154 starts exactly where the 26-pixel headers, beginning at y
        ' 128, end.
        Me.X_kms_N_AB.Location = New System.Drawing.Point(428, 154)
        Me.X_kms_N_AB.Name = "X_kms_N_AB"
        Me.X_kms_N_AB.ReadOnly = True
        Me.X_kms_N_AB.Size = New System.Drawing.Size(48, 21)
        Me.X_kms_N_AB.TabIndex = 15
        Me.X_kms_N_AB.TabStop = False
        Me.X_kms_N_AB.Text = ""
        Me.X_kms_N_AB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_N_AC
        '
        Me.X_kms_N_AC.BackColor = System.Drawing.Color.White
        Me.X_kms_N_AC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_N_AC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_N_AC.ForeColor = System.Drawing.Color.Brown
        ' Row AC of the КМС column, 20 pixels below row AB.
        Me.X_kms_N_AC.Location = New System.Drawing.Point(428, 174)
        Me.X_kms_N_AC.Name = "X_kms_N_AC"
        Me.X_kms_N_AC.ReadOnly = True
        Me.X_kms_N_AC.Size = New System.Drawing.Size(48, 21)
        Me.X_kms_N_AC.TabIndex = 15
        Me.X_kms_N_AC.TabStop = False
        Me.X_kms_N_AC.Text = ""
        Me.X_kms_N_AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_N_AD
        '
        Me.X_kms_N_AD.BackColor = System.Drawing.Color.White
        Me.X_kms_N_AD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_N_AD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_N_AD.ForeColor = System.Drawing.Color.Brown
        ' Row AD of the КМС column. It is the last row of the upper branch table, ending at y 215.
        Me.X_kms_N_AD.Location = New System.Drawing.Point(428, 194)
        Me.X_kms_N_AD.Name = "X_kms_N_AD"
        Me.X_kms_N_AD.ReadOnly = True
        Me.X_kms_N_AD.Size = New System.Drawing.Size(48, 21)
        Me.X_kms_N_AD.TabIndex = 15
        Me.X_kms_N_AD.TabStop = False
        Me.X_kms_N_AD.Text = ""
        Me.X_kms_N_AD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        ' This header spans the branch-name column: x 334 plus width 94 ends at 428, where the КМС
        ' header Label215 starts. The caption reads "Нагнетание (раздел. поток.)", which marks
        ' this table as the dividing-flow case.
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label214.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label214.Location = New System.Drawing.Point(334, 128)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(94, 26)
        Me.Label214.TabIndex = 44
        Me.Label214.Text = "Нагнетание (раздел. поток.)"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label215.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The КМС header sits over the X_kms_N column at the same x 428 and width 48.
        Me.Label215.Location = New System.Drawing.Point(428, 128)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(48, 26)
        Me.Label215.TabIndex = 44
        Me.Label215.Text = "КМС"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The loss header starts at 476, which is 428 plus 48, and ends at 524. Its caption
        ' "Потери ΔP [Па]" gives the loss in pascals for the X_mes_N column below.
        Me.Label216.Location = New System.Drawing.Point(476, 128)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(48, 26)
        Me.Label216.TabIndex = 44
        Me.Label216.Text = "Потери ΔP [Па]"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_mes_N_AC
        '
        Me.X_mes_N_AC.BackColor = System.Drawing.Color.White
        Me.X_mes_N_AC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_N_AC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_N_AC.ForeColor = System.Drawing.Color.Brown
        ' ΔP cell for row AC. It sits beside X_kms_N_AC at the same y 174.
        Me.X_mes_N_AC.Location = New System.Drawing.Point(476, 174)
        Me.X_mes_N_AC.Name = "X_mes_N_AC"
        Me.X_mes_N_AC.ReadOnly = True
        Me.X_mes_N_AC.Size = New System.Drawing.Size(48, 21)
        Me.X_mes_N_AC.TabIndex = 15
        Me.X_mes_N_AC.TabStop = False
        Me.X_mes_N_AC.Text = ""
        Me.X_mes_N_AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_N_AD
        '
        Me.X_mes_N_AD.BackColor = System.Drawing.Color.White
        Me.X_mes_N_AD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_N_AD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_N_AD.ForeColor = System.Drawing.Color.Brown
        ' ΔP cell for row AD, at the same y 194 as X_kms_N_AD and the X_ras_N_AD button.
        Me.X_mes_N_AD.Location = New System.Drawing.Point(476, 194)
        Me.X_mes_N_AD.Name = "X_mes_N_AD"
        Me.X_mes_N_AD.ReadOnly = True
        Me.X_mes_N_AD.Size = New System.Drawing.Size(48, 21)
        Me.X_mes_N_AD.TabIndex = 15
        Me.X_mes_N_AD.TabStop = False
        Me.X_mes_N_AD.Text = ""
        Me.X_mes_N_AD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_N_AB
        '
        Me.X_mes_N_AB.BackColor = System.Drawing.Color.White
        Me.X_mes_N_AB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_N_AB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_N_AB.ForeColor = System.Drawing.Color.Brown
        ' ΔP cell for row AB, at y 154, the first data row under Label216.
        Me.X_mes_N_AB.Location = New System.Drawing.Point(476, 154)
        Me.X_mes_N_AB.Name = "X_mes_N_AB"
        Me.X_mes_N_AB.ReadOnly = True
        Me.X_mes_N_AB.Size = New System.Drawing.Size(48, 21)
        Me.X_mes_N_AB.TabIndex = 15
        Me.X_mes_N_AB.TabStop = False
        Me.X_mes_N_AB.Text = ""
        Me.X_mes_N_AB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_V_AC
        '
        Me.X_kms_V_AC.BackColor = System.Drawing.Color.White
        ' X_kms_V_AC belongs to the lower branch table, headed by Label219. Its rows are 240 (AB),
        ' 260 (AC) and 280 (AD). It uses the same x positions 428 and 476 as the upper table, so
        ' both tables line up vertically.
        Me.X_kms_V_AC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_V_AC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_V_AC.ForeColor = System.Drawing.Color.Brown
        Me.X_kms_V_AC.Location = New System.Drawing.Point(428, 260)
        Me.X_kms_V_AC.Name = "X_kms_V_AC"
        Me.X_kms_V_AC.ReadOnly = True
        Me.X_kms_V_AC.Size = New System.Drawing.Size(48, 21)
        Me.X_kms_V_AC.TabIndex = 15
        Me.X_kms_V_AC.TabStop = False
        Me.X_kms_V_AC.Text = ""
        Me.X_kms_V_AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_V_AB
        '
        Me.X_mes_V_AB.BackColor = System.Drawing.Color.White
        Me.X_mes_V_AB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_V_AB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_V_AB.ForeColor = System.Drawing.Color.Brown
        ' Row AB of the lower ΔP column. y 240 is where the 26-pixel headers starting at 214 end.
        Me.X_mes_V_AB.Location = New System.Drawing.Point(476, 240)
        Me.X_mes_V_AB.Name = "X_mes_V_AB"
        Me.X_mes_V_AB.ReadOnly = True
        Me.X_mes_V_AB.Size = New System.Drawing.Size(48, 21)
        Me.X_mes_V_AB.TabIndex = 15
        Me.X_mes_V_AB.TabStop = False
        Me.X_mes_V_AB.Text = ""
        Me.X_mes_V_AB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_V_AD
        '
        Me.X_mes_V_AD.BackColor = System.Drawing.Color.White
        Me.X_mes_V_AD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_V_AD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_V_AD.ForeColor = System.Drawing.Color.Brown
        ' Row AD of the lower ΔP column. At y 280 with height 21 it ends at 301, the lowest cell
        ' in either branch table.
        Me.X_mes_V_AD.Location = New System.Drawing.Point(476, 280)
        Me.X_mes_V_AD.Name = "X_mes_V_AD"
        Me.X_mes_V_AD.ReadOnly = True
        Me.X_mes_V_AD.Size = New System.Drawing.Size(48, 21)
        Me.X_mes_V_AD.TabIndex = 15
        Me.X_mes_V_AD.TabStop = False
        Me.X_mes_V_AD.Text = ""
        Me.X_mes_V_AD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_mes_V_AC
        '
        Me.X_mes_V_AC.BackColor = System.Drawing.Color.White
        Me.X_mes_V_AC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_mes_V_AC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_mes_V_AC.ForeColor = System.Drawing.Color.Brown
        ' Row AC of the lower ΔP column, 20 pixels below row AB.
        Me.X_mes_V_AC.Location = New System.Drawing.Point(476, 260)
        Me.X_mes_V_AC.Name = "X_mes_V_AC"
        Me.X_mes_V_AC.ReadOnly = True
        Me.X_mes_V_AC.Size = New System.Drawing.Size(48, 21)
        Me.X_mes_V_AC.TabIndex = 15
        Me.X_mes_V_AC.TabStop = False
        Me.X_mes_V_AC.Text = ""
        Me.X_mes_V_AC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_V_AD
        '
        Me.X_kms_V_AD.BackColor = System.Drawing.Color.White
        Me.X_kms_V_AD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_V_AD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_V_AD.ForeColor = System.Drawing.Color.Brown
        ' Row AD of the lower КМС column, at the same height as the X_ras_V_AD button.
        Me.X_kms_V_AD.Location = New System.Drawing.Point(428, 280)
        Me.X_kms_V_AD.Name = "X_kms_V_AD"
        Me.X_kms_V_AD.ReadOnly = True
        Me.X_kms_V_AD.Size = New System.Drawing.Size(48, 21)
        Me.X_kms_V_AD.TabIndex = 15
        Me.X_kms_V_AD.TabStop = False
        Me.X_kms_V_AD.Text = ""
        Me.X_kms_V_AD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'X_kms_V_AB
        '
        Me.X_kms_V_AB.BackColor = System.Drawing.Color.White
        Me.X_kms_V_AB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.X_kms_V_AB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_kms_V_AB.ForeColor = System.Drawing.Color.Brown
        ' Row AB of the lower КМС column, at the same height as the X_ras_V_AB button.
        Me.X_kms_V_AB.Location = New System.Drawing.Point(428, 240)
        Me.X_kms_V_AB.Name = "X_kms_V_AB"
        Me.X_kms_V_AB.ReadOnly = True
        Me.X_kms_V_AB.Size = New System.Drawing.Size(48, 21)
        Me.X_kms_V_AB.TabIndex = 15
        Me.X_kms_V_AB.TabStop = False
        Me.X_kms_V_AB.Text = ""
        Me.X_kms_V_AB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label217.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The lower loss header repeats Label216's size and x position. Only the y differs (214
        ' instead of 128), so the two tables read the same way.
        Me.Label217.Location = New System.Drawing.Point(476, 214)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(48, 26)
        Me.Label217.TabIndex = 44
        Me.Label217.Text = "Потери ΔP [Па]"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label218.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The lower КМС header mirrors Label215, moved down by 86 pixels.
        Me.Label218.Location = New System.Drawing.Point(428, 214)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(48, 26)
        Me.Label218.TabIndex = 44
        Me.Label218.Text = "КМС"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label219.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The caption reads "Всасывание (слиян. поток.)", marking the lower table as the
        ' merging-flow case. Compare the upper table's dividing-flow header.
        Me.Label219.Location = New System.Drawing.Point(334, 214)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(94, 26)
        Me.Label219.TabIndex = 44
        Me.Label219.Text = "Всасывание (слиян. поток.)"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'X_ras_N_AC
        '
        Me.X_ras_N_AC.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ' The X_ras buttons label the table rows. Each is 94 wide at x 334, in the same column as
        ' the table headers, with white text on the shared blue-violet background.
        Me.X_ras_N_AC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.X_ras_N_AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_N_AC.ForeColor = System.Drawing.Color.White
        ' y 174 puts this button on row AC of the upper table, beside X_kms_N_AC and X_mes_N_AC.
        Me.X_ras_N_AC.Location = New System.Drawing.Point(334, 174)
        Me.X_ras_N_AC.Name = "X_ras_N_AC"
        Me.X_ras_N_AC.Size = New System.Drawing.Size(94, 20)
        ' TabIndex rises down the row buttons: N_AC 11, N_AD 12, V_AB 13, V_AC 14, V_AD 15. The
        ' Tab key therefore walks through them from top to bottom.
        Me.X_ras_N_AC.TabIndex = 11
        ' In the dividing-flow table the captions run out of A ("A => C", "A => D"). In the
        ' merging-flow table below they run into A.
        Me.X_ras_N_AC.Text = "Ответвл A => C"
        '
        'X_ras_N_AD
        '
        Me.X_ras_N_AD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.X_ras_N_AD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.X_ras_N_AD.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_N_AD.ForeColor = System.Drawing.Color.White
        Me.X_ras_N_AD.Location = New System.Drawing.Point(334, 194)
        Me.X_ras_N_AD.Name = "X_ras_N_AD"
        Me.X_ras_N_AD.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_N_AD.TabIndex = 12
        ' Caption "Ответвл A => D" names the flow from A into D for row AD.
        Me.X_ras_N_AD.Text = "Ответвл A => D"
        '
        'X_ras_V_AD
        '
        Me.X_ras_V_AD.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.X_ras_V_AD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.X_ras_V_AD.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_V_AD.ForeColor = System.Drawing.Color.White
        ' Row AD of the merging table. Its caption reverses the direction of its upper-table
        ' counterpart, reading D => A.
        Me.X_ras_V_AD.Location = New System.Drawing.Point(334, 280)
        Me.X_ras_V_AD.Name = "X_ras_V_AD"
        Me.X_ras_V_AD.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_V_AD.TabIndex = 15
        Me.X_ras_V_AD.Text = "Ответвл D => A"
        '
        'X_ras_V_AB
        '
        Me.X_ras_V_AB.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.X_ras_V_AB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.X_ras_V_AB.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_V_AB.ForeColor = System.Drawing.Color.White
        Me.X_ras_V_AB.Location = New System.Drawing.Point(334, 240)
        Me.X_ras_V_AB.Name = "X_ras_V_AB"
        Me.X_ras_V_AB.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_V_AB.TabIndex = 13
        ' Unlike the "Ответвл" captions on the other row buttons, this one reads "Проток B => A".
        ' B is the only end whose flow is named that way here.
        Me.X_ras_V_AB.Text = "Проток B => A"
        '
        'X_ras_V_AC
        '
        Me.X_ras_V_AC.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.X_ras_V_AC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.X_ras_V_AC.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.X_ras_V_AC.ForeColor = System.Drawing.Color.White
        ' Row AC of the merging table, captioned C => A.
        Me.X_ras_V_AC.Location = New System.Drawing.Point(334, 260)
        Me.X_ras_V_AC.Name = "X_ras_V_AC"
        Me.X_ras_V_AC.Size = New System.Drawing.Size(94, 20)
        Me.X_ras_V_AC.TabIndex = 14
        Me.X_ras_V_AC.Text = "Ответвл C => A"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.XV_SA)
        Me.GroupBox24.Controls.Add(Me.XXX_V)
        Me.GroupBox24.Controls.Add(Me.XV_A)
        Me.GroupBox24.Controls.Add(Me.XV_B)
        Me.GroupBox24.Controls.Add(Me.XV_C)
        Me.GroupBox24.Controls.Add(Me.XV_D)
        Me.GroupBox24.Controls.Add(Me.XV_SB)
        Me.GroupBox24.Controls.Add(Me.XV_SD)
        Me.GroupBox24.Controls.Add(Me.XV_SC)
        ' The group spans x 240 to 332 and y 212 to 298. That places it 2 pixels left of the row
        ' buttons at 334 and level with the merging-flow table, whose rows run from 214 to 301.
        Me.GroupBox24.Location = New System.Drawing.Point(240, 212)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(92, 86)
        Me.GroupBox24.TabIndex = 46
        ' The group box only holds the diagram, so it is kept out of Tab navigation.
        Me.GroupBox24.TabStop = False
        '
        'XV_SA
        '
        Me.XV_SA.BackColor = System.Drawing.Color.Transparent
        ' This Wingdings font uses character-set byte 2. The label shows whatever glyph Wingdings
        ' has at that character code, not the Latin character written in the source. Changing the
        ' font would show the literal character instead.
        Me.XV_SA.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XV_SA.ForeColor = System.Drawing.Color.Navy
        ' Child locations are relative to GroupBox24. x 4 to 18 puts this glyph left of the image,
        ' which starts at 18, and just under the "A" letter at y 26 to 36.
        Me.XV_SA.Location = New System.Drawing.Point(4, 38)
        Me.XV_SA.Name = "XV_SA"
        Me.XV_SA.Size = New System.Drawing.Size(14, 14)
        Me.XV_SA.TabIndex = 12
        Me.XV_SA.Text = "ß"
        Me.XV_SA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XXX_V
        '
        Me.XXX_V.BackColor = System.Drawing.Color.Black
        ' The picture is entry 11 of ImageList1, so that list must hold at least 12 images.
        ' ImageList1 also has to be assigned before this method runs, because the property stores
        ' whatever instance the field holds at that moment.
        Me.XXX_V.ImageIndex = 11
        Me.XXX_V.ImageList = Me.ImageList1
        ' The image covers x 18 to 74 and y 20 to 66 inside the group. The letters ring it: A on
        ' the left, B on the right, C above and D below.
        Me.XXX_V.Location = New System.Drawing.Point(18, 20)
        Me.XXX_V.Name = "XXX_V"
        Me.XXX_V.Size = New System.Drawing.Size(56, 46)
        Me.XXX_V.TabIndex = 41
        '
        'XV_A
        '
        Me.XV_A.BackColor = System.Drawing.Color.Transparent
        ' A transparent BackColor makes a WinForms label paint its parent group box's background.
        ' It does not show sibling controls it overlaps.
        Me.XV_A.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XV_A.ForeColor = System.Drawing.Color.Navy
        ' "A" sits at x 2 to 18, ending where the image begins. It marks the same end A that
        ' appears in the row captions.
        Me.XV_A.Location = New System.Drawing.Point(2, 26)
        Me.XV_A.Name = "XV_A"
        Me.XV_A.Size = New System.Drawing.Size(16, 10)
        Me.XV_A.TabIndex = 12
        Me.XV_A.Text = "A"
        Me.XV_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_B
        '
        Me.XV_B.BackColor = System.Drawing.Color.Transparent
        Me.XV_B.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XV_B.ForeColor = System.Drawing.Color.Navy
        ' "B" at x 74 starts where the image ends, on the right side opposite A.
        Me.XV_B.Location = New System.Drawing.Point(74, 26)
        Me.XV_B.Name = "XV_B"
        Me.XV_B.Size = New System.Drawing.Size(14, 12)
        Me.XV_B.TabIndex = 12
        Me.XV_B.Text = "B"
        Me.XV_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_C
        '
        Me.XV_C.BackColor = System.Drawing.Color.Transparent
        Me.XV_C.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XV_C.ForeColor = System.Drawing.Color.Navy
        ' "C" covers y 10 to 22, and the image starts at y 20. Because C was added after the
        ' image, those 2 overlapping pixel rows are drawn under the image.
        Me.XV_C.Location = New System.Drawing.Point(50, 10)
        Me.XV_C.Name = "XV_C"
        Me.XV_C.Size = New System.Drawing.Size(8, 12)
        Me.XV_C.TabIndex = 12
        Me.XV_C.Text = "C"
        Me.XV_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_D
        '
        Me.XV_D.BackColor = System.Drawing.Color.Transparent
        Me.XV_D.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.XV_D.ForeColor = System.Drawing.Color.Navy
        ' "D" at y 70 is 4 pixels below the image's bottom edge at 66.
        Me.XV_D.Location = New System.Drawing.Point(48, 70)
        Me.XV_D.Name = "XV_D"
        Me.XV_D.Size = New System.Drawing.Size(12, 12)
        Me.XV_D.TabIndex = 12
        Me.XV_D.Text = "D"
        Me.XV_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_SB
        '
        Me.XV_SB.BackColor = System.Drawing.Color.Transparent
        Me.XV_SB.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XV_SB.ForeColor = System.Drawing.Color.Navy
        ' At 20 wide from x 72, this glyph reaches into the image's last 2 columns (which end at
        ' 74). Added after XXX_V, it is drawn beneath it there.
        Me.XV_SB.Location = New System.Drawing.Point(72, 38)
        Me.XV_SB.Name = "XV_SB"
        Me.XV_SB.Size = New System.Drawing.Size(20, 14)
        Me.XV_SB.TabIndex = 12
        Me.XV_SB.Text = "ß"
        Me.XV_SB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_SD
        '
        Me.XV_SD.BackColor = System.Drawing.Color.Transparent
        Me.XV_SD.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XV_SD.ForeColor = System.Drawing.Color.Navy
        Me.XV_SD.Location = New System.Drawing.Point(36, 66)
        Me.XV_SD.Name = "XV_SD"
        Me.XV_SD.Size = New System.Drawing.Size(12, 16)
        Me.XV_SD.TabIndex = 12
        ' D uses a different Wingdings character than A and B, so its end of the diagram gets its
        ' own glyph.
        Me.XV_SD.Text = "á"
        Me.XV_SD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XV_SC
        '
        Me.XV_SC.BackColor = System.Drawing.Color.Transparent
        Me.XV_SC.Font = New System.Drawing.Font("Wingdings", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.XV_SC.ForeColor = System.Drawing.Color.Navy
        ' The C glyph covers y 8 to 22 and, like the C letter, loses its bottom 2 rows under the
        ' image starting at y 20.
        Me.XV_SC.Location = New System.Drawing.Point(36, 8)
        Me.XV_SC.Name = "XV_SC"
        Me.XV_SC.Size = New System.Drawing.Size(12, 14)
        Me.XV_SC.TabIndex = 12
        Me.XV_SC.Text = "â"
        Me.XV_SC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Podgot8
        '
        Me.Podgot8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ' No Font is set for this button, so it uses the font inherited from its parent. It shares
        ' the blue-violet flat style of the other action buttons, with white text.
        Me.Podgot8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Podgot8.ForeColor = System.Drawing.Color.White
        Me.Podgot8.Location = New System.Drawing.Point(10, 80)
        Me.Podgot8.Name = "Podgot8"
        ' At 122 by 44 the button has room for its three-word caption on two or three lines. The
        ' caption reads "Подготовка и проверка исходных данных" (prepare and check input data).
        Me.Podgot8.Size = New System.Drawing.Size(122, 44)
        Me.Podgot8.TabIndex = 9
        Me.Podgot8.Text = "Подготовка и проверка исходных данных"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        ' The footer band is 632 wide from x 4, which exactly fills the gap between the left strip
        ' Label2 (0 to 4) and the right strip Label3 (636 to 640).
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        ' Starting at y 396 with height 80, the band ends at 476, 4 pixels above the bottom of the
        ' side strips at 480.
        Me.Label5.Location = New System.Drawing.Point(4, 396)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(632, 80)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Vent-Calc V1.3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Blue
        ' Label3 is a 4-pixel blue strip from x 636 to 640. Together with Label2 on the left and
        ' the 640-wide Label1 across the top, it frames the form's content.
        Me.Label3.Location = New System.Drawing.Point(636, 16)
        Me.Label3.Name = "Label3"
        ' Label3 starts at y 16, so its top 4 pixels fall within Label1's band (0 to 20). Which
        ' one shows there depends on their stacking order.
        Me.Label3.Size = New System.Drawing.Size(4, 464)
        Me.Label3.TabIndex = 61
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        ' The left strip starts at y 20, directly under Label1, and runs 460 pixels down to 480,
        ' the same bottom edge as Label3.
        Me.Label2.Location = New System.Drawing.Point(0, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(4, 460)
        Me.Label2.TabIndex = 62
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        ' Label1 is the top bar: pale yellow background (255,255,128), navy italic Arial Black. No
        ' Text is assigned in this method, so only its image appears unless text is set elsewhere.
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        ' The image is read from the form's resources under the key "Label1.Image". GetObject
        ' returns Nothing for an unknown key, so a renamed entry leaves the bar with no picture
        ' instead of failing.
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        ' The width of 640 matches the outer edge of the right strip Label3 (636 plus 4), so the
        ' bar spans the full framed area.
        Me.Label1.Size = New System.Drawing.Size(640, 20)
        Me.Label1.TabIndex = 56
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'm_k_1
        '
        Me.m_k_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ' m_k_1 and m_k_2 share Arial Narrow 8.25 and a pale yellow text colour (255,255,192). The
        ' narrow face lets two-word captions fit a 76-pixel-wide button.
        Me.m_k_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m_k_1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The statement continues onto the next line after the comma. Visual Basic allows that
        ' implicit line continuation, so no underscore is needed.
        Me.m_k_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer),
                CType(CType(192, Byte), Integer))
        ' The two buttons sit at x 8, at y 24 and 64. Each is 36 high, so the first ends at 60 and
        ' there is a 4-pixel gap before the second.
        Me.m_k_1.Location = New System.Drawing.Point(8, 24)
        Me.m_k_1.Name = "m_k_1"
        Me.m_k_1.Size = New System.Drawing.Size(76, 36)
        Me.m_k_1.TabIndex = 52
        ' The caption reads "Перечень воздуховодов" (list of ducts), set on the first of the two
        ' stacked buttons.
        Me.m_k_1.Text = "Перечень воздуховодов"
        '
        'm_k_2
        '
        Me.m_k_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.m_k_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.m_k_2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.m_k_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer),
                CType(CType(192, Byte), Integer))
        ' Placed 40 pixels below m_k_1, at the same x and size, so the two buttons form one
        ' column.
        Me.m_k_2.Location = New System.Drawing.Point(8, 64)
        Me.m_k_2.Name = "m_k_2"
        Me.m_k_2.Size = New System.Drawing.Size(76, 36)
        Me.m_k_2.TabIndex = 55
        ' The caption reads "Расчет воздуховода" (duct calculation). Its TabIndex of 55 differs
        ' from m_k_1's 52.
        Me.m_k_2.Text = "Расчет воздуховода"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Blue

    End Sub

#End Region

End Class
