<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmPOSSetting
    Inherits ZalnoTia.StdDBForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GALNODEXMasterDataset = New ZalnoTia.GALNODEXMasterDataset
        Me.MST_POSSETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbGST = New System.Windows.Forms.Label
        Me.txtGST = New System.Windows.Forms.TextBox
        Me.lbSales = New System.Windows.Forms.Label
        Me.cbSales = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbDiscount = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbDiscount = New System.Windows.Forms.Label
        Me.cbTax = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbTax = New System.Windows.Forms.Label
        Me.cbCash = New System.Windows.Forms.ComboBox
        Me.MSTACCOUNTBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lbCash = New System.Windows.Forms.Label
        Me.cxPriceTax = New System.Windows.Forms.CheckBox
        Me.cxRoundd = New System.Windows.Forms.CheckBox
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_POSSETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Program Files\Microsoft Visual Studio 8\Common7\IDE\Bookkeeper Help.chm"
        '
        'GALNODEXMasterDataset
        '
        Me.GALNODEXMasterDataset.DataSetName = "GALNODEXMasterDataset"
        Me.GALNODEXMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_POSSETBindingSource
        '
        Me.MST_POSSETBindingSource.DataMember = "MST_POSSET"
        Me.MST_POSSETBindingSource.DataSource = Me.GALNODEXMasterDataset
        '
        'lbGST
        '
        Me.lbGST.AutoSize = True
        Me.lbGST.Location = New System.Drawing.Point(52, 63)
        Me.lbGST.Name = "lbGST"
        Me.lbGST.Size = New System.Drawing.Size(64, 13)
        Me.lbGST.TabIndex = 4
        Me.lbGST.Text = "GST/VAT : "
        '
        'txtGST
        '
        Me.txtGST.Location = New System.Drawing.Point(122, 61)
        Me.txtGST.Name = "txtGST"
        Me.txtGST.Size = New System.Drawing.Size(79, 20)
        Me.txtGST.TabIndex = 5
        Me.txtGST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbSales
        '
        Me.lbSales.AutoSize = True
        Me.lbSales.Location = New System.Drawing.Point(31, 115)
        Me.lbSales.Name = "lbSales"
        Me.lbSales.Size = New System.Drawing.Size(85, 13)
        Me.lbSales.TabIndex = 6
        Me.lbSales.Text = "Sales Account : "
        '
        'cbSales
        '
        Me.cbSales.DataSource = Me.MSTACCOUNTBindingSource
        Me.cbSales.DisplayMember = "ACC_NAME"
        Me.cbSales.FormattingEnabled = True
        Me.cbSales.Location = New System.Drawing.Point(122, 112)
        Me.cbSales.Name = "cbSales"
        Me.cbSales.Size = New System.Drawing.Size(177, 21)
        Me.cbSales.TabIndex = 7
        Me.cbSales.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource
        '
        Me.MSTACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource.DataSource = Me.GALNODEXMasterDataset
        Me.MSTACCOUNTBindingSource.Filter = "ACC_TYPE=6"
        '
        'cbDiscount
        '
        Me.cbDiscount.DataSource = Me.MSTACCOUNTBindingSource1
        Me.cbDiscount.DisplayMember = "ACC_NAME"
        Me.cbDiscount.FormattingEnabled = True
        Me.cbDiscount.Location = New System.Drawing.Point(122, 139)
        Me.cbDiscount.Name = "cbDiscount"
        Me.cbDiscount.Size = New System.Drawing.Size(177, 21)
        Me.cbDiscount.TabIndex = 9
        Me.cbDiscount.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource1
        '
        Me.MSTACCOUNTBindingSource1.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource1.DataSource = Me.GALNODEXMasterDataset
        Me.MSTACCOUNTBindingSource1.Filter = "(ACC_TYPE=6) OR (ACC_TYPE=7)"
        '
        'lbDiscount
        '
        Me.lbDiscount.AutoSize = True
        Me.lbDiscount.Location = New System.Drawing.Point(15, 143)
        Me.lbDiscount.Name = "lbDiscount"
        Me.lbDiscount.Size = New System.Drawing.Size(101, 13)
        Me.lbDiscount.TabIndex = 8
        Me.lbDiscount.Text = "Discount Account : "
        '
        'cbTax
        '
        Me.cbTax.DataSource = Me.MSTACCOUNTBindingSource2
        Me.cbTax.DisplayMember = "ACC_NAME"
        Me.cbTax.FormattingEnabled = True
        Me.cbTax.Location = New System.Drawing.Point(122, 166)
        Me.cbTax.Name = "cbTax"
        Me.cbTax.Size = New System.Drawing.Size(177, 21)
        Me.cbTax.TabIndex = 11
        Me.cbTax.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource2
        '
        Me.MSTACCOUNTBindingSource2.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource2.DataSource = Me.GALNODEXMasterDataset
        Me.MSTACCOUNTBindingSource2.Filter = "ACC_TYPE=4"
        '
        'lbTax
        '
        Me.lbTax.AutoSize = True
        Me.lbTax.Location = New System.Drawing.Point(39, 170)
        Me.lbTax.Name = "lbTax"
        Me.lbTax.Size = New System.Drawing.Size(77, 13)
        Me.lbTax.TabIndex = 10
        Me.lbTax.Text = "Tax Account : "
        '
        'cbCash
        '
        Me.cbCash.DataSource = Me.MSTACCOUNTBindingSource3
        Me.cbCash.DisplayMember = "ACC_NAME"
        Me.cbCash.FormattingEnabled = True
        Me.cbCash.Location = New System.Drawing.Point(122, 86)
        Me.cbCash.Name = "cbCash"
        Me.cbCash.Size = New System.Drawing.Size(177, 21)
        Me.cbCash.TabIndex = 13
        Me.cbCash.ValueMember = "ACC_CODE"
        '
        'MSTACCOUNTBindingSource3
        '
        Me.MSTACCOUNTBindingSource3.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource3.DataSource = Me.GALNODEXMasterDataset
        Me.MSTACCOUNTBindingSource3.Filter = "ACC_TYPE=2"
        '
        'lbCash
        '
        Me.lbCash.AutoSize = True
        Me.lbCash.Location = New System.Drawing.Point(33, 88)
        Me.lbCash.Name = "lbCash"
        Me.lbCash.Size = New System.Drawing.Size(83, 13)
        Me.lbCash.TabIndex = 12
        Me.lbCash.Text = "Cash Account : "
        '
        'cxPriceTax
        '
        Me.cxPriceTax.AutoSize = True
        Me.cxPriceTax.Location = New System.Drawing.Point(122, 193)
        Me.cxPriceTax.Name = "cxPriceTax"
        Me.cxPriceTax.Size = New System.Drawing.Size(93, 17)
        Me.cxPriceTax.TabIndex = 14
        Me.cxPriceTax.Text = "Price with Tax"
        Me.cxPriceTax.UseVisualStyleBackColor = True
        '
        'cxRoundd
        '
        Me.cxRoundd.AutoSize = True
        Me.cxRoundd.Location = New System.Drawing.Point(122, 213)
        Me.cxRoundd.Name = "cxRoundd"
        Me.cxRoundd.Size = New System.Drawing.Size(150, 17)
        Me.cxRoundd.TabIndex = 15
        Me.cxRoundd.Text = "Cent Round Down to 0.05"
        Me.cxRoundd.UseVisualStyleBackColor = True
        '
        'FmPOSSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 538)
        Me.Controls.Add(Me.cxRoundd)
        Me.Controls.Add(Me.cxPriceTax)
        Me.Controls.Add(Me.cbCash)
        Me.Controls.Add(Me.lbCash)
        Me.Controls.Add(Me.cbTax)
        Me.Controls.Add(Me.lbTax)
        Me.Controls.Add(Me.cbDiscount)
        Me.Controls.Add(Me.lbDiscount)
        Me.Controls.Add(Me.cbSales)
        Me.Controls.Add(Me.lbGST)
        Me.Controls.Add(Me.txtGST)
        Me.Controls.Add(Me.lbSales)
        Me.HelpProvider1.SetHelpKeyword(Me, "91030")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmPOSSetting"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "POS Settings"
        Me.Controls.SetChildIndex(Me.lbSales, 0)
        Me.Controls.SetChildIndex(Me.txtGST, 0)
        Me.Controls.SetChildIndex(Me.lbGST, 0)
        Me.Controls.SetChildIndex(Me.cbSales, 0)
        Me.Controls.SetChildIndex(Me.lbDiscount, 0)
        Me.Controls.SetChildIndex(Me.cbDiscount, 0)
        Me.Controls.SetChildIndex(Me.lbTax, 0)
        Me.Controls.SetChildIndex(Me.cbTax, 0)
        Me.Controls.SetChildIndex(Me.lbCash, 0)
        Me.Controls.SetChildIndex(Me.cbCash, 0)
        Me.Controls.SetChildIndex(Me.cxPriceTax, 0)
        Me.Controls.SetChildIndex(Me.cxRoundd, 0)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_POSSETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GALNODEXMasterDataset As ZalnoTia.GALNODEXMasterDataset
    Friend WithEvents MST_POSSETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lbGST As System.Windows.Forms.Label
    Friend WithEvents txtGST As System.Windows.Forms.TextBox
    Friend WithEvents lbSales As System.Windows.Forms.Label
    Friend WithEvents cbSales As System.Windows.Forms.ComboBox
    Friend WithEvents cbDiscount As System.Windows.Forms.ComboBox
    Friend WithEvents lbDiscount As System.Windows.Forms.Label
    Friend WithEvents cbTax As System.Windows.Forms.ComboBox
    Friend WithEvents lbTax As System.Windows.Forms.Label
    Friend WithEvents MSTACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents MSTACCOUNTBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents cbCash As System.Windows.Forms.ComboBox
    Friend WithEvents lbCash As System.Windows.Forms.Label
    Friend WithEvents MSTACCOUNTBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents cxPriceTax As System.Windows.Forms.CheckBox
    Friend WithEvents cxRoundd As System.Windows.Forms.CheckBox
End Class
