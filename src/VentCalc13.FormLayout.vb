Option Strict Off
Option Explicit On

Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeFormLayout()
        ' Two navy headings split the group: Label322 at y 16 heads the input fields, and this one
        ' at y 140 heads the fields that show the values actually reached.
        Me.Label321.ForeColor = System.Drawing.Color.Navy
        Me.Label321.Location = New System.Drawing.Point(4, 140)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(160, 12)
        Me.Label321.TabIndex = 14
        Me.Label321.Text = "Фактические параметры:"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label322.BackColor = System.Drawing.Color.Transparent
        ' Every font here passes GDI character set 204, the Cyrillic set, so the Russian captions
        ' render with the right glyphs instead of depending on the system default.
        Me.Label322.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.Navy
        Me.Label322.Location = New System.Drawing.Point(4, 16)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(156, 12)
        Me.Label322.TabIndex = 14
        Me.Label322.Text = "Исходные параметры:"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label323.BackColor = System.Drawing.Color.Transparent
        Me.Label323.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        ' Label323 spans x 8 to 72, z_drd spans 72 to 128, and Label324 starts at 128. Together
        ' they form one row of caption, value box and unit with no gaps between them.
        Me.Label323.Location = New System.Drawing.Point(8, 204)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(64, 20)
        Me.Label323.TabIndex = 3
        Me.Label323.Text = "Дин. давл="
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label324.BackColor = System.Drawing.Color.Transparent
        Me.Label324.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label324.Location = New System.Drawing.Point(128, 200)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(24, 28)
        Me.Label324.TabIndex = 3
        Me.Label324.Text = "Па"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' The box is read-only and has TabStop off, so it only shows a computed pressure: the user
        ' can neither type into it nor tab into it. Only code can change its text.
        Me.z_drd.BackColor = System.Drawing.Color.White
        Me.z_drd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z_drd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.z_drd.ForeColor = System.Drawing.Color.Brown
        Me.z_drd.Location = New System.Drawing.Point(72, 204)
        Me.z_drd.Name = "z_drd"
        Me.z_drd.ReadOnly = True
        Me.z_drd.Size = New System.Drawing.Size(56, 21)
        Me.z_drd.TabIndex = 11
        Me.z_drd.TabStop = False
        Me.z_drd.Text = ""
        Me.z_drd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' The flat style with a blue underlined font makes this option look like a hyperlink
        ' rather than a standard radio button, yet it still takes part in the tab order.
        Me.pryam_drd.Cursor = System.Windows.Forms.Cursors.Default
        Me.pryam_drd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pryam_drd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.pryam_drd.ForeColor = System.Drawing.Color.Blue
        Me.pryam_drd.Location = New System.Drawing.Point(76, 92)
        Me.pryam_drd.Name = "pryam_drd"
        Me.pryam_drd.Size = New System.Drawing.Size(88, 16)
        Me.pryam_drd.TabIndex = 6
        Me.pryam_drd.TabStop = True
        Me.pryam_drd.Text = "Прямоугол."
        Me.Label325.BackColor = System.Drawing.Color.Transparent
        Me.Label325.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label325.Location = New System.Drawing.Point(24, 276)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(332, 28)
        Me.Label325.TabIndex = 44
        ' The caption is two string literals joined with a line continuation, and the 332 by 28
        ' box gives it room to wrap onto a second line.
        Me.Label325.Text = "Расчет производится по формуле из таб.VII.13 п.7 Справочника по теплоснабжению и" & _
        " вентиляции Р.В.Щекина"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ' Label263 and Label305 use a symbol font, character set 2, so their one-character texts
        ' draw as glyphs from that font. With widths 20 and 24 from x 596 and x 616, they fill the
        ' top-right corner up to the 640-pixel client width.
        Me.Label263.BackColor = System.Drawing.Color.Blue
        Me.Label263.Font = New System.Drawing.Font("Wingdings", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.White
        Me.Label263.Location = New System.Drawing.Point(596, 0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(20, 20)
        Me.Label263.TabIndex = 77
        Me.Label263.Text = "Þ"
        Me.Label305.BackColor = System.Drawing.Color.Blue
        Me.Label305.Font = New System.Drawing.Font("Wingdings", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.White
        Me.Label305.Location = New System.Drawing.Point(616, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(24, 20)
        Me.Label305.TabIndex = 77
        Me.Label305.Text = "x"
        ' This base size is the font size the layout was designed against, and WinForms scales the
        ' controls from it when the runtime font differs.
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ' The form background is built from three byte components, each widened to Integer for
        ' FromArgb.
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(640, 480)
        ' Controls later in this collection sit lower in the z-order, so where controls overlap,
        ' the group added first stays in front of the ones added after it.
        Me.Controls.Add(Me.alef_main_gr)
        Me.Controls.Add(Me.bet_23)
        Me.Controls.Add(Me.bet_4)
        Me.Controls.Add(Me.bet_5)
        Me.Controls.Add(Me.bet_6)
        Me.Controls.Add(Me.bet_7)
        Me.Controls.Add(Me.bet_01)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.alef_kalor)
        ' The two corner labels are added after several large groups, so any of those groups that
        ' overlaps the corner would cover them.
        Me.Controls.Add(Me.Label305)
        Me.Controls.Add(Me.Label263)
        Me.Controls.Add(Me.alef_ve)
        Me.Controls.Add(Me.alef_info)
        Me.Controls.Add(Me.bet_8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.m_k_1)
        Me.Controls.Add(Me.m_k_2)
        Me.Controls.Add(Me.m_k_3)
        Me.Controls.Add(Me.m_k_4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.m_k_7)
        Me.Controls.Add(Me.m_k_8)
        Me.Controls.Add(Me.alef_perechen)
        ' With no border the form has no system title bar or resize frame, so it keeps the fixed
        ' 640 by 480 size and is centred on screen at startup.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "VentCalc13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vent-Calc V1.3"
        ' Each container's layout is resumed with False, which clears the suspended state without
        ' running a layout pass straight away. The nested group boxes are resumed together with
        ' their parent panels.
        Me.bet_5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.bet_4.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.alef_main_gr.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.bet_23.ResumeLayout(False)
        Me.groupbox33.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.bet_01.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.bet_8.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.alef_perechen.ResumeLayout(False)
        Me.alef_kalor.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.alef_info.ResumeLayout(False)
        Me.alef_ve.ResumeLayout(False)
        Me.bet_6.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.bet_7.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        ' The form itself is resumed last, after all of its children, so the layout deferred for
        ' the whole form runs at most once rather than once for each container.
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
