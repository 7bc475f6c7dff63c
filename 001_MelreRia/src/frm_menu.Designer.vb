<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_menu))
        Me.btn_Subsidy = New System.Windows.Forms.Button()
        Me.btn_Quotation = New System.Windows.Forms.Button()
        Me.btn_Retail = New System.Windows.Forms.Button()
        Me.btn_PurChallan = New System.Windows.Forms.Button()
        Me.btn_ExtraRcpt = New System.Windows.Forms.Button()
        Me.btn_Voucher = New System.Windows.Forms.Button()
        Me.btn_Reports = New System.Windows.Forms.Button()
        Me.btn_Rates = New System.Windows.Forms.Button()
        Me.btn_Dealers = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_Subsidy
        '
        Me.btn_Subsidy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Subsidy.Image = CType(resources.GetObject("btn_Subsidy.Image"), System.Drawing.Image)
        Me.btn_Subsidy.Location = New System.Drawing.Point(12, 12)
        Me.btn_Subsidy.Name = "btn_Subsidy"
        Me.btn_Subsidy.Size = New System.Drawing.Size(180, 80)
        Me.btn_Subsidy.TabIndex = 0
        Me.btn_Subsidy.Text = "सबसिडी प्रकरणे"
        Me.btn_Subsidy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Subsidy.UseVisualStyleBackColor = True
        '
        'btn_Quotation
        '
        Me.btn_Quotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Quotation.Image = CType(resources.GetObject("btn_Quotation.Image"), System.Drawing.Image)
        Me.btn_Quotation.Location = New System.Drawing.Point(204, 12)
        Me.btn_Quotation.Name = "btn_Quotation"
        Me.btn_Quotation.Size = New System.Drawing.Size(180, 80)
        Me.btn_Quotation.TabIndex = 1
        Me.btn_Quotation.Text = "कोटेशन"
        Me.btn_Quotation.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Quotation.UseVisualStyleBackColor = True
        '
        'btn_Retail
        '
        Me.btn_Retail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Retail.Image = CType(resources.GetObject("btn_Retail.Image"), System.Drawing.Image)
        Me.btn_Retail.Location = New System.Drawing.Point(396, 12)
        Me.btn_Retail.Name = "btn_Retail"
        Me.btn_Retail.Size = New System.Drawing.Size(180, 80)
        Me.btn_Retail.TabIndex = 2
        Me.btn_Retail.Text = "किरकोळ विक्री"
        Me.btn_Retail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Retail.UseVisualStyleBackColor = True
        '
        'btn_PurChallan
        '
        Me.btn_PurChallan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PurChallan.Image = CType(resources.GetObject("btn_PurChallan.Image"), System.Drawing.Image)
        Me.btn_PurChallan.Location = New System.Drawing.Point(12, 104)
        Me.btn_PurChallan.Name = "btn_PurChallan"
        Me.btn_PurChallan.Size = New System.Drawing.Size(180, 80)
        Me.btn_PurChallan.TabIndex = 3
        Me.btn_PurChallan.Text = "खरेदी डिलीव्हरी चलन"
        Me.btn_PurChallan.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_PurChallan.UseVisualStyleBackColor = True
        '
        'btn_ExtraRcpt
        '
        Me.btn_ExtraRcpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ExtraRcpt.Image = CType(resources.GetObject("btn_ExtraRcpt.Image"), System.Drawing.Image)
        Me.btn_ExtraRcpt.Location = New System.Drawing.Point(204, 104)
        Me.btn_ExtraRcpt.Name = "btn_ExtraRcpt"
        Me.btn_ExtraRcpt.Size = New System.Drawing.Size(180, 80)
        Me.btn_ExtraRcpt.TabIndex = 4
        Me.btn_ExtraRcpt.Text = "एक्स्ट्रा जमा पावती"
        Me.btn_ExtraRcpt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_ExtraRcpt.UseVisualStyleBackColor = True
        '
        'btn_Voucher
        '
        Me.btn_Voucher.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Voucher.Image = CType(resources.GetObject("btn_Voucher.Image"), System.Drawing.Image)
        Me.btn_Voucher.Location = New System.Drawing.Point(396, 104)
        Me.btn_Voucher.Name = "btn_Voucher"
        Me.btn_Voucher.Size = New System.Drawing.Size(180, 80)
        Me.btn_Voucher.TabIndex = 5
        Me.btn_Voucher.Text = "कॅश व्हाउचर"
        Me.btn_Voucher.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Voucher.UseVisualStyleBackColor = True
        '
        'btn_Reports
        '
        Me.btn_Reports.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Reports.Image = CType(resources.GetObject("btn_Reports.Image"), System.Drawing.Image)
        Me.btn_Reports.Location = New System.Drawing.Point(12, 196)
        Me.btn_Reports.Name = "btn_Reports"
        Me.btn_Reports.Size = New System.Drawing.Size(180, 80)
        Me.btn_Reports.TabIndex = 6
        Me.btn_Reports.Text = "सर्व रिपोर्टस"
        Me.btn_Reports.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_Reports.UseVisualStyleBackColor = True
        '
        'btn_Rates
        '
        Me.btn_Rates.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Rates.Location = New System.Drawing.Point(204, 196)
        Me.btn_Rates.Name = "btn_Rates"
        Me.btn_Rates.Size = New System.Drawing.Size(180, 80)
        Me.btn_Rates.TabIndex = 7
        Me.btn_Rates.Text = "कंपनी दर"
        Me.btn_Rates.UseVisualStyleBackColor = True
        '
        'btn_Dealers
        '
        Me.btn_Dealers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dealers.Location = New System.Drawing.Point(396, 196)
        Me.btn_Dealers.Name = "btn_Dealers"
        Me.btn_Dealers.Size = New System.Drawing.Size(180, 80)
        Me.btn_Dealers.TabIndex = 8
        Me.btn_Dealers.Text = "माझे डीलर्स"
        Me.btn_Dealers.UseVisualStyleBackColor = True
        '
        'frm_menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 288)
        Me.Controls.Add(Me.btn_Subsidy)
        Me.Controls.Add(Me.btn_Quotation)
        Me.Controls.Add(Me.btn_Retail)
        Me.Controls.Add(Me.btn_PurChallan)
        Me.Controls.Add(Me.btn_ExtraRcpt)
        Me.Controls.Add(Me.btn_Voucher)
        Me.Controls.Add(Me.btn_Reports)
        Me.Controls.Add(Me.btn_Rates)
        Me.Controls.Add(Me.btn_Dealers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "मुख्य मेनू"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Subsidy As System.Windows.Forms.Button
    Friend WithEvents btn_Quotation As System.Windows.Forms.Button
    Friend WithEvents btn_Retail As System.Windows.Forms.Button
    Friend WithEvents btn_PurChallan As System.Windows.Forms.Button
    Friend WithEvents btn_ExtraRcpt As System.Windows.Forms.Button
    Friend WithEvents btn_Voucher As System.Windows.Forms.Button
    Friend WithEvents btn_Reports As System.Windows.Forms.Button
    Friend WithEvents btn_Rates As System.Windows.Forms.Button
    Friend WithEvents btn_Dealers As System.Windows.Forms.Button
End Class
