Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Win32
Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Sets position, size, colors, fonts, captions and parent-child nesting for the valve panel
    ''' controls and the bet_6 and bet_7 panels. It creates none of these controls, so every field
    ''' it touches must already hold an instance when it runs. DebuggerStepThrough makes the
    ''' debugger step over the whole body instead of into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeValveLayout()
        ' The manager reads the resources compiled with VentCalc13. Images are looked up by the
        ' control name plus ".Image", so renaming Label113 or Label269 means renaming the matching
        ' resource key as well.
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VentCalc13))
        '
        'Label193
        '
        Label193.Size = New System.Drawing.Size(18, 16)
        ' The unit labels Label193 to Label205 all reuse TabIndex 58. A repeated TabIndex is
        ' allowed, and labels do not take focus through Tab, so the repetition leaves the tab
        ' order of the inputs unchanged.
        Label193.TabIndex = 58
        Label193.Text = "°C"
        '
        'Label194
        '
        Label194.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
        Label194.ForeColor = System.Drawing.Color.Blue
        Label194.Location = New System.Drawing.Point(344, 120)
        Label194.Name = "Label194"
        ' Widths follow the caption length: the "°C" labels get 18 pixels, the one-letter "м"
        ' labels get 10, and the two-letter "мм" label gets 20.
        Label194.Size = New System.Drawing.Size(18, 16)
        Label194.TabIndex = 58
        Label194.Text = "°C"
        '
        'Label201
        '
        Label201.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
        Label201.ForeColor = System.Drawing.Color.Blue
        Label201.Location = New System.Drawing.Point(74, 142)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(10, 16)
        Label201.TabIndex = 58
        Label201.Text = "м"
        '
        'Label204
        '
        Label204.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
        Label204.ForeColor = System.Drawing.Color.Blue
        Label204.Location = New System.Drawing.Point(64, 334)
        Label204.Name = "Label204"
        Label204.Size = New System.Drawing.Size(20, 16)
        Label204.TabIndex = 58
        Label204.Text = "мм"
        '
        'Label205
        '
        Label205.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
        Label205.ForeColor = System.Drawing.Color.Blue
        Label205.Location = New System.Drawing.Point(220, 316)
        Label205.Name = "Label205"
        Label205.Size = New System.Drawing.Size(10, 16)
        Label205.TabIndex = 58
        Label205.Text = "м"
        '
        'Label113
        '
        Label113.Image = CType(resources.GetObject("Label113.Image"), System.Drawing.Image)
        Label113.Location = New System.Drawing.Point(8, 44)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(372, 316)
        Label113.TabIndex = 61
        '
        'RASVE
        '
        RASVE.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        RASVE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        RASVE.ForeColor = System.Drawing.Color.White
        RASVE.Location = New System.Drawing.Point(384, 124)
        RASVE.Name = "RASVE"
        RASVE.Size = New System.Drawing.Size(152, 22)
        RASVE.TabIndex = 59
        RASVE.Text = "Расчет"
        '
        'bet_6
        '
        bet_6.Controls.Add(Me.GroupBox30)
        bet_6.ForeColor = System.Drawing.Color.Navy
        bet_6.Location = New System.Drawing.Point(92, 76)
        bet_6.Name = "bet_6"
        bet_6.Size = New System.Drawing.Size(536, 308)
        bet_6.TabIndex = 71
        ' bet_6 starts hidden. bet_7 gets the same location (92, 76) and size 536x308, so the two
        ' cover the same rectangle, and only one should be visible at a time to avoid overlap.
        bet_6.Visible = False
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.GroupBox35)
        Me.GroupBox30.Controls.Add(Me.GroupBox34)
        Me.GroupBox30.Controls.Add(Me.GroupBox31)
        Me.GroupBox30.Controls.Add(Me.Label280)
        Me.GroupBox30.Controls.Add(Me.g_drkl)
        Me.GroupBox30.Controls.Add(Me.Label281)
        Me.GroupBox30.Controls.Add(Me.Label282)
        Me.GroupBox30.Controls.Add(Me.Label283)
        Me.GroupBox30.Controls.Add(Me.t_drkl)
        Me.GroupBox30.Controls.Add(Me.GroupBox32)
        Me.GroupBox30.Controls.Add(Me.Label273)
        Me.GroupBox30.ForeColor = System.Drawing.Color.Navy
        ' GroupBox30 at (8, 0) sized 520x304 fits inside bet_6's 536x308. Its right edge is at 8 +
        ' 520 = 528 and its bottom at 304, which leaves 8 and 4 pixels spare.
        Me.GroupBox30.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(520, 304)
        Me.GroupBox30.TabIndex = 45
        Me.GroupBox30.TabStop = False
        ' The caption reads "throttle valve calculation". Its Navy ForeColor carries over to every
        ' child that sets no ForeColor of its own, such as Label280.
        Me.GroupBox30.Text = "Расчет дроссельного клапана"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label276)
        Me.GroupBox35.Controls.Add(Me.Label279)
        Me.GroupBox35.Controls.Add(Me.Label277)
        Me.GroupBox35.Controls.Add(Me.alfa_drkl)
        Me.GroupBox35.Controls.Add(Me.mes_drkl)
        Me.GroupBox35.Controls.Add(Me.Label278)
        Me.GroupBox35.Controls.Add(Me.kms_drkl)
        Me.GroupBox35.Controls.Add(Me.Label272)
        Me.GroupBox35.Controls.Add(Me.Label297)
        Me.GroupBox35.Controls.Add(Me.Label298)
        Me.GroupBox35.Controls.Add(Me.Label299)
        ' GroupBox35 starts at y 112, exactly where GroupBox34 ends (8 + 104). With height 168 it
        ' reaches y 280, the same bottom as GroupBox31 and GroupBox32 (48 + 232).
        Me.GroupBox35.Location = New System.Drawing.Point(384, 112)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(128, 168)
        Me.GroupBox35.TabIndex = 48
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Результаты"
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.Black
        Me.Label276.ImageIndex = 6
        Me.Label276.ImageList = Me.ImageList2
        Me.Label276.Location = New System.Drawing.Point(24, 16)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(88, 80)
        Me.Label276.TabIndex = 41
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.Transparent
        ' The trailing ! makes 8.25 a Single literal, as the Font constructor expects. The last
        ' argument is the GDI character-set byte, repeated unchanged on every font in this method.
        Me.Label279.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label279 spans x 0 to 56, ending where mes_drkl begins. Its 24-pixel height gives the
        ' two-word caption "Потери давления" (pressure loss) room beside that box.
        Me.Label279.Location = New System.Drawing.Point(0, 140)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(56, 24)
        Me.Label279.TabIndex = 3
        Me.Label279.Text = "Потери давления"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.Transparent
        Me.Label277.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label277 runs from x 20 to 20 + 36 = 56, the left edge of kms_drkl, so the "КМС="
        ' caption sits flush against its value.
        Me.Label277.Location = New System.Drawing.Point(20, 100)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(36, 24)
        Me.Label277.TabIndex = 3
        Me.Label277.Text = "КМС="
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'alfa_drkl
        '
        Me.alfa_drkl.BackColor = System.Drawing.Color.White
        Me.alfa_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.alfa_drkl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Each channel is cast to Byte and then to Integer, so a constant outside 0 to 255 fails
        ' the Byte conversion. The three-channel FromArgb makes the color opaque, which gives dark
        ' red (192, 0, 0).
        Me.alfa_drkl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' The angle row is built left to right: Label298 "Угол" from 8 to 36, Label297 "α" from 36
        ' to 44, Label272 "=" from 44 to 56, then this box from 56 to 108, and Label299 "°" at
        ' 112.
        Me.alfa_drkl.Location = New System.Drawing.Point(56, 120)
        Me.alfa_drkl.Name = "alfa_drkl"
        Me.alfa_drkl.ReadOnly = True
        Me.alfa_drkl.Size = New System.Drawing.Size(52, 22)
        Me.alfa_drkl.TabIndex = 0
        Me.alfa_drkl.TabStop = False
        Me.alfa_drkl.Text = ""
        Me.alfa_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mes_drkl
        '
        Me.mes_drkl.BackColor = System.Drawing.Color.White
        Me.mes_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_drkl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_drkl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mes_drkl.Location = New System.Drawing.Point(56, 144)
        Me.mes_drkl.Name = "mes_drkl"
        Me.mes_drkl.ReadOnly = True
        Me.mes_drkl.Size = New System.Drawing.Size(52, 22)
        Me.mes_drkl.TabIndex = 0
        Me.mes_drkl.TabStop = False
        Me.mes_drkl.Text = ""
        Me.mes_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.Transparent
        Me.Label278.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label278 puts the pascal unit "Па" on mes_drkl's row at y 144, starting at x 104.
        Me.Label278.Location = New System.Drawing.Point(104, 144)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(24, 24)
        Me.Label278.TabIndex = 3
        Me.Label278.Text = "Па"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kms_drkl
        '
        Me.kms_drkl.BackColor = System.Drawing.Color.White
        Me.kms_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_drkl.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_drkl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.kms_drkl.Location = New System.Drawing.Point(56, 96)
        Me.kms_drkl.Name = "kms_drkl"
        Me.kms_drkl.ReadOnly = True
        Me.kms_drkl.Size = New System.Drawing.Size(52, 22)
        Me.kms_drkl.TabIndex = 0
        Me.kms_drkl.TabStop = False
        Me.kms_drkl.Text = ""
        Me.kms_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label272.Location = New System.Drawing.Point(44, 120)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(12, 20)
        Me.Label272.TabIndex = 14
        Me.Label272.Text = "="
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.Transparent
        ' Label297 alone uses a 12-point font for the single α glyph, which fits in 8 pixels
        ' between Label298 and Label272.
        Me.Label297.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label297.Location = New System.Drawing.Point(36, 120)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(8, 20)
        Me.Label297.TabIndex = 14
        Me.Label297.Text = "α"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label298
        '
        Me.Label298.BackColor = System.Drawing.Color.Transparent
        Me.Label298.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label298.Location = New System.Drawing.Point(8, 120)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(28, 20)
        Me.Label298.TabIndex = 14
        Me.Label298.Text = "Угол"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.Transparent
        Me.Label299.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label299.Location = New System.Drawing.Point(112, 120)
        Me.Label299.Name = "Label299"
        ' Label299 is only 4 pixels wide at x 112, just right of alfa_drkl's edge at 108. Any
        ' glyph wider than that is clipped.
        Me.Label299.Size = New System.Drawing.Size(4, 24)
        Me.Label299.TabIndex = 3
        Me.Label299.Text = "°"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Pryamaya_drkl)
        Me.GroupBox34.Controls.Add(Me.Obratnaya_drkl)
        Me.GroupBox34.Controls.Add(Me.data_drkl)
        Me.GroupBox34.Controls.Add(Me.labeldata_drkl)
        Me.GroupBox34.Controls.Add(Me.raschet_drkl)
        ' GroupBox34 at (384, 8) shares its x and its 128-pixel width with GroupBox35 below it.
        ' Together they form a right-hand column from y 8 to 280.
        Me.GroupBox34.Location = New System.Drawing.Point(384, 8)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(128, 104)
        Me.GroupBox34.TabIndex = 47
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Задача"
        '
        'Pryamaya_drkl
        '
        Me.Pryamaya_drkl.Checked = True
        Me.Pryamaya_drkl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Pryamaya_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Pryamaya_drkl.ForeColor = System.Drawing.Color.Blue
        Me.Pryamaya_drkl.Location = New System.Drawing.Point(8, 16)
        Me.Pryamaya_drkl.Name = "Pryamaya_drkl"
        Me.Pryamaya_drkl.Size = New System.Drawing.Size(64, 16)
        Me.Pryamaya_drkl.TabIndex = 13
        ' With TabStop True on the checked radio, Tab lands on the group as a single stop, and the
        ' arrow keys then move between the two choices.
        Me.Pryamaya_drkl.TabStop = True
        Me.Pryamaya_drkl.Text = "Прямая"
        '
        'Obratnaya_drkl
        '
        Me.Obratnaya_drkl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Obratnaya_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Obratnaya_drkl.ForeColor = System.Drawing.Color.Blue
        Me.Obratnaya_drkl.Location = New System.Drawing.Point(8, 32)
        Me.Obratnaya_drkl.Name = "Obratnaya_drkl"
        Me.Obratnaya_drkl.Size = New System.Drawing.Size(76, 16)
        Me.Obratnaya_drkl.TabIndex = 14
        Me.Obratnaya_drkl.Text = "Обратная"
        '
        'data_drkl
        '
        Me.data_drkl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.data_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.data_drkl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.data_drkl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.data_drkl.Location = New System.Drawing.Point(80, 52)
        ' MaxLength 3 limits typing to three characters, so "180" fits but "1000" cannot be
        ' entered. Text assigned from code is not cut to this limit.
        Me.data_drkl.MaxLength = 3
        Me.data_drkl.Name = "data_drkl"
        Me.data_drkl.Size = New System.Drawing.Size(44, 21)
        Me.data_drkl.TabIndex = 15
        Me.data_drkl.Text = ""
        Me.data_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labeldata_drkl
        '
        Me.labeldata_drkl.BackColor = System.Drawing.Color.Transparent
        Me.labeldata_drkl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' labeldata_drkl starts with the placeholder "- - -". Its right edge at 4 + 76 = 80 meets
        ' data_drkl, so it acts as that box's caption, and its 28-pixel height allows two lines.
        Me.labeldata_drkl.Location = New System.Drawing.Point(4, 48)
        Me.labeldata_drkl.Name = "labeldata_drkl"
        Me.labeldata_drkl.Size = New System.Drawing.Size(76, 28)
        Me.labeldata_drkl.TabIndex = 14
        Me.labeldata_drkl.Text = "- - -"
        Me.labeldata_drkl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raschet_drkl
        '
        Me.raschet_drkl.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raschet_drkl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.raschet_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet_drkl.ForeColor = System.Drawing.Color.White
        ' ImageAlign takes effect only when the button is given an Image. This method assigns
        ' none.
        Me.raschet_drkl.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        ' raschet_drkl spans y 76 to 100, inside GroupBox34's 104-pixel height, and x 20 to 104,
        ' within its 128-pixel width.
        Me.raschet_drkl.Location = New System.Drawing.Point(20, 76)
        Me.raschet_drkl.Name = "raschet_drkl"
        Me.raschet_drkl.Size = New System.Drawing.Size(84, 24)
        Me.raschet_drkl.TabIndex = 16
        Me.raschet_drkl.Text = "Расчет"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label269)
        Me.GroupBox31.Controls.Add(Me.ComboBox7)
        Me.GroupBox31.Controls.Add(Me.Label271)
        ' GroupBox31 ("Характеристика устройства", device characteristic) spans x 180 to 380. That
        ' places it between GroupBox32, which ends at 176, and the right column, which starts at
        ' 384, with a 4-pixel gap on each side.
        Me.GroupBox31.Location = New System.Drawing.Point(180, 48)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(200, 232)
        Me.GroupBox31.TabIndex = 45
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Характеристика устройства"
        '
        'Label269
        '
        Me.Label269.Image = CType(resources.GetObject("Label269.Image"), System.Drawing.Image)
        Me.Label269.Location = New System.Drawing.Point(4, 16)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(192, 176)
        Me.Label269.TabIndex = 0
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ' With DropDownList the user can only choose an existing item and cannot type. This method
        ' adds no items, so SelectedIndex stays -1 and SelectedItem stays Nothing until items
        ' exist and one is chosen.
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBox7.Location = New System.Drawing.Point(84, 192)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(96, 26)
        Me.ComboBox7.TabIndex = 12
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label271 (number of blades, pieces) ends at x 8 + 72 = 80, 4 pixels before ComboBox7 at
        ' 84.
        Me.Label271.Location = New System.Drawing.Point(8, 192)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(72, 24)
        Me.Label271.TabIndex = 44
        Me.Label271.Text = "Число створок, шт"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label280 ("Расход G=", flow) sets no ForeColor and so shows GroupBox30's Navy. It ends
        ' at x 84, 8 pixels before g_drkl.
        Me.Label280.Location = New System.Drawing.Point(20, 28)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(64, 16)
        Me.Label280.TabIndex = 44
        Me.Label280.Text = "Расход G="
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'g_drkl
        '
        Me.g_drkl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g_drkl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g_drkl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' g_drkl spans x 92 to 152, where its unit caption Label281 "м³/ч" begins.
        Me.g_drkl.Location = New System.Drawing.Point(92, 24)
        Me.g_drkl.Name = "g_drkl"
        Me.g_drkl.Size = New System.Drawing.Size(60, 25)
        ' Inside GroupBox30, Tab visits g_drkl (1), then t_drkl (2), then the inputs inside
        ' GroupBox32 (16), then ComboBox7 in GroupBox31 (45), then GroupBox34 (47). The labels and
        ' GroupBox35's read-only boxes are never stops.
        Me.g_drkl.TabIndex = 1
        ' "200" is only the initial text. Code that reads it must convert the text and handle an
        ' entry the user has cleared or typed as non-numeric.
        Me.g_drkl.Text = "200"
        Me.g_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label281.Location = New System.Drawing.Point(152, 24)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(32, 24)
        Me.Label281.TabIndex = 7
        Me.Label281.Text = "м³/ч"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label282.Location = New System.Drawing.Point(332, 24)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(20, 24)
        Me.Label282.TabIndex = 13
        Me.Label282.Text = "°C"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label283 ("Температура t=", temperature) runs from x 192 to 284, where t_drkl starts.
        ' t_drkl ends at 284 + 48 = 332, where the °C caption Label282 begins.
        Me.Label283.Location = New System.Drawing.Point(192, 28)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(92, 16)
        Me.Label283.TabIndex = 14
        Me.Label283.Text = "Температура t= "
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't_drkl
        '
        Me.t_drkl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' t_drkl uses a 9-point font, smaller than g_drkl's 11.25, so its single-line box is 21
        ' pixels high instead of 25. It starts with the text "20".
        Me.t_drkl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t_drkl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t_drkl.Location = New System.Drawing.Point(284, 24)
        Me.t_drkl.Name = "t_drkl"
        Me.t_drkl.Size = New System.Drawing.Size(48, 21)
        Me.t_drkl.TabIndex = 2
        Me.t_drkl.Text = "20"
        Me.t_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.krug_drkl)
        Me.GroupBox32.Controls.Add(Me.Label284)
        Me.GroupBox32.Controls.Add(Me.Label285)
        Me.GroupBox32.Controls.Add(Me.s_drkl)
        Me.GroupBox32.Controls.Add(Me.Label286)
        Me.GroupBox32.Controls.Add(Me.v_drkl)
        Me.GroupBox32.Controls.Add(Me.Label287)
        Me.GroupBox32.Controls.Add(Me.podbor_drkl)
        Me.GroupBox32.Controls.Add(Me.Label288)
        Me.GroupBox32.Controls.Add(Me.ComboBox8)
        Me.GroupBox32.Controls.Add(Me.srasch_drkl)
        Me.GroupBox32.Controls.Add(Me.Label289)
        Me.GroupBox32.Controls.Add(Me.Label290)
        Me.GroupBox32.Controls.Add(Me.Label291)
        Me.GroupBox32.Controls.Add(Me.Label292)
        Me.GroupBox32.Controls.Add(Me.vmax_drkl)
        Me.GroupBox32.Controls.Add(Me.Label293)
        Me.GroupBox32.Controls.Add(Me.Label294)
        Me.GroupBox32.Controls.Add(Me.Label295)
        Me.GroupBox32.Controls.Add(Me.Label296)
        Me.GroupBox32.Controls.Add(Me.z_drkl)
        Me.GroupBox32.Controls.Add(Me.pryam_drkl)
        ' GroupBox32 at (8, 48) sized 168x232 reaches x 176 and y 280. Rows below that hold the
        ' note in Label273.
        Me.GroupBox32.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox32.TabIndex = 16
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Определить сечение"
        '
        'krug_drkl
        '
        Me.krug_drkl.Checked = True
        Me.krug_drkl.Cursor = System.Windows.Forms.Cursors.Default
        Me.krug_drkl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.krug_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.krug_drkl.ForeColor = System.Drawing.Color.Blue
        Me.krug_drkl.Location = New System.Drawing.Point(8, 92)
        Me.krug_drkl.Name = "krug_drkl"
        Me.krug_drkl.Size = New System.Drawing.Size(68, 16)
        Me.krug_drkl.TabIndex = 5
        Me.krug_drkl.TabStop = True
        Me.krug_drkl.Text = "Круглый"
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label284.Location = New System.Drawing.Point(4, 156)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(68, 16)
        Me.Label284.TabIndex = 17
        Me.Label284.Text = "Сечение S="
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label285.Location = New System.Drawing.Point(4, 172)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(68, 32)
        Me.Label285.TabIndex = 19
        Me.Label285.Text = "Скорость в сечении V ="
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's_drkl
        '
        Me.s_drkl.BackColor = System.Drawing.Color.White
        Me.s_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s_drkl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s_drkl.ForeColor = System.Drawing.Color.Brown
        ' s_drkl, v_drkl and z_drkl stack at x 72 and y 156, 180 and 204. Each ends at 128, where
        ' its unit caption starts: "мм²" for s_drkl, "м/c" for v_drkl and "Па" for z_drkl.
        Me.s_drkl.Location = New System.Drawing.Point(72, 156)
        Me.s_drkl.Name = "s_drkl"
        Me.s_drkl.ReadOnly = True
        Me.s_drkl.Size = New System.Drawing.Size(56, 21)
        Me.s_drkl.TabIndex = 9
        Me.s_drkl.TabStop = False
        Me.s_drkl.Text = ""
        Me.s_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label286.Location = New System.Drawing.Point(128, 180)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(28, 24)
        Me.Label286.TabIndex = 20
        Me.Label286.Text = "м/c"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v_drkl
        '
        Me.v_drkl.BackColor = System.Drawing.Color.White
        Me.v_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v_drkl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v_drkl.ForeColor = System.Drawing.Color.Brown
        Me.v_drkl.Location = New System.Drawing.Point(72, 180)
        Me.v_drkl.Name = "v_drkl"
        Me.v_drkl.ReadOnly = True
        Me.v_drkl.Size = New System.Drawing.Size(56, 21)
        Me.v_drkl.TabIndex = 10
        Me.v_drkl.TabStop = False
        Me.v_drkl.Text = ""
        Me.v_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label287.Location = New System.Drawing.Point(128, 156)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(32, 24)
        Me.Label287.TabIndex = 18
        Me.Label287.Text = "мм²"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'podbor_drkl
        '
        Me.podbor_drkl.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.podbor_drkl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ' podbor_drkl ("Подбор", selection) uses a small 6.75-point font in a 48-pixel width with
        ' light yellow (255, 255, 128) text. It spans x 4 to 52, beside ComboBox8 at 56.
        Me.podbor_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podbor_drkl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.podbor_drkl.Location = New System.Drawing.Point(4, 112)
        Me.podbor_drkl.Name = "podbor_drkl"
        Me.podbor_drkl.Size = New System.Drawing.Size(48, 24)
        Me.podbor_drkl.TabIndex = 7
        Me.podbor_drkl.Text = "Подбор"
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.Navy
        Me.Label288.Location = New System.Drawing.Point(8, 80)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(156, 12)
        Me.Label288.TabIndex = 14
        Me.Label288.Text = "Определить типоразмер:"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox8
        '
        Me.ComboBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' ComboBox8 spans x 56 to 160 on the same row, y 112, as podbor_drkl. Like ComboBox7 it
        ' starts with no items.
        Me.ComboBox8.Location = New System.Drawing.Point(56, 112)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(104, 26)
        Me.ComboBox8.TabIndex = 8
        '
        'srasch_drkl
        '
        Me.srasch_drkl.BackColor = System.Drawing.Color.White
        Me.srasch_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch_drkl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch_drkl.ForeColor = System.Drawing.Color.Brown
        ' srasch_drkl sits in the row under vmax_drkl, at the same x 76 and width 56. Both boxes
        ' end at 132, where their unit captions "мм²" and "м/c" start.
        Me.srasch_drkl.Location = New System.Drawing.Point(76, 56)
        Me.srasch_drkl.Name = "srasch_drkl"
        Me.srasch_drkl.ReadOnly = True
        Me.srasch_drkl.Size = New System.Drawing.Size(56, 21)
        Me.srasch_drkl.TabIndex = 4
        Me.srasch_drkl.TabStop = False
        Me.srasch_drkl.Text = ""
        Me.srasch_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label289.Location = New System.Drawing.Point(132, 32)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(32, 20)
        Me.Label289.TabIndex = 8
        Me.Label289.Text = "м/c"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.Transparent
        Me.Label290.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label290.Location = New System.Drawing.Point(4, 32)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(68, 24)
        Me.Label290.TabIndex = 11
        Me.Label290.Text = "Ограничить скорость V="
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Transparent
        Me.Label291.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label291.Location = New System.Drawing.Point(132, 56)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(28, 20)
        Me.Label291.TabIndex = 9
        Me.Label291.Text = "мм²"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label292
        '
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label292.Location = New System.Drawing.Point(4, 56)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(68, 24)
        Me.Label292.TabIndex = 10
        Me.Label292.Text = "Расчетное сечение S="
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vmax_drkl
        '
        Me.vmax_drkl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vmax_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax_drkl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax_drkl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vmax_drkl.Location = New System.Drawing.Point(76, 32)
        Me.vmax_drkl.Name = "vmax_drkl"
        Me.vmax_drkl.Size = New System.Drawing.Size(56, 21)
        ' Inside GroupBox32, Tab moves from vmax_drkl (3) to the radio pair (krug_drkl 5,
        ' pryam_drkl 6, entered as one stop), then to podbor_drkl (7), then to ComboBox8 (8).
        ' srasch_drkl (4) and the result boxes are skipped because their TabStop is False.
        Me.vmax_drkl.TabIndex = 3
        ' vmax_drkl is the only editable text box in GroupBox32. It starts at "4", in the m/s unit
        ' shown by Label289.
        Me.vmax_drkl.Text = "4"
        Me.vmax_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.Transparent
        Me.Label293.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.Navy
        Me.Label293.Location = New System.Drawing.Point(4, 140)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(160, 12)
        Me.Label293.TabIndex = 14
        ' Label288, Label293 and Label294 are the bold Navy headings of GroupBox32, at y 80, 140
        ' and 16. They split the box into initial parameters, size choice and actual parameters.
        Me.Label293.Text = "Фактические параметры:"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.Navy
        Me.Label294.Location = New System.Drawing.Point(4, 16)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(156, 12)
        Me.Label294.TabIndex = 14
        Me.Label294.Text = "Исходные параметры:"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.Transparent
        Me.Label295.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label295.Location = New System.Drawing.Point(8, 204)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(64, 20)
        Me.Label295.TabIndex = 3
        ' Label295 labels z_drkl as dynamic pressure ("Дин. давл="), and Label296 gives its unit,
        ' pascals, to the right.
        Me.Label295.Text = "Дин. давл="
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.Transparent
        Me.Label296.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label296.Location = New System.Drawing.Point(128, 200)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(24, 28)
        Me.Label296.TabIndex = 3
        Me.Label296.Text = "Па"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'z_drkl
        '
        Me.z_drkl.BackColor = System.Drawing.Color.White
        Me.z_drkl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z_drkl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_drkl.ForeColor = System.Drawing.Color.Brown
        Me.z_drkl.Location = New System.Drawing.Point(72, 204)
        Me.z_drkl.Name = "z_drkl"
        Me.z_drkl.ReadOnly = True
        Me.z_drkl.Size = New System.Drawing.Size(56, 21)
        Me.z_drkl.TabIndex = 11
        Me.z_drkl.TabStop = False
        Me.z_drkl.Text = ""
        Me.z_drkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pryam_drkl
        '
        Me.pryam_drkl.Cursor = System.Windows.Forms.Cursors.Default
        Me.pryam_drkl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pryam_drkl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pryam_drkl.ForeColor = System.Drawing.Color.Blue
        Me.pryam_drkl.Location = New System.Drawing.Point(76, 92)
        Me.pryam_drkl.Name = "pryam_drkl"
        Me.pryam_drkl.Size = New System.Drawing.Size(88, 16)
        Me.pryam_drkl.TabIndex = 6
        Me.pryam_drkl.TabStop = True
        Me.pryam_drkl.Text = "Прямоугол."
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label273 at (0, 276) sized 512x28 runs along the bottom of GroupBox30. It ends at 276 +
        ' 28 = 304, which equals GroupBox30's height.
        Me.Label273.Location = New System.Drawing.Point(0, 276)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(512, 28)
        Me.Label273.TabIndex = 44
        ' The note on the calculation basis is two string literals joined by & with a line
        ' continuation, so the label receives one string. The 28-pixel height leaves room for it
        ' to wrap onto two lines of 8.25-point text.
        Me.Label273.Text = "Расчет производится по таб.12.46 Справочника к.т.н. Староверова, промежуточные зн" & _
        "ачения получены аппроксимацией /логарифмическим приближением/"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bet_7
        '
        bet_7.Controls.Add(Me.GroupBox36)
        bet_7.ForeColor = System.Drawing.Color.Navy
        bet_7.Location = New System.Drawing.Point(92, 76)
        bet_7.Name = "bet_7"
        bet_7.Size = New System.Drawing.Size(536, 308)
        bet_7.TabIndex = 71
        ' bet_7 also starts hidden, so neither panel covers the other until one of them is shown.
        bet_7.Visible = False
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.GroupBox37)
        Me.GroupBox36.Controls.Add(Me.GroupBox38)
        Me.GroupBox36.Controls.Add(Me.GroupBox39)
        Me.GroupBox36.Controls.Add(Me.Label308)
        Me.GroupBox36.Controls.Add(Me.g_drd)
        Me.GroupBox36.Controls.Add(Me.Label309)
        Me.GroupBox36.Controls.Add(Me.Label310)
        Me.GroupBox36.Controls.Add(Me.Label311)
        Me.GroupBox36.Controls.Add(Me.t_drd)
        ' GroupBox40 is added last, so it sits at the back of GroupBox36's z-order, beneath any
        ' sibling it overlaps.
        Me.GroupBox36.Controls.Add(Me.GroupBox40)
    End Sub

#End Region

End Class
