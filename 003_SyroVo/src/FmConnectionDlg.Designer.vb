<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FmConnectionDlg
    Inherits ZalnoTia.CSStdDlg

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
        Me.cbConnectServer = New System.Windows.Forms.CheckBox
        Me.cbDwnlddMaster = New System.Windows.Forms.CheckBox
        Me.cbUpldPOSData = New System.Windows.Forms.CheckBox
        Me.cbDwnldPSData = New System.Windows.Forms.CheckBox
        Me.cbDisconnect = New System.Windows.Forms.CheckBox
        Me.GALNODEXMasterDataset = New ZalnoTia.GALNODEXMasterDataset
        Me.GALNODEXPromoDataset = New ZalnoTia.GALNODEXPromoDataset
        Me.POSDBDataset = New SyroVo.POSDBDataset
        Me.CSAccInvDataset = New ZalnoTia.CSAccInvDataset
        Me.GarvoZaSummaryDataset = New ZalnoTia.GarvoZaSummaryDataset
        Me.CSMasterDataset = New ZalnoTia.CSMasterDataset
        Me.MST_ITEMSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.GALNODEXMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GALNODEXPromoDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarvoZaSummaryDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(172, 14)
        Me.OK_Button.Text = "Connect"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.Location = New System.Drawing.Point(172, 43)
        Me.Cancel_Button.Text = "Close"
        '
        'cbConnectServer
        '
        Me.cbConnectServer.AutoSize = True
        Me.cbConnectServer.Enabled = False
        Me.cbConnectServer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbConnectServer.Location = New System.Drawing.Point(24, 12)
        Me.cbConnectServer.Name = "cbConnectServer"
        Me.cbConnectServer.Size = New System.Drawing.Size(109, 17)
        Me.cbConnectServer.TabIndex = 4
        Me.cbConnectServer.Text = "Connect to Server"
        Me.cbConnectServer.UseVisualStyleBackColor = True
        '
        'cbDwnlddMaster
        '
        Me.cbDwnlddMaster.AutoSize = True
        Me.cbDwnlddMaster.Enabled = False
        Me.cbDwnlddMaster.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDwnlddMaster.Location = New System.Drawing.Point(24, 56)
        Me.cbDwnlddMaster.Name = "cbDwnlddMaster"
        Me.cbDwnlddMaster.Size = New System.Drawing.Size(125, 17)
        Me.cbDwnlddMaster.TabIndex = 5
        Me.cbDwnlddMaster.Text = "Download Master File"
        Me.cbDwnlddMaster.UseVisualStyleBackColor = True
        '
        'cbUpldPOSData
        '
        Me.cbUpldPOSData.AutoSize = True
        Me.cbUpldPOSData.Enabled = False
        Me.cbUpldPOSData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbUpldPOSData.Location = New System.Drawing.Point(24, 34)
        Me.cbUpldPOSData.Name = "cbUpldPOSData"
        Me.cbUpldPOSData.Size = New System.Drawing.Size(108, 17)
        Me.cbUpldPOSData.TabIndex = 6
        Me.cbUpldPOSData.Text = "Upload POS Data"
        Me.cbUpldPOSData.UseVisualStyleBackColor = True
        '
        'cbDwnldPSData
        '
        Me.cbDwnldPSData.AutoSize = True
        Me.cbDwnldPSData.Enabled = False
        Me.cbDwnldPSData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDwnldPSData.Location = New System.Drawing.Point(24, 79)
        Me.cbDwnldPSData.Name = "cbDwnldPSData"
        Me.cbDwnldPSData.Size = New System.Drawing.Size(122, 17)
        Me.cbDwnldPSData.TabIndex = 7
        Me.cbDwnldPSData.Text = "Download POS Data"
        Me.cbDwnldPSData.UseVisualStyleBackColor = True
        '
        'cbDisconnect
        '
        Me.cbDisconnect.AutoSize = True
        Me.cbDisconnect.Enabled = False
        Me.cbDisconnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbDisconnect.Location = New System.Drawing.Point(24, 102)
        Me.cbDisconnect.Name = "cbDisconnect"
        Me.cbDisconnect.Size = New System.Drawing.Size(133, 17)
        Me.cbDisconnect.TabIndex = 8
        Me.cbDisconnect.Text = "Disconnect and Done !"
        Me.cbDisconnect.UseVisualStyleBackColor = True
        '
        'GALNODEXMasterDataset
        '
        Me.GALNODEXMasterDataset.DataSetName = "GALNODEXMasterDataset"
        Me.GALNODEXMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GALNODEXPromoDataset
        '
        Me.GALNODEXPromoDataset.DataSetName = "GALNODEXPromoDataset"
        Me.GALNODEXPromoDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'POSDBDataset
        '
        Me.POSDBDataset.DataSetName = "POSDBDataset"
        Me.POSDBDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CSAccInvDataset
        '
        Me.CSAccInvDataset.DataSetName = "CSAccInvDataset"
        Me.CSAccInvDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GarvoZaSummaryDataset
        '
        Me.GarvoZaSummaryDataset.DataSetName = "GarvoZaSummaryDataset"
        Me.GarvoZaSummaryDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CSMasterDataset
        '
        Me.CSMasterDataset.DataSetName = "CSMasterDataset"
        Me.CSMasterDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MST_ITEMSBindingSource
        '
        Me.MST_ITEMSBindingSource.DataMember = "MST_ITEMS"
        Me.MST_ITEMSBindingSource.DataSource = Me.POSDBDataset
        '
        'FmConnectionDlg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(253, 133)
        Me.Controls.Add(Me.cbDisconnect)
        Me.Controls.Add(Me.cbConnectServer)
        Me.Controls.Add(Me.cbDwnlddMaster)
        Me.Controls.Add(Me.cbDwnldPSData)
        Me.Controls.Add(Me.cbUpldPOSData)
        Me.Name = "FmConnectionDlg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Synchronize data"
        Me.Controls.SetChildIndex(Me.cbUpldPOSData, 0)
        Me.Controls.SetChildIndex(Me.cbDwnldPSData, 0)
        Me.Controls.SetChildIndex(Me.cbDwnlddMaster, 0)
        Me.Controls.SetChildIndex(Me.cbConnectServer, 0)
        Me.Controls.SetChildIndex(Me.Cancel_Button, 0)
        Me.Controls.SetChildIndex(Me.OK_Button, 0)
        Me.Controls.SetChildIndex(Me.cbDisconnect, 0)
        CType(Me.GALNODEXMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GALNODEXPromoDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDBDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSAccInvDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarvoZaSummaryDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSMasterDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MST_ITEMSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbConnectServer As System.Windows.Forms.CheckBox
    Friend WithEvents cbDwnlddMaster As System.Windows.Forms.CheckBox
    Friend WithEvents cbUpldPOSData As System.Windows.Forms.CheckBox
    Friend WithEvents cbDwnldPSData As System.Windows.Forms.CheckBox
    Friend WithEvents cbDisconnect As System.Windows.Forms.CheckBox
    Public WithEvents GALNODEXMasterDataset As ZalnoTia.GALNODEXMasterDataset
    Public WithEvents GALNODEXPromoDataset As ZalnoTia.GALNODEXPromoDataset
    Public WithEvents POSDBDataset As SyroVo.POSDBDataset
    Public WithEvents CSAccInvDataset As ZalnoTia.CSAccInvDataset
    Public WithEvents GarvoZaSummaryDataset As ZalnoTia.GarvoZaSummaryDataset
    Public WithEvents CSMasterDataset As ZalnoTia.CSMasterDataset
    Friend WithEvents MST_ITEMSBindingSource As System.Windows.Forms.BindingSource

End Class
