Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' VB array bounds are inclusive, so each array holds 1001 slots, indexed 0 through 1000.
    ''' </summary>
    Public Pic_Control(1000), Duplicatecntrl(1000) As PictureBox
    Private fileopening As Boolean = False
    Dim dragging As Boolean = False
    Dim draggingAnchor As String = ""
    Private Adptr_Irrig As New OleDbDataAdapter

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is still disposed if disposing the component list
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Public Shapes As New List(Of Shape)
End Class
