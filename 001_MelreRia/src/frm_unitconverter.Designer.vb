<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_unitconverter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_Len = New System.Windows.Forms.TextBox()
        Me.cmb_LenFrom = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_LenResult = New System.Windows.Forms.TextBox()
        Me.cmb_LenTo = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_Area = New System.Windows.Forms.TextBox()
        Me.cmb_AreaFrom = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_AreaResult = New System.Windows.Forms.TextBox()
        Me.cmb_AreaTo = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_Len)
        Me.GroupBox1.Controls.Add(Me.cmb_LenFrom)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_LenResult)
        Me.GroupBox1.Controls.Add(Me.cmb_LenTo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 60)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "लांबी"
        '
        'txt_Len
        '
        Me.txt_Len.Location = New System.Drawing.Point(10, 24)
        Me.txt_Len.Name = "txt_Len"
        Me.txt_Len.Size = New System.Drawing.Size(90, 20)
        Me.txt_Len.TabIndex = 0
        '
        'cmb_LenFrom
        '
        Me.cmb_LenFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_LenFrom.FormattingEnabled = True
        Me.cmb_LenFrom.Items.AddRange(New Object() {"मीटर", "फूट"})
        Me.cmb_LenFrom.Location = New System.Drawing.Point(106, 23)
        Me.cmb_LenFrom.Name = "cmb_LenFrom"
        Me.cmb_LenFrom.Size = New System.Drawing.Size(100, 21)
        Me.cmb_LenFrom.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(212, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "="
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_LenResult
        '
        Me.txt_LenResult.Location = New System.Drawing.Point(238, 24)
        Me.txt_LenResult.Name = "txt_LenResult"
        Me.txt_LenResult.ReadOnly = True
        Me.txt_LenResult.Size = New System.Drawing.Size(110, 20)
        Me.txt_LenResult.TabIndex = 3
        Me.txt_LenResult.TabStop = False
        '
        'cmb_LenTo
        '
        Me.cmb_LenTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_LenTo.FormattingEnabled = True
        Me.cmb_LenTo.Items.AddRange(New Object() {"मीटर", "फूट"})
        Me.cmb_LenTo.Location = New System.Drawing.Point(354, 23)
        Me.cmb_LenTo.Name = "cmb_LenTo"
        Me.cmb_LenTo.Size = New System.Drawing.Size(100, 21)
        Me.cmb_LenTo.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_Area)
        Me.GroupBox2.Controls.Add(Me.cmb_AreaFrom)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txt_AreaResult)
        Me.GroupBox2.Controls.Add(Me.cmb_AreaTo)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 82)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(460, 60)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "क्षेत्रफळ"
        '
        'txt_Area
        '
        Me.txt_Area.Location = New System.Drawing.Point(10, 24)
        Me.txt_Area.Name = "txt_Area"
        Me.txt_Area.Size = New System.Drawing.Size(90, 20)
        Me.txt_Area.TabIndex = 0
        '
        'cmb_AreaFrom
        '
        Me.cmb_AreaFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_AreaFrom.FormattingEnabled = True
        Me.cmb_AreaFrom.Items.AddRange(New Object() {"चौ. मीटर", "चौ. फूट", "आर", "गुंठा", "एकर", "हेक्टर"})
        Me.cmb_AreaFrom.Location = New System.Drawing.Point(106, 23)
        Me.cmb_AreaFrom.Name = "cmb_AreaFrom"
        Me.cmb_AreaFrom.Size = New System.Drawing.Size(100, 21)
        Me.cmb_AreaFrom.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(212, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "="
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_AreaResult
        '
        Me.txt_AreaResult.Location = New System.Drawing.Point(238, 24)
        Me.txt_AreaResult.Name = "txt_AreaResult"
        Me.txt_AreaResult.ReadOnly = True
        Me.txt_AreaResult.Size = New System.Drawing.Size(110, 20)
        Me.txt_AreaResult.TabIndex = 3
        Me.txt_AreaResult.TabStop = False
        '
        'cmb_AreaTo
        '
        Me.cmb_AreaTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_AreaTo.FormattingEnabled = True
        Me.cmb_AreaTo.Items.AddRange(New Object() {"चौ. मीटर", "चौ. फूट", "आर", "गुंठा", "एकर", "हेक्टर"})
        Me.cmb_AreaTo.Location = New System.Drawing.Point(354, 23)
        Me.cmb_AreaTo.Name = "cmb_AreaTo"
        Me.cmb_AreaTo.Size = New System.Drawing.Size(100, 21)
        Me.cmb_AreaTo.TabIndex = 2
        '
        'frm_unitconverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 154)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_unitconverter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "युनिट कन्व्हर्टर"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Len As System.Windows.Forms.TextBox
    Friend WithEvents cmb_LenFrom As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_LenResult As System.Windows.Forms.TextBox
    Friend WithEvents cmb_LenTo As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Area As System.Windows.Forms.TextBox
    Friend WithEvents cmb_AreaFrom As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_AreaResult As System.Windows.Forms.TextBox
    Friend WithEvents cmb_AreaTo As System.Windows.Forms.ComboBox
End Class
