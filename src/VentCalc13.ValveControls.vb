Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' These fields only declare the form's controls. Each one is Nothing until a control object is
    ''' assigned to it. Code that sets their properties, such as InitializeValveLayout, must run
    ''' after those assignments or it throws NullReferenceException. WithEvents lets methods with a
    ''' Handles clause on a field receive that control's events, and assigning a new control to the
    ''' field moves those handlers to it.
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
    ''' <summary>
    ''' InitializeValveLayout gives Label193, Label194, Label201, Label204 and Label205 short unit
    ''' captions ("°C", "м", "мм") and the same TabIndex 58. Label113 gets an image from the form's
    ''' resources instead of text.
    ''' </summary>
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    ''' <summary>
    ''' RASVE is laid out as a flat 152x22 button captioned "Расчет" (calculation) in the same
    ''' blue-and-white style as raschet_drkl.
    ''' </summary>
    Friend WithEvents RASVE As System.Windows.Forms.Button

    Friend WithEvents bet_5 As System.Windows.Forms.Panel
    Friend WithEvents bet_4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Label276 As System.Windows.Forms.Label
    ''' <summary>
    ''' Protected members, unlike the Friend ones around them, can be reached from classes that
    ''' inherit VentCalc13. They cannot be reached from other types in the assembly that do not
    ''' derive from it.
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
    ''' <summary>
    ''' ComboBox8 is set to DropDownList in the layout, so the user can only pick one of its items
    ''' and cannot type a value.
    ''' </summary>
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
    ''' <summary>
    ''' bet_6 starts hidden and holds GroupBox30, which in turn holds every control of the throttle
    ''' valve calculation. Its children appear only once bet_6 is made visible.
    ''' </summary>
    Friend WithEvents bet_6 As System.Windows.Forms.Panel
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Protected WithEvents Label271 As System.Windows.Forms.Label
    ''' <summary>
    ''' alfa_drkl, mes_drkl and kms_drkl are the read-only result boxes of the valve panel. They
    ''' start empty and skip Tab, so only code fills them.
    ''' </summary>
    Friend WithEvents alfa_drkl As System.Windows.Forms.TextBox
    Friend WithEvents mes_drkl As System.Windows.Forms.TextBox
    Friend WithEvents kms_drkl As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Both radio buttons share GroupBox34, so checking one clears the other. Pryamaya_drkl starts
    ''' checked.
    ''' </summary>
    Friend WithEvents Pryamaya_drkl As System.Windows.Forms.RadioButton
    Friend WithEvents Obratnaya_drkl As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' data_drkl accepts at most three typed characters, because the layout sets MaxLength to 3.
    ''' </summary>
    Protected WithEvents data_drkl As System.Windows.Forms.TextBox
    Friend WithEvents raschet_drkl As System.Windows.Forms.Button
    ''' <summary>
    ''' g_drkl and t_drkl start with the text "200" and "20". They hold strings, so the values must
    ''' be parsed before any arithmetic, and the user can leave them blank or non-numeric.
    ''' </summary>
    Friend WithEvents g_drkl As System.Windows.Forms.TextBox
    Friend WithEvents t_drkl As System.Windows.Forms.TextBox

#End Region

End Class
