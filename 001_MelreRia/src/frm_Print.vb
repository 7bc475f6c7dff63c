' Declares the fields of a Windows Forms dialog whose inputs feed report printing: date pickers,
' combo boxes, paired text boxes and a grid of report rows that can be switched on or off. It also
' holds a reference to an MDIParent1 instance and an array of report buttons built at run time.
' The Imports brings the Microsoft.Reporting.WinForms types into scope for the whole class.
' Controls are Friend WithEvents, so Handles clauses bind to their events and code elsewhere in
' the assembly can read them directly.
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_Print
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves its Handles-bound
    ''' handlers from the old control to the new one, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents DateTimePicker3 As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents Label13 As Label
    ''' <summary>
    ''' The _h and _r text boxes come in three pairs, one each for 8A, 712 and DripArea.
    ''' </summary>
    Friend WithEvents txt_8A_r As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txt_8A_h As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents txt_712_r As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents txt_712_h As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txt_DripArea_r As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txt_DripArea_h As TextBox
    Friend WithEvents Label7 As Label
    ''' <summary>
    ''' Bank details are spread over cmb_fbank, cmb_bankBranch and txt_ac_no here, plus cmb_Ifsc
    ''' declared further down.
    ''' </summary>
    Friend WithEvents cmb_bankBranch As ComboBox
    Friend WithEvents txt_ac_no As TextBox
    Friend WithEvents cmb_fbank As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel_Print As Panel
    ''' <summary>
    ''' Btn_PrintAll and CheckBoxPrint are fixed controls, unlike the Btn_Pages buttons that are
    ''' made at run time.
    ''' </summary>
    Friend WithEvents Btn_PrintAll As Button
    Friend WithEvents PrinterSymbol As PictureBox
    Friend WithEvents CheckBoxPrint As CheckBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents cmb_el_eng As ComboBox
    Friend WithEvents Label24 As Label
    Friend WithEvents cmb_FCast As ComboBox
    Friend WithEvents cmb_Vargvari As ComboBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Panel10 As Panel
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label26 As Label
    Friend WithEvents txt_Sakshidar2 As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents txt_Sakshidar1 As TextBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label30 As Label
    Friend WithEvents txt_Dist2 As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents txt_taluka2 As TextBox
    Friend WithEvents Label32 As Label
    ''' <summary>
    ''' The rahnar, taluka and Dist boxes come in two sets, numbered 1 and 2, just as the Sakshidar
    ''' boxes above do.
    ''' </summary>
    Friend WithEvents txt_rahnar2 As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents txt_Dist1 As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents txt_taluka1 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents txt_rahnar1 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents txt_VihirMalak As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents cmb_Ifsc As ComboBox
    ''' <summary>
    ''' The grid columns form four text/checkbox pairs: ReportTitle goes with On_Off, and each
    ''' EffectN goes with EffectOn_OffN for N from 1 to 3.
    ''' </summary>
    Friend WithEvents ReportTitle As DataGridViewTextBoxColumn
    Friend WithEvents On_Off As DataGridViewCheckBoxColumn
    Friend WithEvents Effect1 As DataGridViewTextBoxColumn
    Friend WithEvents EffectOn_Off1 As DataGridViewCheckBoxColumn
    Friend WithEvents Effect2 As DataGridViewTextBoxColumn
    Friend WithEvents EffectOn_Off2 As DataGridViewCheckBoxColumn
    Friend WithEvents Effect3 As DataGridViewTextBoxColumn
    Friend WithEvents EffectOn_Off3 As DataGridViewCheckBoxColumn

    ''' <summary>
    ''' mdiForm is neither WithEvents nor initialised here, so it stays Nothing until assigned, and
    ''' any parent-form events must be attached with AddHandler.
    ''' </summary>
    Private mdiForm As MDIParent1


    ''' <summary>
    ''' This array is not WithEvents, so its buttons' Click handlers must be attached with
    ''' AddHandler. createprintbuttons sizes it to the report buttons it makes. Being
    ''' Public, other code can replace the whole array, which leaves handlers on the old buttons in
    ''' place.
    ''' </summary>
    Public Btn_Pages As Windows.Forms.Button()


End Class
