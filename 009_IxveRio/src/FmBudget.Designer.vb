<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmBudget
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.CSBudgetDataset = New ZalnoTia.CSBudgetDataset
        Me.TRN_ACCPERIODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TRN_ACCPERIODDataGridView = New System.Windows.Forms.DataGridView
        Me.ACCCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACC_NAME = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MSTACCOUNTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BDGOPENINGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BDGPERIOD12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSBudgetDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ACCPERIODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TRN_ACCPERIODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Program Files\Microsoft Visual Studio 8\Common7\IDE\Northwind Accounting.chm"
        '
        'CSBudgetDataset
        '
        Me.CSBudgetDataset.DataSetName = "CSBudgetDataset"
        Me.CSBudgetDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TRN_ACCPERIODBindingSource
        '
        Me.TRN_ACCPERIODBindingSource.DataMember = "TRN_ACCPERIOD"
        Me.TRN_ACCPERIODBindingSource.DataSource = Me.CSBudgetDataset
        '
        'TRN_ACCPERIODDataGridView
        '
        Me.TRN_ACCPERIODDataGridView.AllowUserToAddRows = False
        Me.TRN_ACCPERIODDataGridView.AllowUserToDeleteRows = False
        Me.TRN_ACCPERIODDataGridView.AutoGenerateColumns = False
        Me.TRN_ACCPERIODDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TRN_ACCPERIODDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TRN_ACCPERIODDataGridView.ColumnHeadersHeight = 20
        Me.TRN_ACCPERIODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ACCCODEDataGridViewTextBoxColumn, Me.ACC_NAME, Me.BDGOPENINGDataGridViewTextBoxColumn, Me.BDGPERIOD01DataGridViewTextBoxColumn, Me.BDGPERIOD02DataGridViewTextBoxColumn, Me.BDGPERIOD03DataGridViewTextBoxColumn, Me.BDGPERIOD04DataGridViewTextBoxColumn, Me.BDGPERIOD05DataGridViewTextBoxColumn, Me.BDGPERIOD06DataGridViewTextBoxColumn, Me.BDGPERIOD07DataGridViewTextBoxColumn, Me.BDGPERIOD08DataGridViewTextBoxColumn, Me.BDGPERIOD09DataGridViewTextBoxColumn, Me.BDGPERIOD10DataGridViewTextBoxColumn, Me.BDGPERIOD11DataGridViewTextBoxColumn, Me.BDGPERIOD12DataGridViewTextBoxColumn})
        Me.TRN_ACCPERIODDataGridView.DataSource = Me.TRN_ACCPERIODBindingSource
        Me.TRN_ACCPERIODDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TRN_ACCPERIODDataGridView.Location = New System.Drawing.Point(0, 44)
        Me.TRN_ACCPERIODDataGridView.Name = "TRN_ACCPERIODDataGridView"
        Me.TRN_ACCPERIODDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.TRN_ACCPERIODDataGridView.RowHeadersWidth = 4
        Me.TRN_ACCPERIODDataGridView.Size = New System.Drawing.Size(592, 479)
        Me.TRN_ACCPERIODDataGridView.TabIndex = 3
        '
        'ACCCODEDataGridViewTextBoxColumn
        '
        Me.ACCCODEDataGridViewTextBoxColumn.DataPropertyName = "ACC_CODE"
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACCCODEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.ACCCODEDataGridViewTextBoxColumn.Frozen = True
        Me.ACCCODEDataGridViewTextBoxColumn.HeaderText = "Acc#"
        Me.ACCCODEDataGridViewTextBoxColumn.Name = "ACCCODEDataGridViewTextBoxColumn"
        Me.ACCCODEDataGridViewTextBoxColumn.ReadOnly = True
        Me.ACCCODEDataGridViewTextBoxColumn.Width = 80
        '
        'ACC_NAME
        '
        Me.ACC_NAME.DataPropertyName = "ACC_CODE"
        Me.ACC_NAME.DataSource = Me.MSTACCOUNTBindingSource
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.InactiveBorder
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACC_NAME.DefaultCellStyle = DataGridViewCellStyle6
        Me.ACC_NAME.DisplayMember = "ACC_NAME"
        Me.ACC_NAME.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.ACC_NAME.Frozen = True
        Me.ACC_NAME.HeaderText = "Account Name"
        Me.ACC_NAME.Name = "ACC_NAME"
        Me.ACC_NAME.ReadOnly = True
        Me.ACC_NAME.ValueMember = "ACC_CODE"
        Me.ACC_NAME.Width = 150
        '
        'MSTACCOUNTBindingSource
        '
        Me.MSTACCOUNTBindingSource.DataMember = "MST_ACCOUNT"
        Me.MSTACCOUNTBindingSource.DataSource = Me.CSBudgetDataset
        '
        'BDGOPENINGDataGridViewTextBoxColumn
        '
        Me.BDGOPENINGDataGridViewTextBoxColumn.DataPropertyName = "BDG_OPENING"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "N2"
        Me.BDGOPENINGDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.BDGOPENINGDataGridViewTextBoxColumn.HeaderText = "Opening"
        Me.BDGOPENINGDataGridViewTextBoxColumn.Name = "BDGOPENINGDataGridViewTextBoxColumn"
        Me.BDGOPENINGDataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD01DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD01DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD01"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.BDGPERIOD01DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.BDGPERIOD01DataGridViewTextBoxColumn.HeaderText = "Period 01"
        Me.BDGPERIOD01DataGridViewTextBoxColumn.Name = "BDGPERIOD01DataGridViewTextBoxColumn"
        Me.BDGPERIOD01DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD02DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD02DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD02"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "N2"
        Me.BDGPERIOD02DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.BDGPERIOD02DataGridViewTextBoxColumn.HeaderText = "Period 02"
        Me.BDGPERIOD02DataGridViewTextBoxColumn.Name = "BDGPERIOD02DataGridViewTextBoxColumn"
        Me.BDGPERIOD02DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD03DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD03DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD03"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "N2"
        Me.BDGPERIOD03DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.BDGPERIOD03DataGridViewTextBoxColumn.HeaderText = "Period 03"
        Me.BDGPERIOD03DataGridViewTextBoxColumn.Name = "BDGPERIOD03DataGridViewTextBoxColumn"
        Me.BDGPERIOD03DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD04DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD04DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD04"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.Format = "N2"
        Me.BDGPERIOD04DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.BDGPERIOD04DataGridViewTextBoxColumn.HeaderText = "Period 04"
        Me.BDGPERIOD04DataGridViewTextBoxColumn.Name = "BDGPERIOD04DataGridViewTextBoxColumn"
        Me.BDGPERIOD04DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD05DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD05DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD05"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.Format = "N2"
        Me.BDGPERIOD05DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.BDGPERIOD05DataGridViewTextBoxColumn.HeaderText = "Period 05"
        Me.BDGPERIOD05DataGridViewTextBoxColumn.Name = "BDGPERIOD05DataGridViewTextBoxColumn"
        Me.BDGPERIOD05DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD06DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD06DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD06"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "N2"
        Me.BDGPERIOD06DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.BDGPERIOD06DataGridViewTextBoxColumn.HeaderText = "Period 06"
        Me.BDGPERIOD06DataGridViewTextBoxColumn.Name = "BDGPERIOD06DataGridViewTextBoxColumn"
        Me.BDGPERIOD06DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD07DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD07DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD07"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "N2"
        Me.BDGPERIOD07DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.BDGPERIOD07DataGridViewTextBoxColumn.HeaderText = "Period 07"
        Me.BDGPERIOD07DataGridViewTextBoxColumn.Name = "BDGPERIOD07DataGridViewTextBoxColumn"
        Me.BDGPERIOD07DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD08DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD08DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD08"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.Format = "N2"
        Me.BDGPERIOD08DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.BDGPERIOD08DataGridViewTextBoxColumn.HeaderText = "Period 08"
        Me.BDGPERIOD08DataGridViewTextBoxColumn.Name = "BDGPERIOD08DataGridViewTextBoxColumn"
        Me.BDGPERIOD08DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD09DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD09DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD09"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.Format = "N2"
        Me.BDGPERIOD09DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.BDGPERIOD09DataGridViewTextBoxColumn.HeaderText = "Period 09"
        Me.BDGPERIOD09DataGridViewTextBoxColumn.Name = "BDGPERIOD09DataGridViewTextBoxColumn"
        Me.BDGPERIOD09DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD10DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD10DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD10"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.Format = "N2"
        Me.BDGPERIOD10DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.BDGPERIOD10DataGridViewTextBoxColumn.HeaderText = "Period 10"
        Me.BDGPERIOD10DataGridViewTextBoxColumn.Name = "BDGPERIOD10DataGridViewTextBoxColumn"
        Me.BDGPERIOD10DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD11DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD11DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD11"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.Format = "N2"
        Me.BDGPERIOD11DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.BDGPERIOD11DataGridViewTextBoxColumn.HeaderText = "Period 11"
        Me.BDGPERIOD11DataGridViewTextBoxColumn.Name = "BDGPERIOD11DataGridViewTextBoxColumn"
        Me.BDGPERIOD11DataGridViewTextBoxColumn.Width = 80
        '
        'BDGPERIOD12DataGridViewTextBoxColumn
        '
        Me.BDGPERIOD12DataGridViewTextBoxColumn.DataPropertyName = "BDG_PERIOD12"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.Format = "N2"
        Me.BDGPERIOD12DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.BDGPERIOD12DataGridViewTextBoxColumn.HeaderText = "Period 12"
        Me.BDGPERIOD12DataGridViewTextBoxColumn.Name = "BDGPERIOD12DataGridViewTextBoxColumn"
        Me.BDGPERIOD12DataGridViewTextBoxColumn.Width = 80
        '
        'FmBudget
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(592, 523)
        Me.Controls.Add(Me.TRN_ACCPERIODDataGridView)
        Me.HelpProvider1.SetHelpKeyword(Me, "40400")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TopicId)
        Me.Name = "FmBudget"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Controls.SetChildIndex(Me.TRN_ACCPERIODDataGridView, 0)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSBudgetDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ACCPERIODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TRN_ACCPERIODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSTACCOUNTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CSBudgetDataset As ZalnoTia.CSBudgetDataset
    Friend WithEvents TRN_ACCPERIODBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents TRN_ACCPERIODDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MSTACCOUNTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ACCCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACC_NAME As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents BDGOPENINGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD01DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD02DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD03DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD04DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD05DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD06DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD07DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD08DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD09DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDGPERIOD12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
