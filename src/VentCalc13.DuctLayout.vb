Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The method creates no controls; it only sets properties on controls that already exist and
    ''' nests them with Controls.Add. Every field it touches must therefore hold an instance before
    ''' it runs, or the first property set throws a NullReferenceException. DebuggerStepThrough
    ''' makes the debugger step over the whole method. Throughout, editable inputs get a light
    ''' yellow FromArgb(255,255,192) background with dark red FromArgb(192,0,0) text. Computed
    ''' outputs get a white or Snow background, ReadOnly True and TabStop False, which makes the two
    ''' kinds easy to tell apart on screen.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeDuctLayout()
        ' The ResourceManager is bound to the VentCalc13 type, so it reads the resources embedded
        ' for this form. In this method it is used only to fetch the toCAD button image, by key.
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VentCalc13))
        ' This is a centred м³/ч unit caption.
        Me.Label97.TabIndex = 7
        Me.Label97.Text = "м³/ч"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' g_dk follows the editable-input convention (yellow background, dark red bold text) but
        ' uses a larger 11.25-point font than the 9-point inputs such as g and L. Its Text of
        ' "200" is simply what the box shows at startup.
        Me.g_dk.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.g_dk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The Font arguments are: family, size in points (the ! suffix marks a Single literal),
        ' style, unit, and the GDI character-set byte. The byte is 204 on every Arial font here.
        ' The two Wingdings labels use 2 instead.
        Me.g_dk.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g_dk.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.g_dk.Location = New System.Drawing.Point(72, 24)
        Me.g_dk.Name = "g_dk"
        Me.g_dk.Size = New System.Drawing.Size(60, 25)
        Me.g_dk.TabIndex = 1
        Me.g_dk.Text = "200"
        Me.g_dk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' Within one container, a control added earlier sits higher in the z-order. Label100 (x
        ' 104 to 128) is added before LPD (x 52 to 108), so in their 4-pixel overlap Label100
        ' draws on top of the picture.
        Me.GroupBox14.Controls.Add(Me.Label100)
        Me.GroupBox14.Controls.Add(Me.Label101)
        Me.GroupBox14.Controls.Add(Me.Label102)
        Me.GroupBox14.Controls.Add(Me.LPD)
        Me.GroupBox14.Controls.Add(Me.Label103)
        Me.GroupBox14.Controls.Add(Me.Label105)
        Me.GroupBox14.Controls.Add(Me.Label107)
        Me.GroupBox14.Controls.Add(Me.Label108)
        Me.GroupBox14.Controls.Add(Me.mes_dk_d)
        Me.GroupBox14.Controls.Add(Me.kms_dk_d)
        ' Location and Size are in the parent's client coordinates. The group is 156 by 128.
        ' TabStop is switched off on every GroupBox in this method, but Tab can still move into
        ' the child controls.
        Me.GroupBox14.Location = New System.Drawing.Point(352, 132)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(156, 128)
        Me.GroupBox14.TabIndex = 42
        Me.GroupBox14.TabStop = False
        ' The caption Диффузор means diffuser.
        Me.GroupBox14.Text = "Диффузор"
        ' Label100 and Label101 use Wingdings with character set 2, so their one-character Text
        ' renders as a symbol glyph, not a letter. Switching the font would show the raw character
        ' instead.
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Wingdings", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Navy
        Me.Label100.Location = New System.Drawing.Point(104, 16)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(24, 48)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "ï"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Wingdings", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Navy
        Me.Label101.Location = New System.Drawing.Point(28, 16)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(24, 48)
        Me.Label101.TabIndex = 12
        Me.Label101.Text = "ï"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' These five controls form one row across the 156-pixel group: Label103 "А" at x 4 to 32,
        ' Label101 at 28 to 52, LPD at 52 to 108, Label100 at 104 to 128, and Label102 "Б" at 128
        ' to 152. The letters mark the two ends of the picture.
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Navy
        Me.Label102.Location = New System.Drawing.Point(128, 16)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(24, 48)
        Me.Label102.TabIndex = 12
        Me.Label102.Text = "Б"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' LPD is a Label that draws from ImageList2. No ImageIndex is assigned in this method, so
        ' it keeps the Label default of -1 and shows only its blue background until an index or
        ' image is given.
        Me.LPD.BackColor = System.Drawing.Color.Blue
        Me.LPD.ImageList = Me.ImageList2
        Me.LPD.Location = New System.Drawing.Point(52, 16)
        Me.LPD.Name = "LPD"
        Me.LPD.Size = New System.Drawing.Size(56, 48)
        Me.LPD.TabIndex = 41
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Navy
        Me.Label103.Location = New System.Drawing.Point(4, 16)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(28, 48)
        Me.Label103.TabIndex = 12
        Me.Label103.Text = "А"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' The captions line up with their fields by coordinate. Label105 "Потери давления"
        ' (pressure loss) at (0,96) sits left of mes_dk_d at (64,96), with Label108 "Па" at
        ' (128,96). Label107 "КМС=" at (28,72) ends at x 64, where kms_dk_d begins.
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label105.Location = New System.Drawing.Point(0, 96)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(64, 28)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "Потери давления"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label107.Location = New System.Drawing.Point(28, 72)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(36, 24)
        Me.Label107.TabIndex = 3
        Me.Label107.Text = "КМС="
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label108.Location = New System.Drawing.Point(128, 96)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(24, 20)
        Me.Label108.TabIndex = 3
        Me.Label108.Text = "Па"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' This uses the output convention: white background, ReadOnly, TabStop False. Read-only
        ' outputs in this method all carry TabIndex 0 and are kept out of the Tab cycle. The value
        ' is bold dark red, so the result stands out from its captions.
        Me.mes_dk_d.BackColor = System.Drawing.Color.White
        Me.mes_dk_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_dk_d.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_dk_d.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.mes_dk_d.Location = New System.Drawing.Point(64, 96)
        Me.mes_dk_d.Name = "mes_dk_d"
        Me.mes_dk_d.ReadOnly = True
        Me.mes_dk_d.Size = New System.Drawing.Size(64, 22)
        Me.mes_dk_d.TabIndex = 0
        Me.mes_dk_d.TabStop = False
        Me.mes_dk_d.Text = ""
        Me.mes_dk_d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' kms_dk_d is styled like an output (white, black regular text) but is not ReadOnly. Its
        ' TabIndex of 6 is ignored because TabStop is False, so it can be clicked and typed into
        ' but is never reached with Tab.
        Me.kms_dk_d.BackColor = System.Drawing.Color.White
        Me.kms_dk_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_dk_d.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_dk_d.ForeColor = System.Drawing.Color.Black
        Me.kms_dk_d.Location = New System.Drawing.Point(64, 72)
        Me.kms_dk_d.Name = "kms_dk_d"
        Me.kms_dk_d.Size = New System.Drawing.Size(64, 22)
        Me.kms_dk_d.TabIndex = 6
        Me.kms_dk_d.TabStop = False
        Me.kms_dk_d.Text = ""
        Me.kms_dk_d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' Caption, value and unit abut exactly. Label98 runs from x 172 to 264 (172 + 92), t_dk
        ' runs from 264 to 312 (264 + 48), and Label99 °C starts at 312. Widening one of them
        ' means shifting the ones to its right.
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label98.Location = New System.Drawing.Point(172, 28)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(92, 20)
        Me.Label98.TabIndex = 14
        Me.Label98.Text = "Температура t= "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' This is an editable temperature input preset to "20", first in Tab order after its
        ' sibling of TabIndex 1.
        Me.t_dk.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.t_dk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_dk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t_dk.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.t_dk.Location = New System.Drawing.Point(264, 28)
        Me.t_dk.Name = "t_dk"
        Me.t_dk.Size = New System.Drawing.Size(48, 21)
        Me.t_dk.TabIndex = 2
        Me.t_dk.Text = "20"
        Me.t_dk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label99.Location = New System.Drawing.Point(312, 28)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(20, 24)
        Me.Label99.TabIndex = 13
        Me.Label99.Text = "°C"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' bet_01 is the container for the whole duct section block. Every Location set below for
        ' LV, the buttons and GroupBox1 to GroupBox6 is measured from the panel's corner, not from
        ' the form.
        Me.bet_01.Controls.Add(Me.LV)
        Me.bet_01.Controls.Add(Me.GroupBox6)
        Me.bet_01.Controls.Add(Me.GroupBox5)
        Me.bet_01.Controls.Add(Me.podbor)
        Me.bet_01.Controls.Add(Me.raschet)
        Me.bet_01.Controls.Add(Me.toCAD)
        Me.bet_01.Controls.Add(Me.GroupBox2)
        Me.bet_01.Controls.Add(Me.GroupBox3)
        Me.bet_01.Controls.Add(Me.GroupBox1)
        Me.bet_01.Controls.Add(Me.GroupBox4)
        ' The panel is 536 by 308. Its right column at x 424 stacks LV (y 20 to 112), podbor (120
        ' to 144), raschet (148 to 172), GroupBox6 (180 to 256) and toCAD (260 to 300). That
        ' leaves 8 pixels at the bottom. A taller control in this column needs the panel or its
        ' neighbours moved.
        Me.bet_01.Location = New System.Drawing.Point(92, 76)
        Me.bet_01.Name = "bet_01"
        Me.bet_01.Size = New System.Drawing.Size(536, 308)
        Me.bet_01.TabIndex = 67
        ' Like LPD, LV draws from ImageList2 with no ImageIndex set here, so only the blue 100 by
        ' 92 area shows until an image is chosen.
        Me.LV.BackColor = System.Drawing.Color.Blue
        Me.LV.ImageList = Me.ImageList2
        Me.LV.Location = New System.Drawing.Point(424, 20)
        Me.LV.Name = "LV"
        Me.LV.Size = New System.Drawing.Size(100, 92)
        Me.LV.TabIndex = 40
        ' GroupBox6 shows the section resistance. The two-argument Font constructor uses the
        ' default character set. Both children set their own fonts, so this group font affects
        ' only the group caption.
        Me.GroupBox6.Controls.Add(Me.final)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox6.Location = New System.Drawing.Point(424, 180)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(104, 76)
        Me.GroupBox6.TabIndex = 39
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Сопротивление участка"
        ' This is the total for the section in Pa. Bold italic 12 point on Snow marks it as the
        ' headline result, matching tren. It is read-only and shows "0" by default. At 72 pixels
        ' wide it ends at x 80, where the Па label starts.
        Me.final.BackColor = System.Drawing.Color.Snow
        Me.final.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.final.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.final.ForeColor = System.Drawing.Color.Black
        Me.final.Location = New System.Drawing.Point(8, 44)
        Me.final.Name = "final"
        Me.final.ReadOnly = True
        Me.final.Size = New System.Drawing.Size(72, 26)
        Me.final.TabIndex = 0
        Me.final.TabStop = False
        Me.final.Text = "0"
        Me.final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.Location = New System.Drawing.Point(80, 48)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(24, 20)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Па"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' GroupBox5 (линейные потери, linear losses) holds three caption/value/unit rows at y 20,
        ' 44 and 68. Captions start at x 4, values at x 108, and units at x 168 or 172.
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.L)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.ru)
        Me.GroupBox5.Controls.Add(Me.tren)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox5.Location = New System.Drawing.Point(212, 204)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(204, 96)
        Me.GroupBox5.TabIndex = 38
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Линейные потери"
        ' The caption means specific hydraulic resistance R. It is long for a 104 by 24 box at
        ' 8.25 points, so it wraps onto two centred lines.
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.Location = New System.Drawing.Point(4, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 24)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "Удельное гидравл. сопротивление R="
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.Location = New System.Drawing.Point(168, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(36, 20)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "Па/м"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' L is the editable section length in metres, preset to "1". Its TabIndex of 5 is the only
        ' Tab stop among GroupBox5's children, since ru and tren have TabStop off.
        Me.L.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.L.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.L.Location = New System.Drawing.Point(108, 44)
        Me.L.Name = "L"
        Me.L.Size = New System.Drawing.Size(60, 21)
        Me.L.TabIndex = 5
        Me.L.Text = "1"
        Me.L.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.Location = New System.Drawing.Point(4, 44)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(104, 24)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "Длина участка"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.Location = New System.Drawing.Point(172, 44)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(20, 20)
        Me.Label46.TabIndex = 3
        Me.Label46.Text = "м"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' ru is the read-only specific resistance in Па/м. Brown text marks computed intermediate
        ' values, as in srasch, s, v, d and sh. Bold dark red marks inputs and the diffuser
        ' output.
        Me.ru.BackColor = System.Drawing.Color.White
        Me.ru.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ru.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ru.ForeColor = System.Drawing.Color.Brown
        Me.ru.Location = New System.Drawing.Point(108, 20)
        Me.ru.Name = "ru"
        Me.ru.ReadOnly = True
        Me.ru.Size = New System.Drawing.Size(60, 21)
        Me.ru.TabIndex = 0
        Me.ru.TabStop = False
        Me.ru.Text = "0"
        Me.ru.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' tren is the friction loss in Па. It shares the bold italic Snow styling with final, so
        ' the two loss totals look alike.
        Me.tren.BackColor = System.Drawing.Color.Snow
        Me.tren.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tren.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tren.ForeColor = System.Drawing.Color.Black
        Me.tren.Location = New System.Drawing.Point(108, 68)
        Me.tren.Name = "tren"
        Me.tren.ReadOnly = True
        Me.tren.Size = New System.Drawing.Size(60, 25)
        Me.tren.TabIndex = 0
        Me.tren.TabStop = False
        Me.tren.Text = "0"
        Me.tren.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.Location = New System.Drawing.Point(4, 68)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(100, 24)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = "Потери на трение"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.Location = New System.Drawing.Point(168, 68)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 20)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "Па"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' podbor is captioned Подбор/расчет (select and calculate) and raschet is captioned Только
        ' расчет (calculate only). The two buttons share a flat style with white text on
        ' FromArgb(128,128,255), which visually pairs them.
        Me.podbor.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.podbor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.podbor.ForeColor = System.Drawing.Color.White
        Me.podbor.Location = New System.Drawing.Point(424, 120)
        Me.podbor.Name = "podbor"
        Me.podbor.Size = New System.Drawing.Size(100, 24)
        Me.podbor.TabIndex = 8
        Me.podbor.Text = "Подбор/расчет"
        Me.raschet.BackColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.raschet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.raschet.ForeColor = System.Drawing.Color.White
        Me.raschet.Location = New System.Drawing.Point(424, 148)
        Me.raschet.Name = "raschet"
        Me.raschet.Size = New System.Drawing.Size(100, 24)
        Me.raschet.TabIndex = 9
        Me.raschet.Text = "Только расчет"
        ' toCAD reverses the palette: a black face with text in the other buttons' background
        ' colour. It gets no Text here. Its image is fetched from the form's resources under the
        ' key "toCAD.Image" and aligned to the bottom centre. The key must match the name stored
        ' in those resources.
        Me.toCAD.BackColor = System.Drawing.Color.Black
        Me.toCAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.toCAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.toCAD.ForeColor = System.Drawing.Color.FromArgb(CType(128, Byte), CType(128, Byte), CType(255, Byte))
        Me.toCAD.Image = CType(resources.GetObject("toCAD.Image"), System.Drawing.Image)
        Me.toCAD.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.toCAD.Location = New System.Drawing.Point(424, 260)
        Me.toCAD.Name = "toCAD"
        Me.toCAD.Size = New System.Drawing.Size(100, 40)
        Me.toCAD.TabIndex = 10
        ' GroupBox2 (исходные данные, input data) shares the FromArgb(231,223,213) background with
        ' GroupBox3. No Size is assigned to it in this method, so it keeps whatever size it
        ' already has.
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.g)
        Me.GroupBox2.Controls.Add(Me.vmax)
        Me.GroupBox2.Controls.Add(Me.srasch)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox2.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Исходные данные"
        ' Label26 "max" is a 6-point caption at (63,56) that lies inside Label25's bounds (x 0 to
        ' 96, y 40 to 64). The run of spaces in Label25's caption leaves room for it. Label26 is
        ' added to GroupBox2 before Label25, so it draws on top. Label28 "расч" is a 6-point
        ' caption at (62,156).
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.Location = New System.Drawing.Point(62, 156)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(21, 8)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "расч"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.Location = New System.Drawing.Point(63, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 10)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "max"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.Location = New System.Drawing.Point(0, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 16)
        Me.Label24.TabIndex = 3
        ' The flow row lines up at y 16: Label24 "Расход G=" spans x 0 to 96, g spans 96 to 160,
        ' and Label29 м³/ч starts at 164.
        Me.Label24.Text = "Расход G="
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.Location = New System.Drawing.Point(0, 40)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 24)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Ограничить скорость V      ="
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.Location = New System.Drawing.Point(0, 64)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 24)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Расчетное сечение S      ="
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' g is the editable flow input, preset to "200". TabIndex is compared only among siblings,
        ' so g's 1 here and g_dk's 1 do not clash. Within GroupBox2, Tab goes to g, then vmax.
        Me.g.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.g.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.g.Location = New System.Drawing.Point(96, 16)
        Me.g.Name = "g"
        Me.g.Size = New System.Drawing.Size(64, 21)
        Me.g.TabIndex = 1
        Me.g.Text = "200"
        Me.g.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' vmax is the editable speed limit in м/с, preset to "5". Its caption Label25 means limit
        ' the speed V.
        Me.vmax.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.vmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.vmax.Location = New System.Drawing.Point(96, 40)
        Me.vmax.Name = "vmax"
        Me.vmax.Size = New System.Drawing.Size(64, 21)
        Me.vmax.TabIndex = 2
        Me.vmax.Text = "5"
        Me.vmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' srasch is the read-only design cross-section in мм², showing "0" until written. Label27
        ' at y 64 captions it and Label22 gives the unit.
        Me.srasch.BackColor = System.Drawing.Color.White
        Me.srasch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch.ForeColor = System.Drawing.Color.Brown
        Me.srasch.Location = New System.Drawing.Point(96, 64)
        Me.srasch.Name = "srasch"
        Me.srasch.ReadOnly = True
        Me.srasch.Size = New System.Drawing.Size(64, 21)
        Me.srasch.TabIndex = 0
        Me.srasch.TabStop = False
        Me.srasch.Text = "0"
        Me.srasch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.Location = New System.Drawing.Point(164, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 20)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "м³/ч"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.Location = New System.Drawing.Point(160, 40)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 20)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "м/c"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.Location = New System.Drawing.Point(160, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 20)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "мм²"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' GroupBox3 (воздуховод, duct) is 204 by 196 at (212,4), so it ends at y 200. GroupBox5
        ' starts at y 204 in the same column, leaving a 4-pixel gap. Growing this group means
        ' moving GroupBox5 down.
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(223, Byte), CType(213, Byte))
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.sh)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.s)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.v)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.d)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label243)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(212, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(204, 196)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Воздуховод"
        ' ComboBox1 uses DropDownList, so the user can only pick an existing item. No items are
        ' added in this method, so the list is empty as far as this method goes. Its TabIndex of 6
        ' makes it the first Tab stop in GroupBox3.
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.ComboBox1.Location = New System.Drawing.Point(80, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(115, 26)
        Me.ComboBox1.TabIndex = 6
        ' The caption Стандартный типоразмер means standard size.
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.Location = New System.Drawing.Point(0, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 24)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Стандартный типоразмер"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Label30 "Сечение S =" (cross-section S) is 96 wide from x 8, so it ends at x 104, where
        ' the read-only s box begins.
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 88)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(96, 16)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Сечение S ="
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' sh is a narrower read-only box (48 pixels) at x 120. That position is exactly where the
        ' 112-pixel Label32 caption starting at x 8 ends. It holds the roughness correction factor
        ' n named in that caption.
        Me.sh.BackColor = System.Drawing.Color.White
        Me.sh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.sh.ForeColor = System.Drawing.Color.Brown
        Me.sh.Location = New System.Drawing.Point(120, 156)
        Me.sh.Name = "sh"
        Me.sh.ReadOnly = True
        Me.sh.Size = New System.Drawing.Size(48, 21)
        Me.sh.TabIndex = 0
        Me.sh.TabStop = False
        Me.sh.Text = "0"
        Me.sh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ' Label34 (скорость в сечении, velocity in the section) pairs with v at (104,108) and with
        ' Label35 м/с at (168,112).
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 104)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(96, 28)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Скорость в сечении V ="
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' s is the read-only cross-section value, shown as "0" until written.
        Me.s.BackColor = System.Drawing.Color.White
        Me.s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s.ForeColor = System.Drawing.Color.Brown
        Me.s.Location = New System.Drawing.Point(104, 84)
        Me.s.Name = "s"
        Me.s.ReadOnly = True
        Me.s.Size = New System.Drawing.Size(64, 21)
        Me.s.TabIndex = 0
        Me.s.TabStop = False
        Me.s.Text = "0"
        Me.s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.Location = New System.Drawing.Point(168, 112)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 16)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "м/c"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Label36 (шероховатость эквивалентная, equivalent roughness) spans y 56 to 88. It pairs
        ' with ComboBox2 at (104,56) and with Label37 мм at (168,60).
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 56)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 32)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "Шероховатость эквивалентная"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' v is the read-only velocity in м/с.
        Me.v.BackColor = System.Drawing.Color.White
        Me.v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v.ForeColor = System.Drawing.Color.Brown
        Me.v.Location = New System.Drawing.Point(104, 108)
        Me.v.Name = "v"
        Me.v.ReadOnly = True
        Me.v.Size = New System.Drawing.Size(64, 21)
        Me.v.TabIndex = 0
        Me.v.TabStop = False
        Me.v.Text = "0"
        Me.v.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label37.Location = New System.Drawing.Point(168, 60)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 16)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "мм"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Label38 (диаметр эквивалентный, equivalent diameter) pairs with the read-only d box at
        ' (104,132) and with Label39 мм at (168,136).
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 132)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 24)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "Диаметр (эквивалентный)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.d.BackColor = System.Drawing.Color.White
        Me.d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.d.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.d.ForeColor = System.Drawing.Color.Brown
        Me.d.Location = New System.Drawing.Point(104, 132)
        Me.d.Name = "d"
        Me.d.ReadOnly = True
        Me.d.Size = New System.Drawing.Size(64, 21)
        Me.d.TabIndex = 0
        Me.d.TabStop = False
        Me.d.Text = "0"
        Me.d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.Location = New System.Drawing.Point(168, 136)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 16)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "мм"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' ComboBox2 sets no DropDownStyle, so it keeps the default DropDown style: besides picking
        ' an item, the user can type a roughness value that is not in the list. TabIndex 7 puts it
        ' after ComboBox1 (6).
        Me.ComboBox2.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(192, Byte))
        Me.ComboBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.FromArgb(CType(192, Byte), CType(0, Byte), CType(0, Byte))
        Me.ComboBox2.Location = New System.Drawing.Point(104, 56)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(64, 24)
        Me.ComboBox2.TabIndex = 7
        ' Maroon sets this caption apart from the other black captions. It sits beside the sh
        ' value.
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(8, 156)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(112, 28)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Поправочный коэф. шероховатости n="
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Label33 sits at (168,84), in the unit column beside s.
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.Location = New System.Drawing.Point(168, 84)
        Me.Label33.Name = "Label33"
    End Sub

#End Region

End Class
