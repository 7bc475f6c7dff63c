' Declares one part of a Windows Forms form: its designer-managed controls and three form-level
' fields that the form's other code shares.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Exception
Imports iTextSharp.text
Imports iTextSharp.text.pdf
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frm_Bill
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class bind to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents txt_Fname As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label34 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents PicPhoto As PictureBox
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents LblArjDate As Label
    Friend WithEvents Button10 As Button
    Friend WithEvents Label37 As Label
    Friend WithEvents cmb_GST As ComboBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Btn_PrintDC As Button
    Friend WithEvents txtModelName As TextBox
    Friend WithEvents LabelModelName As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents cmbPosition As ComboBox
    Friend WithEvents Label39 As Label

    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until assigned and must be checked before
    ''' indexing.
    ''' </summary>
    Dim foundAllItemsRows() As DataRow
    ''' <summary>
    ''' Starts as False until code sets it.
    ''' </summary>
    Dim dupliitem As Boolean
    ''' <summary>
    ''' Stays Nothing until assigned.
    ''' </summary>
    Dim mdiForm As MDIParent1
End Class
