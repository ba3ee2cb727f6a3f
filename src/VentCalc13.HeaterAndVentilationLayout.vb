Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the position, size, colours, fonts, captions and default values for the heater-load
    ''' group, a 4-pixel frame, the information panel alef_info and the natural-ventilation panel
    ''' alef_ve, and fills both panels' Controls collections. It only assigns properties and creates
    ''' no controls. Every field it touches must already hold an instance when it runs, or the first
    ''' assignment to that field throws NullReferenceException. The DebuggerStepThrough attribute
    ''' makes the debugger step over the whole body rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeHeaterAndVentilationLayout()
        '
        'GroupBox26
        '
        Me.GroupBox26.Size = New System.Drawing.Size(144, 168)
        ' GroupBox26 is 144 by 168 pixels. With TabStop False the frame itself never takes
        ' keyboard focus.
        Me.GroupBox26.TabIndex = 71
        Me.GroupBox26.TabStop = False
        ' The caption "Воздух" means "Air".
        Me.GroupBox26.Text = "Воздух"
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        ' Label212 ("L=") starts at x 28 and is 20 wide, so it ends at x 48, exactly where KAL_L
        ' begins. The RGB triple 231, 223, 213 recurs on many captions and input boxes below, so
        ' changing that shade means changing each occurrence. Each component goes through Byte and
        ' then Integer because FromArgb(red, green, blue) takes Integer arguments, and it raises
        ' ArgumentException for any value outside 0 to 255.
        Me.Label212.ForeColor = System.Drawing.Color.Navy
        Me.Label212.Location = New System.Drawing.Point(28, 28)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(20, 12)
        ' Many labels here share TabIndex 58. Labels never receive focus through Tab in Windows
        ' Forms, so the shared value does not change the keyboard order of the input boxes.
        Me.Label212.TabIndex = 58
        Me.Label212.Text = "L="
        '
        'KAL_L
        '
        Me.KAL_L.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ' KAL_L is the flow-rate input in m³/h. Its single-line border and tinted background mark
        ' it as an editable field, in line with the hint in Label242 that data goes into coloured
        ' fields.
        Me.KAL_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The trailing ! makes 11.25 a Single literal, which is the type of Font's size parameter.
        ' The last argument, 204, is the GDI character-set value for Cyrillic, so the Russian
        ' captions render with the right glyphs. Every Font built in this method passes the same
        ' value.
        Me.KAL_L.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_L.ForeColor = System.Drawing.Color.Black
        Me.KAL_L.Location = New System.Drawing.Point(48, 24)
        ' MaxLength 5 allows at most five typed characters, so values up to 99999 can be entered.
        ' MaxLength does not restrict text that code assigns to Text.
        Me.KAL_L.MaxLength = 5
        Me.KAL_L.Name = "KAL_L"
        Me.KAL_L.Size = New System.Drawing.Size(56, 25)
        Me.KAL_L.TabIndex = 0
        ' The default flow of 300 matches the default in G_VE on the ventilation panel.
        Me.KAL_L.Text = "300"
        ' KAL_L starts at x 48 and is 56 wide, so it ends at x 104 where the "м³/ч" caption
        ' starts. Right alignment keeps the digits against that unit caption.
        Me.KAL_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label213.ForeColor = System.Drawing.Color.Navy
        ' Label213 sits at x 104, which is 48 + 56, the right edge of KAL_L.
        Me.Label213.Location = New System.Drawing.Point(104, 28)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(26, 12)
        Me.Label213.TabIndex = 58
        Me.Label213.Text = "м³/ч"
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label223.ForeColor = System.Drawing.Color.Navy
        ' Label223 and Label222 ("°C") both sit at x 104, which is 60 + 44, the right edge of the
        ' two 44-wide temperature boxes. Label222 is at y 56 beside KAL_tn and Label223 is at y 80
        ' beside KAL_tv.
        Me.Label223.Location = New System.Drawing.Point(104, 80)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(18, 16)
        Me.Label223.TabIndex = 58
        Me.Label223.Text = "°C"
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label222.ForeColor = System.Drawing.Color.Navy
        Me.Label222.Location = New System.Drawing.Point(104, 56)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(18, 16)
        Me.Label222.TabIndex = 58
        Me.Label222.Text = "°C"
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label220.ForeColor = System.Drawing.Color.Navy
        ' Label220 ("tнар=", outside temperature) spans x 20 to 56, and KAL_tn starts at 60,
        ' leaving a 4-pixel gap.
        Me.Label220.Location = New System.Drawing.Point(20, 56)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(36, 16)
        Me.Label220.TabIndex = 58
        Me.Label220.Text = "tнар="
        '
        'KAL_tv
        '
        Me.KAL_tv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        ' KAL_tv holds the indoor temperature, with a default of 20. Its background differs from
        ' KAL_tn's, so the two temperature fields can be told apart at a glance.
        Me.KAL_tv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_tv.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_tv.ForeColor = System.Drawing.Color.Black
        Me.KAL_tv.Location = New System.Drawing.Point(60, 76)
        ' MaxLength 4 still admits signed values. "-28" is three characters and "-5,5" is four,
        ' but "-28,5" would be refused at the fifth keystroke.
        Me.KAL_tv.MaxLength = 4
        Me.KAL_tv.Name = "KAL_tv"
        Me.KAL_tv.Size = New System.Drawing.Size(44, 22)
        ' TabIndex values 0, 1 and 2 on KAL_L, KAL_tn and KAL_tv give a top-to-bottom tab order:
        ' flow at y 24, outside temperature at y 52, then inside temperature at y 76. This holds
        ' even though KAL_tv is configured first in code.
        Me.KAL_tv.TabIndex = 2
        Me.KAL_tv.Text = "20"
        Me.KAL_tv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KAL_tn
        '
        Me.KAL_tn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KAL_tn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAL_tn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_tn.ForeColor = System.Drawing.Color.Black
        Me.KAL_tn.Location = New System.Drawing.Point(60, 52)
        Me.KAL_tn.MaxLength = 4
        Me.KAL_tn.Name = "KAL_tn"
        Me.KAL_tn.Size = New System.Drawing.Size(44, 22)
        Me.KAL_tn.TabIndex = 1
        ' The default outdoor temperature of -28 is stored as text, and its minus sign counts
        ' toward MaxLength.
        Me.KAL_tn.Text = "-28"
        Me.KAL_tn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label221.ForeColor = System.Drawing.Color.Navy
        ' Label221 ("tвн=", inside temperature) spans x 24 to 60 and ends exactly where KAL_tv
        ' begins.
        Me.Label221.Location = New System.Drawing.Point(24, 80)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(36, 16)
        Me.Label221.TabIndex = 58
        Me.Label221.Text = "tвн="
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label224.ForeColor = System.Drawing.Color.Navy
        Me.Label224.Location = New System.Drawing.Point(28, 108)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(84, 12)
        Me.Label224.TabIndex = 58
        ' Label224 ("Расход тепла", heat demand) is centred across its 84-pixel width above the
        ' result row.
        Me.Label224.Text = "Расход тепла"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label225.ForeColor = System.Drawing.Color.Navy
        Me.Label225.Location = New System.Drawing.Point(12, 132)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(20, 12)
        Me.Label225.TabIndex = 58
        ' The "Q=" caption runs from x 12 to 32. KAL_Q starts at 36, and Label226 ("кВт", kW)
        ' starts at 108, which is 36 + 72, the result box's right edge.
        Me.Label225.Text = "Q="
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label226.ForeColor = System.Drawing.Color.Navy
        Me.Label226.Location = New System.Drawing.Point(108, 132)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(28, 16)
        Me.Label226.TabIndex = 58
        Me.Label226.Text = "кВт"
        '
        'KAL_Q
        '
        Me.KAL_Q.BackColor = System.Drawing.Color.White
        Me.KAL_Q.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The result uses a 12-point bold font, larger than the 9.75-point temperature inputs, so
        ' the output stands out from the entries above it.
        Me.KAL_Q.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KAL_Q.ForeColor = System.Drawing.Color.Black
        Me.KAL_Q.Location = New System.Drawing.Point(36, 128)
        Me.KAL_Q.MaxLength = 10
        Me.KAL_Q.Name = "KAL_Q"
        Me.KAL_Q.ReadOnly = True
        Me.KAL_Q.Size = New System.Drawing.Size(72, 26)
        Me.KAL_Q.TabIndex = 47
        Me.KAL_Q.TabStop = False
        Me.KAL_Q.Text = ""
        Me.KAL_Q.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Blue
        Me.Label207.Location = New System.Drawing.Point(0, 0)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(544, 4)
        Me.Label207.TabIndex = 69
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.Blue
        Me.Label208.Location = New System.Drawing.Point(4, 360)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(540, 4)
        Me.Label208.TabIndex = 70
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.Blue
        Me.Label209.Location = New System.Drawing.Point(0, 4)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(4, 360)
        Me.Label209.TabIndex = 67
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.Blue
        Me.Label210.Location = New System.Drawing.Point(540, 4)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(4, 360)
        Me.Label210.TabIndex = 68
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        ' Bold Or Italic combines two FontStyle flags. CType turns the combined value back into
        ' the FontStyle enum that the Font constructor takes.
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Blue
        Me.Label211.Location = New System.Drawing.Point(112, 16)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(328, 24)
        Me.Label211.TabIndex = 66
        ' The title means "heater heat-load calculation". The label spans x 112 to 440.
        Me.Label211.Text = "Расчет тепловой нагрузки калорифера"
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Navy
        Me.Label242.Location = New System.Drawing.Point(196, 240)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(252, 16)
        Me.Label242.TabIndex = 58
        ' The hint says data is entered in the coloured fields. The tinted KAL_L, KAL_tn and
        ' KAL_tv follow that rule, while the white, read-only KAL_Q does not. Right alignment pins
        ' the text's end at x 448, which is 196 + 252.
        Me.Label242.Text = "Данные вводятся в поля выделенные цветом."
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'alef_info
        '
        Me.alef_info.BackColor = System.Drawing.Color.White
        ' The order of Controls.Add sets the z-order inside the panel, and the first control added
        ' sits in front. RichTextBox1 is therefore in front of the labels added after it.
        Me.alef_info.Controls.Add(Me.RichTextBox1)
        Me.alef_info.Controls.Add(Me.Label264)
        Me.alef_info.Controls.Add(Me.Label261)
        Me.alef_info.Controls.Add(Me.Label265)
        Me.alef_info.Controls.Add(Me.Label266)
        Me.alef_info.Controls.Add(Me.Label267)
        Me.alef_info.Controls.Add(Me.Label268)
        Me.alef_info.Location = New System.Drawing.Point(88, 24)
        Me.alef_info.Name = "alef_info"
        Me.alef_info.Size = New System.Drawing.Size(544, 364)
        Me.alef_info.TabIndex = 76
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        ' RichTextBox1 spans x 10 to 538 and y 42 to 334. That keeps it inside the 4-pixel frame,
        ' whose inner edges are at x 540 and y 360, and above Label264 at y 344.
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 42)
        Me.RichTextBox1.Name = "RichTextBox1"
        ' ReadOnly blocks edits while the text can still be selected and copied. The vertical
        ' scroll bar is needed because the 292-pixel-high box cannot show all of the text at once.
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(528, 292)
        Me.RichTextBox1.TabIndex = 77
        ' The text is one string joined with & and the _ line continuation. Each ChrW(10) inserts
        ' a line feed that starts a new paragraph, and the run of spaces after it indents that
        ' paragraph's first line. Each doubled quote "" puts one literal quotation mark into the
        ' text.
        Me.RichTextBox1.Text = "        Программа Vent-Calc создана для расчета и проектирования систем вентиля" & _
            "ции. В основе программы лежит методика гидравлического расчета воздуховодов по фо" & _
            "рмулам Альтшуля, приведенным в ""Справочнике проектировщика"" к.т.н. И.Г. Староверо" & _
            "ва. " & Global.Microsoft.VisualBasic.ChrW(10) & "        Программа осуществляет:" & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _
            "  1. Подбор воздуховода для заданных условий (расход, температура и допустимая ско" & _
            "рость движения воздуха)." & Global.Microsoft.VisualBasic.ChrW(10) & "        2. Гидравлический расчет воздуховода." & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _
            "  3. На основании формул ВСН 353-86 программа осуществляет подбор и расчет элементо" & _
            "в вентиляционных систем (ответвлений, отводов, сужений и расширений канала) то ес" & _
            "ть ""местных сопротивлений"", рассчитывая и коэффициенты местных сопротивлений, и ф" & _
            "актические потери давления в [Па]." & Global.Microsoft.VisualBasic.ChrW(10) & "        Для контроля правильности результатов расчета Вы можете" & _
            " воспользоваться табличными данными из ВСН 353-86 (его текст Вы найдете в каталог" & _
            "е с программой), при расчете программа выдает соответствующие ссылки на нужные т" & _
            "аблицы и формулы." & Global.Microsoft.VisualBasic.ChrW(10) & "        4. Расчет системы естественной вентиляции, а именно прог" & _
            "рамма подбирает сечение вентканала таким образом, чтобы тяга в канале была выше, ч" & _
            "ем его сопротивление при заданном расходе воздуха." & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _
            "  5. Расчет тепловой мощности калорифера (воздухоподогревателя)." & Global.Microsoft.VisualBasic.ChrW(10) & "        Программа Vent-Calc" & _
            " может быть очень полезна в целях подготовки студентов проходящих курс ""Отоплени" & _
            "е и вентиляция"" в рамках учебной программы ВУЗа." & Global.Microsoft.VisualBasic.ChrW(10) & "        Если Вы обнаружите ошибки в рабо" & _
            "те программы просьба сообщить об этом разработчику на e-mail. Так как программа ра" & _
            "ботает не по таблицам с фиксированными расчетными значениями, а с результатами ф" & _
            "ормул, то значения результатов расчетов могут незначительно отличаться от табличн" & _
            "ых." & Global.Microsoft.VisualBasic.ChrW(10) & "   Если Вам понравится эта программа, обязательно поделитесь своими вп" & _
            "ечатлениями о ней с другими специалистами на форуме АВОКа." & Global.Microsoft.VisualBasic.ChrW(10) & "        Программа распространяется б" & _
            "есплатно. Никаких гарантий и компенсаций в случае прямого или косвенного ущерба " & _
            "в результате возможных ошибок в расчетах и иных дефектах программы Vent-Calc, не " & _
            "выплачивается. Использование программы осуществляется Вами на свой страх и риск." & _
            " " & Global.Microsoft.VisualBasic.ChrW(10) & "        Очень надеюсь, что программа Вам пригодится." & Global.Microsoft.VisualBasic.ChrW(10) & "        С уважением" & _
            ",                                                                 PavelSidorov " & _
            ""
        '
        'Label264
        '
        Me.Label264.Cursor = System.Windows.Forms.Cursors.Hand
        ' The hand cursor and blue text make Label264 look like a clickable link. It spans x 428
        ' to 538, just inside the right frame bar and below RichTextBox1.
        Me.Label264.ForeColor = System.Drawing.Color.Blue
        Me.Label264.Location = New System.Drawing.Point(428, 344)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(110, 14)
        Me.Label264.TabIndex = 76
        Me.Label264.Text = "author@vent-mail.example"
        '
        'Label261
        '
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label261 spans x 4 to 540, the full width between the left and right frame bars.
        ' MiddleCenter alignment therefore centres the red heading within the panel.
        Me.Label261.ForeColor = System.Drawing.Color.Red
        Me.Label261.Location = New System.Drawing.Point(4, 10)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(536, 24)
        Me.Label261.TabIndex = 75
        ' The heading asks the reader to read the notes below before using the program.
        Me.Label261.Text = "Прочтите перед использованием программы Vent-Calc!"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label265.Location = New System.Drawing.Point(0, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(540, 4)
        Me.Label265.TabIndex = 68
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label266.Location = New System.Drawing.Point(4, 360)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(540, 4)
        Me.Label266.TabIndex = 69
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label267.Location = New System.Drawing.Point(0, 2)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(4, 362)
        Me.Label267.TabIndex = 66
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label268.Location = New System.Drawing.Point(540, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(4, 360)
        Me.Label268.TabIndex = 67
        '
        'alef_ve
        '
        Me.alef_ve.Controls.Add(Me.Label206)
        Me.alef_ve.Controls.Add(Me.Label182)
        Me.alef_ve.Controls.Add(Me.Label181)
        Me.alef_ve.Controls.Add(Me.Label59)
        Me.alef_ve.Controls.Add(Me.Label60)
        Me.alef_ve.Controls.Add(Me.Label61)
        Me.alef_ve.Controls.Add(Me.Label62)
        Me.alef_ve.Controls.Add(Me.PUSK)
        Me.alef_ve.Controls.Add(Me.ProgressBar1)
        Me.alef_ve.Controls.Add(Me.Label109)
        Me.alef_ve.Controls.Add(Me.ComboBox1_VE)
        Me.alef_ve.Controls.Add(Me.z_a)
        Me.alef_ve.Controls.Add(Me.H_v)
        Me.alef_ve.Controls.Add(Me.z_v)
        Me.alef_ve.Controls.Add(Me.z_o)
        Me.alef_ve.Controls.Add(Me.L_g)
        Me.alef_ve.Controls.Add(Me.z_g)
        Me.alef_ve.Controls.Add(Me.k_g)
        Me.alef_ve.Controls.Add(Me.z_r)
        Me.alef_ve.Controls.Add(Me.G_VE)
        Me.alef_ve.Controls.Add(Me.t_v)
        Me.alef_ve.Controls.Add(Me.ComboBox2_VE)
        Me.alef_ve.Controls.Add(Me.Label110)
        Me.alef_ve.Controls.Add(Me.Label111)
        Me.alef_ve.Controls.Add(Me.Label112)
        Me.alef_ve.Controls.Add(Me.t_n)
        Me.alef_ve.Controls.Add(Me.grav)
        Me.alef_ve.Controls.Add(Me.syst)
        Me.alef_ve.Controls.Add(Me.Label5_VE)
        Me.alef_ve.Controls.Add(Me.Label180)
        Me.alef_ve.Controls.Add(Me.Label183)
        Me.alef_ve.Controls.Add(Me.Label184)
        Me.alef_ve.Controls.Add(Me.Label185)
        Me.alef_ve.Controls.Add(Me.Label186)
        Me.alef_ve.Controls.Add(Me.Label187)
        Me.alef_ve.Controls.Add(Me.Label188)
        Me.alef_ve.Controls.Add(Me.Label190)
        Me.alef_ve.Controls.Add(Me.Label191)
        Me.alef_ve.Controls.Add(Me.Label192)
        Me.alef_ve.Controls.Add(Me.Label193)
        Me.alef_ve.Controls.Add(Me.Label194)
        Me.alef_ve.Controls.Add(Me.Label201)
        Me.alef_ve.Controls.Add(Me.Label204)
        Me.alef_ve.Controls.Add(Me.Label205)
        Me.alef_ve.Controls.Add(Me.Label113)
        Me.alef_ve.Controls.Add(Me.RASVE)
        ' alef_ve uses the same location (88, 24) and size (544 by 364) as alef_info, so the two
        ' panels cover exactly the same area.
        Me.alef_ve.Location = New System.Drawing.Point(88, 24)
        Me.alef_ve.Name = "alef_ve"
        Me.alef_ve.Size = New System.Drawing.Size(544, 364)
        Me.alef_ve.TabIndex = 69
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        ' Label206 ("м³/ч") at y 278 sits just under G_VE, which starts at y 258 and is 18 high,
        ' so it ends at y 276. The caption spans x 322 to 348, within G_VE's span of x 314 to 358.
        Me.Label206.ForeColor = System.Drawing.Color.Blue
        Me.Label206.Location = New System.Drawing.Point(322, 278)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(26, 12)
        Me.Label206.TabIndex = 58
        Me.Label206.Text = "м³/ч"
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label182.ForeColor = System.Drawing.Color.Blue
        ' Label182 ("Zв=") and Label181 ("H=") sit at y 158 and 142. They end at x 38 and x 36,
        ' where z_v and H_v begin at x 38.
        Me.Label182.Location = New System.Drawing.Point(14, 158)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(24, 16)
        Me.Label182.TabIndex = 58
        Me.Label182.Text = "Zв="
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label181.ForeColor = System.Drawing.Color.Blue
        Me.Label181.Location = New System.Drawing.Point(16, 142)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(20, 16)
        Me.Label181.TabIndex = 58
        Me.Label181.Text = "H="
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Blue
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(0, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(544, 4)
        Me.Label59.TabIndex = 64
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Blue
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(4, 360)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(540, 4)
        Me.Label60.TabIndex = 65
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Blue
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(0, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(4, 364)
        Me.Label61.TabIndex = 62
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Blue
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(540, 2)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(4, 358)
        Me.Label62.TabIndex = 63
        '
        'PUSK
        '
        Me.PUSK.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        ' PUSK is a flat-style button whose caption means "section selection/calculation". It
        ' spans x 384 to 536, the same column as ProgressBar1 and Label5_VE below it.
        Me.PUSK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PUSK.ForeColor = System.Drawing.Color.White
        Me.PUSK.Location = New System.Drawing.Point(384, 100)
        Me.PUSK.Name = "PUSK"
        Me.PUSK.Size = New System.Drawing.Size(152, 22)
        Me.PUSK.TabIndex = 59
        Me.PUSK.Text = "Подбор сечения/расчет"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(386, 152)
        ' ProgressBar1 starts at Value 1 with Maximum 300 and Step 1. Each PerformStep call adds
        ' 1, so 299 calls fill the bar. Value must stay between Minimum (0 unless set) and
        ' Maximum, or the setter throws ArgumentOutOfRangeException. The bar is 10 pixels high, so
        ' it ends at y 162, above Label5_VE at y 168.
        Me.ProgressBar1.Maximum = 300
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(148, 10)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 60
        Me.ProgressBar1.Value = 1
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        ' Label109 reads "Gravitational pressure:" and heads the grav output box just below it at
        ' y 26.
        Me.Label109.ForeColor = System.Drawing.Color.Blue
        Me.Label109.Location = New System.Drawing.Point(392, 10)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(148, 16)
        Me.Label109.TabIndex = 58
        Me.Label109.Text = "Гравитационное давление:"
        '
        'ComboBox1_VE
        '
        Me.ComboBox1_VE.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        ' DropDownList style lets the user pick only from the list and never type free text. This
        ' method adds no items, so SelectedIndex stays -1 until items exist and one is chosen.
        Me.ComboBox1_VE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1_VE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox1_VE.ForeColor = System.Drawing.Color.Black
        Me.ComboBox1_VE.Location = New System.Drawing.Point(232, 144)
        Me.ComboBox1_VE.Name = "ComboBox1_VE"
        Me.ComboBox1_VE.Size = New System.Drawing.Size(106, 24)
        Me.ComboBox1_VE.TabIndex = 53
        '
        'z_a
        '
        Me.z_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        ' The ventilation inputs z_a, H_v, z_v, z_o, L_g, z_g, k_g, z_r, G_VE, t_v and t_n have no
        ' border and the same background as the captions. They therefore read as inline values
        ' rather than framed boxes, and each one accepts at most four typed characters.
        Me.z_a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.z_a.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_a.ForeColor = System.Drawing.Color.Black
        ' z_a at x 198 follows its caption Label192 ("Zа="), which spans x 172 to 196.
        Me.z_a.Location = New System.Drawing.Point(198, 72)
        Me.z_a.MaxLength = 4
        Me.z_a.Name = "z_a"
        Me.z_a.Size = New System.Drawing.Size(24, 15)
        Me.z_a.TabIndex = 50
        Me.z_a.Text = "1"
        '
        'H_v
        '
        Me.H_v.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.H_v.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.H_v.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.H_v.ForeColor = System.Drawing.Color.Black
        Me.H_v.Location = New System.Drawing.Point(38, 140)
        Me.H_v.MaxLength = 4
        Me.H_v.Name = "H_v"
        Me.H_v.Size = New System.Drawing.Size(36, 15)
        Me.H_v.TabIndex = 51
        Me.H_v.Text = "5"
        '
        'z_v
        '
        Me.z_v.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.z_v.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.z_v.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_v.ForeColor = System.Drawing.Color.Black
        Me.z_v.Location = New System.Drawing.Point(38, 158)
        Me.z_v.MaxLength = 4
        Me.z_v.Name = "z_v"
        Me.z_v.Size = New System.Drawing.Size(26, 15)
        Me.z_v.TabIndex = 49
        Me.z_v.Text = "0"
        '
        'z_o
        '
        Me.z_o.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.z_o.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.z_o.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_o.ForeColor = System.Drawing.Color.Black
        Me.z_o.Location = New System.Drawing.Point(68, 258)
        Me.z_o.MaxLength = 4
        Me.z_o.Name = "z_o"
        Me.z_o.Size = New System.Drawing.Size(24, 15)
        Me.z_o.TabIndex = 42
        ' The default "1,1" uses a comma as the decimal separator, as do "0,2", "0,1" and "2,1"
        ' below. Write any new default in the same form so that all defaults stay consistent with
        ' each other.
        Me.z_o.Text = "1,1"
        '
        'L_g
        '
        Me.L_g.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.L_g.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.L_g.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.L_g.ForeColor = System.Drawing.Color.Black
        ' L_g and z_g both sit at x 188, stacked at y 314 and 332. Their captions are "L="
        ' (Label183, x 166 to 186) and "Zг=" (Label184, x 164 to 188).
        Me.L_g.Location = New System.Drawing.Point(188, 314)
        Me.L_g.MaxLength = 4
        Me.L_g.Name = "L_g"
        Me.L_g.Size = New System.Drawing.Size(32, 15)
        Me.L_g.TabIndex = 43
        Me.L_g.Text = "0,2"
        '
        'z_g
        '
        Me.z_g.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.z_g.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.z_g.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_g.ForeColor = System.Drawing.Color.Black
        Me.z_g.Location = New System.Drawing.Point(188, 332)
        Me.z_g.MaxLength = 4
        Me.z_g.Name = "z_g"
        Me.z_g.Size = New System.Drawing.Size(24, 15)
        Me.z_g.TabIndex = 41
        Me.z_g.Text = "0"
        '
        'k_g
        '
        Me.k_g.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.k_g.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_g.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.k_g.ForeColor = System.Drawing.Color.Black
        Me.k_g.Location = New System.Drawing.Point(40, 332)
        Me.k_g.MaxLength = 4
        Me.k_g.Name = "k_g"
        Me.k_g.Size = New System.Drawing.Size(24, 15)
        ' TabIndex on this panel does not follow screen position. k_g (39), at the bottom left,
        ' comes first, followed by z_r (40), z_g (41), z_o (42) and L_g (43). Next come the
        ' read-only grav and syst (44 and 45), then t_n (46) near the top.
        Me.k_g.TabIndex = 39
        Me.k_g.Text = "0,1"
        '
        'z_r
        '
        Me.z_r.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.z_r.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.z_r.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_r.ForeColor = System.Drawing.Color.Black
        ' z_r at x 270 follows Label187 ("Zр="), which spans x 244 to 268.
        Me.z_r.Location = New System.Drawing.Point(270, 296)
        Me.z_r.MaxLength = 4
        Me.z_r.Name = "z_r"
        Me.z_r.Size = New System.Drawing.Size(20, 15)
        Me.z_r.TabIndex = 40
        Me.z_r.Text = "2,1"
        '
        'G_VE
        '
        Me.G_VE.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.G_VE.BorderStyle = System.Windows.Forms.BorderStyle.None
        ' G_VE uses an 11.25-point font, larger than the 9.75 points of the other ventilation
        ' inputs. Its default of 300 equals KAL_L's, and with MaxLength 4 it accepts up to 9999
        ' when typed.
        Me.G_VE.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.G_VE.ForeColor = System.Drawing.Color.Black
        Me.G_VE.Location = New System.Drawing.Point(314, 258)
        Me.G_VE.MaxLength = 4
        Me.G_VE.Name = "G_VE"
        Me.G_VE.Size = New System.Drawing.Size(44, 18)
        Me.G_VE.TabIndex = 47
        Me.G_VE.Text = "300"
        '
        't_v
        '
        Me.t_v.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.t_v.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t_v.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t_v.ForeColor = System.Drawing.Color.Black
        ' t_v defaults to 20, the same as KAL_tv, while t_n defaults to 5 rather than KAL_tn's
        ' -28. Each panel therefore keeps its own temperature inputs.
        Me.t_v.Location = New System.Drawing.Point(322, 120)
        Me.t_v.MaxLength = 4
        Me.t_v.Name = "t_v"
        Me.t_v.Size = New System.Drawing.Size(24, 15)
        Me.t_v.TabIndex = 48
        Me.t_v.Text = "20"
        '
        'ComboBox2_VE
        '
        Me.ComboBox2_VE.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ComboBox2_VE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2_VE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox2_VE.ForeColor = System.Drawing.Color.Black
        ' ComboBox2_VE at y 184 lies below ComboBox1_VE at y 144 but comes first in tab order,
        ' with 52 against 53.
        Me.ComboBox2_VE.Location = New System.Drawing.Point(232, 184)
        Me.ComboBox2_VE.Name = "ComboBox2_VE"
        Me.ComboBox2_VE.Size = New System.Drawing.Size(106, 24)
        Me.ComboBox2_VE.TabIndex = 52
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label110.ForeColor = System.Drawing.Color.Blue
        ' Label110 reads "System resistance:" and heads syst at y 70, in the same way Label109
        ' heads grav.
        Me.Label110.Location = New System.Drawing.Point(396, 50)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(138, 16)
        Me.Label110.TabIndex = 54
        Me.Label110.Text = "Сопротивление системы:"
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        ' Label111 and Label112 ("Па", pascals) sit just right of grav and syst. Both boxes start
        ' at x 416 and are 56 wide, so they end at 472, before the units at 474 and 476.
        Me.Label111.Location = New System.Drawing.Point(474, 28)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(24, 16)
        Me.Label111.TabIndex = 55
        Me.Label111.Text = "Па"
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Label112.Location = New System.Drawing.Point(476, 72)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(20, 16)
        Me.Label112.TabIndex = 57
        Me.Label112.Text = "Па"
        '
        't_n
        '
        Me.t_n.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.t_n.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.t_n.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t_n.ForeColor = System.Drawing.Color.Black
        ' t_n at x 324 follows Label190 ("tнар="), which starts at x 292.
        Me.t_n.Location = New System.Drawing.Point(324, 70)
        Me.t_n.MaxLength = 4
        Me.t_n.Name = "t_n"
        Me.t_n.Size = New System.Drawing.Size(20, 15)
        Me.t_n.TabIndex = 46
        Me.t_n.Text = "5"
        '
        'grav
        '
        Me.grav.BackColor = System.Drawing.Color.Lavender
        Me.grav.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.grav.ForeColor = System.Drawing.Color.DarkBlue
        Me.grav.Location = New System.Drawing.Point(416, 26)
        Me.grav.Name = "grav"
        Me.grav.ReadOnly = True
        Me.grav.Size = New System.Drawing.Size(56, 20)
        Me.grav.TabIndex = 44
        Me.grav.Text = "-"
        '
        'syst
        '
        Me.syst.BackColor = System.Drawing.Color.Lavender
        Me.syst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.syst.ForeColor = System.Drawing.Color.DarkBlue
        Me.syst.Location = New System.Drawing.Point(416, 70)
        Me.syst.Name = "syst"
        Me.syst.ReadOnly = True
        Me.syst.Size = New System.Drawing.Size(56, 20)
        Me.syst.TabIndex = 45
        Me.syst.Text = "-"
        '
        'Label5_VE
        '
        Me.Label5_VE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5_VE.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5_VE.ForeColor = System.Drawing.Color.Lavender
        Me.Label5_VE.Location = New System.Drawing.Point(384, 168)
        Me.Label5_VE.Name = "Label5_VE"
        Me.Label5_VE.Size = New System.Drawing.Size(152, 186)
        Me.Label5_VE.TabIndex = 56
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        ' The title means "natural-ventilation calculation". It spans x 64 to 336, left of the
        ' output column that starts at x 384.
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Blue
        Me.Label180.Location = New System.Drawing.Point(64, 12)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(272, 24)
        Me.Label180.TabIndex = 58
        Me.Label180.Text = "Расчет естественной вентиляции"
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label183.ForeColor = System.Drawing.Color.Blue
        Me.Label183.Location = New System.Drawing.Point(166, 316)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(20, 16)
        Me.Label183.TabIndex = 58
        Me.Label183.Text = "L="
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label184.ForeColor = System.Drawing.Color.Blue
        Me.Label184.Location = New System.Drawing.Point(164, 332)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(24, 16)
        Me.Label184.TabIndex = 58
        Me.Label184.Text = "Zг="
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label185.ForeColor = System.Drawing.Color.Blue
        Me.Label185.Location = New System.Drawing.Point(44, 258)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(24, 16)
        Me.Label185.TabIndex = 58
        Me.Label185.Text = "Zо="
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label186.ForeColor = System.Drawing.Color.Blue
        Me.Label186.Location = New System.Drawing.Point(16, 334)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(36, 16)
        Me.Label186.TabIndex = 58
        ' Label186 ("Кэ=") captions k_g, which sits at x 40 and y 332 on the bottom row.
        Me.Label186.Text = "Кэ="
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label187.ForeColor = System.Drawing.Color.Blue
        Me.Label187.Location = New System.Drawing.Point(244, 296)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(24, 16)
        Me.Label187.TabIndex = 58
        Me.Label187.Text = "Zр="
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label188.ForeColor = System.Drawing.Color.Blue
        Me.Label188.Location = New System.Drawing.Point(292, 260)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(20, 12)
        Me.Label188.TabIndex = 58
        Me.Label188.Text = "G="
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label190.ForeColor = System.Drawing.Color.Blue
        Me.Label190.Location = New System.Drawing.Point(292, 70)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(36, 16)
        Me.Label190.TabIndex = 58
        Me.Label190.Text = "tнар="
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        ' Label190 ("tнар=") and Label191 ("tвн=") caption t_n and t_v, the outside and inside
        ' temperatures, at y 70 and y 120.
        Me.Label191.Location = New System.Drawing.Point(294, 120)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(36, 16)
        Me.Label191.TabIndex = 58
        Me.Label191.Text = "tвн="
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(172, 74)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(24, 16)
        Me.Label192.TabIndex = 58
        Me.Label192.Text = "Zа="
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Label193.ForeColor = System.Drawing.Color.Blue
        ' Label193 sits at x 344, immediately after t_n, which ends at 324 + 20.
        Me.Label193.Location = New System.Drawing.Point(344, 70)
        Me.Label193.Name = "Label193"
    End Sub

End Class
