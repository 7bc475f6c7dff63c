' Holds the form's OLE DB adapters, datasets and commands as fields grouped by table, with the
' constructor that builds the designer controls and the standard designer disposal.
Imports System.Data.OleDb

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field here is created empty by its initializer when the form is constructed, so none
    ''' starts as Nothing, but none has a connection or SQL text yet.
    ''' </summary>
    Private Adptr_dealer As New OleDbDataAdapter
    Private ds_Dealer As New DataSet
    Private cmdDealer_Mast As New OleDbCommand

    Private Adptr_Irrig As New OleDbDataAdapter
    Private Adptr_varasdar As New OleDbDataAdapter
    Private Adptr_Extra_Rcpt As New OleDbDataAdapter
    Private Adptr_CashPmnt As New OleDbDataAdapter
    Private ds_BillItems As New DataSet
    Private Adptr_GraphControls As New OleDbDataAdapter
    Private Adptr_BillItems As New OleDbDataAdapter
    Private ds_Varasdar_Mast As New DataSet
    Private ds_Extra_Rcpt As New DataSet
    Private ds_GraphControls As New DataSet
    Private cmdGraphControls As New OleDbCommand
    Private cmdBillItems As New OleDbCommand, cmdvarasdar As New OleDbCommand, cmdreceipt As New OleDbCommand
    Private Adptr_PlotDetails As New OleDbDataAdapter
    Private ds_PlotDetails As New DataSet
    Private cmdPlotDetails As New OleDbCommand
    Private Adptr_defaultRatesTrans As New OleDbDataAdapter
    ''' <summary>
    ''' Unlike the other groups, this one keeps a lone DataTable instead of a DataSet.
    ''' </summary>
    Private defaultRatesTransTable As New DataTable

    ''' <summary>
    ''' InitializeComponent must run here so the designer controls exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The designer sets components only when it adds components, so it can still be
            ' Nothing here.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' Placing this in Finally means the base form is disposed even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
