' Handles the MDI parent's toolbar buttons that open the graph, bill and print child screens while
' a loader window runs on a separate thread. Each handler starts ShowLoaderForm on a new thread
' and waits on loaderReady until loaderForm holds the new loader. It then restyles the four
' buttons so only the chosen one is gray, white and flat, and opens or reuses the child form.
' Finally it sets CloseForm on the loader. The print button first asks blockDaccess, which reads
' lblExpiry and may show a message and refuse.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography
Imports System.Threading

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on its own thread, so ShowDialog gives the loader a message loop that keeps drawing
    ''' while the UI thread builds the chosen screen. The click handlers wait on loaderReady, set
    ''' once the new loader is in loaderForm, and set CloseForm once that screen is shown.
    ''' </summary>
    Private Sub ShowLoaderForm()
        ' loaderForm must be assigned before the Set, or the waiting handler could read Nothing or
        ' the previous loader when it later sets CloseForm.
        loaderForm = New LoaderForm()
        loaderReady.Set()
        ' Mono's X11 driver shares one X connection and one modality among all threads: a dialog
        ' here disables the UI thread's forms (their Close does nothing) and can take the X event
        ' that the UI thread waits for, which then waits for ever. There the loader is not shown.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then Exit Sub
        ' ShowDialog blocks this worker thread until the loader closes, so the thread ends when
        ' the dialog does.
        Try
            loaderForm.ShowDialog() ' Show loader form modally
        Catch ex As Exception
            ' The error may come after the form is already disposed, and calling Close on a
            ' disposed form would itself throw inside the Catch.
            If loaderForm IsNot Nothing AndAlso Not loaderForm.IsDisposed Then
                loaderForm.Close() ' Ensure loader form closes on error
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Closing the MDI parent also closes every open MDI child.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Close()
    End Sub

    Private Sub btn_Graph_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Graph.Click


        Dim loadingthread As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf ShowLoaderForm))
        loadingthread.Start()
        loaderReady.WaitOne()
        showfrmgraph()
        loaderForm.CloseForm = True

    End Sub

    Private Sub showfrmgraph()


        ' Any failure below is skipped and the method still returns, so the caller always reaches
        ' the CloseForm line and the loader never stays open.
        On Error Resume Next
        Me.btn_Graph.BackColor = Color.Gray
        Me.btn_Bill.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Me.btn_Print.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Me.btn_Rcpt.BackColor = System.Windows.Forms.Control.DefaultBackColor
        btn_Graph.ForeColor = Color.White
        btn_Bill.ForeColor = Color.Black
        btn_Print.ForeColor = Color.Black
        btn_Rcpt.ForeColor = Color.Black
        btn_Graph.FlatStyle = FlatStyle.Flat
        btn_Bill.FlatStyle = FlatStyle.Standard
        btn_Print.FlatStyle = FlatStyle.Standard
        btn_Rcpt.FlatStyle = FlatStyle.Standard

        ' A closed MDI child is disposed, so it is rebuilt. An open one is only brought forward,
        ' keeping its current state.
        If Me.frm_graph Is Nothing OrElse Me.frm_graph.IsDisposed Then
            Me.frm_graph = New frm_graph
            Me.frm_graph.MdiParent = Me
            Me.frm_graph.WindowState = FormWindowState.Maximized
            Me.frm_graph.Show()
        Else
            Me.frm_graph.BringToFront()

        End If

    End Sub

    ''' <summary>
    ''' This follows the same steps as the graph button, but inline and without the access check.
    ''' </summary>
    Private Sub btn_Bill_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Bill.Click

        Dim loadingthread As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf ShowLoaderForm))
        loadingthread.Start()
        loaderReady.WaitOne()

        btn_Graph.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Me.btn_Bill.BackColor = Color.Gray
        Me.btn_Print.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Me.btn_Rcpt.BackColor = System.Windows.Forms.Control.DefaultBackColor
        btn_Graph.ForeColor = Color.Black
        btn_Bill.ForeColor = Color.White
        btn_Print.ForeColor = Color.Black
        btn_Rcpt.ForeColor = Color.Black
        btn_Graph.FlatStyle = FlatStyle.Standard
        btn_Bill.FlatStyle = FlatStyle.Flat
        btn_Print.FlatStyle = FlatStyle.Standard
        btn_Rcpt.FlatStyle = FlatStyle.Standard

        If Me.frm_Bill Is Nothing OrElse Me.frm_Bill.IsDisposed Then
            Me.frm_Bill = New frm_Bill
            Me.frm_Bill.MdiParent = Me
            Me.frm_Bill.WindowState = FormWindowState.Maximized
            Me.frm_Bill.Show()
        Else
            Me.frm_Bill.BringToFront()

        End If
        loaderForm.CloseForm = True
    End Sub

    Private Sub btn_Print_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Print.Click

        ' The check runs before the loader thread starts, so a refused click never shows a loader.
        If blockDaccess() Then Exit Sub

        Dim loadingthread As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf ShowLoaderForm))
        loadingthread.Start()
        loaderReady.WaitOne()
        btn_Graph.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Me.btn_Bill.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Me.btn_Rcpt.BackColor = System.Windows.Forms.Control.DefaultBackColor
        Me.btn_Print.BackColor = Color.Gray
        btn_Graph.ForeColor = Color.Black
        btn_Bill.ForeColor = Color.Black
        btn_Rcpt.ForeColor = Color.Black
        btn_Print.ForeColor = Color.White
        btn_Graph.FlatStyle = FlatStyle.Standard
        btn_Bill.FlatStyle = FlatStyle.Standard
        btn_Print.FlatStyle = FlatStyle.Flat
        btn_Rcpt.FlatStyle = FlatStyle.Standard

        If Me.frm_Print Is Nothing OrElse Me.frm_Print.IsDisposed Then
            Me.frm_Print = New frm_Print
            Me.frm_Print.MdiParent = Me
            Me.frm_Print.WindowState = FormWindowState.Maximized
            Me.frm_Print.Show()
        Else
            Me.frm_Print.BringToFront()
        End If

        ' This runs on every click, for a newly created form and for a reused one alike.
        Me.frm_Print.createprintbuttons()



        ' Panels 12 and 13 are hidden only when the scheme combo text matches this exact string.
        ' Any other text, including an empty one, shows them.
        If Me.cmb_Yojna.Text = "महा DBT" Then
            Me.frm_Print.Panel12.Visible = False
            Me.frm_Print.Panel13.Visible = False
        Else
            Me.frm_Print.Panel12.Visible = True
            Me.frm_Print.Panel13.Visible = True

        End If
        loaderForm.CloseForm = True

    End Sub

    ''' <summary>
    ''' Returns True to refuse access. When lblExpiry is hidden, access is always allowed. A label
    ''' text that matches no branch leaves the function's default of False.
    ''' </summary>
    Private Function blockDaccess() As Boolean

        If Me.Tag = "New" Then
            If Me.lblExpiry.Visible Then
                Dim tagg As String
                Dim msg As String
                tagg = Me.lblExpiry.Text
                ' "Not Registered" is tested first, so a label containing both that phrase and
                ' "Registration Expired" is treated as unregistered and blocked.
                If lblExpiry.Text.Contains("Not Registered") Then
                    msg = tagg & vbNewLine & "कृपया ह्या डीलर ला " & Me.cmb_Yojna.Text & " साठी Register करा. किंवा Files Recharge करा."
                    MessageBox.Show(msg, Me.Text)
                    blockDaccess = True
                ElseIf lblExpiry.Text = "File Recharge Expired" Then
                    msg = tagg & vbNewLine & "कृपया Files Recharge करा."
                    MessageBox.Show(msg, Me.Text)
                    blockDaccess = True
                ElseIf InStr(lblExpiry.Text, "Registration Expired") > 0 Then
                    msg = tagg & vbNewLine & "कृपया " & Me.cmb_Yojna.Text & "साठी ह्या डीलर ची AMC Renew करा."
                    MessageBox.Show(msg, Me.Text)
                    ' With a "New" tag, an expired registration shows the warning in every case
                    ' but blocks only while lblTitle, after trimming spaces, equals this title.
                    ' Every other screen proceeds.
                    If Trim(lblTitle.Text) = "कोटेशन" Then
                        blockDaccess = True
                    Else
                        blockDaccess = False
                    End If
                End If

            Else
                blockDaccess = False

            End If
        Else
            ' Without the "New" tag there is no recharge-expired test. An expired registration
            ' warns but still allows access, and only "Not Registered" blocks.
            If Me.lblExpiry.Visible Then
                Dim tagg As String
                Dim msg As String
                tagg = Me.lblExpiry.Text
                If lblExpiry.Text.Contains("Not Registered") Then
                    msg = tagg & vbNewLine & "कृपया ह्या डीलर ला " & Me.cmb_Yojna.Text & " साठी Register करा. किंवा Files Recharge करा."
                    MessageBox.Show(msg, Me.Text)
                    blockDaccess = True
                ElseIf InStr(lblExpiry.Text, "Registration Expired") > 0 Then
                    msg = tagg & vbNewLine & "कृपया " & Me.cmb_Yojna.Text & "साठी ह्या डीलर ची AMC Renew करा."
                    MessageBox.Show(msg, Me.Text)
                    blockDaccess = False
                Else
                    blockDaccess = False
                End If
            Else
                blockDaccess = False
            End If
        End If
    End Function

End Class
