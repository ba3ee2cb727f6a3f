Imports VC13.form_proto
Imports VC13.Module1
Imports VC13.Module2

Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeFittingButtonsLayout()
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(240, 32)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(92, 16)
        Me.Label165.TabIndex = 14
        Me.Label165.Text = "Температура t= "
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        't_ko
        '
        Me.t_ko.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t_ko.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_ko.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.t_ko.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.t_ko.Location = New System.Drawing.Point(332, 28)
        Me.t_ko.Name = "t_ko"
        Me.t_ko.Size = New System.Drawing.Size(48, 21)
        Me.t_ko.TabIndex = 2
        Me.t_ko.Text = "20"
        Me.t_ko.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label166)
        Me.GroupBox20.Controls.Add(Me.Label167)
        Me.GroupBox20.Controls.Add(Me.s_ko)
        Me.GroupBox20.Controls.Add(Me.Label168)
        Me.GroupBox20.Controls.Add(Me.v_ko)
        Me.GroupBox20.Controls.Add(Me.Label169)
        Me.GroupBox20.Controls.Add(Me.podbor_ko)
        Me.GroupBox20.Controls.Add(Me.Label170)
        Me.GroupBox20.Controls.Add(Me.ComboBox6)
        Me.GroupBox20.Controls.Add(Me.srasch_ko)
        Me.GroupBox20.Controls.Add(Me.Label171)
        Me.GroupBox20.Controls.Add(Me.Label172)
        Me.GroupBox20.Controls.Add(Me.Label173)
        Me.GroupBox20.Controls.Add(Me.Label174)
        Me.GroupBox20.Controls.Add(Me.vmax_ko)
        Me.GroupBox20.Controls.Add(Me.Label175)
        Me.GroupBox20.Controls.Add(Me.Label176)
        Me.GroupBox20.Controls.Add(Me.Label177)
        Me.GroupBox20.Controls.Add(Me.Label178)
        Me.GroupBox20.Controls.Add(Me.z_ko)
        Me.GroupBox20.Location = New System.Drawing.Point(56, 56)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(168, 232)
        Me.GroupBox20.TabIndex = 16
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Определить сечение"
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label166.Location = New System.Drawing.Point(4, 156)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(68, 16)
        Me.Label166.TabIndex = 17
        Me.Label166.Text = "Сечение S="
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label167.Location = New System.Drawing.Point(4, 172)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(68, 32)
        Me.Label167.TabIndex = 19
        Me.Label167.Text = "Скорость в сечении V ="
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        's_ko
        '
        Me.s_ko.BackColor = System.Drawing.Color.White
        Me.s_ko.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.s_ko.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.s_ko.ForeColor = System.Drawing.Color.Brown
        Me.s_ko.Location = New System.Drawing.Point(72, 156)
        Me.s_ko.Name = "s_ko"
        Me.s_ko.ReadOnly = True
        Me.s_ko.Size = New System.Drawing.Size(56, 21)
        Me.s_ko.TabIndex = 15
        Me.s_ko.TabStop = False
        Me.s_ko.Text = ""
        Me.s_ko.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label168.Location = New System.Drawing.Point(128, 180)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(28, 24)
        Me.Label168.TabIndex = 20
        Me.Label168.Text = "м/c"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'v_ko
        '
        Me.v_ko.BackColor = System.Drawing.Color.White
        Me.v_ko.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.v_ko.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v_ko.ForeColor = System.Drawing.Color.Brown
        Me.v_ko.Location = New System.Drawing.Point(72, 180)
        Me.v_ko.Name = "v_ko"
        Me.v_ko.ReadOnly = True
        Me.v_ko.Size = New System.Drawing.Size(56, 21)
        Me.v_ko.TabIndex = 16
        Me.v_ko.TabStop = False
        Me.v_ko.Text = ""
        Me.v_ko.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label169.Location = New System.Drawing.Point(128, 156)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(32, 24)
        Me.Label169.TabIndex = 18
        Me.Label169.Text = "мм²"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'podbor_ko
        '
        Me.podbor_ko.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.podbor_ko.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.podbor_ko.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.podbor_ko.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.podbor_ko.Location = New System.Drawing.Point(4, 104)
        Me.podbor_ko.Name = "podbor_ko"
        Me.podbor_ko.Size = New System.Drawing.Size(52, 24)
        Me.podbor_ko.TabIndex = 13
        Me.podbor_ko.Text = "Подбор"
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Navy
        Me.Label170.Location = New System.Drawing.Point(8, 84)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(156, 12)
        Me.Label170.TabIndex = 14
        Me.Label170.Text = "Определить типоразмер:"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox6
        '
        Me.ComboBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ComboBox6.Location = New System.Drawing.Point(56, 104)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(104, 26)
        Me.ComboBox6.TabIndex = 4
        '
        'srasch_ko
        '
        Me.srasch_ko.BackColor = System.Drawing.Color.White
        Me.srasch_ko.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srasch_ko.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.srasch_ko.ForeColor = System.Drawing.Color.Brown
        Me.srasch_ko.Location = New System.Drawing.Point(76, 56)
        Me.srasch_ko.Name = "srasch_ko"
        Me.srasch_ko.ReadOnly = True
        Me.srasch_ko.Size = New System.Drawing.Size(56, 21)
        Me.srasch_ko.TabIndex = 4
        Me.srasch_ko.TabStop = False
        Me.srasch_ko.Text = ""
        Me.srasch_ko.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label171.Location = New System.Drawing.Point(132, 32)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(32, 20)
        Me.Label171.TabIndex = 8
        Me.Label171.Text = "м/c"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label172.Location = New System.Drawing.Point(4, 32)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(68, 24)
        Me.Label172.TabIndex = 11
        Me.Label172.Text = "Ограничить скорость V="
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label173.Location = New System.Drawing.Point(132, 56)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(28, 20)
        Me.Label173.TabIndex = 9
        Me.Label173.Text = "мм²"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label174.Location = New System.Drawing.Point(4, 56)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(68, 24)
        Me.Label174.TabIndex = 10
        Me.Label174.Text = "Расчетное сечение S="
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vmax_ko
        '
        Me.vmax_ko.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.vmax_ko.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vmax_ko.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vmax_ko.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.vmax_ko.Location = New System.Drawing.Point(76, 32)
        Me.vmax_ko.Name = "vmax_ko"
        Me.vmax_ko.Size = New System.Drawing.Size(56, 21)
        Me.vmax_ko.TabIndex = 3
        Me.vmax_ko.Text = "4"
        Me.vmax_ko.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Navy
        Me.Label175.Location = New System.Drawing.Point(4, 136)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(160, 14)
        Me.Label175.TabIndex = 14
        Me.Label175.Text = "Фактические параметры:"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Navy
        Me.Label176.Location = New System.Drawing.Point(4, 16)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(156, 12)
        Me.Label176.TabIndex = 14
        Me.Label176.Text = "Исходные параметры:"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label177.Location = New System.Drawing.Point(8, 204)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(64, 20)
        Me.Label177.TabIndex = 3
        Me.Label177.Text = "Дин. давл="
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label178.Location = New System.Drawing.Point(128, 200)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(24, 28)
        Me.Label178.TabIndex = 3
        Me.Label178.Text = "Па"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'z_ko
        '
        Me.z_ko.BackColor = System.Drawing.Color.White
        Me.z_ko.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z_ko.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_ko.ForeColor = System.Drawing.Color.Brown
        Me.z_ko.Location = New System.Drawing.Point(72, 204)
        Me.z_ko.Name = "z_ko"
        Me.z_ko.ReadOnly = True
        Me.z_ko.Size = New System.Drawing.Size(56, 21)
        Me.z_ko.TabIndex = 16
        Me.z_ko.TabStop = False
        Me.z_ko.Text = ""
        Me.z_ko.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'raschet_ko9045
        '
        Me.raschet_ko9045.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raschet_ko9045.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.raschet_ko9045.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet_ko9045.ForeColor = System.Drawing.Color.White
        Me.raschet_ko9045.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.raschet_ko9045.Location = New System.Drawing.Point(292, 256)
        Me.raschet_ko9045.Name = "raschet_ko9045"
        Me.raschet_ko9045.Size = New System.Drawing.Size(124, 24)
        Me.raschet_ko9045.TabIndex = 5
        Me.raschet_ko9045.Text = "Расчет"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label152)
        Me.GroupBox21.Controls.Add(Me.Label154)
        Me.GroupBox21.Controls.Add(Me.D_ko45)
        Me.GroupBox21.Controls.Add(Me.Label155)
        Me.GroupBox21.Controls.Add(Me.Label156)
        Me.GroupBox21.Controls.Add(Me.mes_ko45)
        Me.GroupBox21.Controls.Add(Me.kms_ko45)
        Me.GroupBox21.Controls.Add(Me.Label157)
        Me.GroupBox21.Controls.Add(Me.Label179)
        Me.GroupBox21.Location = New System.Drawing.Point(228, 152)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(240, 96)
        Me.GroupBox21.TabIndex = 45
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Отвод 45°"
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label152.Location = New System.Drawing.Point(8, 24)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(72, 16)
        Me.Label152.TabIndex = 14
        Me.Label152.Text = "Диаметр D="
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Black
        Me.Label154.ImageIndex = 24
        Me.Label154.ImageList = Me.ImageList2
        Me.Label154.Location = New System.Drawing.Point(168, 12)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(64, 76)
        Me.Label154.TabIndex = 41
        '
        'D_ko45
        '
        Me.D_ko45.BackColor = System.Drawing.Color.White
        Me.D_ko45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_ko45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.D_ko45.ForeColor = System.Drawing.Color.Brown
        Me.D_ko45.Location = New System.Drawing.Point(80, 20)
        Me.D_ko45.Name = "D_ko45"
        Me.D_ko45.ReadOnly = True
        Me.D_ko45.Size = New System.Drawing.Size(52, 21)
        Me.D_ko45.TabIndex = 4
        Me.D_ko45.TabStop = False
        Me.D_ko45.Text = ""
        Me.D_ko45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label155.Location = New System.Drawing.Point(12, 48)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(68, 16)
        Me.Label155.TabIndex = 3
        Me.Label155.Text = "КМС="
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label156.Location = New System.Drawing.Point(136, 68)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(24, 24)
        Me.Label156.TabIndex = 3
        Me.Label156.Text = "Па"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mes_ko45
        '
        Me.mes_ko45.BackColor = System.Drawing.Color.White
        Me.mes_ko45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_ko45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_ko45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mes_ko45.Location = New System.Drawing.Point(80, 68)
        Me.mes_ko45.Name = "mes_ko45"
        Me.mes_ko45.ReadOnly = True
        Me.mes_ko45.Size = New System.Drawing.Size(52, 22)
        Me.mes_ko45.TabIndex = 0
        Me.mes_ko45.TabStop = False
        Me.mes_ko45.Text = ""
        Me.mes_ko45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kms_ko45
        '
        Me.kms_ko45.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.kms_ko45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kms_ko45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_ko45.ForeColor = System.Drawing.Color.Navy
        Me.kms_ko45.Location = New System.Drawing.Point(80, 48)
        Me.kms_ko45.Name = "kms_ko45"
        Me.kms_ko45.Size = New System.Drawing.Size(52, 15)
        Me.kms_ko45.TabIndex = 6
        Me.kms_ko45.Text = "0,23"
        Me.kms_ko45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label157.Location = New System.Drawing.Point(12, 68)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(68, 24)
        Me.Label157.TabIndex = 3
        Me.Label157.Text = "Потери давления"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label179.Location = New System.Drawing.Point(136, 20)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(24, 24)
        Me.Label179.TabIndex = 3
        Me.Label179.Text = "мм"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'alef_main_gr
        '
        Me.alef_main_gr.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.alef_main_gr.Controls.Add(Me.Label19)
        Me.alef_main_gr.Controls.Add(Me.hide_bets)
        Me.alef_main_gr.Controls.Add(Me.Label68)
        Me.alef_main_gr.Controls.Add(Me.GroupBox7)
        Me.alef_main_gr.Controls.Add(Me.Label18)
        Me.alef_main_gr.Controls.Add(Me.Label20)
        Me.alef_main_gr.Controls.Add(Me.Label21)
        Me.alef_main_gr.Controls.Add(Me.GroupBox9)
        Me.alef_main_gr.Controls.Add(Me.GroupBox8)
        Me.alef_main_gr.Controls.Add(Me.Label67)
        Me.alef_main_gr.Location = New System.Drawing.Point(88, 24)
        Me.alef_main_gr.Name = "alef_main_gr"
        Me.alef_main_gr.Size = New System.Drawing.Size(544, 364)
        Me.alef_main_gr.TabIndex = 66
        '
        'hide_bets
        '
        Me.hide_bets.BackColor = System.Drawing.Color.Blue
        Me.hide_bets.Font = New System.Drawing.Font("Wingdings", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.hide_bets.ForeColor = System.Drawing.Color.White
        Me.hide_bets.Location = New System.Drawing.Point(512, 12)
        Me.hide_bets.Name = "hide_bets"
        Me.hide_bets.Size = New System.Drawing.Size(24, 24)
        Me.hide_bets.TabIndex = 0
        Me.hide_bets.Text = "Ã"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(96, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(348, 28)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "на основании ВСН 353-86 ""Проектирование и применение воздуховодов из унифицирова" & _
        "нных деталей"""
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.GroupBox7.Controls.Add(Me.B10)
        Me.GroupBox7.Controls.Add(Me.B8)
        Me.GroupBox7.Controls.Add(Me.B11)
        Me.GroupBox7.Controls.Add(Me.B9)
        Me.GroupBox7.Controls.Add(Me.B17)
        Me.GroupBox7.Controls.Add(Me.B19)
        Me.GroupBox7.Controls.Add(Me.B16)
        Me.GroupBox7.Controls.Add(Me.B18)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(196, 52)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(328, 152)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Узлы ответвления по схеме I"
        '
        'B10
        '
        Me.B10.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B10.ImageIndex = 10
        Me.B10.ImageList = Me.ImageList1
        Me.B10.Location = New System.Drawing.Point(8, 80)
        Me.B10.Name = "B10"
        Me.B10.Size = New System.Drawing.Size(76, 68)
        Me.B10.TabIndex = 0
        Me.B10.TabStop = False
        '
        'B8
        '
        Me.B8.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B8.ImageIndex = 8
        Me.B8.ImageList = Me.ImageList1
        Me.B8.Location = New System.Drawing.Point(8, 12)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(76, 68)
        Me.B8.TabIndex = 0
        Me.B8.TabStop = False
        '
        'B11
        '
        Me.B11.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B11.ImageIndex = 11
        Me.B11.ImageList = Me.ImageList1
        Me.B11.Location = New System.Drawing.Point(84, 80)
        Me.B11.Name = "B11"
        Me.B11.Size = New System.Drawing.Size(76, 68)
        Me.B11.TabIndex = 0
        Me.B11.TabStop = False
        '
        'B9
        '
        Me.B9.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B9.ImageIndex = 9
        Me.B9.ImageList = Me.ImageList1
        Me.B9.Location = New System.Drawing.Point(84, 12)
        Me.B9.Name = "B9"
        Me.B9.Size = New System.Drawing.Size(76, 68)
        Me.B9.TabIndex = 0
        Me.B9.TabStop = False
        '
        'B17
        '
        Me.B17.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B17.ImageIndex = 17
        Me.B17.ImageList = Me.ImageList1
        Me.B17.Location = New System.Drawing.Point(244, 12)
        Me.B17.Name = "B17"
        Me.B17.Size = New System.Drawing.Size(76, 68)
        Me.B17.TabIndex = 0
        Me.B17.TabStop = False
        '
        'B19
        '
        Me.B19.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B19.ImageIndex = 19
        Me.B19.ImageList = Me.ImageList1
        Me.B19.Location = New System.Drawing.Point(244, 80)
        Me.B19.Name = "B19"
        Me.B19.Size = New System.Drawing.Size(76, 68)
        Me.B19.TabIndex = 0
        Me.B19.TabStop = False
        '
        'B16
        '
        Me.B16.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B16.ImageIndex = 16
        Me.B16.ImageList = Me.ImageList1
        Me.B16.Location = New System.Drawing.Point(168, 12)
        Me.B16.Name = "B16"
        Me.B16.Size = New System.Drawing.Size(76, 68)
        Me.B16.TabIndex = 0
        Me.B16.TabStop = False
        '
        'B18
        '
        Me.B18.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B18.ImageIndex = 18
        Me.B18.ImageList = Me.ImageList1
        Me.B18.Location = New System.Drawing.Point(168, 80)
        Me.B18.Name = "B18"
        Me.B18.Size = New System.Drawing.Size(76, 68)
        Me.B18.TabIndex = 0
        Me.B18.TabStop = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(540, 4)
        Me.Label18.TabIndex = 59
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(0, 360)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(544, 4)
        Me.Label19.TabIndex = 60
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(4, 360)
        Me.Label20.TabIndex = 57
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(540, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(4, 360)
        Me.Label21.TabIndex = 58
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.GroupBox9.Controls.Add(Me.B0)
        Me.GroupBox9.Controls.Add(Me.B1)
        Me.GroupBox9.Controls.Add(Me.B2)
        Me.GroupBox9.Controls.Add(Me.B3)
        Me.GroupBox9.Controls.Add(Me.B4)
        Me.GroupBox9.Controls.Add(Me.B5)
        Me.GroupBox9.Controls.Add(Me.B6)
        Me.GroupBox9.Controls.Add(Me.B7)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(20, 52)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(168, 292)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Проходные участки"
        '
        'B0
        '
        Me.B0.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B0.ImageIndex = 0
        Me.B0.ImageList = Me.ImageList1
        Me.B0.Location = New System.Drawing.Point(8, 16)
        Me.B0.Name = "B0"
        Me.B0.Size = New System.Drawing.Size(76, 68)
        Me.B0.TabIndex = 0
        Me.B0.TabStop = False
        '
        'B1
        '
        Me.B1.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B1.ImageIndex = 1
        Me.B1.ImageList = Me.ImageList1
        Me.B1.Location = New System.Drawing.Point(84, 16)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(76, 68)
        Me.B1.TabIndex = 0
        Me.B1.TabStop = False
        '
        'B2
        '
        Me.B2.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B2.ImageIndex = 2
        Me.B2.ImageList = Me.ImageList1
        Me.B2.Location = New System.Drawing.Point(8, 84)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(76, 68)
        Me.B2.TabIndex = 0
        Me.B2.TabStop = False
        '
        'B3
        '
        Me.B3.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B3.ImageIndex = 3
        Me.B3.ImageList = Me.ImageList1
        Me.B3.Location = New System.Drawing.Point(84, 84)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(76, 68)
        Me.B3.TabIndex = 0
        Me.B3.TabStop = False
        '
        'B4
        '
        Me.B4.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B4.ImageIndex = 4
        Me.B4.ImageList = Me.ImageList1
        Me.B4.Location = New System.Drawing.Point(8, 152)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(76, 68)
        Me.B4.TabIndex = 0
        Me.B4.TabStop = False
        '
        'B5
        '
        Me.B5.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B5.ImageIndex = 5
        Me.B5.ImageList = Me.ImageList1
        Me.B5.Location = New System.Drawing.Point(84, 152)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(76, 68)
        Me.B5.TabIndex = 0
        Me.B5.TabStop = False
        '
        'B6
        '
        Me.B6.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B6.ImageIndex = 6
        Me.B6.ImageList = Me.ImageList1
        Me.B6.Location = New System.Drawing.Point(8, 220)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(76, 68)
        Me.B6.TabIndex = 0
        Me.B6.TabStop = False
        '
        'B7
        '
        Me.B7.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B7.ImageIndex = 7
        Me.B7.ImageList = Me.ImageList1
        Me.B7.Location = New System.Drawing.Point(84, 220)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(76, 68)
        Me.B7.TabIndex = 0
        Me.B7.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.GroupBox8.Controls.Add(Me.B13)
        Me.GroupBox8.Controls.Add(Me.B15)
        Me.GroupBox8.Controls.Add(Me.B12)
        Me.GroupBox8.Controls.Add(Me.B14)
        Me.GroupBox8.Controls.Add(Me.B20)
        Me.GroupBox8.Controls.Add(Me.B23)
        Me.GroupBox8.Controls.Add(Me.B21)
        Me.GroupBox8.Controls.Add(Me.B22)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(196, 204)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(328, 152)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Узлы ответвления по схеме II"
        '
        'B13
        '
        Me.B13.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B13.ImageIndex = 13
        Me.B13.ImageList = Me.ImageList1
        Me.B13.Location = New System.Drawing.Point(84, 12)
        Me.B13.Name = "B13"
        Me.B13.Size = New System.Drawing.Size(76, 68)
        Me.B13.TabIndex = 0
        Me.B13.TabStop = False
        '
        'B15
        '
        Me.B15.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B15.ImageIndex = 15
        Me.B15.ImageList = Me.ImageList1
        Me.B15.Location = New System.Drawing.Point(84, 80)
        Me.B15.Name = "B15"
        Me.B15.Size = New System.Drawing.Size(76, 68)
        Me.B15.TabIndex = 0
        Me.B15.TabStop = False
        '
        'B12
        '
        Me.B12.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B12.ImageIndex = 12
        Me.B12.ImageList = Me.ImageList1
        Me.B12.Location = New System.Drawing.Point(8, 12)
        Me.B12.Name = "B12"
        Me.B12.Size = New System.Drawing.Size(76, 68)
        Me.B12.TabIndex = 0
        Me.B12.TabStop = False
        '
        'B14
        '
        Me.B14.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B14.ImageIndex = 14
        Me.B14.ImageList = Me.ImageList1
        Me.B14.Location = New System.Drawing.Point(8, 80)
        Me.B14.Name = "B14"
        Me.B14.Size = New System.Drawing.Size(76, 68)
        Me.B14.TabIndex = 0
        Me.B14.TabStop = False
        '
        'B20
        '
        Me.B20.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B20.ImageIndex = 20
        Me.B20.ImageList = Me.ImageList1
        Me.B20.Location = New System.Drawing.Point(168, 12)
        Me.B20.Name = "B20"
        Me.B20.Size = New System.Drawing.Size(76, 68)
        Me.B20.TabIndex = 0
        Me.B20.TabStop = False
        '
        'B23
        '
        Me.B23.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B23.ImageIndex = 23
        Me.B23.ImageList = Me.ImageList1
        Me.B23.Location = New System.Drawing.Point(244, 80)
        Me.B23.Name = "B23"
        Me.B23.Size = New System.Drawing.Size(76, 68)
        Me.B23.TabIndex = 0
        Me.B23.TabStop = False
        '
        'B21
        '
        Me.B21.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.B21.ImageIndex = 21
        Me.B21.ImageList = Me.ImageList1
        Me.B21.Location = New System.Drawing.Point(244, 12)
    End Sub

#End Region

End Class
