' Declares the controls of the VentCalc13 form as WithEvents fields: labels, text boxes, combo
' boxes, group boxes, a panel and buttons. Because each field is WithEvents, any method of the
' class that names one in a Handles clause is wired to its events, and assigning a new control to
' the field moves that wiring to the new control. Friend fields can be reached by other code in
' the same assembly, while Protected fields are visible only to this class and classes derived
' from it. Option Strict On means text read from these boxes must be converted to numbers
' explicitly.
Option Strict On
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Math
Imports Microsoft.Win32
Partial Public Class VentCalc13
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Protected labels are hidden from other classes in the assembly but remain reachable from
	''' forms derived from this one.
	''' </summary>
	Protected WithEvents Label105 As System.Windows.Forms.Label
	Protected WithEvents Label107 As System.Windows.Forms.Label
	Protected WithEvents Label108 As System.Windows.Forms.Label
	''' <summary>
	''' These text boxes and t_dk are Friend, so code outside the form but in the same assembly can
	''' read or set their Text directly.
	''' </summary>
	Friend WithEvents mes_dk_d As System.Windows.Forms.TextBox
	Friend WithEvents kms_dk_d As System.Windows.Forms.TextBox
	Friend WithEvents Label98 As System.Windows.Forms.Label
	Friend WithEvents t_dk As System.Windows.Forms.TextBox
	Protected WithEvents Label99 As System.Windows.Forms.Label
	''' <summary>
	''' A Panel is a container, so controls placed on it are moved, hidden and disabled together
	''' with it.
	''' </summary>
	Friend WithEvents bet_01 As System.Windows.Forms.Panel
	Friend WithEvents LV As System.Windows.Forms.Label
	Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Friend WithEvents final As System.Windows.Forms.TextBox
	Protected WithEvents Label51 As System.Windows.Forms.Label
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Protected WithEvents Label42 As System.Windows.Forms.Label
	Protected WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents L As System.Windows.Forms.TextBox
	Protected WithEvents Label45 As System.Windows.Forms.Label
	Protected WithEvents Label46 As System.Windows.Forms.Label
	Protected WithEvents ru As System.Windows.Forms.TextBox
	Friend WithEvents tren As System.Windows.Forms.TextBox
	Protected WithEvents Label49 As System.Windows.Forms.Label
	Protected WithEvents Label50 As System.Windows.Forms.Label
	''' <summary>
	''' A Click handler declared with Handles on one of these buttons stays attached even if the
	''' field is later given a new Button instance.
	''' </summary>
	Friend WithEvents podbor As System.Windows.Forms.Button
	Friend WithEvents raschet As System.Windows.Forms.Button
	Friend WithEvents toCAD As System.Windows.Forms.Button
	Protected WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Protected WithEvents Label28 As System.Windows.Forms.Label
	Protected WithEvents Label26 As System.Windows.Forms.Label
	Protected WithEvents Label24 As System.Windows.Forms.Label
	Protected WithEvents Label25 As System.Windows.Forms.Label
	Protected WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents g As System.Windows.Forms.TextBox
	Friend WithEvents vmax As System.Windows.Forms.TextBox
	''' <summary>
	''' Unlike g and vmax above it, srasch is Protected, so other classes of the assembly cannot
	''' reach it.
	''' </summary>
	Protected WithEvents srasch As System.Windows.Forms.TextBox
	Protected WithEvents Label29 As System.Windows.Forms.Label
	Protected WithEvents Label31 As System.Windows.Forms.Label
	Protected WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Both ComboBox fields are Friend; with Option Strict On, their SelectedItem is typed Object
	''' and needs an explicit cast before use as a string or number.
	''' </summary>
	Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Protected WithEvents Label30 As System.Windows.Forms.Label
	Protected WithEvents sh As System.Windows.Forms.TextBox
	Protected WithEvents Label34 As System.Windows.Forms.Label
	Protected WithEvents s As System.Windows.Forms.TextBox
	Protected WithEvents Label35 As System.Windows.Forms.Label
	Protected WithEvents Label36 As System.Windows.Forms.Label
	Friend WithEvents v As System.Windows.Forms.TextBox
	Protected WithEvents Label37 As System.Windows.Forms.Label
	Protected WithEvents Label38 As System.Windows.Forms.Label
	Protected WithEvents d As System.Windows.Forms.TextBox
	Protected WithEvents Label39 As System.Windows.Forms.Label
	Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
	Protected WithEvents Label32 As System.Windows.Forms.Label
	Protected WithEvents Label33 As System.Windows.Forms.Label
	Protected WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Protected WithEvents Label40 As System.Windows.Forms.Label
	Friend WithEvents t As System.Windows.Forms.TextBox
	Protected WithEvents p As System.Windows.Forms.TextBox
	Protected WithEvents nu As System.Windows.Forms.TextBox
	Friend WithEvents Label41 As System.Windows.Forms.Label
	Protected WithEvents Label44 As System.Windows.Forms.Label
	Protected WithEvents Label47 As System.Windows.Forms.Label
	Protected WithEvents Label48 As System.Windows.Forms.Label
	Protected WithEvents Label52 As System.Windows.Forms.Label
	Protected WithEvents Label53 As System.Windows.Forms.Label
	Protected WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Protected WithEvents Label54 As System.Windows.Forms.Label
	Protected WithEvents z As System.Windows.Forms.TextBox
	Protected WithEvents Label55 As System.Windows.Forms.Label
	Protected WithEvents Label56 As System.Windows.Forms.Label
	''' <summary>
	''' Setting a WithEvents field such as sum or mes to Nothing detaches every Handles-bound
	''' handler from the control it held.
	''' </summary>
	Friend WithEvents sum As System.Windows.Forms.TextBox
	Friend WithEvents mes As System.Windows.Forms.TextBox
End Class
