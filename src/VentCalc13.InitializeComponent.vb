Option Strict On

Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VentCalc13))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.bet_5 = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.LPO90 = New System.Windows.Forms.Label()
        Me.B_PO90 = New System.Windows.Forms.ComboBox()
        Me.H_PO90 = New System.Windows.Forms.TextBox()
        Me.R_PO90 = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.mes_po90 = New System.Windows.Forms.TextBox()
        Me.kms_po90 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.raschet_po90 = New System.Windows.Forms.Button()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.g_po = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.t_po = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.s_po = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.v_po = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.podbor_op = New System.Windows.Forms.Button()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.srasch_po = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.vmax_po = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.z_po = New System.Windows.Forms.TextBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.B_PO45 = New System.Windows.Forms.ComboBox()
        Me.H_PO45 = New System.Windows.Forms.TextBox()
        Me.R_PO45 = New System.Windows.Forms.TextBox()
        Me.LPO45 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.mes_po45 = New System.Windows.Forms.TextBox()
        Me.raschet_po45 = New System.Windows.Forms.Button()
        Me.kms_po45 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.bet_4 = New System.Windows.Forms.Panel()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.D_ko90 = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.mes_ko90 = New System.Windows.Forms.TextBox()
        Me.kms_ko90 = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.g_ko = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.t_ko = New System.Windows.Forms.TextBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.s_ko = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.v_ko = New System.Windows.Forms.TextBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.podbor_ko = New System.Windows.Forms.Button()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.srasch_ko = New System.Windows.Forms.TextBox()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.vmax_ko = New System.Windows.Forms.TextBox()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.z_ko = New System.Windows.Forms.TextBox()
        Me.raschet_ko9045 = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.D_ko45 = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.mes_ko45 = New System.Windows.Forms.TextBox()
        Me.kms_ko45 = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.alef_main_gr = New System.Windows.Forms.Panel()
        Me.hide_bets = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.B10 = New System.Windows.Forms.Button()
        Me.B8 = New System.Windows.Forms.Button()
        Me.B11 = New System.Windows.Forms.Button()
        Me.B9 = New System.Windows.Forms.Button()
        Me.B17 = New System.Windows.Forms.Button()
        Me.B19 = New System.Windows.Forms.Button()
        Me.B16 = New System.Windows.Forms.Button()
        Me.B18 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.B0 = New System.Windows.Forms.Button()
        Me.B1 = New System.Windows.Forms.Button()
        Me.B2 = New System.Windows.Forms.Button()
        Me.B3 = New System.Windows.Forms.Button()
        Me.B4 = New System.Windows.Forms.Button()
        Me.B5 = New System.Windows.Forms.Button()
        Me.B6 = New System.Windows.Forms.Button()
        Me.B7 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.B13 = New System.Windows.Forms.Button()
        Me.B15 = New System.Windows.Forms.Button()
        Me.B12 = New System.Windows.Forms.Button()
        Me.B14 = New System.Windows.Forms.Button()
        Me.B20 = New System.Windows.Forms.Button()
        Me.B23 = New System.Windows.Forms.Button()
        Me.B21 = New System.Windows.Forms.Button()
        Me.B22 = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.bet_23 = New System.Windows.Forms.Panel()
        Me.groupbox33 = New System.Windows.Forms.GroupBox()
        Me.raschet_dk = New System.Windows.Forms.Button()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.LPK = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.kms_dk_k = New System.Windows.Forms.TextBox()
        Me.mes_dk_k = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.s_dk_a = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.v_dk_a = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.podbor_dk_a = New System.Windows.Forms.Button()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.srasch_dk_a = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.vmax_dk_a = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.z_dk_k = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.s_dk_b = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.v_dk_b = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.podbor_dk_b = New System.Windows.Forms.Button()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.srasch_dk_b = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.vmax_dk_b = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.z_dk_d = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.g_dk = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.LPD = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.mes_dk_d = New System.Windows.Forms.TextBox()
        Me.kms_dk_d = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.t_dk = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.bet_01 = New System.Windows.Forms.Panel()
        Me.LV = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.final = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.L = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ru = New System.Windows.Forms.TextBox()
        Me.tren = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.podbor = New System.Windows.Forms.Button()
        Me.raschet = New System.Windows.Forms.Button()
        Me.toCAD = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.g = New System.Windows.Forms.TextBox()
        Me.vmax = New System.Windows.Forms.TextBox()
        Me.srasch = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.sh = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.s = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.v = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.d = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.t = New System.Windows.Forms.TextBox()
        Me.p = New System.Windows.Forms.TextBox()
        Me.nu = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.z = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.sum = New System.Windows.Forms.TextBox()
        Me.mes = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.bet_8 = New System.Windows.Forms.Panel()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.X_Combo_D = New System.Windows.Forms.ComboBox()
        Me.X_Combo_C = New System.Windows.Forms.ComboBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.OUTTEXT8 = New System.Windows.Forms.TextBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.XN_SA = New System.Windows.Forms.Label()
        Me.XXX_N = New System.Windows.Forms.Label()
        Me.XN_A = New System.Windows.Forms.Label()
        Me.XN_B = New System.Windows.Forms.Label()
        Me.XN_C = New System.Windows.Forms.Label()
        Me.XN_D = New System.Windows.Forms.Label()
        Me.XN_SB = New System.Windows.Forms.Label()
        Me.XN_SD = New System.Windows.Forms.Label()
        Me.XN_SC = New System.Windows.Forms.Label()
        Me.X_ras_N_AB = New System.Windows.Forms.Button()
        Me.X_Combo_B = New System.Windows.Forms.ComboBox()
        Me.X_Combo_A = New System.Windows.Forms.ComboBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.X_s_D = New System.Windows.Forms.TextBox()
        Me.X_CCC = New System.Windows.Forms.Label()
        Me.X_G_A = New System.Windows.Forms.TextBox()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.X_AAA = New System.Windows.Forms.Label()
        Me.X_G_B = New System.Windows.Forms.TextBox()
        Me.X_s_A = New System.Windows.Forms.TextBox()
        Me.X_G_C = New System.Windows.Forms.TextBox()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.X_v_B = New System.Windows.Forms.TextBox()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.X_DDD = New System.Windows.Forms.Label()
        Me.X_din_A = New System.Windows.Forms.TextBox()
        Me.X_BBB = New System.Windows.Forms.Label()
        Me.X_din_C = New System.Windows.Forms.TextBox()
        Me.X_din_D = New System.Windows.Forms.TextBox()
        Me.X_s_C = New System.Windows.Forms.TextBox()
        Me.X_din_B = New System.Windows.Forms.TextBox()
        Me.X_podb_A = New System.Windows.Forms.Button()
        Me.X_G_D = New System.Windows.Forms.TextBox()
        Me.X_podb_C = New System.Windows.Forms.Button()
        Me.X_podb_B = New System.Windows.Forms.Button()
        Me.X_v_A = New System.Windows.Forms.TextBox()
        Me.X_s_B = New System.Windows.Forms.TextBox()
        Me.X_v_D = New System.Windows.Forms.TextBox()
        Me.X_v_C = New System.Windows.Forms.TextBox()
        Me.X_podb_D = New System.Windows.Forms.Button()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.X_t = New System.Windows.Forms.TextBox()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.X_vmax = New System.Windows.Forms.TextBox()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.X_kms_N_AB = New System.Windows.Forms.TextBox()
        Me.X_kms_N_AC = New System.Windows.Forms.TextBox()
        Me.X_kms_N_AD = New System.Windows.Forms.TextBox()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.X_mes_N_AC = New System.Windows.Forms.TextBox()
        Me.X_mes_N_AD = New System.Windows.Forms.TextBox()
        Me.X_mes_N_AB = New System.Windows.Forms.TextBox()
        Me.X_kms_V_AC = New System.Windows.Forms.TextBox()
        Me.X_mes_V_AB = New System.Windows.Forms.TextBox()
        Me.X_mes_V_AD = New System.Windows.Forms.TextBox()
        Me.X_mes_V_AC = New System.Windows.Forms.TextBox()
        Me.X_kms_V_AD = New System.Windows.Forms.TextBox()
        Me.X_kms_V_AB = New System.Windows.Forms.TextBox()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.X_ras_N_AC = New System.Windows.Forms.Button()
        Me.X_ras_N_AD = New System.Windows.Forms.Button()
        Me.X_ras_V_AD = New System.Windows.Forms.Button()
        Me.X_ras_V_AB = New System.Windows.Forms.Button()
        Me.X_ras_V_AC = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.XV_SA = New System.Windows.Forms.Label()
        Me.XXX_V = New System.Windows.Forms.Label()
        Me.XV_A = New System.Windows.Forms.Label()
        Me.XV_B = New System.Windows.Forms.Label()
        Me.XV_C = New System.Windows.Forms.Label()
        Me.XV_D = New System.Windows.Forms.Label()
        Me.XV_SB = New System.Windows.Forms.Label()
        Me.XV_SD = New System.Windows.Forms.Label()
        Me.XV_SC = New System.Windows.Forms.Label()
        Me.Podgot8 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m_k_1 = New System.Windows.Forms.Button()
        Me.m_k_2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.m_k_3 = New System.Windows.Forms.Button()
        Me.m_k_4 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.m_k_7 = New System.Windows.Forms.Button()
        Me.m_k_8 = New System.Windows.Forms.Button()
        Me.alef_perechen = New System.Windows.Forms.Panel()
        Me.add_nest = New System.Windows.Forms.Button()
        Me.nestandart = New System.Windows.Forms.TextBox()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tiporazmer = New System.Windows.Forms.CheckedListBox()
        Me.ogran = New System.Windows.Forms.TextBox()
        Me.B_B = New System.Windows.Forms.Button()
        Me.B_M = New System.Windows.Forms.Button()
        Me.Check_pram = New System.Windows.Forms.CheckBox()
        Me.Check_krug = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.List_neisp = New System.Windows.Forms.ListBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.List_isp = New System.Windows.Forms.ListBox()
        Me.all_isp = New System.Windows.Forms.Button()
        Me.sel_isp = New System.Windows.Forms.Button()
        Me.all_neisp = New System.Windows.Forms.Button()
        Me.sel_neisp = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.alef_kalor = New System.Windows.Forms.Panel()
        Me.KAL_rasch = New System.Windows.Forms.Button()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.KAL_G_su = New System.Windows.Forms.TextBox()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.KAL_tg_su = New System.Windows.Forms.TextBox()
        Me.KAL_th_su = New System.Windows.Forms.TextBox()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.KAL_G_ts = New System.Windows.Forms.TextBox()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.KAL_tg_ts = New System.Windows.Forms.TextBox()
        Me.KAL_th_ts = New System.Windows.Forms.TextBox()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.KAL_diam = New System.Windows.Forms.TextBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.KAL_L = New System.Windows.Forms.TextBox()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.KAL_tv = New System.Windows.Forms.TextBox()
        Me.KAL_tn = New System.Windows.Forms.TextBox()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.KAL_Q = New System.Windows.Forms.TextBox()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.alef_info = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.alef_ve = New System.Windows.Forms.Panel()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.PUSK = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.ComboBox1_VE = New System.Windows.Forms.ComboBox()
        Me.z_a = New System.Windows.Forms.TextBox()
        Me.H_v = New System.Windows.Forms.TextBox()
        Me.z_v = New System.Windows.Forms.TextBox()
        Me.z_o = New System.Windows.Forms.TextBox()
        Me.L_g = New System.Windows.Forms.TextBox()
        Me.z_g = New System.Windows.Forms.TextBox()
        Me.k_g = New System.Windows.Forms.TextBox()
        Me.z_r = New System.Windows.Forms.TextBox()
        Me.G_VE = New System.Windows.Forms.TextBox()
        Me.t_v = New System.Windows.Forms.TextBox()
        Me.ComboBox2_VE = New System.Windows.Forms.ComboBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.t_n = New System.Windows.Forms.TextBox()
        Me.grav = New System.Windows.Forms.TextBox()
        Me.syst = New System.Windows.Forms.TextBox()
        Me.Label5_VE = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.RASVE = New System.Windows.Forms.Button()
        Me.bet_6 = New System.Windows.Forms.Panel()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.alfa_drkl = New System.Windows.Forms.TextBox()
        Me.mes_drkl = New System.Windows.Forms.TextBox()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.kms_drkl = New System.Windows.Forms.TextBox()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Pryamaya_drkl = New System.Windows.Forms.RadioButton()
        Me.Obratnaya_drkl = New System.Windows.Forms.RadioButton()
        Me.data_drkl = New System.Windows.Forms.TextBox()
        Me.labeldata_drkl = New System.Windows.Forms.Label()
        Me.raschet_drkl = New System.Windows.Forms.Button()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.g_drkl = New System.Windows.Forms.TextBox()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.t_drkl = New System.Windows.Forms.TextBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.krug_drkl = New System.Windows.Forms.RadioButton()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.s_drkl = New System.Windows.Forms.TextBox()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.v_drkl = New System.Windows.Forms.TextBox()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.podbor_drkl = New System.Windows.Forms.Button()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.srasch_drkl = New System.Windows.Forms.TextBox()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.vmax_drkl = New System.Windows.Forms.TextBox()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.z_drkl = New System.Windows.Forms.TextBox()
        Me.pryam_drkl = New System.Windows.Forms.RadioButton()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.bet_7 = New System.Windows.Forms.Panel()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.diam_drd = New System.Windows.Forms.TextBox()
        Me.fnaf_drd = New System.Windows.Forms.TextBox()
        Me.kms_drd = New System.Windows.Forms.TextBox()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.mes_drd = New System.Windows.Forms.TextBox()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.pryamaya_drd = New System.Windows.Forms.RadioButton()
        Me.Obratnaya_drd = New System.Windows.Forms.RadioButton()
        Me.data_drd = New System.Windows.Forms.TextBox()
        Me.labeldata_drd = New System.Windows.Forms.Label()
        Me.raschet_drd = New System.Windows.Forms.Button()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.zdiam_drd = New System.Windows.Forms.RadioButton()
        Me.zfnaf_drd = New System.Windows.Forms.RadioButton()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.g_drd = New System.Windows.Forms.TextBox()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.t_drd = New System.Windows.Forms.TextBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.krug_drd = New System.Windows.Forms.RadioButton()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.s_drd = New System.Windows.Forms.TextBox()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.v_drd = New System.Windows.Forms.TextBox()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.podbor_drd = New System.Windows.Forms.Button()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.srasch_drd = New System.Windows.Forms.TextBox()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.vmax_drd = New System.Windows.Forms.TextBox()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label324 = New System.Windows.Forms.Label()
        Me.z_drd = New System.Windows.Forms.TextBox()
        Me.pryam_drd = New System.Windows.Forms.RadioButton()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.bet_5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.bet_4.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.alef_main_gr.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.bet_23.SuspendLayout()
        Me.groupbox33.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.bet_01.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.bet_8.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.alef_perechen.SuspendLayout()
        Me.alef_kalor.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.alef_info.SuspendLayout()
        Me.alef_ve.SuspendLayout()
        Me.bet_6.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.bet_7.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(64, 55)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(100, 92)
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'Timer2
        '
        Me.Timer2.Interval = 20000
        '
        'bet_5
        '
        Me.bet_5.Controls.Add(Me.GroupBox10)
        Me.bet_5.ForeColor = System.Drawing.Color.Navy
        Me.bet_5.Location = New System.Drawing.Point(92, 76)
        Me.bet_5.Name = "bet_5"
        Me.bet_5.Size = New System.Drawing.Size(536, 308)
        Me.bet_5.TabIndex = 71
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox16)
        Me.GroupBox10.Controls.Add(Me.Label114)
        Me.GroupBox10.Controls.Add(Me.g_po)
        Me.GroupBox10.Controls.Add(Me.Label115)
        Me.GroupBox10.Controls.Add(Me.Label116)
        Me.GroupBox10.Controls.Add(Me.Label117)
        Me.GroupBox10.Controls.Add(Me.t_po)
        Me.GroupBox10.Controls.Add(Me.GroupBox15)
        Me.GroupBox10.Controls.Add(Me.GroupBox17)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox10.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(516, 304)
        Me.GroupBox10.TabIndex = 45
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Расчет отвода прямоугольного сечения"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label129)
        Me.GroupBox16.Controls.Add(Me.Label130)
        Me.GroupBox16.Controls.Add(Me.Label131)
        Me.GroupBox16.Controls.Add(Me.Label132)
        Me.GroupBox16.Controls.Add(Me.Label138)
        Me.GroupBox16.Controls.Add(Me.Label139)
        Me.GroupBox16.Controls.Add(Me.Label140)
        Me.GroupBox16.Controls.Add(Me.LPO90)
        Me.GroupBox16.Controls.Add(Me.B_PO90)
        Me.GroupBox16.Controls.Add(Me.H_PO90)
        Me.GroupBox16.Controls.Add(Me.R_PO90)
        Me.GroupBox16.Controls.Add(Me.Label136)
        Me.GroupBox16.Controls.Add(Me.Label137)
        Me.GroupBox16.Controls.Add(Me.mes_po90)
        Me.GroupBox16.Controls.Add(Me.kms_po90)
        Me.GroupBox16.Controls.Add(Me.Label134)
        Me.GroupBox16.Controls.Add(Me.raschet_po90)
        Me.GroupBox16.Location = New System.Drawing.Point(180, 56)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(332, 116)
        Me.GroupBox16.TabIndex = 45
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Отвод 90°"
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label129.Location = New System.Drawing.Point(8, 28)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(64, 16)
        Me.Label129.TabIndex = 14
        Me.Label129.Text = "Ширина B="
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label130.Location = New System.Drawing.Point(8, 48)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(64, 20)
        Me.Label130.TabIndex = 14
        Me.Label130.Text = "Высота H="
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label131.Location = New System.Drawing.Point(8, 76)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 12)
        Me.Label131.TabIndex = 14
        Me.Label131.Text = "Радиус R="
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label132.Location = New System.Drawing.Point(8, 88)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(68, 12)
        Me.Label132.TabIndex = 14
        Me.Label132.Text = "(R=150+b/2)"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(188, 96)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(32, 12)
        Me.Label138.TabIndex = 14
        Me.Label138.Text = "<-B->"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(188, 88)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(32, 12)
        Me.Label139.TabIndex = 14
        Me.Label139.Text = "|      |"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(172, 60)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(32, 12)
        Me.Label140.TabIndex = 14
        Me.Label140.Text = "R-->"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LPO90
        '
        Me.LPO90.BackColor = System.Drawing.Color.Black
        Me.LPO90.ImageIndex = 5
        Me.LPO90.ImageList = Me.ImageList2
        Me.LPO90.Location = New System.Drawing.Point(156, 20)
        Me.LPO90.Name = "LPO90"
        Me.LPO90.Size = New System.Drawing.Size(72, 64)
        Me.LPO90.TabIndex = 41
        '
        'B_PO90
        '
        Me.B_PO90.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.B_PO90.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.B_PO90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.B_PO90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_PO90.Location = New System.Drawing.Point(76, 24)
        Me.B_PO90.Name = "B_PO90"
        Me.B_PO90.Size = New System.Drawing.Size(72, 23)
        Me.B_PO90.TabIndex = 5
        '
        'H_PO90
        '
        Me.H_PO90.BackColor = System.Drawing.Color.White
        Me.H_PO90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H_PO90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.H_PO90.ForeColor = System.Drawing.Color.Brown
        Me.H_PO90.Location = New System.Drawing.Point(76, 52)
        Me.H_PO90.Name = "H_PO90"
        Me.H_PO90.ReadOnly = True
        Me.H_PO90.Size = New System.Drawing.Size(52, 21)
        Me.H_PO90.TabIndex = 4
        Me.H_PO90.TabStop = False
        Me.H_PO90.Text = ""
        Me.H_PO90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R_PO90
        '
        Me.R_PO90.BackColor = System.Drawing.Color.White
        Me.R_PO90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R_PO90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.R_PO90.ForeColor = System.Drawing.Color.Brown
        Me.R_PO90.Location = New System.Drawing.Point(76, 76)
        Me.R_PO90.Name = "R_PO90"
        Me.R_PO90.ReadOnly = True
        Me.R_PO90.Size = New System.Drawing.Size(52, 21)
        Me.R_PO90.TabIndex = 4
        Me.R_PO90.TabStop = False
        Me.R_PO90.Text = ""
        Me.R_PO90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.Transparent
        Me.Label136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label136.Location = New System.Drawing.Point(228, 60)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(36, 24)
        Me.Label136.TabIndex = 3
        Me.Label136.Text = "КМС="
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label137.Location = New System.Drawing.Point(308, 84)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(24, 24)
        Me.Label137.TabIndex = 3
        Me.Label137.Text = "Па"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mes_po90
        '
        Me.mes_po90.BackColor = System.Drawing.Color.White
        Me.mes_po90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mes_po90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.mes_po90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mes_po90.Location = New System.Drawing.Point(264, 84)
        Me.mes_po90.Name = "mes_po90"
        Me.mes_po90.ReadOnly = True
        Me.mes_po90.Size = New System.Drawing.Size(44, 22)
        Me.mes_po90.TabIndex = 0
        Me.mes_po90.TabStop = False
        Me.mes_po90.Text = ""
        Me.mes_po90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kms_po90
        '
        Me.kms_po90.BackColor = System.Drawing.Color.White
        Me.kms_po90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kms_po90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.kms_po90.ForeColor = System.Drawing.Color.Black
        Me.kms_po90.Location = New System.Drawing.Point(264, 60)
        Me.kms_po90.Name = "kms_po90"
        Me.kms_po90.Size = New System.Drawing.Size(44, 22)
        Me.kms_po90.TabIndex = 6
        Me.kms_po90.Text = ""
        Me.kms_po90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label134.Location = New System.Drawing.Point(220, 84)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(44, 24)
        Me.Label134.TabIndex = 3
        Me.Label134.Text = "Потери давления"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raschet_po90
        '
        Me.raschet_po90.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.raschet_po90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.raschet_po90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.raschet_po90.ForeColor = System.Drawing.Color.White
        Me.raschet_po90.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.raschet_po90.Location = New System.Drawing.Point(236, 20)
        Me.raschet_po90.Name = "raschet_po90"
        Me.raschet_po90.Size = New System.Drawing.Size(92, 36)
        Me.raschet_po90.TabIndex = 7
        Me.raschet_po90.Text = "Расчет"
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        InitializeBendLayout()
        InitializeFittingButtonsLayout()
        InitializeConfuserLayout()
        InitializeDuctLayout()
        InitializeBranchLayout()
        InitializeBranchResultsLayout()
        InitializeMenuAndDuctListLayout()
        InitializeHeaterAndVentilationLayout()
        InitializeValveLayout()
        InitializeDiaphragmLayout()
        InitializeFormLayout()
    End Sub

#End Region

End Class
