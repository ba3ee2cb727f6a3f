Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets position, size, colours, fonts, captions, starting values and parent–child nesting for
    ''' the diaphragm-calculation controls. It creates none of them, so every control field it
    ''' touches must already hold an instance, or the first assignment to it throws
    ''' NullReferenceException. DebuggerStepThrough makes the debugger step over this method rather
    ''' than into it. This method attaches no event handlers and runs no calculation, so right after
    ''' it runs the result boxes hold empty strings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeDiaphragmLayout()
        ' The manager looks up resources compiled for the VC13.VentCalc13 type and is used only
        ' once below, to fetch the picture for Label302. GetObject returns Nothing when a resource
        ' name is absent; the CType then yields Nothing and the label shows no picture.
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VC13.VentCalc13))
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label325)
        ' Child controls that set no ForeColor of their own take the parent's, so the frame
        ' caption and any such child draw in navy.
        Me.GroupBox36.ForeColor = System.Drawing.Color.Navy
        ' Every Location is in pixels relative to the parent's client area. This frame, at (8,0)
        ' and 520x304, spans x 8..528 and y 0..304 of its container.
        Me.GroupBox36.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox36.Name = "GroupBox36"
        ' GroupBox37–40 fit this outline when they share its container. GroupBox38 spans x
        ' 384..512, y 12..116; GroupBox37 spans x 384..512, y 116..300; GroupBox39 spans x
        ' 180..380, y 44..280; GroupBox40 spans x 8..176, y 44..280.
        Me.GroupBox36.Size = New System.Drawing.Size(520, 304)
        Me.GroupBox36.TabIndex = 45
        ' A GroupBox never takes keyboard focus itself. Its TabIndex only orders it, and the
        ' controls inside it, among its siblings when Tab moves through the form.
        Me.GroupBox36.TabStop = False
        ' Caption reads "Throttle diaphragm calculation".
        Me.GroupBox36.Text = "Расчет дроссельной диафрагмы"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label270)
        ' Results panel: the four read-only text boxes added here (kms_drd, diam_drd, fnaf_drd,
        ' mes_drd) are the outputs. Each is paired with a caption label to its left, and the
        ' diameter and pressure-loss boxes also have a unit label to their right.
        Me.GroupBox37.Controls.Add(Me.Label274)
        Me.GroupBox37.Controls.Add(Me.Label275)
        Me.GroupBox37.Controls.Add(Me.diam_drd)
        Me.GroupBox37.Controls.Add(Me.fnaf_drd)
        Me.GroupBox37.Controls.Add(Me.kms_drd)
        Me.GroupBox37.Controls.Add(Me.Label303)
        Me.GroupBox37.Controls.Add(Me.Label301)
        Me.GroupBox37.Controls.Add(Me.Label304)
        Me.GroupBox37.Controls.Add(Me.mes_drd)
        Me.GroupBox37.Controls.Add(Me.Label306)
        ' Sits directly under GroupBox38, which starts at y 12 and is 104 high, so it ends at y
        ' 116. Both panels share the same 128-pixel column at x 384: the task panel on top and the
        ' results below it.
        Me.GroupBox37.Location = New System.Drawing.Point(384, 116)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(128, 184)
        Me.GroupBox37.TabIndex = 48
        Me.GroupBox37.TabStop = False
        ' Caption reads "Results".
        Me.GroupBox37.Text = "Результаты"
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Black
        ' ImageIndex is zero-based, so this shows the eighth image of ImageList2 on a black
        ' background. The 72x60 picture ends at y 80, just above the first result row at y 84.
        Me.Label270.ImageIndex = 7
        Me.Label270.ImageList = Me.ImageList2
        Me.Label270.Location = New System.Drawing.Point(28, 20)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(72, 60)
        Me.Label270.TabIndex = 41
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        ' 8.25! is a Single literal (the ! type character). Character set 204 is the GDI Cyrillic
        ' set, which lets the Russian captions use the font's Cyrillic glyphs. The same font
        ' arguments recur on most labels below.
        Me.Label274.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label274.Location = New System.Drawing.Point(8, 136)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(48, 16)
        Me.Label274.TabIndex = 3
        ' Caption for the ratio Fо/Fп shown in fnaf_drd on the same row (label at y 136, box at y
        ' 132).
        Me.Label274.Text = "Fо / Fп="
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label275.Location = New System.Drawing.Point(20, 84)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(36, 24)
        Me.Label275.TabIndex = 3
        ' "КМС=" captions kms_drd at the same y 84. That box is 60 wide, 12 pixels wider than the
        ' other result boxes, and has no unit label beside it.
        Me.Label275.Text = "КМС="
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'diam_drd
        '
        Me.diam_drd.BackColor = System.Drawing.Color.White
        Me.diam_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' Outputs use a bold 9.75-point font in dark red, FromArgb(192,0,0), on white. Throughout
        ' this layout, white boxes are read-only results and pale-yellow (255,255,192) boxes
        ' accept user input.
        Me.diam_drd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.diam_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.diam_drd.Location = New System.Drawing.Point(56, 108)
        Me.diam_drd.Name = "diam_drd"
        ' ReadOnly blocks typing but still lets the user select and copy the value, and code can
        ' still assign Text. With TabStop False the Tab key skips the box entirely, so the
        ' TabIndex of 0 shared by all four result boxes has no effect on navigation.
        Me.diam_drd.ReadOnly = True
        Me.diam_drd.Size = New System.Drawing.Size(48, 22)
        Me.diam_drd.TabIndex = 0
        Me.diam_drd.TabStop = False
        ' Starts empty and shows a value only after code writes one, so code that parses this box
        ' before a calculation has run receives an empty string.
        Me.diam_drd.Text = ""
        ' Right alignment keeps numbers of different lengths lined up on their last digit.
        Me.diam_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fnaf_drd
        '
        Me.fnaf_drd.BackColor = System.Drawing.Color.White
        Me.fnaf_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fnaf_drd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.fnaf_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.fnaf_drd.Location = New System.Drawing.Point(56, 132)
        Me.fnaf_drd.Name = "fnaf_drd"
        Me.fnaf_drd.ReadOnly = True
        Me.fnaf_drd.Size = New System.Drawing.Size(48, 22)
        Me.fnaf_drd.TabIndex = 0
        Me.fnaf_drd.TabStop = False
        Me.fnaf_drd.Text = ""
        Me.fnaf_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kms_drd
        '
        Me.kms_drd.BackColor = System.Drawing.Color.White
        Me.kms_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_drd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ' Result rows follow a 24-pixel pitch: kms_drd at y 84, diam_drd at 108, fnaf_drd at 132
        ' and mes_drd at 156. Each is 22 high, leaving 2 pixels between boxes, and the last ends
        ' at y 178 inside the 184-high panel.
        Me.kms_drd.Location = New System.Drawing.Point(56, 84)
        Me.kms_drd.Name = "kms_drd"
        Me.kms_drd.ReadOnly = True
        Me.kms_drd.Size = New System.Drawing.Size(60, 22)
        Me.kms_drd.TabIndex = 0
        Me.kms_drd.TabStop = False
        Me.kms_drd.Text = ""
        Me.kms_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.Transparent
        Me.Label303.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label303.Location = New System.Drawing.Point(4, 112)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(56, 16)
        Me.Label303.TabIndex = 14
        ' Caption "Hole diam." for diam_drd; its unit "мм" (millimetres) is Label301 to the right
        ' at x 104.
        Me.Label303.Text = "Диам.отв."
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        ' Unit labels use 9.75 point, slightly larger than the 8.25-point captions on the left.
        Me.Label301.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label301.Location = New System.Drawing.Point(104, 112)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(24, 16)
        Me.Label301.TabIndex = 3
        Me.Label301.Text = "мм"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label304.Location = New System.Drawing.Point(0, 156)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(56, 24)
        Me.Label304.TabIndex = 3
        ' Caption "Pressure loss". The 24-pixel height gives the caption room to wrap onto two
        ' lines within its 56-pixel width.
        Me.Label304.Text = "Потери давления"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mes_drd
        '
        Me.mes_drd.BackColor = System.Drawing.Color.White
        Me.mes_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_drd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mes_drd.Location = New System.Drawing.Point(56, 156)
        Me.mes_drd.Name = "mes_drd"
        Me.mes_drd.ReadOnly = True
        Me.mes_drd.Size = New System.Drawing.Size(48, 22)
        Me.mes_drd.TabIndex = 0
        Me.mes_drd.TabStop = False
        Me.mes_drd.Text = ""
        Me.mes_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.Transparent
        Me.Label306.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label306.Location = New System.Drawing.Point(104, 156)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(24, 24)
        Me.Label306.TabIndex = 3
        ' Unit "Па" (pascals) for mes_drd, on the same y 156 row.
        Me.Label306.Text = "Па"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.pryamaya_drd)
        ' Task panel: two radio buttons choose between the direct ("Прямая") and inverse
        ' ("Обратная") problem. data_drd takes one typed value under the caption labeldata_drd,
        ' and raschet_drd is the calculate button.
        Me.GroupBox38.Controls.Add(Me.Obratnaya_drd)
        Me.GroupBox38.Controls.Add(Me.data_drd)
        Me.GroupBox38.Controls.Add(Me.labeldata_drd)
        Me.GroupBox38.Controls.Add(Me.raschet_drd)
        Me.GroupBox38.Location = New System.Drawing.Point(384, 12)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(128, 104)
        Me.GroupBox38.TabIndex = 47
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Задача"
        '
        'pryamaya_drd
        '
        Me.pryamaya_drd.Checked = True
        Me.pryamaya_drd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        ' Underlined blue Popup-style text is the look shared by the option captions in the task
        ' and device panels.
        Me.pryamaya_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pryamaya_drd.ForeColor = System.Drawing.Color.Blue
        Me.pryamaya_drd.Location = New System.Drawing.Point(8, 16)
        Me.pryamaya_drd.Name = "pryamaya_drd"
        Me.pryamaya_drd.Size = New System.Drawing.Size(64, 16)
        Me.pryamaya_drd.TabIndex = 13
        ' TabStop True on the selected button makes it the Tab entry point of the pair, and arrow
        ' keys move between the two. Within this panel the Tab order runs pryamaya_drd 13,
        ' Obratnaya_drd 14, data_drd 15, raschet_drd 16.
        Me.pryamaya_drd.TabStop = True
        Me.pryamaya_drd.Text = "Прямая"
        '
        'Obratnaya_drd
        '
        Me.Obratnaya_drd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Obratnaya_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Obratnaya_drd.ForeColor = System.Drawing.Color.Blue
        Me.Obratnaya_drd.Location = New System.Drawing.Point(8, 32)
        Me.Obratnaya_drd.Name = "Obratnaya_drd"
        Me.Obratnaya_drd.Size = New System.Drawing.Size(76, 16)
        Me.Obratnaya_drd.TabIndex = 14
        ' Starts unchecked; checking it clears pryamaya_drd automatically because they share
        ' GroupBox38.
        Me.Obratnaya_drd.Text = "Обратная"
        '
        'data_drd
        '
        Me.data_drd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.data_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.data_drd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.data_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.data_drd.Location = New System.Drawing.Point(80, 52)
        ' MaxLength 4 caps what the user can type: for example "1250" or "12.5" fits, but "12.50"
        ' does not. It does not limit text assigned from code, so a longer value set
        ' programmatically is kept whole.
        Me.data_drd.MaxLength = 4
        Me.data_drd.Name = "data_drd"
        Me.data_drd.Size = New System.Drawing.Size(44, 21)
        Me.data_drd.TabIndex = 15
        Me.data_drd.Text = ""
        Me.data_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'labeldata_drd
        '
        Me.labeldata_drd.BackColor = System.Drawing.Color.Transparent
        Me.labeldata_drd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.labeldata_drd.Location = New System.Drawing.Point(4, 48)
        Me.labeldata_drd.Name = "labeldata_drd"
        Me.labeldata_drd.Size = New System.Drawing.Size(76, 28)
        Me.labeldata_drd.TabIndex = 14
        ' Caption reads "Hole diameter, mm", so the value typed into data_drd is in millimetres.
        Me.labeldata_drd.Text = "Диаметр отверстия,мм"
        Me.labeldata_drd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raschet_drd
        '
        Me.raschet_drd.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ' Flat button in blue-violet (128,128,255) with white bold text. ImageAlign has no visible
        ' effect because this method sets no image on the button.
        Me.raschet_drd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.raschet_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet_drd.ForeColor = System.Drawing.Color.White
        Me.raschet_drd.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.raschet_drd.Location = New System.Drawing.Point(20, 76)
        Me.raschet_drd.Name = "raschet_drd"
        Me.raschet_drd.Size = New System.Drawing.Size(84, 24)
        Me.raschet_drd.TabIndex = 16
        ' Caption reads "Calculate".
        Me.raschet_drd.Text = "Расчет"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label302)
        ' Device characteristic panel: Label302 shows a picture from the form resources. Under a
        ' bold heading, two radio buttons choose what is specified when the inverse problem is
        ' solved.
        Me.GroupBox39.Controls.Add(Me.zdiam_drd)
        Me.GroupBox39.Controls.Add(Me.zfnaf_drd)
        Me.GroupBox39.Controls.Add(Me.Label300)
        Me.GroupBox39.Location = New System.Drawing.Point(180, 44)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(200, 236)
        Me.GroupBox39.TabIndex = 45
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Характеристика устройства"
        '
        'Label302
        '
        Me.Label302.Image = CType(resources.GetObject("Label302.Image"), System.Drawing.Image)
        Me.Label302.Location = New System.Drawing.Point(12, 16)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(180, 172)
        Me.Label302.TabIndex = 0
        '
        'zdiam_drd
        '
        Me.zdiam_drd.Checked = True
        ' Starts checked but disabled, as does zfnaf_drd, so the user cannot switch between the
        ' two until code sets Enabled to True. Meanwhile Checked still reads True for this one.
        Me.zdiam_drd.Enabled = False
        Me.zdiam_drd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.zdiam_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zdiam_drd.ForeColor = System.Drawing.Color.Blue
        Me.zdiam_drd.Location = New System.Drawing.Point(4, 200)
        Me.zdiam_drd.Name = "zdiam_drd"
        Me.zdiam_drd.Size = New System.Drawing.Size(192, 16)
        Me.zdiam_drd.TabIndex = 13
        ' zdiam_drd and zfnaf_drd are the only radio buttons in GroupBox39, so they exclude only
        ' each other. The options are stacked at y 200 and 216, below the heading at y 184.
        Me.zdiam_drd.TabStop = True
        Me.zdiam_drd.Text = "Задавать диаметр отверстия"
        '
        'zfnaf_drd
        '
        Me.zfnaf_drd.Enabled = False
        Me.zfnaf_drd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.zfnaf_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.zfnaf_drd.ForeColor = System.Drawing.Color.Blue
        Me.zfnaf_drd.Location = New System.Drawing.Point(4, 216)
        Me.zfnaf_drd.Name = "zfnaf_drd"
        Me.zfnaf_drd.Size = New System.Drawing.Size(192, 16)
        Me.zfnaf_drd.TabIndex = 14
        ' Caption reads "Specify the Fо/Fп ratio", the quantity that fnaf_drd reports in the
        ' results panel.
        Me.zfnaf_drd.Text = "Задавать отношение Fо/Fп"
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.Transparent
        Me.Label300.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.Navy
        Me.Label300.Location = New System.Drawing.Point(0, 184)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(156, 16)
        Me.Label300.TabIndex = 44
        ' Doubled quotes inside a VB string produce one literal quote, so the heading reads: When
        ' solving the "inverse problem":.
        Me.Label300.Text = "Решая ""обратную задачу"":"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.Color.Transparent
        Me.Label308.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label308.Location = New System.Drawing.Point(20, 24)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(64, 16)
        Me.Label308.TabIndex = 44
        ' Caption reads "Flow G=".
        Me.Label308.Text = "Расход G="
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'g_drd
        '
        Me.g_drd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g_drd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.g_drd.Location = New System.Drawing.Point(92, 20)
        Me.g_drd.Name = "g_drd"
        Me.g_drd.Size = New System.Drawing.Size(60, 25)
        Me.g_drd.TabIndex = 1
        ' Default flow is 200, in m³/h per Label309. The value is text, so code reading it has to
        ' parse it.
        Me.g_drd.Text = "200"
        Me.g_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.Transparent
        Me.Label309.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label309.Location = New System.Drawing.Point(152, 20)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(32, 24)
        Me.Label309.TabIndex = 7
        ' Unit for g_drd: cubic metres per hour.
        Me.Label309.Text = "м³/ч"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.Transparent
        Me.Label310.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label310.Location = New System.Drawing.Point(332, 20)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(20, 24)
        Me.Label310.TabIndex = 13
        ' Unit for t_drd, placed right after its 48-pixel box.
        Me.Label310.Text = "°C"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.Transparent
        Me.Label311.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label311.Location = New System.Drawing.Point(192, 24)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(92, 16)
        Me.Label311.TabIndex = 14
        ' Caption reads "Temperature t= ", ending in a space inside its 92-pixel width.
        Me.Label311.Text = "Температура t= "
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't_drd
        '
        Me.t_drd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_drd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t_drd.Location = New System.Drawing.Point(284, 20)
        Me.t_drd.Name = "t_drd"
        Me.t_drd.Size = New System.Drawing.Size(48, 21)
        Me.t_drd.TabIndex = 2
        ' Default temperature is 20, in °C per Label310.
        Me.t_drd.Text = "20"
        Me.t_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.krug_drd)
        ' Section panel: vmax_drd (velocity limit) and the computed section srasch_drd sit at the
        ' top. Below them are the round-shape option krug_drd, then the Подбор ("Selection")
        ' button beside ComboBox10 for the standard size, then read-only s_drd and v_drd.
        Me.GroupBox40.Controls.Add(Me.Label312)
        Me.GroupBox40.Controls.Add(Me.Label313)
        Me.GroupBox40.Controls.Add(Me.s_drd)
        Me.GroupBox40.Controls.Add(Me.Label314)
        Me.GroupBox40.Controls.Add(Me.v_drd)
        Me.GroupBox40.Controls.Add(Me.Label315)
        Me.GroupBox40.Controls.Add(Me.podbor_drd)
        Me.GroupBox40.Controls.Add(Me.Label316)
        Me.GroupBox40.Controls.Add(Me.ComboBox10)
        Me.GroupBox40.Controls.Add(Me.srasch_drd)
        Me.GroupBox40.Controls.Add(Me.Label317)
        Me.GroupBox40.Controls.Add(Me.Label318)
        Me.GroupBox40.Controls.Add(Me.Label319)
        Me.GroupBox40.Controls.Add(Me.Label320)
        Me.GroupBox40.Controls.Add(Me.vmax_drd)
        Me.GroupBox40.Controls.Add(Me.Label321)
        Me.GroupBox40.Controls.Add(Me.Label322)
        Me.GroupBox40.Controls.Add(Me.Label323)
        Me.GroupBox40.Controls.Add(Me.Label324)
        Me.GroupBox40.Controls.Add(Me.z_drd)
        Me.GroupBox40.Controls.Add(Me.pryam_drd)
        Me.GroupBox40.Location = New System.Drawing.Point(8, 44)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(168, 236)
        Me.GroupBox40.TabIndex = 16
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Определить сечение"
        '
        'krug_drd
        '
        Me.krug_drd.Checked = True
        Me.krug_drd.Cursor = System.Windows.Forms.Cursors.Default
        Me.krug_drd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.krug_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.krug_drd.ForeColor = System.Drawing.Color.Blue
        Me.krug_drd.Location = New System.Drawing.Point(8, 92)
        Me.krug_drd.Name = "krug_drd"
        Me.krug_drd.Size = New System.Drawing.Size(68, 16)
        Me.krug_drd.TabIndex = 5
        Me.krug_drd.TabStop = True
        Me.krug_drd.Text = "Круглый"
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.Transparent
        Me.Label312.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' An X of -4 places the label 4 pixels left of the panel's client edge, so its leftmost
        ' pixels are clipped. Being 76 wide, it ends at x 72, exactly where s_drd begins.
        Me.Label312.Location = New System.Drawing.Point(-4, 156)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(76, 16)
        Me.Label312.TabIndex = 17
        Me.Label312.Text = "Сечение Fп="
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.Transparent
        Me.Label313.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label313.Location = New System.Drawing.Point(4, 172)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(68, 32)
        Me.Label313.TabIndex = 19
        ' Caption reads "Velocity in section V =". Its 32-pixel height, spanning y 172..204, holds
        ' two lines and covers v_drd's row at y 180.
        Me.Label313.Text = "Скорость в сечении V ="
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's_drd
        '
        Me.s_drd.BackColor = System.Drawing.Color.White
        Me.s_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' Section outputs use regular 9-point brown text rather than the bold dark red of the
        ' results panel, but are still white and read-only.
        Me.s_drd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s_drd.ForeColor = System.Drawing.Color.Brown
        Me.s_drd.Location = New System.Drawing.Point(72, 156)
        Me.s_drd.Name = "s_drd"
        Me.s_drd.ReadOnly = True
        Me.s_drd.Size = New System.Drawing.Size(56, 21)
        Me.s_drd.TabIndex = 9
        Me.s_drd.TabStop = False
        Me.s_drd.Text = ""
        Me.s_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.Transparent
        Me.Label314.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' "м/c" for v_drd at y 180; Label315 gives "мм²" for s_drd at y 156.
        Me.Label314.Location = New System.Drawing.Point(128, 180)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(28, 24)
        Me.Label314.TabIndex = 20
        Me.Label314.Text = "м/c"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v_drd
        '
        Me.v_drd.BackColor = System.Drawing.Color.White
        Me.v_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v_drd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v_drd.ForeColor = System.Drawing.Color.Brown
        Me.v_drd.Location = New System.Drawing.Point(72, 180)
        Me.v_drd.Name = "v_drd"
        Me.v_drd.ReadOnly = True
        Me.v_drd.Size = New System.Drawing.Size(56, 21)
        Me.v_drd.TabIndex = 10
        Me.v_drd.TabStop = False
        Me.v_drd.Text = ""
        Me.v_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.Transparent
        Me.Label315.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label315.Location = New System.Drawing.Point(128, 156)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(32, 24)
        Me.Label315.TabIndex = 18
        Me.Label315.Text = "мм²"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'podbor_drd
        '
        Me.podbor_drd.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ' A small 6.75-point font fits the "Подбор" caption into the 48x24 button, drawn in pale
        ' yellow (255,255,128) on blue-violet.
        Me.podbor_drd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.podbor_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podbor_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.podbor_drd.Location = New System.Drawing.Point(4, 112)
        Me.podbor_drd.Name = "podbor_drd"
        Me.podbor_drd.Size = New System.Drawing.Size(48, 24)
        Me.podbor_drd.TabIndex = 7
        Me.podbor_drd.Text = "Подбор"
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.Transparent
        Me.Label316.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.Navy
        Me.Label316.Location = New System.Drawing.Point(8, 80)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(156, 12)
        ' Bold navy heading reads "Determine standard size:". At only 12 pixels high, it keeps the
        ' option row at y 92 close beneath it.
        Me.Label316.TabIndex = 14
        Me.Label316.Text = "Определить типоразмер:"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox10
        '
        Me.ComboBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ' DropDownList lets the user pick only an existing item, not type one. This method adds no
        ' items, so the list starts empty and SelectedIndex stays -1 until items are added.
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBox10.Location = New System.Drawing.Point(56, 112)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(104, 26)
        Me.ComboBox10.TabIndex = 8
        '
        'srasch_drd
        '
        Me.srasch_drd.BackColor = System.Drawing.Color.White
        Me.srasch_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch_drd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch_drd.ForeColor = System.Drawing.Color.Brown
        ' srasch_drd sits under vmax_drd, on rows at y 32 and 56, each 21 high with 3 pixels
        ' between. Their units, Label317 and Label319, sit at x 132.
        Me.srasch_drd.Location = New System.Drawing.Point(76, 56)
        Me.srasch_drd.Name = "srasch_drd"
        Me.srasch_drd.ReadOnly = True
        Me.srasch_drd.Size = New System.Drawing.Size(56, 21)
        Me.srasch_drd.TabIndex = 4
        Me.srasch_drd.TabStop = False
        Me.srasch_drd.Text = ""
        Me.srasch_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.Transparent
        Me.Label317.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label317.Location = New System.Drawing.Point(132, 32)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(32, 20)
        Me.Label317.TabIndex = 8
        Me.Label317.Text = "м/c"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.Transparent
        Me.Label318.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label318.Location = New System.Drawing.Point(4, 32)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(68, 24)
        Me.Label318.TabIndex = 11
        ' Caption reads "Limit velocity V=", a two-line label 24 high in front of vmax_drd.
        Me.Label318.Text = "Ограничить скорость V="
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.Transparent
        Me.Label319.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label319.Location = New System.Drawing.Point(132, 56)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(28, 20)
        Me.Label319.TabIndex = 9
        Me.Label319.Text = "мм²"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.Color.Transparent
        Me.Label320.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label320.Location = New System.Drawing.Point(4, 56)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(68, 24)
        Me.Label320.TabIndex = 10
        ' Caption reads "Design section S=", labelling srasch_drd, whose unit is mm².
        Me.Label320.Text = "Расчетное сечение S="
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vmax_drd
        '
        Me.vmax_drd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vmax_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax_drd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax_drd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vmax_drd.Location = New System.Drawing.Point(76, 32)
        Me.vmax_drd.Name = "vmax_drd"
        Me.vmax_drd.Size = New System.Drawing.Size(56, 21)
        Me.vmax_drd.TabIndex = 3
        ' Default velocity limit is 4, in m/s per Label317. Like the other inputs it is plain
        ' text, so code reading it has to parse it.
        Me.vmax_drd.Text = "4"
        Me.vmax_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.Transparent
        ' Bold 8.25-point Arial, the same font as the Label300 and Label316 headings.
        Me.Label321.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    End Sub

End Class
