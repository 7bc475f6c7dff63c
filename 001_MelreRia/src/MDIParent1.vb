' Declares the instance state of a Windows Forms window, which every method of the class shares.
' That state is its designer-built controls, one reference for each of several child form types, a
' loader form whose handoff between threads is signalled by an event, points kept between drag
' events, and DataTables, each paired with an OLE DB command builder.
Imports System.Runtime.InteropServices
Imports System.Management
Imports System.Security.Cryptography
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handler methods in this class can bind to these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents PrapatraEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChkPrintHead As CheckBox
    Friend WithEvents ChkInstChargeOn As CheckBox
    Friend WithEvents ChkEbzt As CheckBox
    Friend WithEvents ChkShowBIS As CheckBox
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Btn_UnitConverter As Button
    Friend WithEvents Lbl_DateR As Label
    Friend WithEvents Chk_Disc As CheckBox
    Friend WithEvents FileStatusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SupervisorwiseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TablewiseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SathaNondToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Check_DiscAmt As CheckBox
    Friend WithEvents txt_dukan_Add As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ItemwiseStockReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents परशषट१६अबकToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Parsishisht16AToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Parsishisht16BToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Parsishisht16CToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents txt_benef As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents txt_Appid As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents TB_r_lat As TextBox
    Friend WithEvents GhoshwaraToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Chkr_inline As CheckBox

    Dim lastRegisteredDateMH As Date
    ''' <summary>
    ''' Each child form type has a single field, so only one instance of each is referenced at a
    ''' time, and assigning a new instance replaces the earlier reference.
    ''' </summary>
    Private frm_Bill As frm_Bill
    Private frm_graph As frm_graph
    Private frm_Print As frm_Print
    Private frm_Receipt As frm_Receipt
    Private frm_Voucher As frm_Voucher
    Private loaderForm As LoaderForm
    ''' <summary>
    ''' Set by ShowLoaderForm once it has put its new loader in loaderForm. Each caller waits on it
    ''' right after starting the loader thread, so its later CloseForm reaches that loader, not an
    ''' older one or Nothing.
    ''' </summary>
    Private loaderReady As New System.Threading.AutoResetEvent(False)

    ''' <summary>
    ''' Kept as fields rather than locals so that a value set in one event handler is still there
    ''' when a later handler runs.
    ''' </summary>
    Dim dragStartPoint As Point
    Dim originalStart As Point
    Dim originalEnd As Point

    ''' <summary>
    ''' An OleDbCommandBuilder derives INSERT, UPDATE and DELETE commands from its data adapter's
    ''' single-table SELECT, so rows changed in the matching DataTable can be written back through
    ''' that adapter's Update.
    ''' </summary>
    Private table_Irrig As DataTable
    Private builderIrrig As OleDb.OleDbCommandBuilder

    Private table_Extra_Rcpt As DataTable
    Private builderExtra_Rcpt As OleDb.OleDbCommandBuilder


    Private table_CashPmnt As DataTable
    Private builderCashPmnt As OleDb.OleDbCommandBuilder

    Private dealerregtype As String
    Dim n As Integer

End Class
