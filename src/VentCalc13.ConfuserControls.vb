Imports System.Math
Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' B21 and B22 are the only buttons of this group set up in the layout method. Both get a 76x68
    ''' size and TabStop False. B22 also draws image 22 from ImageList1 over a beige BackColor.
    ''' </summary>
    Friend WithEvents B13 As System.Windows.Forms.Button
    Friend WithEvents B15 As System.Windows.Forms.Button
    Friend WithEvents B12 As System.Windows.Forms.Button
    Friend WithEvents B14 As System.Windows.Forms.Button
    Friend WithEvents B20 As System.Windows.Forms.Button
    Friend WithEvents B23 As System.Windows.Forms.Button
    Friend WithEvents B21 As System.Windows.Forms.Button
    Friend WithEvents B22 As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    ''' <summary>
    ''' bet_23 is a Panel whose only child is groupbox33. Moving or hiding this panel therefore
    ''' moves or hides the whole confuser/diffuser calculator as one unit.
    ''' </summary>
    Friend WithEvents bet_23 As System.Windows.Forms.Panel
    Friend WithEvents groupbox33 As System.Windows.Forms.GroupBox
    Friend WithEvents raschet_dk As System.Windows.Forms.Button
    ''' <summary>
    ''' These fields mix Friend and Protected. Friend members can be reached from any code in the
    ''' assembly, while Protected ones can be reached only from this class and forms derived from
    ''' it, so changing a modifier changes which code can read the control.
    ''' </summary>
    Protected WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Protected WithEvents Label72 As System.Windows.Forms.Label
    Protected WithEvents Label71 As System.Windows.Forms.Label
    Protected WithEvents Label73 As System.Windows.Forms.Label
    ''' <summary>
    ''' LPK is a Label used as a picture cell between the two glyph labels of GroupBox13. The layout
    ''' gives it ImageList2 but no image index.
    ''' </summary>
    Friend WithEvents LPK As System.Windows.Forms.Label
    Protected WithEvents Label70 As System.Windows.Forms.Label
    Protected WithEvents Label80 As System.Windows.Forms.Label
    Protected WithEvents Label82 As System.Windows.Forms.Label
    ''' <summary>
    ''' kms_dk_k is left editable while mes_dk_k is read-only. Both sit in GroupBox13 beside the
    ''' КМС= caption and the pressure-loss caption.
    ''' </summary>
    Friend WithEvents kms_dk_k As System.Windows.Forms.TextBox
    Friend WithEvents mes_dk_k As System.Windows.Forms.TextBox
    Protected WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Protected WithEvents Label63 As System.Windows.Forms.Label
    Protected WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _a fields belong to GroupBox11 (section A) and the _b fields to GroupBox12 (section B).
    ''' Both groups use the same control set in the same order, so a change on one side normally
    ''' needs its twin on the other.
    ''' </summary>
    Protected WithEvents s_dk_a As System.Windows.Forms.TextBox
    Protected WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents v_dk_a As System.Windows.Forms.TextBox
    Protected WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents podbor_dk_a As System.Windows.Forms.Button
    Protected WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch_dk_a As System.Windows.Forms.TextBox
    Protected WithEvents Label74 As System.Windows.Forms.Label
    Protected WithEvents Label75 As System.Windows.Forms.Label
    Protected WithEvents Label77 As System.Windows.Forms.Label
    Protected WithEvents Label78 As System.Windows.Forms.Label
    ''' <summary>
    ''' vmax_dk_a and vmax_dk_b are the only editable text boxes in the two section groups. Their
    ''' starting text is 4 and 6.
    ''' </summary>
    Friend WithEvents vmax_dk_a As System.Windows.Forms.TextBox
    Protected WithEvents Label84 As System.Windows.Forms.Label
    Protected WithEvents Label85 As System.Windows.Forms.Label
    Protected WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the _k suffix, z_dk_k lives in GroupBox11 next to section A's dynamic-pressure
    ''' caption. z_dk_d plays the same role in GroupBox12.
    ''' </summary>
    Protected WithEvents z_dk_k As System.Windows.Forms.TextBox
    Protected WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Protected WithEvents Label86 As System.Windows.Forms.Label
    Protected WithEvents Label87 As System.Windows.Forms.Label
    Protected WithEvents s_dk_b As System.Windows.Forms.TextBox
    Protected WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents v_dk_b As System.Windows.Forms.TextBox
    Protected WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents podbor_dk_b As System.Windows.Forms.Button
    Protected WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch_dk_b As System.Windows.Forms.TextBox
    Protected WithEvents Label91 As System.Windows.Forms.Label
    Protected WithEvents Label92 As System.Windows.Forms.Label
    Protected WithEvents Label93 As System.Windows.Forms.Label
    Protected WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents vmax_dk_b As System.Windows.Forms.TextBox
    Protected WithEvents Label95 As System.Windows.Forms.Label
    Protected WithEvents Label96 As System.Windows.Forms.Label
    Protected WithEvents Label104 As System.Windows.Forms.Label
    Protected WithEvents z_dk_d As System.Windows.Forms.TextBox
    Protected WithEvents Label106 As System.Windows.Forms.Label
    Protected WithEvents Label97 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. Assigning a new instance to the
    ''' field detaches those handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents g_dk As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Protected WithEvents Label100 As System.Windows.Forms.Label
    Protected WithEvents Label101 As System.Windows.Forms.Label
    Protected WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents LPD As System.Windows.Forms.Label
    Protected WithEvents Label103 As System.Windows.Forms.Label
#End Region
End Class
