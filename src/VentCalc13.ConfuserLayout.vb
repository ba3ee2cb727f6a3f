Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Sets position, size, font, colour and tab behaviour for the confuser/diffuser controls and
    ''' nests them into their containers. It creates no control instances, so every field it
    ''' touches, plus ImageList1 and ImageList2, must already be assigned, or the first property set
    ''' throws NullReferenceException. DebuggerStepThrough makes the debugger step over its body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeConfuserLayout()

        '
        'B21
        '
        Me.B21.Name = "B21"
        ' B21 gets only a name, size and tab settings here. No Location is assigned, so it keeps
        ' whatever position it had before this call.
        Me.B21.Size = New System.Drawing.Size(76, 68)
        Me.B21.TabIndex = 0
        ' TabStop False removes the button from keyboard Tab navigation while leaving it
        ' clickable.
        Me.B21.TabStop = False
        '
        'B22
        '
        Me.B22.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
        ' ImageIndex is zero-based, so ImageList1 needs at least 23 images for index 22 to show a
        ' picture.
        Me.B22.ImageIndex = 22
        Me.B22.ImageList = Me.ImageList1
        ' At (168,80) with size 76x68, B22 covers x 168..244 and y 80..148 of its parent.
        Me.B22.Location = New System.Drawing.Point(168, 80)
        Me.B22.Name = "B22"
        Me.B22.Size = New System.Drawing.Size(76, 68)
        Me.B22.TabIndex = 0
        Me.B22.TabStop = False
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The font line above uses GdiCharSet 204, the Windows Cyrillic character set. Every
        ' Cyrillic caption in this method relies on that setting to render.
        Me.Label67.ForeColor = System.Drawing.Color.Blue
        ' Left 44 plus width 440 puts the right edge at 484, and MiddleCenter alignment centres
        ' the title within that span.
        Me.Label67.Location = New System.Drawing.Point(44, 4)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(440, 16)
        Me.Label67.TabIndex = 1
        ' Caption reads "Hydraulic calculation of ventilation system elements".
        Me.Label67.Text = "Гидравлический расчет элементов системы вентиляции"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bet_23
        '
        Me.bet_23.Controls.Add(Me.groupbox33)
        ' The panel is 536x308, anchored at (92,76) of its own parent. Inside it, groupbox33 spans
        ' x 8..524 and the full 308 height, leaving a 12-pixel strip on the right.
        Me.bet_23.Location = New System.Drawing.Point(92, 76)
        Me.bet_23.Name = "bet_23"
        Me.bet_23.Size = New System.Drawing.Size(536, 308)
        ' TabIndex only ranks siblings inside the same container, so 68 here does not interact
        ' with the small indexes used inside groupbox33.
        Me.bet_23.TabIndex = 68
        '
        'groupbox33
        '
        Me.groupbox33.Controls.Add(Me.raschet_dk)
        ' Controls.Add appends, and in WinForms a lower collection index draws in front.
        ' raschet_dk, added on the line above, therefore lies above every later sibling wherever
        ' they overlap.
        Me.groupbox33.Controls.Add(Me.Label76)
        Me.groupbox33.Controls.Add(Me.GroupBox13)
        Me.groupbox33.Controls.Add(Me.GroupBox11)
        Me.groupbox33.Controls.Add(Me.GroupBox12)
        Me.groupbox33.Controls.Add(Me.Label97)
        Me.groupbox33.Controls.Add(Me.g_dk)
        Me.groupbox33.Controls.Add(Me.GroupBox14)
        Me.groupbox33.Controls.Add(Me.Label98)
        Me.groupbox33.Controls.Add(Me.t_dk)
        Me.groupbox33.Controls.Add(Me.Label99)
        ' ForeColor is ambient, so children that set none draw their text in this navy. That
        ' includes Label76 and the caption and unit labels of the nested groups.
        Me.groupbox33.ForeColor = System.Drawing.Color.Navy
        Me.groupbox33.Location = New System.Drawing.Point(8, 0)
        Me.groupbox33.Name = "groupbox33"
        ' At x 8 and 516 wide, the group's right edge is 524. The three inner groups end at 176,
        ' 348 and 508, leaving an 8-pixel inner margin on the right.
        Me.groupbox33.Size = New System.Drawing.Size(516, 308)
        Me.groupbox33.TabIndex = 42
        Me.groupbox33.TabStop = False
        ' Caption reads "Calculation of confuser and diffuser in the network".
        Me.groupbox33.Text = "Расчет конфузора и диффузора в сети"
        '
        'raschet_dk
        '
        Me.raschet_dk.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        ' Flat style paints the button with the BackColor (128,128,255) instead of the system
        ' button face, and the white ForeColor below stays readable on it.
        Me.raschet_dk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.raschet_dk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet_dk.ForeColor = System.Drawing.Color.White
        ' ImageAlign only matters once an image is set, and none is assigned to this button in
        ' this method.
        Me.raschet_dk.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        ' At (352,264) with size 156x24, the button spans x 352..508 and y 264..288. That matches
        ' GroupBox13's left and right edges and the 288 bottom of GroupBox11 and GroupBox12 (56 +
        ' 232).
        Me.raschet_dk.Location = New System.Drawing.Point(352, 264)
        Me.raschet_dk.Name = "raschet_dk"
        Me.raschet_dk.Size = New System.Drawing.Size(156, 24)
        ' Inside groupbox33, 7 is below GroupBox11 and GroupBox12 (16) and GroupBox13 (42), so Tab
        ' reaches this button before entering any of those groups.
        Me.raschet_dk.TabIndex = 7
        ' Caption reads "Calculation".
        Me.raschet_dk.Text = "Расчет"
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label76 sits on the y 28 row, the same row Label97 uses further right at x 132.
        Me.Label76.Location = New System.Drawing.Point(8, 28)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 20)
        Me.Label76.TabIndex = 44
        ' Caption reads "Flow G=".
        Me.Label76.Text = "Расход G="
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label72)
        ' GroupBox13 holds a header strip of five 48-pixel-tall cells at y 16 (letter, glyph,
        ' picture, glyph, letter). Below it are two value rows at y 72 and y 96.
        Me.GroupBox13.Controls.Add(Me.Label71)
        Me.GroupBox13.Controls.Add(Me.Label73)
        Me.GroupBox13.Controls.Add(Me.LPK)
        Me.GroupBox13.Controls.Add(Me.Label70)
        Me.GroupBox13.Controls.Add(Me.Label80)
        Me.GroupBox13.Controls.Add(Me.Label82)
        Me.GroupBox13.Controls.Add(Me.kms_dk_k)
        Me.GroupBox13.Controls.Add(Me.mes_dk_k)
        Me.GroupBox13.Controls.Add(Me.Label83)
        ' At (352,8) with size 156x124, the group ends at y 132, well above raschet_dk at y 264.
        Me.GroupBox13.Location = New System.Drawing.Point(352, 8)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(156, 124)
        Me.GroupBox13.TabIndex = 42
        Me.GroupBox13.TabStop = False
        ' Caption reads "Confuser".
        Me.GroupBox13.Text = "Конфузор"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        ' GdiCharSet 2 is the Windows symbol character set, so the character assigned below is
        ' drawn from the Wingdings glyphs rather than as a letter.
        Me.Label72.Font = New System.Drawing.Font("Wingdings", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Navy
        ' Left to right, the header cells span Label70 (4..32), Label71 (28..52), LPK (52..108),
        ' Label72 (104..128) and Label73 (128..152). Neighbours overlap by up to 4 pixels.
        Me.Label72.Location = New System.Drawing.Point(104, 16)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(24, 48)
        Me.Label72.TabIndex = 12
        ' Label71 carries the same character in the same font, so the glyph cells on either side
        ' of LPK look alike; change both together to keep them matching.
        Me.Label72.Text = "ð"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Wingdings", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Navy
        Me.Label71.Location = New System.Drawing.Point(28, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 48)
        ' Label70 to Label73 all share TabIndex 12. Labels cannot take focus, so the shared value
        ' has no effect on keyboard navigation.
        Me.Label71.TabIndex = 12
        Me.Label71.Text = "ð"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        ' Arial with charset 204 renders Label73's Cyrillic letter. Label70 uses the same setup
        ' for its letter at the left end of the row.
        Me.Label73.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Navy
        Me.Label73.Location = New System.Drawing.Point(128, 16)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 48)
        Me.Label73.TabIndex = 12
        ' "Б" marks section B, the group titled as the smaller cross-section, while Label70's "А"
        ' marks section A at the other end of the row.
        Me.Label73.Text = "Б"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LPK
        '
        Me.LPK.BackColor = System.Drawing.Color.Blue
        ' ImageList2 is attached but no ImageIndex is set in this method. The 56x48 cell therefore
        ' shows only its blue BackColor unless an image index is assigned.
        Me.LPK.ImageList = Me.ImageList2
        ' x 52 starts exactly at Label71's right edge (28 + 24). The cell ends at 108, 4 pixels
        ' past Label72's left edge at 104.
        Me.LPK.Location = New System.Drawing.Point(52, 16)
        Me.LPK.Name = "LPK"
        Me.LPK.Size = New System.Drawing.Size(56, 48)
        Me.LPK.TabIndex = 41
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Navy
        Me.Label70.Location = New System.Drawing.Point(4, 16)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(28, 48)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "А"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label80's two-line caption spans y 92..120, which covers the mes_dk_k row at y 96.
        Me.Label80.Location = New System.Drawing.Point(4, 92)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(60, 28)
        Me.Label80.TabIndex = 3
        ' Caption reads "Pressure loss".
        Me.Label80.Text = "Потери давления"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' 28 + 36 = 64, so the "КМС=" caption ends exactly where kms_dk_k begins.
        Me.Label82.Location = New System.Drawing.Point(28, 72)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(36, 20)
        Me.Label82.TabIndex = 3
        Me.Label82.Text = "КМС="
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kms_dk_k
        '
        Me.kms_dk_k.BackColor = System.Drawing.Color.White
        ' kms_dk_k has no ReadOnly setting, so the user can type into it. TabStop False still
        ' keeps it out of the Tab sequence, so it is reached by clicking.
        Me.kms_dk_k.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_dk_k.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_dk_k.ForeColor = System.Drawing.Color.Black
        Me.kms_dk_k.Location = New System.Drawing.Point(64, 72)
        Me.kms_dk_k.Name = "kms_dk_k"
        Me.kms_dk_k.Size = New System.Drawing.Size(64, 22)
        Me.kms_dk_k.TabIndex = 6
        Me.kms_dk_k.TabStop = False
        Me.kms_dk_k.Text = ""
        Me.kms_dk_k.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_dk_k
        '
        Me.mes_dk_k.BackColor = System.Drawing.Color.White
        Me.mes_dk_k.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_dk_k.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Bold dark-red (192,0,0) text marks this box. The same colour is used for the vmax boxes
        ' and both combo boxes.
        Me.mes_dk_k.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.mes_dk_k.Location = New System.Drawing.Point(64, 96)
        Me.mes_dk_k.Name = "mes_dk_k"
        ' ReadOnly blocks typing but still lets the user select and copy the text, and code can
        ' still assign Text.
        Me.mes_dk_k.ReadOnly = True
        Me.mes_dk_k.Size = New System.Drawing.Size(64, 22)
        Me.mes_dk_k.TabIndex = 0
        Me.mes_dk_k.TabStop = False
        Me.mes_dk_k.Text = ""
        Me.mes_dk_k.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' 64 + 64 = 128, so this unit label starts right at mes_dk_k's right edge. Па is pascals,
        ' so the loss shown beside it is in pascals.
        Me.Label83.Location = New System.Drawing.Point(128, 96)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(24, 20)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "Па"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label63)
        ' GroupBox11's twenty children are added in the same order as GroupBox12's. This pairs
        ' Label63 with Label86, s_dk_a with s_dk_b, and so on down to Label81 with Label106.
        Me.GroupBox11.Controls.Add(Me.Label64)
        Me.GroupBox11.Controls.Add(Me.s_dk_a)
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Controls.Add(Me.v_dk_a)
        Me.GroupBox11.Controls.Add(Me.Label66)
        Me.GroupBox11.Controls.Add(Me.podbor_dk_a)
        Me.GroupBox11.Controls.Add(Me.Label69)
        Me.GroupBox11.Controls.Add(Me.ComboBox3)
        Me.GroupBox11.Controls.Add(Me.srasch_dk_a)
        Me.GroupBox11.Controls.Add(Me.Label74)
        Me.GroupBox11.Controls.Add(Me.Label75)
        Me.GroupBox11.Controls.Add(Me.Label77)
        Me.GroupBox11.Controls.Add(Me.Label78)
        Me.GroupBox11.Controls.Add(Me.vmax_dk_a)
        Me.GroupBox11.Controls.Add(Me.Label84)
        Me.GroupBox11.Controls.Add(Me.Label85)
        Me.GroupBox11.Controls.Add(Me.Label79)
        Me.GroupBox11.Controls.Add(Me.z_dk_k)
        Me.GroupBox11.Controls.Add(Me.Label81)
        ' The group is laid out top to bottom: the inputs header at y 16, the velocity limit at
        ' 32, the calculated section at 56, size selection at 84..130, the actual-values header at
        ' 136, then section, velocity and dynamic pressure at 156, 180 and 204. y 56 plus height
        ' 232 puts the bottom edge at 288.
        Me.GroupBox11.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(168, 232)
        ' GroupBox11 and GroupBox12 share TabIndex 16 inside groupbox33, so their relative Tab
        ' order falls back to their positions in the Controls collection.
        Me.GroupBox11.TabIndex = 16
        Me.GroupBox11.TabStop = False
        ' Caption reads "Section A (larger cross-section)".
        Me.GroupBox11.Text = "Участок - А (большего сеч.)"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Each caption label shares its row with the value box to its right. Label63 and s_dk_a
        ' are at y 156, and Label64's two lines starting at 172 cover v_dk_a at 180.
        Me.Label63.Location = New System.Drawing.Point(4, 156)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(68, 16)
        Me.Label63.TabIndex = 17
        Me.Label63.Text = "Сечение S="
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.Location = New System.Drawing.Point(4, 172)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(68, 28)
        Me.Label64.TabIndex = 19
        ' Caption reads "Velocity in section V =", and the 28-pixel height lets it wrap onto two
        ' lines.
        Me.Label64.Text = "Скорость в сечении V ="
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's_dk_a
        '
        Me.s_dk_a.BackColor = System.Drawing.Color.White
        Me.s_dk_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s_dk_a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s_dk_a.ForeColor = System.Drawing.Color.Brown
        ' s_dk_a spans y 156..177 and v_dk_a starts at 180. Both are 56 wide at x 72, so their
        ' unit labels start at x 128.
        Me.s_dk_a.Location = New System.Drawing.Point(72, 156)
        Me.s_dk_a.Name = "s_dk_a"
        ' Brown text in white read-only boxes is the style for displayed figures: s_dk_a, v_dk_a,
        ' srasch_dk_a and z_dk_k all use it.
        Me.s_dk_a.ReadOnly = True
        Me.s_dk_a.Size = New System.Drawing.Size(56, 21)
        Me.s_dk_a.TabIndex = 15
        Me.s_dk_a.TabStop = False
        Me.s_dk_a.Text = ""
        Me.s_dk_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.Location = New System.Drawing.Point(128, 180)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(28, 16)
        Me.Label65.TabIndex = 20
        Me.Label65.Text = "м/c"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v_dk_a
        '
        Me.v_dk_a.BackColor = System.Drawing.Color.White
        Me.v_dk_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v_dk_a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v_dk_a.ForeColor = System.Drawing.Color.Brown
        Me.v_dk_a.Location = New System.Drawing.Point(72, 180)
        Me.v_dk_a.Name = "v_dk_a"
        Me.v_dk_a.ReadOnly = True
        Me.v_dk_a.Size = New System.Drawing.Size(56, 21)
        Me.v_dk_a.TabIndex = 16
        Me.v_dk_a.TabStop = False
        Me.v_dk_a.Text = ""
        Me.v_dk_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.Location = New System.Drawing.Point(128, 156)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(32, 24)
        Me.Label66.TabIndex = 18
        ' The unit is square millimetres, for the section value in s_dk_a beside it.
        Me.Label66.Text = "мм²"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'podbor_dk_a
        '
        Me.podbor_dk_a.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.podbor_dk_a.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ' The 6.75-point font fits the caption into the 48x24 button.
        Me.podbor_dk_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podbor_dk_a.ForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        ' The button spans x 4..52 and ComboBox3 starts at 56, so the two form one row at y 104.
        Me.podbor_dk_a.Location = New System.Drawing.Point(4, 104)
        Me.podbor_dk_a.Name = "podbor_dk_a"
        Me.podbor_dk_a.Size = New System.Drawing.Size(48, 24)
        Me.podbor_dk_a.TabIndex = 13
        ' Caption reads "Selection".
        Me.podbor_dk_a.Text = "Подбор"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Navy
        Me.Label69.Location = New System.Drawing.Point(8, 84)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(156, 12)
        Me.Label69.TabIndex = 14
        ' Caption reads "Determine standard size:", heading the button-and-list row below it.
        Me.Label69.Text = "Определить типоразмер:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        ' DropDownList lets the user choose only among the list's items and not type free text. No
        ' items are added in this method.
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox3.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.ComboBox3.Location = New System.Drawing.Point(56, 104)
        Me.ComboBox3.Name = "ComboBox3"
        ' At x 56 and 104 wide, the list ends at 160, inside the group's 168 width. It is 26 tall,
        ' ending at y 130, just above the header at 136.
        Me.ComboBox3.Size = New System.Drawing.Size(104, 26)
        ' TabIndex 4 follows vmax_dk_a's 3, so Tab moves from the velocity limit to this list.
        Me.ComboBox3.TabIndex = 4
        '
        'srasch_dk_a
        '
        Me.srasch_dk_a.BackColor = System.Drawing.Color.White
        Me.srasch_dk_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch_dk_a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch_dk_a.ForeColor = System.Drawing.Color.Brown
        Me.srasch_dk_a.Location = New System.Drawing.Point(76, 56)
        Me.srasch_dk_a.Name = "srasch_dk_a"
        Me.srasch_dk_a.ReadOnly = True
        Me.srasch_dk_a.Size = New System.Drawing.Size(56, 21)
        ' srasch_dk_a also has TabIndex 4, but TabStop False skips it, so it does not compete with
        ' ComboBox3 in the Tab sequence.
        Me.srasch_dk_a.TabIndex = 4
        Me.srasch_dk_a.TabStop = False
        Me.srasch_dk_a.Text = ""
        Me.srasch_dk_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Unit label for the velocity limit in vmax_dk_a, which spans x 76..132.
        Me.Label74.Location = New System.Drawing.Point(132, 32)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 20)
        Me.Label74.TabIndex = 8
        Me.Label74.Text = "м/c"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label75.Location = New System.Drawing.Point(4, 32)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(68, 24)
        Me.Label75.TabIndex = 11
        ' Caption reads "Limit velocity V=".
        Me.Label75.Text = "Ограничить скорость V="
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label77.Location = New System.Drawing.Point(132, 56)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(28, 20)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "мм²"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label78.Location = New System.Drawing.Point(4, 56)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(68, 24)
        Me.Label78.TabIndex = 10
        ' Caption reads "Calculated cross-section S=", labelling srasch_dk_a.
        Me.Label78.Text = "Расчетное сечение S="
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vmax_dk_a
        '
        Me.vmax_dk_a.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        ' vmax_dk_a is the only typed input in this group. It has no ReadOnly setting and shares
        ' ComboBox3's pale yellow BackColor (255,255,192).
        Me.vmax_dk_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax_dk_a.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax_dk_a.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.vmax_dk_a.Location = New System.Drawing.Point(76, 32)
        Me.vmax_dk_a.Name = "vmax_dk_a"
        Me.vmax_dk_a.Size = New System.Drawing.Size(56, 21)
        ' TabIndex 3 is the lowest focusable index in GroupBox11, so Tab enters the group here,
        ' then moves to ComboBox3 (4) and podbor_dk_a (13).
        Me.vmax_dk_a.TabIndex = 3
        ' The starting text "4" is the velocity limit shown to the user before any edit; section B
        ' starts at "6".
        Me.vmax_dk_a.Text = "4"
        Me.vmax_dk_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Navy
        Me.Label84.Location = New System.Drawing.Point(4, 136)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(160, 14)
        Me.Label84.TabIndex = 14
        ' Caption reads "Actual parameters:", separating the result rows below from the inputs
        ' above.
        Me.Label84.Text = "Фактические параметры:"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Navy
        Me.Label85.Location = New System.Drawing.Point(4, 16)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(156, 12)
        Me.Label85.TabIndex = 14
        ' Caption reads "Initial parameters:".
        Me.Label85.Text = "Исходные параметры:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label79.Location = New System.Drawing.Point(4, 208)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(68, 16)
        Me.Label79.TabIndex = 3
        ' Caption reads "Dyn. press=". The read-only z_dk_k sits beside it, and the pascal unit
        ' follows at x 132.
        Me.Label79.Text = "Дин. давл="
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'z_dk_k
        '
        Me.z_dk_k.BackColor = System.Drawing.Color.White
        Me.z_dk_k.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z_dk_k.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_dk_k.ForeColor = System.Drawing.Color.Brown
        ' At (72,204) and 21 tall, z_dk_k ends at y 225, within the group's 232 height.
        Me.z_dk_k.Location = New System.Drawing.Point(72, 204)
        Me.z_dk_k.Name = "z_dk_k"
        Me.z_dk_k.ReadOnly = True
        Me.z_dk_k.Size = New System.Drawing.Size(56, 21)
        ' TabIndex 0 has no effect on navigation because TabStop False keeps the box out of the
        ' Tab sequence.
        Me.z_dk_k.TabIndex = 0
        Me.z_dk_k.TabStop = False
        Me.z_dk_k.Text = ""
        Me.z_dk_k.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label81.Location = New System.Drawing.Point(132, 208)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 20)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "Па"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label86)
        ' The same twenty children are added in the same order as in GroupBox11, so the property
        ' values below match section A except where a comment notes a difference.
        Me.GroupBox12.Controls.Add(Me.Label87)
        Me.GroupBox12.Controls.Add(Me.s_dk_b)
        Me.GroupBox12.Controls.Add(Me.Label88)
        Me.GroupBox12.Controls.Add(Me.v_dk_b)
        Me.GroupBox12.Controls.Add(Me.Label89)
        Me.GroupBox12.Controls.Add(Me.podbor_dk_b)
        Me.GroupBox12.Controls.Add(Me.Label90)
        Me.GroupBox12.Controls.Add(Me.ComboBox4)
        Me.GroupBox12.Controls.Add(Me.srasch_dk_b)
        Me.GroupBox12.Controls.Add(Me.Label91)
        Me.GroupBox12.Controls.Add(Me.Label92)
        Me.GroupBox12.Controls.Add(Me.Label93)
        Me.GroupBox12.Controls.Add(Me.Label94)
        Me.GroupBox12.Controls.Add(Me.vmax_dk_b)
        Me.GroupBox12.Controls.Add(Me.Label95)
        Me.GroupBox12.Controls.Add(Me.Label96)
        Me.GroupBox12.Controls.Add(Me.Label104)
        Me.GroupBox12.Controls.Add(Me.z_dk_d)
        Me.GroupBox12.Controls.Add(Me.Label106)
        ' x 180 is 4 pixels right of GroupBox11's edge at 176, and 180 + 168 = 348 leaves 4 pixels
        ' before GroupBox13 at 352.
        Me.GroupBox12.Location = New System.Drawing.Point(180, 56)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox12.TabIndex = 16
        Me.GroupBox12.TabStop = False
        ' Caption reads "Section B (smaller cross-section)".
        Me.GroupBox12.Text = "Участок - Б (меньшего сеч.)"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label86.Location = New System.Drawing.Point(4, 156)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(68, 16)
        Me.Label86.TabIndex = 17
        Me.Label86.Text = "Сечение S="
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label87.Location = New System.Drawing.Point(4, 172)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(68, 28)
        Me.Label87.TabIndex = 19
        Me.Label87.Text = "Скорость в сечении V ="
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's_dk_b
        '
        Me.s_dk_b.BackColor = System.Drawing.Color.White
        Me.s_dk_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s_dk_b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s_dk_b.ForeColor = System.Drawing.Color.Brown
        ' Same position relative to this group as s_dk_a has in GroupBox11.
        Me.s_dk_b.Location = New System.Drawing.Point(72, 156)
        Me.s_dk_b.Name = "s_dk_b"
        Me.s_dk_b.ReadOnly = True
        Me.s_dk_b.Size = New System.Drawing.Size(56, 21)
        Me.s_dk_b.TabIndex = 15
        Me.s_dk_b.TabStop = False
        Me.s_dk_b.Text = ""
        Me.s_dk_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label88.Location = New System.Drawing.Point(128, 180)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(28, 16)
        Me.Label88.TabIndex = 20
        Me.Label88.Text = "м/c"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v_dk_b
        '
        Me.v_dk_b.BackColor = System.Drawing.Color.White
        Me.v_dk_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v_dk_b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v_dk_b.ForeColor = System.Drawing.Color.Brown
        Me.v_dk_b.Location = New System.Drawing.Point(72, 180)
        Me.v_dk_b.Name = "v_dk_b"
        Me.v_dk_b.ReadOnly = True
        Me.v_dk_b.Size = New System.Drawing.Size(56, 21)
        Me.v_dk_b.TabIndex = 16
        Me.v_dk_b.TabStop = False
        Me.v_dk_b.Text = ""
        Me.v_dk_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label89.Location = New System.Drawing.Point(128, 156)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(32, 24)
        Me.Label89.TabIndex = 18
        Me.Label89.Text = "мм²"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'podbor_dk_b
        '
        Me.podbor_dk_b.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.podbor_dk_b.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.podbor_dk_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podbor_dk_b.ForeColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(128, Byte))
        ' podbor_dk_b mirrors podbor_dk_a at (4,104), with TabIndex 13 in its own group.
        Me.podbor_dk_b.Location = New System.Drawing.Point(4, 104)
        Me.podbor_dk_b.Name = "podbor_dk_b"
        Me.podbor_dk_b.Size = New System.Drawing.Size(48, 24)
        Me.podbor_dk_b.TabIndex = 13
        Me.podbor_dk_b.Text = "Подбор"
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Navy
        Me.Label90.Location = New System.Drawing.Point(8, 84)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(156, 12)
        Me.Label90.TabIndex = 14
        Me.Label90.Text = "Определить типоразмер:"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox4.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        ' ComboBox4 sits at the same (56,104) in its group as ComboBox3 does in GroupBox11.
        Me.ComboBox4.Location = New System.Drawing.Point(56, 104)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(104, 26)
        ' TabIndex 6 here against 4 for ComboBox3 changes nothing across groups, because each
        ' group ranks only its own children. vmax_dk_b (5) still comes before this list.
        Me.ComboBox4.TabIndex = 6
        '
        'srasch_dk_b
        '
        Me.srasch_dk_b.BackColor = System.Drawing.Color.White
        Me.srasch_dk_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch_dk_b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch_dk_b.ForeColor = System.Drawing.Color.Brown
        Me.srasch_dk_b.Location = New System.Drawing.Point(76, 56)
        Me.srasch_dk_b.Name = "srasch_dk_b"
        Me.srasch_dk_b.ReadOnly = True
        Me.srasch_dk_b.Size = New System.Drawing.Size(56, 21)
        Me.srasch_dk_b.TabIndex = 4
        Me.srasch_dk_b.TabStop = False
        Me.srasch_dk_b.Text = ""
        Me.srasch_dk_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label91.Location = New System.Drawing.Point(132, 32)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(32, 20)
        Me.Label91.TabIndex = 8
        Me.Label91.Text = "м/c"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label92.Location = New System.Drawing.Point(4, 32)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(68, 24)
        Me.Label92.TabIndex = 11
        Me.Label92.Text = "Ограничить скорость V="
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label93.Location = New System.Drawing.Point(132, 56)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(28, 20)
        Me.Label93.TabIndex = 9
        Me.Label93.Text = "мм²"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label94.Location = New System.Drawing.Point(4, 56)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(68, 24)
        Me.Label94.TabIndex = 10
        Me.Label94.Text = "Расчетное сечение S="
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vmax_dk_b
        '
        Me.vmax_dk_b.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.vmax_dk_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax_dk_b.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax_dk_b.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.vmax_dk_b.Location = New System.Drawing.Point(76, 32)
        Me.vmax_dk_b.Name = "vmax_dk_b"
        Me.vmax_dk_b.Size = New System.Drawing.Size(56, 21)
        Me.vmax_dk_b.TabIndex = 5
        ' The smaller section B starts with a velocity limit of "6", above section A's "4".
        Me.vmax_dk_b.Text = "6"
        Me.vmax_dk_b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Navy
        Me.Label95.Location = New System.Drawing.Point(4, 136)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(160, 14)
        Me.Label95.TabIndex = 14
        Me.Label95.Text = "Фактические параметры:"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Navy
        Me.Label96.Location = New System.Drawing.Point(4, 16)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(156, 12)
        Me.Label96.TabIndex = 14
        Me.Label96.Text = "Исходные параметры:"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label104 is 64 wide against Label79's 68, and its caption still ends at x 68, before
        ' z_dk_d at x 72.
        Me.Label104.Location = New System.Drawing.Point(4, 208)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(64, 16)
        Me.Label104.TabIndex = 3
        Me.Label104.Text = "Дин. давл="
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'z_dk_d
        '
        Me.z_dk_d.BackColor = System.Drawing.Color.White
        Me.z_dk_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z_dk_d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_dk_d.ForeColor = System.Drawing.Color.Brown
        ' z_dk_d is section B's read-only dynamic-pressure box, placed where z_dk_k is in section
        ' A.
        Me.z_dk_d.Location = New System.Drawing.Point(72, 204)
        Me.z_dk_d.Name = "z_dk_d"
        Me.z_dk_d.ReadOnly = True
        Me.z_dk_d.Size = New System.Drawing.Size(56, 21)
        Me.z_dk_d.TabIndex = 0
        Me.z_dk_d.TabStop = False
        Me.z_dk_d.Text = ""
        Me.z_dk_d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' This pascal unit label sits at (136,204), 4 pixels right of and 4 pixels above Label81's
        ' (132,208) in section A.
        Me.Label106.Location = New System.Drawing.Point(136, 204)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(24, 20)
        Me.Label106.TabIndex = 3
        Me.Label106.Text = "Па"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        ' Label97 shares the y 28 row with Label76 and sets no ForeColor here, so it shows
        ' groupbox33's navy.
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label97.Location = New System.Drawing.Point(132, 28)
        Me.Label97.Name = "Label97"
        ' 36 wide at x 132, the label's right edge is 168.
        Me.Label97.Size = New System.Drawing.Size(36, 24)
    End Sub
#End Region

End Class
