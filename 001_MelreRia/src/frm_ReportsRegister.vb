' Shows a centered window whose one control is a ReportViewer filling the client area, and keeps
' open-form references, a data adapter, tables, totals and two dates for report data.
Imports Microsoft.Reporting.WinForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frm_ReportsRegister
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run when New is called, before InitializeComponent, so each lookup finds
    ''' a form only if it is already open and otherwise stays Nothing.
    ''' </summary>
    Dim mdiForm As MDIParent1 = Application.OpenForms.OfType(Of MDIParent1)().FirstOrDefault()

    Dim frm_PreReport As frm_PreReport = Application.OpenForms.OfType(Of frm_PreReport)().FirstOrDefault()
    Dim frm_open As frm_open = Application.OpenForms.OfType(Of frm_open)().FirstOrDefault()

    Dim Adptr_Irrig As New OleDb.OleDbDataAdapter

    Dim Table_Report As New DataTable

    Dim Irrig_Table As New DataTable
    Dim totgst, totamt, tot_net, tot_cgst, tot_sgst, tot_Gross, tot_disc, tot_instChrg As Double
    Dim dt1, dt2 As Date

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The Finally still disposes the base form if disposing components throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ReportsRegister))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(1146, 521)
        Me.ReportViewer1.TabIndex = 0
        '
        'frm_ReportsRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1146, 521)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_ReportsRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports Register"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
