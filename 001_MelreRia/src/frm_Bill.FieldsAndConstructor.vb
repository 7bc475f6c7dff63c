' Declares the form's OleDb adapter, dataset, four empty tables, a context menu and state flags;
' the constructor builds the designer controls, then finds the open form named MDIParent1 and
' keeps it in mdiForm.
Imports System.Data.OleDb
Imports System.Media
Imports MelreRia.DataSet_Irrigation

Partial Public Class frm_Bill
    Inherits System.Windows.Forms.Form

    Dim Adptr_Irrigation As New OleDbDataAdapter
    Dim myDataSet As New DataSet
    Private defaultCompanyMasterTable As New DataTable()
    Private defaultCompanyTransTable As New DataTable()
    Private defaultItemsTransTable As New DataTable()
    Private defaultRatesTransTable As New DataTable()
    Private columnContextMenu As New ContextMenuStrip()
    Private firstOpen As Boolean = False

    Private isDGVLoading As Boolean = True
    Private rowi As Integer = 0
    Private isInternalChange As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Activated can come with the window handle, before Load: the parent is known from here on.
        mdiForm = CType(System.Windows.Forms.Application.OpenForms("MDIParent1"), MDIParent1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
