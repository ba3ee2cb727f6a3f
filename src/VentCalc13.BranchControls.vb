Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " "

    ''' <summary>
    ''' Label57 and Label58 are placed in GroupBox4 by InitializeBranchLayout, as the captions
    ''' beside mes and z.
    ''' </summary>
    Protected WithEvents Label57 As System.Windows.Forms.Label
    Protected WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' bet_8 is the panel that holds GroupBox22, the container for every leg control of the branch
    ''' calculation.
    ''' </summary>
    Friend WithEvents bet_8 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The leg combos hold each leg's chosen section. An index of -1 means none chosen: testelement
    ''' then gives that leg A's type, and clear_XD resets D to -1.
    ''' </summary>
    Friend WithEvents X_Combo_D As System.Windows.Forms.ComboBox
    Friend WithEvents X_Combo_C As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' OUTTEXT8 receives the report written by testelement, and each check clears it before
    ''' writing.
    ''' </summary>
    Friend WithEvents OUTTEXT8 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Protected WithEvents XN_SA As System.Windows.Forms.Label
    Friend WithEvents XXX_N As System.Windows.Forms.Label
    Protected WithEvents XN_A As System.Windows.Forms.Label
    Protected WithEvents XN_B As System.Windows.Forms.Label
    Protected WithEvents XN_C As System.Windows.Forms.Label
    Protected WithEvents XN_D As System.Windows.Forms.Label
    Protected WithEvents XN_SB As System.Windows.Forms.Label
    Protected WithEvents XN_SD As System.Windows.Forms.Label
    Protected WithEvents XN_SC As System.Windows.Forms.Label
    ''' <summary>
    ''' clear_X_ABCD disables the six X_ras_ buttons. testelement enables them together only when
    ''' every area ratio is in range.
    ''' </summary>
    Friend WithEvents X_ras_N_AB As System.Windows.Forms.Button
    Friend WithEvents X_Combo_B As System.Windows.Forms.ComboBox
    Friend WithEvents X_Combo_A As System.Windows.Forms.ComboBox
    Protected WithEvents Label195 As System.Windows.Forms.Label
    ''' <summary>
    ''' The podbor_ and raschet_ subs fill the area boxes from s. testelement may overwrite them
    ''' with "0" or, for B, with A's area.
    ''' </summary>
    Protected WithEvents X_s_D As System.Windows.Forms.TextBox
    Protected WithEvents X_CCC As System.Windows.Forms.Label
    ''' <summary>
    ''' The user types the flows. testelement converts them with CLng and requires A's flow to equal
    ''' the sum of B, C and D.
    ''' </summary>
    Friend WithEvents X_G_A As System.Windows.Forms.TextBox
    Protected WithEvents Label189 As System.Windows.Forms.Label
    Protected WithEvents X_AAA As System.Windows.Forms.Label
    Friend WithEvents X_G_B As System.Windows.Forms.TextBox
    Protected WithEvents X_s_A As System.Windows.Forms.TextBox
    Friend WithEvents X_G_C As System.Windows.Forms.TextBox
    Protected WithEvents Label200 As System.Windows.Forms.Label
    Protected WithEvents X_v_B As System.Windows.Forms.TextBox
    Protected WithEvents Label202 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Visible property of X_DDD and X_BBB also serves as the layout flag. testelement checks
    ''' leg D, and keeps B's flow, only while these labels are shown.
    ''' </summary>
    Protected WithEvents X_DDD As System.Windows.Forms.Label
    ''' <summary>
    ''' The dynamic-pressure boxes take z after press runs. Each click handler multiplies its
    ''' coefficient by one of them.
    ''' </summary>
    Protected WithEvents X_din_A As System.Windows.Forms.TextBox
    Protected WithEvents X_BBB As System.Windows.Forms.Label
    Protected WithEvents X_din_C As System.Windows.Forms.TextBox
    Protected WithEvents X_din_D As System.Windows.Forms.TextBox
    Protected WithEvents X_s_C As System.Windows.Forms.TextBox
    Protected WithEvents X_din_B As System.Windows.Forms.TextBox
    Friend WithEvents X_podb_A As System.Windows.Forms.Button
    Friend WithEvents X_G_D As System.Windows.Forms.TextBox
    Friend WithEvents X_podb_C As System.Windows.Forms.Button
    Friend WithEvents X_podb_B As System.Windows.Forms.Button
    Protected WithEvents X_v_A As System.Windows.Forms.TextBox
    Protected WithEvents X_s_B As System.Windows.Forms.TextBox
    Protected WithEvents X_v_D As System.Windows.Forms.TextBox
    Protected WithEvents X_v_C As System.Windows.Forms.TextBox
    Friend WithEvents X_podb_D As System.Windows.Forms.Button
    Protected WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    ''' <summary>
    ''' X_t and X_vmax are shared by all legs and are copied into t and vmax before each press call.
    ''' </summary>
    Friend WithEvents X_t As System.Windows.Forms.TextBox
    Protected WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents X_vmax As System.Windows.Forms.TextBox
    Protected WithEvents Label199 As System.Windows.Forms.Label
    Protected WithEvents Label198 As System.Windows.Forms.Label
    ''' <summary>
    ''' clear_X_ABCD empties the coefficient and loss boxes whenever any leg is cleared.
    ''' </summary>
    Protected WithEvents X_kms_N_AB As System.Windows.Forms.TextBox
    Protected WithEvents X_kms_N_AC As System.Windows.Forms.TextBox
    Protected WithEvents X_kms_N_AD As System.Windows.Forms.TextBox
    Protected WithEvents Label214 As System.Windows.Forms.Label
    Protected WithEvents Label215 As System.Windows.Forms.Label
    Protected WithEvents Label216 As System.Windows.Forms.Label
    Protected WithEvents X_mes_N_AC As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_N_AD As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_N_AB As System.Windows.Forms.TextBox
    Protected WithEvents X_kms_V_AC As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_V_AB As System.Windows.Forms.TextBox
    Protected WithEvents X_mes_V_AD As System.Windows.Forms.TextBox

#End Region

End Class
