Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets a handler attach through a Handles clause naming the field, so renaming or
    ''' removing a field breaks every such clause.
    ''' </summary>
    Friend WithEvents k_g As System.Windows.Forms.TextBox
    Friend WithEvents z_r As System.Windows.Forms.TextBox
    Friend WithEvents G_VE As System.Windows.Forms.TextBox
    Friend WithEvents t_v As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2_VE As System.Windows.Forms.ComboBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents t_n As System.Windows.Forms.TextBox
    Friend WithEvents grav As System.Windows.Forms.TextBox
    Friend WithEvents syst As System.Windows.Forms.TextBox
    Friend WithEvents Label5_VE As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents RASVE As System.Windows.Forms.Button

    ''' <summary>
    ''' The order of these declarations sets neither layout nor tab order; those come from each
    ''' control's properties.
    ''' </summary>
    Friend WithEvents bet_5 As System.Windows.Forms.Panel
    Friend WithEvents bet_4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Label276 As System.Windows.Forms.Label
    ''' <summary>
    ''' Protected fields are hidden from other classes in the assembly, while the Friend fields are
    ''' open to them; changing either level changes who can read the control.
    ''' </summary>
    Protected WithEvents Label277 As System.Windows.Forms.Label
    Protected WithEvents Label278 As System.Windows.Forms.Label
    Protected WithEvents Label279 As System.Windows.Forms.Label
    Protected WithEvents Label280 As System.Windows.Forms.Label
    Protected WithEvents Label281 As System.Windows.Forms.Label
    Protected WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Protected WithEvents Label284 As System.Windows.Forms.Label
    Protected WithEvents Label285 As System.Windows.Forms.Label
    Protected WithEvents Label286 As System.Windows.Forms.Label
    Protected WithEvents Label287 As System.Windows.Forms.Label
    Protected WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Protected WithEvents Label289 As System.Windows.Forms.Label
    Protected WithEvents Label290 As System.Windows.Forms.Label
    Protected WithEvents Label291 As System.Windows.Forms.Label
    Protected WithEvents Label292 As System.Windows.Forms.Label
    Protected WithEvents Label293 As System.Windows.Forms.Label
    Protected WithEvents Label294 As System.Windows.Forms.Label
    Protected WithEvents Label295 As System.Windows.Forms.Label
    Protected WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Protected WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents bet_6 As System.Windows.Forms.Panel
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Protected WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents alfa_drkl As System.Windows.Forms.TextBox
    Friend WithEvents mes_drkl As System.Windows.Forms.TextBox
    Friend WithEvents kms_drkl As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Windows Forms makes radio buttons that share a parent container mutually exclusive, so
    ''' checking one of these clears the other only while both sit in the same panel or group box.
    ''' </summary>
    Friend WithEvents Pryamaya_drkl As System.Windows.Forms.RadioButton
    Friend WithEvents Obratnaya_drkl As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Unlike the other damper fields around it, this one is Protected: only this form and forms
    ''' derived from it can reach it, not other code in the assembly.
    ''' </summary>
    Protected WithEvents data_drkl As System.Windows.Forms.TextBox
    Friend WithEvents raschet_drkl As System.Windows.Forms.Button
    Friend WithEvents g_drkl As System.Windows.Forms.TextBox
    Friend WithEvents t_drkl As System.Windows.Forms.TextBox

#End Region

End Class
