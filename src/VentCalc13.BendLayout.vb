Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Assigns position, size, caption, font, color and tab order to the controls of two
    ''' calculation panels. The first is keyed on flow G and temperature t, with a section-sizing
    ''' group and a 45° bend group that has width B and height H. The second sits inside bet_4 and
    ''' covers a round-section bend, with a 90° subgroup. Nesting is built with Controls.Add, and
    ''' each Location set after that is measured from the container's top-left corner, not the
    ''' form's. The method only sets properties, so every control it touches must already exist; a
    ''' field still Nothing makes its first access throw NullReferenceException. DebuggerStepThrough
    ''' makes the debugger step over this method rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeBendLayout()
        ' Caption for the flow input. It spans x 12..76, which leaves a 16 px gap before g_po at x
        ' 92. Its middle, 28+16/2=36, sits level with g_po's middle, 24+25/2≈36.5, even though the
        ' two tops differ.
        Me.Label114.Location = New System.Drawing.Point(12, 28)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(64, 16)
        Me.Label114.TabIndex = 44
        Me.Label114.Text = "Расход G="
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Editable flow input. The pale yellow FromArgb(255,255,192) back with bold dark-red
        ' FromArgb(192,0,0) text marks fields the user types into, and the same pairing recurs on
        ' t_po, vmax_po, ComboBox5, B_PO45 and g_ko. Each color component passes through a Byte
        ' conversion first, so only values 0..255 are accepted.
        Me.g_po.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g_po.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' The last Font argument, 204, is the GDI Cyrillic character set, and every font in this
        ' method passes it so the Russian captions render. The 11.25! literal is a Single in
        ' points, larger than the 9-point type used by most other fields.
        Me.g_po.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g_po.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.g_po.Location = New System.Drawing.Point(92, 24)
        Me.g_po.Name = "g_po"
        Me.g_po.Size = New System.Drawing.Size(60, 25)
        Me.g_po.TabIndex = 1
        ' The starting flow is stored as the string "200". Its unit caption Label115 (м³/ч) starts
        ' at x 156, 4 px past g_po's right edge at 92+60=152.
        Me.g_po.Text = "200"
        Me.g_po.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' A transparent back lets each unit caption show its container's background instead of a
        ' solid rectangle.
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label115.Location = New System.Drawing.Point(156, 28)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(32, 24)
        Me.Label115.TabIndex = 7
        Me.Label115.Text = "м³/ч"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' The temperature row reads caption, box, unit from left to right, although Label116 is
        ' configured first. Label117 ends at 192+92=284, where t_po begins, and t_po ends at
        ' 284+48=332, where Label116 begins, so the three controls touch with no gap.
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label116.Location = New System.Drawing.Point(332, 28)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(20, 24)
        Me.Label116.TabIndex = 13
        Me.Label116.Text = "°C"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label117.Location = New System.Drawing.Point(192, 32)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(92, 16)
        Me.Label117.TabIndex = 14
        Me.Label117.Text = "Температура t= "
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Editable temperature, preset to 20, with the same input styling as g_po but 9-point type
        ' and a 21 px height. Its top at 28 puts its middle near 38.5, close to g_po's 36.5.
        Me.t_po.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t_po.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_po.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t_po.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t_po.Location = New System.Drawing.Point(284, 28)
        Me.t_po.Name = "t_po"
        Me.t_po.Size = New System.Drawing.Size(48, 21)
        ' g_po takes TabIndex 1 and t_po takes 2, so within a shared container Tab reaches flow
        ' first and then temperature.
        Me.t_po.TabIndex = 2
        Me.t_po.Text = "20"
        Me.t_po.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Twenty controls join GroupBox15 here. The order of the Add calls sets only their
        ' z-order, with the first added frontmost; where each one appears comes from its own
        ' Location inside the group.
        Me.GroupBox15.Controls.Add(Me.Label118)
        Me.GroupBox15.Controls.Add(Me.Label119)
        Me.GroupBox15.Controls.Add(Me.s_po)
        Me.GroupBox15.Controls.Add(Me.Label120)
        Me.GroupBox15.Controls.Add(Me.v_po)
        Me.GroupBox15.Controls.Add(Me.Label121)
        Me.GroupBox15.Controls.Add(Me.podbor_op)
        Me.GroupBox15.Controls.Add(Me.Label122)
        Me.GroupBox15.Controls.Add(Me.ComboBox5)
        Me.GroupBox15.Controls.Add(Me.srasch_po)
        Me.GroupBox15.Controls.Add(Me.Label123)
        Me.GroupBox15.Controls.Add(Me.Label124)
        Me.GroupBox15.Controls.Add(Me.Label125)
        Me.GroupBox15.Controls.Add(Me.Label126)
        Me.GroupBox15.Controls.Add(Me.vmax_po)
        Me.GroupBox15.Controls.Add(Me.Label127)
        Me.GroupBox15.Controls.Add(Me.Label128)
        Me.GroupBox15.Controls.Add(Me.Label133)
        Me.GroupBox15.Controls.Add(Me.Label135)
        Me.GroupBox15.Controls.Add(Me.z_po)
        ' GroupBox15 spans x 8..176 and y 56..288. GroupBox17 starts at x 180 and ends at
        ' 172+116=288, so the two groups are 4 px apart and their bottoms align.
        Me.GroupBox15.Location = New System.Drawing.Point(8, 56)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox15.TabIndex = 16
        ' The group itself never takes focus; Tab moves through its children by their TabIndex
        ' values.
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Определить сечение"
        ' Inside the group the rows run top to bottom: heading at y 16, speed limit at 32,
        ' computed section at 56, sizing heading at 84, button and size list at 104, results
        ' heading at 136, then section S at 156, speed V at 180 and dynamic pressure at 204.
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label118.Location = New System.Drawing.Point(4, 156)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(68, 16)
        Me.Label118.TabIndex = 17
        Me.Label118.Text = "Сечение S="
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label119.Location = New System.Drawing.Point(4, 172)
        Me.Label119.Name = "Label119"
        ' The 32 px height lets the caption wrap onto two lines over y 172..204. Its middle, 188,
        ' lines up with v_po's middle at 180+21/2≈190.
        Me.Label119.Size = New System.Drawing.Size(68, 32)
        Me.Label119.TabIndex = 19
        Me.Label119.Text = "Скорость в сечении V ="
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Result field for the actual section S. ReadOnly blocks typing, and the explicit White
        ' back color overrides the gray a read-only TextBox shows by default, so results keep a
        ' white box. TabStop False keeps it out of the Tab cycle. Brown text on white is the look
        ' shared by every read-only result in this method.
        Me.s_po.BackColor = System.Drawing.Color.White
        Me.s_po.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s_po.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s_po.ForeColor = System.Drawing.Color.Brown
        Me.s_po.Location = New System.Drawing.Point(72, 156)
        Me.s_po.Name = "s_po"
        Me.s_po.ReadOnly = True
        Me.s_po.Size = New System.Drawing.Size(56, 21)
        Me.s_po.TabIndex = 15
        Me.s_po.TabStop = False
        Me.s_po.Text = ""
        Me.s_po.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The unit for v_po, which spans x 72..128, so the caption begins exactly at the box's
        ' right edge.
        Me.Label120.Location = New System.Drawing.Point(128, 180)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(28, 24)
        Me.Label120.TabIndex = 20
        Me.Label120.Text = "м/c"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Read-only actual speed, styled and sized like s_po one row lower. TabStop False means
        ' its TabIndex of 16 has no effect on Tab order.
        Me.v_po.BackColor = System.Drawing.Color.White
        Me.v_po.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v_po.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v_po.ForeColor = System.Drawing.Color.Brown
        Me.v_po.Location = New System.Drawing.Point(72, 180)
        Me.v_po.Name = "v_po"
        Me.v_po.ReadOnly = True
        Me.v_po.Size = New System.Drawing.Size(56, 21)
        Me.v_po.TabIndex = 16
        Me.v_po.TabStop = False
        Me.v_po.Text = ""
        Me.v_po.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The area unit for s_po, placed at x 128 where s_po ends.
        Me.Label121.Location = New System.Drawing.Point(128, 156)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(32, 24)
        Me.Label121.TabIndex = 18
        Me.Label121.Text = "мм²"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' The Подбор button is flat, with a light violet FromArgb(128,128,255) back (the same back
        ' as raschet_po45) and pale yellow text. It uses a small 6.75-point face on a 48x24 button
        ' at x 4..52.
        Me.podbor_op.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.podbor_op.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.podbor_op.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podbor_op.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.podbor_op.Location = New System.Drawing.Point(4, 104)
        Me.podbor_op.Name = "podbor_op"
        Me.podbor_op.Size = New System.Drawing.Size(48, 24)
        Me.podbor_op.TabIndex = 13
        Me.podbor_op.Text = "Подбор"
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        ' Bold navy 8.25-point type marks section headings. Label122, Label127 and Label128 share
        ' it, setting them apart from the regular-weight field captions.
        Me.Label122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Navy
        Me.Label122.Location = New System.Drawing.Point(8, 84)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(156, 12)
        Me.Label122.TabIndex = 14
        Me.Label122.Text = "Определить типоразмер:"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' DropDownList lets the user pick only an existing item and never type one, so nothing can
        ' be selected while Items is empty. The list sits at x 56..160, level with the button at y
        ' 104.
        Me.ComboBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBox5.Location = New System.Drawing.Point(56, 104)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(104, 26)
        Me.ComboBox5.TabIndex = 4
        ' Read-only computed section, shown beside the editable speed limit row above it. TabStop
        ' False keeps it out of Tab order whatever its TabIndex.
        Me.srasch_po.BackColor = System.Drawing.Color.White
        Me.srasch_po.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch_po.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch_po.ForeColor = System.Drawing.Color.Brown
        Me.srasch_po.Location = New System.Drawing.Point(76, 56)
        Me.srasch_po.Name = "srasch_po"
        Me.srasch_po.ReadOnly = True
        Me.srasch_po.Size = New System.Drawing.Size(56, 21)
        Me.srasch_po.TabIndex = 4
        Me.srasch_po.TabStop = False
        Me.srasch_po.Text = ""
        Me.srasch_po.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Speed unit for vmax_po, which spans x 76..132; this caption begins at 132.
        Me.Label123.Location = New System.Drawing.Point(132, 32)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(32, 20)
        Me.Label123.TabIndex = 8
        Me.Label123.Text = "м/c"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The 68x24 box gives the two-word speed-limit caption room to wrap onto two lines beside
        ' vmax_po.
        Me.Label124.Location = New System.Drawing.Point(4, 32)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(68, 24)
        Me.Label124.TabIndex = 11
        Me.Label124.Text = "Ограничить скорость V="
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label125.Location = New System.Drawing.Point(132, 56)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(28, 20)
        Me.Label125.TabIndex = 9
        Me.Label125.Text = "мм²"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Caption for the computed section; at 68x24 it also wraps onto two lines, aligned with
        ' srasch_po at y 56.
        Me.Label126.Location = New System.Drawing.Point(4, 56)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(68, 24)
        Me.Label126.TabIndex = 10
        Me.Label126.Text = "Расчетное сечение S="
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Editable speed limit, preset to 4 (Label123 shows м/c). The group's focusable children
        ' are vmax_po (3), ComboBox5 (4) and podbor_op (13), so Tab goes speed limit, size list,
        ' button. The button comes last even though it sits left of the list.
        Me.vmax_po.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vmax_po.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax_po.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax_po.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vmax_po.Location = New System.Drawing.Point(76, 32)
        Me.vmax_po.Name = "vmax_po"
        Me.vmax_po.Size = New System.Drawing.Size(56, 21)
        Me.vmax_po.TabIndex = 3
        Me.vmax_po.Text = "4"
        Me.vmax_po.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Navy
        Me.Label127.Location = New System.Drawing.Point(4, 136)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(160, 14)
        Me.Label127.TabIndex = 14
        Me.Label127.Text = "Фактические параметры:"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Top heading of the group, above the speed-limit row.
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Navy
        Me.Label128.Location = New System.Drawing.Point(4, 16)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(156, 12)
        Me.Label128.TabIndex = 14
        Me.Label128.Text = "Исходные параметры:"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        ' Caption for the dynamic pressure result z_po. It spans x 8..72 and ends where z_po
        ' starts.
        Me.Label133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label133.Location = New System.Drawing.Point(8, 204)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(64, 20)
        Me.Label133.TabIndex = 3
        Me.Label133.Text = "Дин. давл="
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        ' The pressure unit label is 28 px tall starting at y 200, so it covers z_po's 204..225
        ' range.
        Me.Label135.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label135.Location = New System.Drawing.Point(128, 200)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(24, 28)
        Me.Label135.TabIndex = 3
        Me.Label135.Text = "Па"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Read-only dynamic pressure result, in the same white-and-brown result style as s_po and
        ' v_po.
        Me.z_po.BackColor = System.Drawing.Color.White
        Me.z_po.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z_po.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_po.ForeColor = System.Drawing.Color.Brown
        Me.z_po.Location = New System.Drawing.Point(72, 204)
        Me.z_po.Name = "z_po"
        Me.z_po.ReadOnly = True
        Me.z_po.Size = New System.Drawing.Size(56, 21)
        Me.z_po.TabIndex = 16
        Me.z_po.TabStop = False
        Me.z_po.Text = ""
        Me.z_po.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Seventeen controls join GroupBox17. The earlier Add calls place the dimension captions
        ' in front of the picture control LPO45 in z-order.
        Me.GroupBox17.Controls.Add(Me.Label141)
        Me.GroupBox17.Controls.Add(Me.Label142)
        Me.GroupBox17.Controls.Add(Me.Label143)
        Me.GroupBox17.Controls.Add(Me.Label144)
        Me.GroupBox17.Controls.Add(Me.Label145)
        Me.GroupBox17.Controls.Add(Me.Label146)
        Me.GroupBox17.Controls.Add(Me.Label147)
        Me.GroupBox17.Controls.Add(Me.B_PO45)
        Me.GroupBox17.Controls.Add(Me.H_PO45)
        Me.GroupBox17.Controls.Add(Me.R_PO45)
        Me.GroupBox17.Controls.Add(Me.LPO45)
        Me.GroupBox17.Controls.Add(Me.Label148)
        Me.GroupBox17.Controls.Add(Me.mes_po45)
        Me.GroupBox17.Controls.Add(Me.raschet_po45)
        Me.GroupBox17.Controls.Add(Me.kms_po45)
        Me.GroupBox17.Controls.Add(Me.Label149)
        Me.GroupBox17.Controls.Add(Me.Label150)
        ' GroupBox17 covers x 180..512 and y 172..288. It sits below the flow/temperature row and
        ' right of GroupBox15.
        Me.GroupBox17.Location = New System.Drawing.Point(180, 172)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(332, 116)
        Me.GroupBox17.TabIndex = 45
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Отвод 45°"
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The captions for B, H and R sit at y 28, 48 and 76, matching the rows of B_PO45 (24),
        ' H_PO45 (52) and R_PO45 (76).
        Me.Label141.Location = New System.Drawing.Point(8, 28)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(64, 16)
        Me.Label141.TabIndex = 14
        Me.Label141.Text = "Ширина B="
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label142.Location = New System.Drawing.Point(8, 48)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(64, 20)
        Me.Label142.TabIndex = 14
        Me.Label142.Text = "Высота H="
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label143.Location = New System.Drawing.Point(8, 76)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(64, 12)
        Me.Label143.TabIndex = 14
        Me.Label143.Text = "Радиус R="
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label144.Location = New System.Drawing.Point(8, 88)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(68, 12)
        Me.Label144.TabIndex = 14
        ' This second caption line sits directly under Radius R= (Label143 spans y 76..88, this
        ' one 88..100) and displays the formula R=150+b/2 as text. For b=200 the formula gives
        ' 150+100=250. R_PO45 is read-only, so the user cannot type R.
        Me.Label144.Text = "(R=150+b/2)"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(176, 96)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(32, 12)
        Me.Label145.TabIndex = 14
        ' Label146 "|      |" at y 88..100 and this "<-B->" at y 96..108 overlap by 4 px. Together
        ' they draw a width marker just under the picture, which ends at y 24+64=88.
        Me.Label145.Text = "<-B->"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(176, 88)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(32, 12)
        Me.Label146.TabIndex = 14
        Me.Label146.Text = "|      |"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(168, 68)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(28, 12)
        Me.Label147.TabIndex = 14
        ' The "R-->" mark at x 168..196, y 68..80 lies over the lower part of LPO45. Because it
        ' was added to the group earlier, it sits in front of the picture. Its explicit Black,
        ' like Label145 and Label146, fixes the color regardless of the container's ForeColor.
        Me.Label147.Text = "R-->"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Width B is chosen from a DropDownList, so only listed sizes can be used. H_PO45 and
        ' R_PO45 are read-only, which makes B the only dimension the user sets in this group.
        Me.B_PO45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_PO45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B_PO45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B_PO45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_PO45.Location = New System.Drawing.Point(76, 24)
        Me.B_PO45.Name = "B_PO45"
        Me.B_PO45.Size = New System.Drawing.Size(72, 23)
        Me.B_PO45.TabIndex = 6
        ' Read-only height result, 52 px wide at x 76..128 so it ends before the picture at x 152.
        Me.H_PO45.BackColor = System.Drawing.Color.White
        Me.H_PO45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H_PO45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.H_PO45.ForeColor = System.Drawing.Color.Brown
        Me.H_PO45.Location = New System.Drawing.Point(76, 52)
        Me.H_PO45.Name = "H_PO45"
        Me.H_PO45.ReadOnly = True
        Me.H_PO45.Size = New System.Drawing.Size(52, 21)
        Me.H_PO45.TabIndex = 4
        Me.H_PO45.TabStop = False
        Me.H_PO45.Text = ""
        Me.H_PO45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.R_PO45.BackColor = System.Drawing.Color.White
        Me.R_PO45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R_PO45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R_PO45.ForeColor = System.Drawing.Color.Brown
        Me.R_PO45.Location = New System.Drawing.Point(76, 76)
        Me.R_PO45.Name = "R_PO45"
        Me.R_PO45.ReadOnly = True
        Me.R_PO45.Size = New System.Drawing.Size(52, 21)
        Me.R_PO45.TabIndex = 4
        Me.R_PO45.TabStop = False
        Me.R_PO45.Text = ""
        Me.R_PO45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Shows image 25 of ImageList2 on black, 64x64 at x 152..216. Label158 draws from the same
        ' list at index 4, so reordering ImageList2 changes the pictures in both places.
        Me.LPO45.BackColor = System.Drawing.Color.Black
        Me.LPO45.ImageIndex = 25
        Me.LPO45.ImageList = Me.ImageList2
        Me.LPO45.Location = New System.Drawing.Point(152, 24)
        Me.LPO45.Name = "LPO45"
        Me.LPO45.Size = New System.Drawing.Size(64, 64)
        Me.LPO45.TabIndex = 41
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label148.Location = New System.Drawing.Point(228, 60)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(36, 24)
        Me.Label148.TabIndex = 3
        Me.Label148.Text = "КМС="
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Read-only pressure-loss result. It uses bold dark-red text, unlike the brown of other
        ' results. TabIndex is 0, but TabStop False keeps it out of Tab order.
        Me.mes_po45.BackColor = System.Drawing.Color.White
        Me.mes_po45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_po45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_po45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mes_po45.Location = New System.Drawing.Point(264, 84)
        Me.mes_po45.Name = "mes_po45"
        Me.mes_po45.ReadOnly = True
        Me.mes_po45.Size = New System.Drawing.Size(44, 22)
        Me.mes_po45.TabIndex = 0
        Me.mes_po45.TabStop = False
        Me.mes_po45.Text = ""
        Me.mes_po45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' The Расчет button spans x 236..328 inside the 332-wide group. It uses the same flat
        ' violet style as podbor_op, with white bold text.
        Me.raschet_po45.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raschet_po45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.raschet_po45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet_po45.ForeColor = System.Drawing.Color.White
        Me.raschet_po45.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.raschet_po45.Location = New System.Drawing.Point(236, 20)
        Me.raschet_po45.Name = "raschet_po45"
        Me.raschet_po45.Size = New System.Drawing.Size(92, 36)
        Me.raschet_po45.TabIndex = 8
        Me.raschet_po45.Text = "Расчет"
        ' Editable coefficient box next to КМС= (Label148 ends at 228+36=264, where this box
        ' begins). It starts empty and, unlike the other inputs, uses a plain white back with
        ' regular black text. It is not ReadOnly, so the user can type into it.
        Me.kms_po45.BackColor = System.Drawing.Color.White
        Me.kms_po45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_po45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_po45.ForeColor = System.Drawing.Color.Black
        Me.kms_po45.Location = New System.Drawing.Point(264, 60)
        Me.kms_po45.Name = "kms_po45"
        Me.kms_po45.Size = New System.Drawing.Size(44, 22)
        Me.kms_po45.TabIndex = 6
        Me.kms_po45.Text = ""
        Me.kms_po45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label149.Location = New System.Drawing.Point(308, 84)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(24, 24)
        Me.Label149.TabIndex = 3
        Me.Label149.Text = "Па"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' The two-line Потери давления caption spans x 220..264 and y 84..108, beside mes_po45
        ' with Па at x 308.
        Me.Label150.Location = New System.Drawing.Point(220, 84)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(44, 24)
        Me.Label150.TabIndex = 3
        Me.Label150.Text = "Потери давления"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' bet_4 holds only GroupBox18. At (8,0) with size 516x304, the group fits inside bet_4's
        ' 536x308, leaving 12 px free on the right and 4 px below.
        Me.bet_4.Controls.Add(Me.GroupBox18)
        Me.bet_4.Location = New System.Drawing.Point(92, 76)
        Me.bet_4.Name = "bet_4"
        Me.bet_4.Size = New System.Drawing.Size(536, 308)
        Me.bet_4.TabIndex = 70
        Me.GroupBox18.Controls.Add(Me.GroupBox19)
        Me.GroupBox18.Controls.Add(Me.Label162)
        Me.GroupBox18.Controls.Add(Me.g_ko)
        Me.GroupBox18.Controls.Add(Me.Label163)
        Me.GroupBox18.Controls.Add(Me.Label164)
        Me.GroupBox18.Controls.Add(Me.Label165)
        Me.GroupBox18.Controls.Add(Me.t_ko)
        Me.GroupBox18.Controls.Add(Me.GroupBox20)
        Me.GroupBox18.Controls.Add(Me.raschet_ko9045)
        Me.GroupBox18.Controls.Add(Me.GroupBox21)
        ' Navy here is ambient. Children that set no ForeColor of their own, such as GroupBox19,
        ' Label153, Label159 and Label161, inherit it, so the 90° subgroup caption and its field
        ' captions draw in navy.
        Me.GroupBox18.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox18.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(516, 304)
        Me.GroupBox18.TabIndex = 45
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Расчет отвода круглого сечения"
        Me.GroupBox19.Controls.Add(Me.Label153)
        Me.GroupBox19.Controls.Add(Me.Label158)
        Me.GroupBox19.Controls.Add(Me.D_ko90)
        Me.GroupBox19.Controls.Add(Me.Label159)
        Me.GroupBox19.Controls.Add(Me.Label160)
        Me.GroupBox19.Controls.Add(Me.mes_ko90)
        Me.GroupBox19.Controls.Add(Me.kms_ko90)
        Me.GroupBox19.Controls.Add(Me.Label161)
        Me.GroupBox19.Controls.Add(Me.Label151)
        ' GroupBox19 occupies x 228..468 and y 56..152 inside GroupBox18.
        Me.GroupBox19.Location = New System.Drawing.Point(228, 56)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(240, 96)
        Me.GroupBox19.TabIndex = 45
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Отвод 90°"
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label153.Location = New System.Drawing.Point(8, 24)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(72, 16)
        Me.Label153.TabIndex = 14
        Me.Label153.Text = "Диаметр D="
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Image 4 of ImageList2 on black at x 168..232, 64x76, fits inside GroupBox19's 240 px
        ' width.
        Me.Label158.BackColor = System.Drawing.Color.Black
        Me.Label158.ImageIndex = 4
        Me.Label158.ImageList = Me.ImageList2
        Me.Label158.Location = New System.Drawing.Point(168, 12)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(64, 76)
        Me.Label158.TabIndex = 41
        ' Read-only diameter result. Its unit caption Label151 (мм) starts at x 136, 4 px after
        ' the box ends at 80+52=132.
        Me.D_ko90.BackColor = System.Drawing.Color.White
        Me.D_ko90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_ko90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.D_ko90.ForeColor = System.Drawing.Color.Brown
        Me.D_ko90.Location = New System.Drawing.Point(80, 20)
        Me.D_ko90.Name = "D_ko90"
        Me.D_ko90.ReadOnly = True
        Me.D_ko90.Size = New System.Drawing.Size(52, 21)
        Me.D_ko90.TabIndex = 4
        Me.D_ko90.TabStop = False
        Me.D_ko90.Text = ""
        Me.D_ko90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label159.Location = New System.Drawing.Point(12, 48)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(68, 16)
        Me.Label159.TabIndex = 3
        Me.Label159.Text = "КМС="
        ' Right alignment pushes КМС= against kms_ko90. The label spans x 12..80, and the box
        ' starts at 80.
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label160.Location = New System.Drawing.Point(136, 68)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(24, 24)
        Me.Label160.TabIndex = 3
        Me.Label160.Text = "Па"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Read-only pressure-loss result for the 90° bend, in the same bold dark-red style as
        ' mes_po45.
        Me.mes_ko90.BackColor = System.Drawing.Color.White
        Me.mes_ko90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_ko90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_ko90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mes_ko90.Location = New System.Drawing.Point(80, 68)
        Me.mes_ko90.Name = "mes_ko90"
        Me.mes_ko90.ReadOnly = True
        Me.mes_ko90.Size = New System.Drawing.Size(52, 22)
        Me.mes_ko90.TabIndex = 0
        Me.mes_ko90.TabStop = False
        Me.mes_ko90.Text = ""
        Me.mes_ko90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Editable coefficient with no border, a beige FromArgb(231,223,213) back and bold navy
        ' centered text. Its preset "0,35" uses a comma as the decimal separator, so it reads as
        ' 0.35 only under a culture that uses the comma. It is 15 px tall, against 21-22 px for
        ' bordered boxes, and fits between D_ko90 (y 20..41) and mes_ko90 (y 68..90).
        Me.kms_ko90.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.kms_ko90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kms_ko90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_ko90.ForeColor = System.Drawing.Color.Navy
        Me.kms_ko90.Location = New System.Drawing.Point(80, 48)
        Me.kms_ko90.Name = "kms_ko90"
        Me.kms_ko90.Size = New System.Drawing.Size(52, 15)
        Me.kms_ko90.TabIndex = 6
        Me.kms_ko90.Text = "0,35"
        Me.kms_ko90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label161.Location = New System.Drawing.Point(12, 68)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(68, 24)
        Me.Label161.TabIndex = 3
        Me.Label161.Text = "Потери давления"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label151.Location = New System.Drawing.Point(136, 20)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(24, 24)
        Me.Label151.TabIndex = 3
        Me.Label151.Text = "мм"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' This row repeats the g_po/t_po row of the first panel, shifted 48 px right: g_ko is at x
        ' 140 against 92, Label163 at 204 against 156, and Label164 at 380 against 332. Label162
        ' is at 72, 60 px right of Label114.
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label162.Location = New System.Drawing.Point(72, 32)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(64, 12)
        Me.Label162.TabIndex = 44
        Me.Label162.Text = "Расход G="
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Editable flow for the round-section panel, preset to 200. It has the same look and
        ' TabIndex 1 as g_po, but it lives inside GroupBox18, so its tab order is counted among
        ' that group's children.
        Me.g_ko.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.g_ko.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.g_ko.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.g_ko.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.g_ko.Location = New System.Drawing.Point(140, 24)
        Me.g_ko.Name = "g_ko"
        Me.g_ko.Size = New System.Drawing.Size(60, 25)
        Me.g_ko.TabIndex = 1
        Me.g_ko.Text = "200"
        Me.g_ko.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label163.Location = New System.Drawing.Point(204, 28)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(32, 24)
        Me.Label163.TabIndex = 7
        Me.Label163.Text = "м³/ч"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' The °C unit at x 380 follows the temperature box that completes this row.
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label164.Location = New System.Drawing.Point(380, 28)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(20, 24)
        Me.Label164.TabIndex = 13
        Me.Label164.Text = "°C"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Label165 gets the transparent back and 8.25-point regular font that the other field
        ' captions use.
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    End Sub

#End Region

End Class
