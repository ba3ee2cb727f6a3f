Partial Public Class VentCalc13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' STAThread puts the startup thread in a single-threaded apartment, which Windows Forms needs
    ''' for COM-based features such as the clipboard and common dialogs. Application.Run then pumps
    ''' messages on that thread until this form closes, so Main returns only after the window is
    ''' gone.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New VentCalc13)
    End Sub

    Dim dir As String = Environment.GetFolderPath(Environment.SpecialFolder.Templates)
    ''' <summary>
    ''' Upper bounds in VB are inclusive, so this array holds 60 rows by 5 columns, indexed 0..59
    ''' and 0..4.
    ''' </summary>
    Dim tbn(59, 4) As Double 'исчерпывающий массив преобразований БН
    ''' <summary>
    ''' Likewise this is 91 rows by 6 columns, indexed 0..90 and 0..5.
    ''' </summary>
    Dim tdk(90, 5) As Double ' исчерпывающий массив данных о коэффициентах местных сопротивлений
    ''' <summary>
    ''' The constructor argument becomes the table's TableName, which identifies it by name inside a
    ''' DataSet.
    ''' </summary>
    Dim Tips_DT As New DataTable("Tips") 'таблица в пространстве данных DataTable
    Dim Vozd_DT As New DataTable("Vozd")
    Dim dSet As New DataSet("VentC_DT") ' пространство данных
    'для расчёта отверстий
    Dim iopp1(0) As Short ' - индекс вида отверстия
    Dim iopp2(0) As Short  'индекс специальной таблицы расчёта круглого вент.отв.
    Dim vv_delitel As Double = 15
    'для расчёта цепей
    Dim find_tips As Integer = 2
    Dim find_sidea As Integer = 0
    Dim eto_podbor As Boolean = False
    ''' <summary>
    ''' In VB one As clause covers every name in the list, so all three are single-element Integer
    ''' arrays.
    ''' </summary>
    Dim poisk_s(0), poisk_d(0), poisk_db(0) As Integer
    Dim reclam As String = "Vent-Calc V1.3"
    Dim B_ravno_A As Boolean = False
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' A Byte starts at 0, so until it is assigned this means none of the kinds in the list above.
    ''' </summary>
    Dim kr_pr As Byte 'перечень: 1 - круглые, 2 - прямоугольные, 3 - оба, 0 - ни одного
    'для расчёта ответвлений
    Dim r_dann8 As String
    ''' <summary>
    ''' As on the line holding poisk_s, the shared As clause makes all four of these Short, and all
    ''' four names on the next line Decimal, each starting at 0.
    ''' </summary>
    Dim f_vs_pr, f_vs_ot, f_na_pr, f_na_ot As Short
    Dim min_fp, max_fp, min_fo, max_fo As Decimal

    ''' <summary>
    ''' MyBase.New must come first. VB runs the field initializers above right after it, so dir, the
    ''' arrays and the tables already exist when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' disposing is true only for an explicit Dispose call, not for the finalizer, so managed
    ''' components are released only then. components can be Nothing when no container was created,
    ''' which is why it is checked before it is disposed.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause attach to whatever control is stored in the
    ''' field. A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch
    ''' controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents LPO90 As System.Windows.Forms.Label
    Friend WithEvents B_PO90 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Protected members such as this box can be reached from forms derived from this one, while
    ''' Friend members can be reached anywhere in the assembly.
    ''' </summary>
    Protected WithEvents H_PO90 As System.Windows.Forms.TextBox
    Protected WithEvents R_PO90 As System.Windows.Forms.TextBox
    Protected WithEvents Label136 As System.Windows.Forms.Label
    Protected WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents mes_po90 As System.Windows.Forms.TextBox
    Friend WithEvents kms_po90 As System.Windows.Forms.TextBox
    Protected WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents raschet_po90 As System.Windows.Forms.Button
    Protected WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents g_po As System.Windows.Forms.TextBox
    Protected WithEvents Label115 As System.Windows.Forms.Label
    Protected WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents t_po As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Protected WithEvents Label118 As System.Windows.Forms.Label
    Protected WithEvents Label119 As System.Windows.Forms.Label
    Protected WithEvents s_po As System.Windows.Forms.TextBox
    Protected WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents v_po As System.Windows.Forms.TextBox
    Protected WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents podbor_op As System.Windows.Forms.Button
    Protected WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Protected WithEvents srasch_po As System.Windows.Forms.TextBox
    Protected WithEvents Label123 As System.Windows.Forms.Label
    Protected WithEvents Label124 As System.Windows.Forms.Label
    Protected WithEvents Label125 As System.Windows.Forms.Label
    Protected WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents vmax_po As System.Windows.Forms.TextBox
    Protected WithEvents Label127 As System.Windows.Forms.Label
    Protected WithEvents Label128 As System.Windows.Forms.Label
    Protected WithEvents Label133 As System.Windows.Forms.Label
    Protected WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents z_po As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents B_PO45 As System.Windows.Forms.ComboBox
    Protected WithEvents H_PO45 As System.Windows.Forms.TextBox
    Protected WithEvents R_PO45 As System.Windows.Forms.TextBox
    Friend WithEvents LPO45 As System.Windows.Forms.Label
    Protected WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents mes_po45 As System.Windows.Forms.TextBox
    Friend WithEvents raschet_po45 As System.Windows.Forms.Button
    Friend WithEvents kms_po45 As System.Windows.Forms.TextBox
    Protected WithEvents Label149 As System.Windows.Forms.Label
    Protected WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Protected WithEvents D_ko90 As System.Windows.Forms.TextBox

End Class
