' Fills the company list box and rounds the add-item panel's corners when the form loads.
' Companies are read from the shared connection and added to the list box as name and Sr_No pairs
' before the other loaders run.
Imports System.Data.OleDb
Imports ListItem = MelreRia.frm_Bill.ListItem

Partial Public Class frm_rate
    Inherits System.Windows.Forms.Form

    Private Sub SetPanelBorderRadius(panel As Panel, radius As Integer)
        Using path As New System.Drawing.Drawing2D.GraphicsPath()

            ' Create rounded rectangle path
            path.AddArc(New Rectangle(0, 0, radius, radius), 180, 90)           ' Top-left corner
            ' For a 200x100 panel with radius 10, this arc's bounding square is 10x10 at (190,0),
            ' so the visible corner radius is 5.
            path.AddArc(New Rectangle(panel.Width - radius, 0, radius, radius), 270, 90) ' Top-right corner
            path.AddArc(New Rectangle(panel.Width - radius, panel.Height - radius, radius, radius), 0, 90)  ' Bottom-right corner
            path.AddArc(New Rectangle(0, panel.Height - radius, radius, radius), 90, 90) ' Bottom-left corner
            path.CloseFigure()

            ' Set the panel region
            Dim oldRegion As Region = panel.Region
            panel.Region = New Region(path)
            ' The old region is disposed only after the new one is assigned, once the panel no
            ' longer uses it.
            If oldRegion IsNot Nothing Then oldRegion.Dispose()
        End Using
    End Sub
    Private Sub frm_rate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadCompany()
        LoadAllCompanyRates()
        ShowMyCompany()

        SetPanelBorderRadius(Panel_Add_Item, 10)

        Panel_Shift_items.Enabled = False
    End Sub
    Private Sub LoadCompany()
        ' Closing first lets Open succeed even if an earlier caller left the shared connection
        ' open.
        con.Close()
        con.Open()

        Dim sql As String = "SELECT * FROM default_company_master order by company_name"
        Dim cmd As New OleDbCommand(sql, con)
        Adptr_Irrigation.SelectCommand = cmd

        ' The query runs twice: Fill copies the rows into defaultCompanyMasterTable, and the
        ' reader below rebuilds the list box.
        Adptr_Irrigation.Fill(defaultCompanyMasterTable)

        Dim reader As OleDbDataReader = cmd.ExecuteReader()

        ListBox1.Items.Clear()
        While reader.Read()
            ' Create an instance of ListItem using the values from the reader
            Dim item As New ListItem(reader("company_name").ToString(), CInt(reader("Sr_No").ToString()))
            ' Sr_No passes through its text form to CInt, so a non-numeric value throws here.
            ListBox1.Items.Add(item)
        End While

        reader.Close()

        con.Close()

    End Sub

End Class
