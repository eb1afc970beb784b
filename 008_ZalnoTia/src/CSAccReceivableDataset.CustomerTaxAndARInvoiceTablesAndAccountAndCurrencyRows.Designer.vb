Option Strict Off
Option Explicit On

Partial Public Class CSAccReceivableDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_ACCOUNTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_ACCOUNT As MST_ACCOUNTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_ACCOUNT = CType(Me.Table,MST_ACCOUNTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_CODE() As String
            Get
                Return CType(Me(Me.tableMST_ACCOUNT.ACC_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_NAME' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACC_TYPE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACC_TYPE' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RETAINED_EARNINGS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RETAINED_EARNINGS' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IS_ACTIVE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IS_ACTIVE' in table 'MST_ACCOUNT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_NAMENull()
            Me(Me.tableMST_ACCOUNT.ACC_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACC_TYPENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.ACC_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACC_TYPENull()
            Me(Me.tableMST_ACCOUNT.ACC_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRETAINED_EARNINGSNull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRETAINED_EARNINGSNull()
            Me(Me.tableMST_ACCOUNT.RETAINED_EARNINGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIS_ACTIVENull() As Boolean
            Return Me.IsNull(Me.tableMST_ACCOUNT.IS_ACTIVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIS_ACTIVENull()
            Me(Me.tableMST_ACCOUNT.IS_ACTIVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_TAXRows() As MST_TAXRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_TAX_MST_ACCOUNT")),MST_TAXRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_COMPANYRowsByFK_MST_COMPANY_AP() As MST_COMPANYRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_COMPANY_AP")),MST_COMPANYRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_COMPANYRowsByFK_MST_COMPANY_APDISC() As MST_COMPANYRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_COMPANY_APDISC")),MST_COMPANYRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_COMPANYRowsByFK_MST_COMPANY_AR() As MST_COMPANYRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_COMPANY_AR")),MST_COMPANYRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_COMPANYRowsByFK_MST_COMPANY_ARDISC() As MST_COMPANYRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_COMPANY_ARDISC")),MST_COMPANYRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ARINVRows() As TRN_ARINVRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_ARINV_MST_ACCOUNT")),TRN_ARINVRow())
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CURRENCYRow
        Inherits Global.System.Data.DataRow
        
        Private tableMST_CURRENCY As MST_CURRENCYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMST_CURRENCY = CType(Me.Table,MST_CURRENCYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_CODE() As String
            Get
                Return CType(Me(Me.tableMST_CURRENCY.CURR_CODEColumn),String)
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMST_CURRENCY.CURR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURR_NAME' in table 'MST_CURRENCY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CURR_RATE() As Decimal
            Get
                Return CType(Me(Me.tableMST_CURRENCY.CURR_RATEColumn),Decimal)
            End Get
            Set
                Me(Me.tableMST_CURRENCY.CURR_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCURR_NAMENull() As Boolean
            Return Me.IsNull(Me.tableMST_CURRENCY.CURR_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCURR_NAMENull()
            Me(Me.tableMST_CURRENCY.CURR_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_CUSTOMERRows() As MST_CUSTOMERRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_CUSTOMER_MST_CURRENCY")),MST_CUSTOMERRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMST_COMPANYRows() As MST_COMPANYRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MST_COMPANY_MST_CURRENCY")),MST_COMPANYRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTRN_ARINVRows() As TRN_ARINVRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TRN_ARINV_MST_CURRENCY")),TRN_ARINVRow())
        End Function
        
    End Class
    
    Partial Public Class MST_CURRENCYDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_CURRENCYRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_CURRENCYRowDeleting(Me, New MST_CURRENCYRowChangeEvent(CType(e.Row,MST_CURRENCYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_CURRENCYRow(ByVal row As MST_CURRENCYRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccReceivableDataset = New CSAccReceivableDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_CURRENCYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_CUSTOMERDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCUSTOMER_CODE As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_NAME As Global.System.Data.DataColumn
        
        Private columnREG_CODE As Global.System.Data.DataColumn
        
        Private columnADDR1 As Global.System.Data.DataColumn
        
        Private columnADDR2 As Global.System.Data.DataColumn
        
        Private columnADDR3 As Global.System.Data.DataColumn
        
        Private columnADDR4 As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnWEBPAGE As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnCONTACT1 As Global.System.Data.DataColumn
        
        Private columnC1PHONE As Global.System.Data.DataColumn
        
        Private columnC1FAX As Global.System.Data.DataColumn
        
        Private columnCONTACT2 As Global.System.Data.DataColumn
        
        Private columnC2PHONE As Global.System.Data.DataColumn
        
        Private columnC2FAX As Global.System.Data.DataColumn
        
        Private columnDISCDAY As Global.System.Data.DataColumn
        
        Private columnDISCPTG As Global.System.Data.DataColumn
        
        Private columnDUEDAY As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnIS_COD As Global.System.Data.DataColumn
        
        Private columnCREDIT_LIMIT As Global.System.Data.DataColumn
        
        Private columnTAX_CODE1 As Global.System.Data.DataColumn
        
        Private columnTAX_CODE2 As Global.System.Data.DataColumn
        
        Private columnSALES_CODE As Global.System.Data.DataColumn
        
        Private columnCUSTTYPE_CODE As Global.System.Data.DataColumn
        
        Private columnTAXEXAMPNO1 As Global.System.Data.DataColumn
        
        Private columnTAXEXAMPNO2 As Global.System.Data.DataColumn
        
        Private columnSHIPNAME As Global.System.Data.DataColumn
        
        Private columnSHIPADDR1 As Global.System.Data.DataColumn
        
        Private columnSHIPADDR2 As Global.System.Data.DataColumn
        
        Private columnSHIPADDR3 As Global.System.Data.DataColumn
        
        Private columnSHIPADDR4 As Global.System.Data.DataColumn
        
        Private columnIS_SUSPEND As Global.System.Data.DataColumn
        
        Private columnIS_PRINTSTM As Global.System.Data.DataColumn
        
        Private columnNOTES As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_CUSTOMER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REG_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREG_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WEBPAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEBPAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C1PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC1PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C1FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC1FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CONTACT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONTACT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C2PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C2FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCDAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCPTGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCPTG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUEDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUEDAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_COD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDIT_LIMITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT_LIMIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_CODE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_CODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALES_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTTYPE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTTYPE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAXEXAMPNO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXEXAMPNO1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAXEXAMPNO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXEXAMPNO2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SHIPADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHIPADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_SUSPENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_SUSPEND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_PRINTSTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_PRINTSTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_CUSTOMERRow
            Get
                Return CType(Me.Rows(index),MST_CUSTOMERRow)
            End Get
        End Property
        
        Public Event MST_CUSTOMERRowChanging As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowChanged As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowDeleting As MST_CUSTOMERRowChangeEventHandler
        
        Public Event MST_CUSTOMERRowDeleted As MST_CUSTOMERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_CUSTOMERRow(ByVal row As MST_CUSTOMERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_CUSTOMERRow( _
                    ByVal CUSTOMER_CODE As String,  _
                    ByVal CUSTOMER_NAME As String,  _
                    ByVal REG_CODE As String,  _
                    ByVal ADDR1 As String,  _
                    ByVal ADDR2 As String,  _
                    ByVal ADDR3 As String,  _
                    ByVal ADDR4 As String,  _
                    ByVal PHONE As String,  _
                    ByVal FAX As String,  _
                    ByVal WEBPAGE As String,  _
                    ByVal EMAIL As String,  _
                    ByVal CONTACT1 As String,  _
                    ByVal C1PHONE As String,  _
                    ByVal C1FAX As String,  _
                    ByVal CONTACT2 As String,  _
                    ByVal C2PHONE As String,  _
                    ByVal C2FAX As String,  _
                    ByVal DISCDAY As Integer,  _
                    ByVal DISCPTG As Decimal,  _
                    ByVal DUEDAY As Integer,  _
                    ByVal parentMST_CURRENCYRowByFK_MST_CUSTOMER_MST_CURRENCY As MST_CURRENCYRow,  _
                    ByVal IS_COD As Boolean,  _
                    ByVal CREDIT_LIMIT As Decimal,  _
                    ByVal parentMST_TAXRowByFK_MST_CUSTOMER_MST_TAX1 As MST_TAXRow,  _
                    ByVal parentMST_TAXRowByFK_MST_CUSTOMER_MST_TAX2 As MST_TAXRow,  _
                    ByVal SALES_CODE As String,  _
                    ByVal CUSTTYPE_CODE As String,  _
                    ByVal TAXEXAMPNO1 As String,  _
                    ByVal TAXEXAMPNO2 As String,  _
                    ByVal SHIPNAME As String,  _
                    ByVal SHIPADDR1 As String,  _
                    ByVal SHIPADDR2 As String,  _
                    ByVal SHIPADDR3 As String,  _
                    ByVal SHIPADDR4 As String,  _
                    ByVal IS_SUSPEND As Boolean,  _
                    ByVal IS_PRINTSTM As Boolean,  _
                    ByVal NOTES As String) As MST_CUSTOMERRow
            Dim rowMST_CUSTOMERRow As MST_CUSTOMERRow = CType(Me.NewRow,MST_CUSTOMERRow)
            Dim columnValuesArray() As Object = New Object() {CUSTOMER_CODE, CUSTOMER_NAME, REG_CODE, ADDR1, ADDR2, ADDR3, ADDR4, PHONE, FAX, WEBPAGE, EMAIL, CONTACT1, C1PHONE, C1FAX, CONTACT2, C2PHONE, C2FAX, DISCDAY, DISCPTG, DUEDAY, parentMST_CURRENCYRowByFK_MST_CUSTOMER_MST_CURRENCY(0), IS_COD, CREDIT_LIMIT, parentMST_TAXRowByFK_MST_CUSTOMER_MST_TAX1(0), parentMST_TAXRowByFK_MST_CUSTOMER_MST_TAX2(0), SALES_CODE, CUSTTYPE_CODE, TAXEXAMPNO1, TAXEXAMPNO2, SHIPNAME, SHIPADDR1, SHIPADDR2, SHIPADDR3, SHIPADDR4, IS_SUSPEND, IS_PRINTSTM, NOTES}
            rowMST_CUSTOMERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_CUSTOMERRow)
            Return rowMST_CUSTOMERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCUSTOMER_CODE(ByVal CUSTOMER_CODE As String) As MST_CUSTOMERRow
            Return CType(Me.Rows.Find(New Object() {CUSTOMER_CODE}),MST_CUSTOMERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_CUSTOMERDataTable = CType(MyBase.Clone,MST_CUSTOMERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_CUSTOMERDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTOMER_CODE = MyBase.Columns("CUSTOMER_CODE")
            Me.columnCUSTOMER_NAME = MyBase.Columns("CUSTOMER_NAME")
            Me.columnREG_CODE = MyBase.Columns("REG_CODE")
            Me.columnADDR1 = MyBase.Columns("ADDR1")
            Me.columnADDR2 = MyBase.Columns("ADDR2")
            Me.columnADDR3 = MyBase.Columns("ADDR3")
            Me.columnADDR4 = MyBase.Columns("ADDR4")
            Me.columnPHONE = MyBase.Columns("PHONE")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnWEBPAGE = MyBase.Columns("WEBPAGE")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnCONTACT1 = MyBase.Columns("CONTACT1")
            Me.columnC1PHONE = MyBase.Columns("C1PHONE")
            Me.columnC1FAX = MyBase.Columns("C1FAX")
            Me.columnCONTACT2 = MyBase.Columns("CONTACT2")
            Me.columnC2PHONE = MyBase.Columns("C2PHONE")
            Me.columnC2FAX = MyBase.Columns("C2FAX")
            Me.columnDISCDAY = MyBase.Columns("DISCDAY")
            Me.columnDISCPTG = MyBase.Columns("DISCPTG")
            Me.columnDUEDAY = MyBase.Columns("DUEDAY")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnIS_COD = MyBase.Columns("IS_COD")
            Me.columnCREDIT_LIMIT = MyBase.Columns("CREDIT_LIMIT")
            Me.columnTAX_CODE1 = MyBase.Columns("TAX_CODE1")
            Me.columnTAX_CODE2 = MyBase.Columns("TAX_CODE2")
            Me.columnSALES_CODE = MyBase.Columns("SALES_CODE")
            Me.columnCUSTTYPE_CODE = MyBase.Columns("CUSTTYPE_CODE")
            Me.columnTAXEXAMPNO1 = MyBase.Columns("TAXEXAMPNO1")
            Me.columnTAXEXAMPNO2 = MyBase.Columns("TAXEXAMPNO2")
            Me.columnSHIPNAME = MyBase.Columns("SHIPNAME")
            Me.columnSHIPADDR1 = MyBase.Columns("SHIPADDR1")
            Me.columnSHIPADDR2 = MyBase.Columns("SHIPADDR2")
            Me.columnSHIPADDR3 = MyBase.Columns("SHIPADDR3")
            Me.columnSHIPADDR4 = MyBase.Columns("SHIPADDR4")
            Me.columnIS_SUSPEND = MyBase.Columns("IS_SUSPEND")
            Me.columnIS_PRINTSTM = MyBase.Columns("IS_PRINTSTM")
            Me.columnNOTES = MyBase.Columns("NOTES")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnREG_CODE = New Global.System.Data.DataColumn("REG_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG_CODE)
            Me.columnADDR1 = New Global.System.Data.DataColumn("ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR1)
            Me.columnADDR2 = New Global.System.Data.DataColumn("ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR2)
            Me.columnADDR3 = New Global.System.Data.DataColumn("ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR3)
            Me.columnADDR4 = New Global.System.Data.DataColumn("ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDR4)
            Me.columnPHONE = New Global.System.Data.DataColumn("PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnWEBPAGE = New Global.System.Data.DataColumn("WEBPAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEBPAGE)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnCONTACT1 = New Global.System.Data.DataColumn("CONTACT1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT1)
            Me.columnC1PHONE = New Global.System.Data.DataColumn("C1PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1PHONE)
            Me.columnC1FAX = New Global.System.Data.DataColumn("C1FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1FAX)
            Me.columnCONTACT2 = New Global.System.Data.DataColumn("CONTACT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTACT2)
            Me.columnC2PHONE = New Global.System.Data.DataColumn("C2PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2PHONE)
            Me.columnC2FAX = New Global.System.Data.DataColumn("C2FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2FAX)
            Me.columnDISCDAY = New Global.System.Data.DataColumn("DISCDAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCDAY)
            Me.columnDISCPTG = New Global.System.Data.DataColumn("DISCPTG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCPTG)
            Me.columnDUEDAY = New Global.System.Data.DataColumn("DUEDAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDAY)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnIS_COD = New Global.System.Data.DataColumn("IS_COD", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_COD)
            Me.columnCREDIT_LIMIT = New Global.System.Data.DataColumn("CREDIT_LIMIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT_LIMIT)
            Me.columnTAX_CODE1 = New Global.System.Data.DataColumn("TAX_CODE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE1)
            Me.columnTAX_CODE2 = New Global.System.Data.DataColumn("TAX_CODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE2)
            Me.columnSALES_CODE = New Global.System.Data.DataColumn("SALES_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_CODE)
            Me.columnCUSTTYPE_CODE = New Global.System.Data.DataColumn("CUSTTYPE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTTYPE_CODE)
            Me.columnTAXEXAMPNO1 = New Global.System.Data.DataColumn("TAXEXAMPNO1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXEXAMPNO1)
            Me.columnTAXEXAMPNO2 = New Global.System.Data.DataColumn("TAXEXAMPNO2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXEXAMPNO2)
            Me.columnSHIPNAME = New Global.System.Data.DataColumn("SHIPNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPNAME)
            Me.columnSHIPADDR1 = New Global.System.Data.DataColumn("SHIPADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR1)
            Me.columnSHIPADDR2 = New Global.System.Data.DataColumn("SHIPADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR2)
            Me.columnSHIPADDR3 = New Global.System.Data.DataColumn("SHIPADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR3)
            Me.columnSHIPADDR4 = New Global.System.Data.DataColumn("SHIPADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHIPADDR4)
            Me.columnIS_SUSPEND = New Global.System.Data.DataColumn("IS_SUSPEND", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_SUSPEND)
            Me.columnIS_PRINTSTM = New Global.System.Data.DataColumn("IS_PRINTSTM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_PRINTSTM)
            Me.columnNOTES = New Global.System.Data.DataColumn("NOTES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTES)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCUSTOMER_CODE}, true))
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.Unique = true
            Me.columnCUSTOMER_CODE.MaxLength = 10
            Me.columnCUSTOMER_NAME.AllowDBNull = false
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnREG_CODE.MaxLength = 15
            Me.columnADDR1.MaxLength = 50
            Me.columnADDR2.MaxLength = 50
            Me.columnADDR3.MaxLength = 50
            Me.columnADDR4.MaxLength = 50
            Me.columnPHONE.MaxLength = 15
            Me.columnFAX.MaxLength = 15
            Me.columnWEBPAGE.MaxLength = 50
            Me.columnEMAIL.MaxLength = 50
            Me.columnCONTACT1.MaxLength = 50
            Me.columnC1PHONE.MaxLength = 15
            Me.columnC1FAX.MaxLength = 15
            Me.columnCONTACT2.MaxLength = 50
            Me.columnC2PHONE.MaxLength = 15
            Me.columnC2FAX.MaxLength = 15
            Me.columnDISCDAY.AllowDBNull = false
            Me.columnDISCPTG.AllowDBNull = false
            Me.columnDUEDAY.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnIS_COD.AllowDBNull = false
            Me.columnCREDIT_LIMIT.AllowDBNull = false
            Me.columnTAX_CODE1.MaxLength = 10
            Me.columnTAX_CODE2.MaxLength = 10
            Me.columnSALES_CODE.MaxLength = 10
            Me.columnCUSTTYPE_CODE.MaxLength = 10
            Me.columnTAXEXAMPNO1.MaxLength = 15
            Me.columnTAXEXAMPNO2.MaxLength = 15
            Me.columnSHIPNAME.MaxLength = 50
            Me.columnSHIPADDR1.MaxLength = 50
            Me.columnSHIPADDR2.MaxLength = 50
            Me.columnSHIPADDR3.MaxLength = 50
            Me.columnSHIPADDR4.MaxLength = 50
            Me.columnIS_SUSPEND.AllowDBNull = false
            Me.columnIS_PRINTSTM.AllowDBNull = false
            Me.columnNOTES.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_CUSTOMERRow() As MST_CUSTOMERRow
            Return CType(Me.NewRow,MST_CUSTOMERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_CUSTOMERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_CUSTOMERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_CUSTOMERRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowChanged(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_CUSTOMERRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowChanging(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_CUSTOMERRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowDeleted(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_CUSTOMERRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_CUSTOMERRowDeleting(Me, New MST_CUSTOMERRowChangeEvent(CType(e.Row,MST_CUSTOMERRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_CUSTOMERRow(ByVal row As MST_CUSTOMERRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccReceivableDataset = New CSAccReceivableDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_CUSTOMERDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MST_TAXDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTAX_CODE As Global.System.Data.DataColumn
        
        Private columnTAX_NAME As Global.System.Data.DataColumn
        
        Private columnTAX_RATE As Global.System.Data.DataColumn
        
        Private columnTAX_ACC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MST_TAX"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_ACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_ACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MST_TAXRow
            Get
                Return CType(Me.Rows(index),MST_TAXRow)
            End Get
        End Property
        
        Public Event MST_TAXRowChanging As MST_TAXRowChangeEventHandler
        
        Public Event MST_TAXRowChanged As MST_TAXRowChangeEventHandler
        
        Public Event MST_TAXRowDeleting As MST_TAXRowChangeEventHandler
        
        Public Event MST_TAXRowDeleted As MST_TAXRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMST_TAXRow(ByVal row As MST_TAXRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMST_TAXRow( _
                    ByVal TAX_CODE As String,  _
                    ByVal TAX_NAME As String,  _
                    ByVal TAX_RATE As Double,  _
                    ByVal parentMST_ACCOUNTRowByFK_MST_TAX_MST_ACCOUNT As MST_ACCOUNTRow) As MST_TAXRow
            Dim rowMST_TAXRow As MST_TAXRow = CType(Me.NewRow,MST_TAXRow)
            Dim columnValuesArray() As Object = New Object() {TAX_CODE, TAX_NAME, TAX_RATE, parentMST_ACCOUNTRowByFK_MST_TAX_MST_ACCOUNT(0)}
            rowMST_TAXRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMST_TAXRow)
            Return rowMST_TAXRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTAX_CODE(ByVal TAX_CODE As String) As MST_TAXRow
            Return CType(Me.Rows.Find(New Object() {TAX_CODE}),MST_TAXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MST_TAXDataTable = CType(MyBase.Clone,MST_TAXDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MST_TAXDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTAX_CODE = MyBase.Columns("TAX_CODE")
            Me.columnTAX_NAME = MyBase.Columns("TAX_NAME")
            Me.columnTAX_RATE = MyBase.Columns("TAX_RATE")
            Me.columnTAX_ACC = MyBase.Columns("TAX_ACC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTAX_CODE = New Global.System.Data.DataColumn("TAX_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE)
            Me.columnTAX_NAME = New Global.System.Data.DataColumn("TAX_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_NAME)
            Me.columnTAX_RATE = New Global.System.Data.DataColumn("TAX_RATE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_RATE)
            Me.columnTAX_ACC = New Global.System.Data.DataColumn("TAX_ACC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_ACC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTAX_CODE}, true))
            Me.columnTAX_CODE.AllowDBNull = false
            Me.columnTAX_CODE.Unique = true
            Me.columnTAX_CODE.MaxLength = 10
            Me.columnTAX_NAME.AllowDBNull = false
            Me.columnTAX_RATE.AllowDBNull = false
            Me.columnTAX_ACC.AllowDBNull = false
            Me.columnTAX_ACC.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMST_TAXRow() As MST_TAXRow
            Return CType(Me.NewRow,MST_TAXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MST_TAXRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MST_TAXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MST_TAXRowChangedEvent) Is Nothing) Then
                RaiseEvent MST_TAXRowChanged(Me, New MST_TAXRowChangeEvent(CType(e.Row,MST_TAXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MST_TAXRowChangingEvent) Is Nothing) Then
                RaiseEvent MST_TAXRowChanging(Me, New MST_TAXRowChangeEvent(CType(e.Row,MST_TAXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MST_TAXRowDeletedEvent) Is Nothing) Then
                RaiseEvent MST_TAXRowDeleted(Me, New MST_TAXRowChangeEvent(CType(e.Row,MST_TAXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MST_TAXRowDeletingEvent) Is Nothing) Then
                RaiseEvent MST_TAXRowDeleting(Me, New MST_TAXRowChangeEvent(CType(e.Row,MST_TAXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMST_TAXRow(ByVal row As MST_TAXRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccReceivableDataset = New CSAccReceivableDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MST_TAXDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TRN_ARINVDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnARINVNO As Global.System.Data.DataColumn
        
        Private columnINVOICENO As Global.System.Data.DataColumn
        
        Private columnINVDESC As Global.System.Data.DataColumn
        
        Private columnINVDATE As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_CODE As Global.System.Data.DataColumn
        
        Private columnDUEDATE As Global.System.Data.DataColumn
        
        Private columnDISCDATE As Global.System.Data.DataColumn
        
        Private columnDISCRATE As Global.System.Data.DataColumn
        
        Private columnINVAMT As Global.System.Data.DataColumn
        
        Private columnPAIDAMT As Global.System.Data.DataColumn
        
        Private columnDISCAMT As Global.System.Data.DataColumn
        
        Private columnPONO As Global.System.Data.DataColumn
        
        Private columnACC_YEAR As Global.System.Data.DataColumn
        
        Private columnACC_PERIOD As Global.System.Data.DataColumn
        
        Private columnCURR_CODE As Global.System.Data.DataColumn
        
        Private columnCURR_RATE As Global.System.Data.DataColumn
        
        Private columnPAIDDATE As Global.System.Data.DataColumn
        
        Private columnPAIDACC_YEAR As Global.System.Data.DataColumn
        
        Private columnPAIDACC_PERIOD As Global.System.Data.DataColumn
        
        Private columnPAIDACC_CODE As Global.System.Data.DataColumn
        
        Private columnTAX_CODE1 As Global.System.Data.DataColumn
        
        Private columnTAX_CODE2 As Global.System.Data.DataColumn
        
        Private columnTAX_AMT1 As Global.System.Data.DataColumn
        
        Private columnTAX_AMT2 As Global.System.Data.DataColumn
        
        Private columnDONO As Global.System.Data.DataColumn
        
        Private columnIS_CASHBILL As Global.System.Data.DataColumn
        
        Private columnTERMS As Global.System.Data.DataColumn
        
        Private columnTOTAL_AMT As Global.System.Data.DataColumn
        
        Private columnTOTAL_DOMESTIC As Global.System.Data.DataColumn
        
        Private columnCUSTOMER_NAME As Global.System.Data.DataColumn
        
        Private columnCUST_ADDR1 As Global.System.Data.DataColumn
        
        Private columnCUST_ADDR2 As Global.System.Data.DataColumn
        
        Private columnCUST_ADDR3 As Global.System.Data.DataColumn
        
        Private columnCUST_ADDR4 As Global.System.Data.DataColumn
        
        Private columnCUST_SHIPNAME As Global.System.Data.DataColumn
        
        Private columnCUST_SHIPADDR1 As Global.System.Data.DataColumn
        
        Private columnCUST_SHIPADDR2 As Global.System.Data.DataColumn
        
        Private columnCUST_SHIPADDR3 As Global.System.Data.DataColumn
        
        Private columnCUST_SHIPADDR4 As Global.System.Data.DataColumn
        
        Private columnCUST_PHONE As Global.System.Data.DataColumn
        
        Private columnCUST_FAX As Global.System.Data.DataColumn
        
        Private columnCALC_TAX_AMT1 As Global.System.Data.DataColumn
        
        Private columnTAX_NAME1 As Global.System.Data.DataColumn
        
        Private columnTAX_NAME2 As Global.System.Data.DataColumn
        
        Private columnTAX_RATE1 As Global.System.Data.DataColumn
        
        Private columnTAX_RATE2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "TRN_ARINV"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARINVNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARINVNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVOICENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVDESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVDESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUEDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUEDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCAMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACC_PERIODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACC_PERIOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CURR_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURR_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDACC_YEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDACC_YEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDACC_PERIODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDACC_PERIOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAIDACC_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAIDACC_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_CODE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_CODE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_AMT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_AMT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_AMT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_AMT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DONOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDONO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IS_CASHBILLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_CASHBILL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_DOMESTICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_DOMESTIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUSTOMER_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOMER_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_ADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_ADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_ADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_ADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_ADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_ADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_ADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_SHIPNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_SHIPNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_SHIPADDR1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_SHIPADDR1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_SHIPADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_SHIPADDR2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_SHIPADDR3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_SHIPADDR3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_SHIPADDR4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_SHIPADDR4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CUST_FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUST_FAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CALC_TAX_AMT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCALC_TAX_AMT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_NAME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_NAME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_NAME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_NAME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_RATE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_RATE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAX_RATE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_RATE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_ARINVRow
            Get
                Return CType(Me.Rows(index),TRN_ARINVRow)
            End Get
        End Property
        
        Public Event TRN_ARINVRowChanging As TRN_ARINVRowChangeEventHandler
        
        Public Event TRN_ARINVRowChanged As TRN_ARINVRowChangeEventHandler
        
        Public Event TRN_ARINVRowDeleting As TRN_ARINVRowChangeEventHandler
        
        Public Event TRN_ARINVRowDeleted As TRN_ARINVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRN_ARINVRow(ByVal row As TRN_ARINVRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRN_ARINVRow( _
                    ByVal ARINVNO As Integer,  _
                    ByVal INVOICENO As String,  _
                    ByVal INVDESC As String,  _
                    ByVal INVDATE As Date,  _
                    ByVal parentMST_CUSTOMERRowByFK_TRN_ARINV_MST_CUSTOMER As MST_CUSTOMERRow,  _
                    ByVal DUEDATE As Date,  _
                    ByVal DISCDATE As Date,  _
                    ByVal DISCRATE As Decimal,  _
                    ByVal INVAMT As Decimal,  _
                    ByVal PAIDAMT As Decimal,  _
                    ByVal DISCAMT As Decimal,  _
                    ByVal PONO As String,  _
                    ByVal ACC_YEAR As Integer,  _
                    ByVal ACC_PERIOD As Integer,  _
                    ByVal parentMST_CURRENCYRowByFK_TRN_ARINV_MST_CURRENCY As MST_CURRENCYRow,  _
                    ByVal CURR_RATE As Decimal,  _
                    ByVal PAIDDATE As Date,  _
                    ByVal PAIDACC_YEAR As Integer,  _
                    ByVal PAIDACC_PERIOD As Integer,  _
                    ByVal parentMST_ACCOUNTRowByFK_TRN_ARINV_MST_ACCOUNT As MST_ACCOUNTRow,  _
                    ByVal parentMST_TAXRowByMST_TAX_TRN_ARINV1 As MST_TAXRow,  _
                    ByVal parentMST_TAXRowByMST_TAX_TRN_ARINV2 As MST_TAXRow,  _
                    ByVal TAX_AMT1 As Decimal,  _
                    ByVal TAX_AMT2 As Decimal,  _
                    ByVal DONO As Integer,  _
                    ByVal IS_CASHBILL As Boolean,  _
                    ByVal TERMS As Integer,  _
                    ByVal TOTAL_AMT As Decimal,  _
                    ByVal TOTAL_DOMESTIC As Decimal,  _
                    ByVal CUSTOMER_NAME As String,  _
                    ByVal CUST_ADDR1 As String,  _
                    ByVal CUST_ADDR2 As String,  _
                    ByVal CUST_ADDR3 As String,  _
                    ByVal CUST_ADDR4 As String,  _
                    ByVal CUST_SHIPNAME As String,  _
                    ByVal CUST_SHIPADDR1 As String,  _
                    ByVal CUST_SHIPADDR2 As String,  _
                    ByVal CUST_SHIPADDR3 As String,  _
                    ByVal CUST_SHIPADDR4 As String,  _
                    ByVal CUST_PHONE As String,  _
                    ByVal CUST_FAX As String,  _
                    ByVal CALC_TAX_AMT1 As Decimal,  _
                    ByVal TAX_NAME1 As String,  _
                    ByVal TAX_NAME2 As String,  _
                    ByVal TAX_RATE1 As Double,  _
                    ByVal TAX_RATE2 As Double) As TRN_ARINVRow
            Dim rowTRN_ARINVRow As TRN_ARINVRow = CType(Me.NewRow,TRN_ARINVRow)
            Dim columnValuesArray() As Object = New Object() {ARINVNO, INVOICENO, INVDESC, INVDATE, parentMST_CUSTOMERRowByFK_TRN_ARINV_MST_CUSTOMER(0), DUEDATE, DISCDATE, DISCRATE, INVAMT, PAIDAMT, DISCAMT, PONO, ACC_YEAR, ACC_PERIOD, parentMST_CURRENCYRowByFK_TRN_ARINV_MST_CURRENCY(0), CURR_RATE, PAIDDATE, PAIDACC_YEAR, PAIDACC_PERIOD, parentMST_ACCOUNTRowByFK_TRN_ARINV_MST_ACCOUNT(0), parentMST_TAXRowByMST_TAX_TRN_ARINV1(0), parentMST_TAXRowByMST_TAX_TRN_ARINV2(0), TAX_AMT1, TAX_AMT2, DONO, IS_CASHBILL, TERMS, TOTAL_AMT, TOTAL_DOMESTIC, CUSTOMER_NAME, CUST_ADDR1, CUST_ADDR2, CUST_ADDR3, CUST_ADDR4, CUST_SHIPNAME, CUST_SHIPADDR1, CUST_SHIPADDR2, CUST_SHIPADDR3, CUST_SHIPADDR4, CUST_PHONE, CUST_FAX, CALC_TAX_AMT1, TAX_NAME1, TAX_NAME2, TAX_RATE1, TAX_RATE2}
            rowTRN_ARINVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRN_ARINVRow)
            Return rowTRN_ARINVRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByARINVNO(ByVal ARINVNO As Integer) As TRN_ARINVRow
            Return CType(Me.Rows.Find(New Object() {ARINVNO}),TRN_ARINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRN_ARINVDataTable = CType(MyBase.Clone,TRN_ARINVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRN_ARINVDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnARINVNO = MyBase.Columns("ARINVNO")
            Me.columnINVOICENO = MyBase.Columns("INVOICENO")
            Me.columnINVDESC = MyBase.Columns("INVDESC")
            Me.columnINVDATE = MyBase.Columns("INVDATE")
            Me.columnCUSTOMER_CODE = MyBase.Columns("CUSTOMER_CODE")
            Me.columnDUEDATE = MyBase.Columns("DUEDATE")
            Me.columnDISCDATE = MyBase.Columns("DISCDATE")
            Me.columnDISCRATE = MyBase.Columns("DISCRATE")
            Me.columnINVAMT = MyBase.Columns("INVAMT")
            Me.columnPAIDAMT = MyBase.Columns("PAIDAMT")
            Me.columnDISCAMT = MyBase.Columns("DISCAMT")
            Me.columnPONO = MyBase.Columns("PONO")
            Me.columnACC_YEAR = MyBase.Columns("ACC_YEAR")
            Me.columnACC_PERIOD = MyBase.Columns("ACC_PERIOD")
            Me.columnCURR_CODE = MyBase.Columns("CURR_CODE")
            Me.columnCURR_RATE = MyBase.Columns("CURR_RATE")
            Me.columnPAIDDATE = MyBase.Columns("PAIDDATE")
            Me.columnPAIDACC_YEAR = MyBase.Columns("PAIDACC_YEAR")
            Me.columnPAIDACC_PERIOD = MyBase.Columns("PAIDACC_PERIOD")
            Me.columnPAIDACC_CODE = MyBase.Columns("PAIDACC_CODE")
            Me.columnTAX_CODE1 = MyBase.Columns("TAX_CODE1")
            Me.columnTAX_CODE2 = MyBase.Columns("TAX_CODE2")
            Me.columnTAX_AMT1 = MyBase.Columns("TAX_AMT1")
            Me.columnTAX_AMT2 = MyBase.Columns("TAX_AMT2")
            Me.columnDONO = MyBase.Columns("DONO")
            Me.columnIS_CASHBILL = MyBase.Columns("IS_CASHBILL")
            Me.columnTERMS = MyBase.Columns("TERMS")
            Me.columnTOTAL_AMT = MyBase.Columns("TOTAL_AMT")
            Me.columnTOTAL_DOMESTIC = MyBase.Columns("TOTAL_DOMESTIC")
            Me.columnCUSTOMER_NAME = MyBase.Columns("CUSTOMER_NAME")
            Me.columnCUST_ADDR1 = MyBase.Columns("CUST_ADDR1")
            Me.columnCUST_ADDR2 = MyBase.Columns("CUST_ADDR2")
            Me.columnCUST_ADDR3 = MyBase.Columns("CUST_ADDR3")
            Me.columnCUST_ADDR4 = MyBase.Columns("CUST_ADDR4")
            Me.columnCUST_SHIPNAME = MyBase.Columns("CUST_SHIPNAME")
            Me.columnCUST_SHIPADDR1 = MyBase.Columns("CUST_SHIPADDR1")
            Me.columnCUST_SHIPADDR2 = MyBase.Columns("CUST_SHIPADDR2")
            Me.columnCUST_SHIPADDR3 = MyBase.Columns("CUST_SHIPADDR3")
            Me.columnCUST_SHIPADDR4 = MyBase.Columns("CUST_SHIPADDR4")
            Me.columnCUST_PHONE = MyBase.Columns("CUST_PHONE")
            Me.columnCUST_FAX = MyBase.Columns("CUST_FAX")
            Me.columnCALC_TAX_AMT1 = MyBase.Columns("CALC_TAX_AMT1")
            Me.columnTAX_NAME1 = MyBase.Columns("TAX_NAME1")
            Me.columnTAX_NAME2 = MyBase.Columns("TAX_NAME2")
            Me.columnTAX_RATE1 = MyBase.Columns("TAX_RATE1")
            Me.columnTAX_RATE2 = MyBase.Columns("TAX_RATE2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnARINVNO = New Global.System.Data.DataColumn("ARINVNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARINVNO)
            Me.columnINVOICENO = New Global.System.Data.DataColumn("INVOICENO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICENO)
            Me.columnINVDESC = New Global.System.Data.DataColumn("INVDESC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDESC)
            Me.columnINVDATE = New Global.System.Data.DataColumn("INVDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVDATE)
            Me.columnCUSTOMER_CODE = New Global.System.Data.DataColumn("CUSTOMER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_CODE)
            Me.columnDUEDATE = New Global.System.Data.DataColumn("DUEDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDATE)
            Me.columnDISCDATE = New Global.System.Data.DataColumn("DISCDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCDATE)
            Me.columnDISCRATE = New Global.System.Data.DataColumn("DISCRATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCRATE)
            Me.columnINVAMT = New Global.System.Data.DataColumn("INVAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVAMT)
            Me.columnPAIDAMT = New Global.System.Data.DataColumn("PAIDAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDAMT)
            Me.columnDISCAMT = New Global.System.Data.DataColumn("DISCAMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCAMT)
            Me.columnPONO = New Global.System.Data.DataColumn("PONO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONO)
            Me.columnACC_YEAR = New Global.System.Data.DataColumn("ACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_YEAR)
            Me.columnACC_PERIOD = New Global.System.Data.DataColumn("ACC_PERIOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACC_PERIOD)
            Me.columnCURR_CODE = New Global.System.Data.DataColumn("CURR_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_CODE)
            Me.columnCURR_RATE = New Global.System.Data.DataColumn("CURR_RATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURR_RATE)
            Me.columnPAIDDATE = New Global.System.Data.DataColumn("PAIDDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDDATE)
            Me.columnPAIDACC_YEAR = New Global.System.Data.DataColumn("PAIDACC_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_YEAR)
            Me.columnPAIDACC_PERIOD = New Global.System.Data.DataColumn("PAIDACC_PERIOD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_PERIOD)
            Me.columnPAIDACC_CODE = New Global.System.Data.DataColumn("PAIDACC_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAIDACC_CODE)
            Me.columnTAX_CODE1 = New Global.System.Data.DataColumn("TAX_CODE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE1)
            Me.columnTAX_CODE2 = New Global.System.Data.DataColumn("TAX_CODE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE2)
            Me.columnTAX_AMT1 = New Global.System.Data.DataColumn("TAX_AMT1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_AMT1)
            Me.columnTAX_AMT2 = New Global.System.Data.DataColumn("TAX_AMT2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_AMT2)
            Me.columnDONO = New Global.System.Data.DataColumn("DONO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDONO)
            Me.columnIS_CASHBILL = New Global.System.Data.DataColumn("IS_CASHBILL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_CASHBILL)
            Me.columnTERMS = New Global.System.Data.DataColumn("TERMS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMS)
            Me.columnTOTAL_AMT = New Global.System.Data.DataColumn("TOTAL_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_AMT)
            Me.columnTOTAL_DOMESTIC = New Global.System.Data.DataColumn("TOTAL_DOMESTIC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_DOMESTIC)
            Me.columnCUSTOMER_NAME = New Global.System.Data.DataColumn("CUSTOMER_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOMER_NAME)
            Me.columnCUST_ADDR1 = New Global.System.Data.DataColumn("CUST_ADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ADDR1)
            Me.columnCUST_ADDR2 = New Global.System.Data.DataColumn("CUST_ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ADDR2)
            Me.columnCUST_ADDR3 = New Global.System.Data.DataColumn("CUST_ADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ADDR3)
            Me.columnCUST_ADDR4 = New Global.System.Data.DataColumn("CUST_ADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_ADDR4)
            Me.columnCUST_SHIPNAME = New Global.System.Data.DataColumn("CUST_SHIPNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_SHIPNAME)
            Me.columnCUST_SHIPADDR1 = New Global.System.Data.DataColumn("CUST_SHIPADDR1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_SHIPADDR1)
            Me.columnCUST_SHIPADDR2 = New Global.System.Data.DataColumn("CUST_SHIPADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_SHIPADDR2)
            Me.columnCUST_SHIPADDR3 = New Global.System.Data.DataColumn("CUST_SHIPADDR3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_SHIPADDR3)
            Me.columnCUST_SHIPADDR4 = New Global.System.Data.DataColumn("CUST_SHIPADDR4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_SHIPADDR4)
            Me.columnCUST_PHONE = New Global.System.Data.DataColumn("CUST_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_PHONE)
            Me.columnCUST_FAX = New Global.System.Data.DataColumn("CUST_FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUST_FAX)
            Me.columnCALC_TAX_AMT1 = New Global.System.Data.DataColumn("CALC_TAX_AMT1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALC_TAX_AMT1)
            Me.columnTAX_NAME1 = New Global.System.Data.DataColumn("TAX_NAME1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_NAME1)
            Me.columnTAX_NAME2 = New Global.System.Data.DataColumn("TAX_NAME2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_NAME2)
            Me.columnTAX_RATE1 = New Global.System.Data.DataColumn("TAX_RATE1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_RATE1)
            Me.columnTAX_RATE2 = New Global.System.Data.DataColumn("TAX_RATE2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_RATE2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARINVNO}, true))
            Me.columnARINVNO.AllowDBNull = false
            Me.columnARINVNO.Unique = true
            Me.columnINVOICENO.AllowDBNull = false
            Me.columnINVOICENO.MaxLength = 15
            Me.columnINVDESC.MaxLength = 150
            Me.columnINVDATE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.AllowDBNull = false
            Me.columnCUSTOMER_CODE.MaxLength = 10
            Me.columnINVAMT.AllowDBNull = false
            Me.columnPAIDAMT.AllowDBNull = false
            Me.columnDISCAMT.AllowDBNull = false
            Me.columnPONO.MaxLength = 15
            Me.columnACC_YEAR.AllowDBNull = false
            Me.columnACC_PERIOD.AllowDBNull = false
            Me.columnCURR_CODE.AllowDBNull = false
            Me.columnCURR_CODE.MaxLength = 10
            Me.columnCURR_RATE.AllowDBNull = false
            Me.columnPAIDACC_CODE.MaxLength = 10
            Me.columnTAX_CODE1.MaxLength = 10
            Me.columnTAX_CODE2.MaxLength = 10
            Me.columnTERMS.ReadOnly = true
            Me.columnTOTAL_AMT.ReadOnly = true
            Me.columnTOTAL_DOMESTIC.ReadOnly = true
            Me.columnCUSTOMER_NAME.ReadOnly = true
            Me.columnCUSTOMER_NAME.MaxLength = 50
            Me.columnCUST_ADDR1.ReadOnly = true
            Me.columnCUST_ADDR1.MaxLength = 50
            Me.columnCUST_ADDR2.ReadOnly = true
            Me.columnCUST_ADDR2.MaxLength = 50
            Me.columnCUST_ADDR3.MaxLength = 50
            Me.columnCUST_ADDR4.MaxLength = 50
            Me.columnCUST_SHIPNAME.MaxLength = 50
            Me.columnCUST_SHIPADDR1.MaxLength = 50
            Me.columnCUST_SHIPADDR2.MaxLength = 50
            Me.columnCUST_SHIPADDR3.ReadOnly = true
            Me.columnCUST_SHIPADDR3.MaxLength = 50
            Me.columnCUST_SHIPADDR4.ReadOnly = true
            Me.columnCUST_SHIPADDR4.MaxLength = 50
            Me.columnCUST_PHONE.ReadOnly = true
            Me.columnCUST_PHONE.MaxLength = 15
            Me.columnCUST_FAX.ReadOnly = true
            Me.columnCUST_FAX.MaxLength = 15
            Me.columnCALC_TAX_AMT1.ReadOnly = true
            Me.columnTAX_NAME1.ReadOnly = true
            Me.columnTAX_NAME2.ReadOnly = true
            Me.columnTAX_RATE1.ReadOnly = true
            Me.columnTAX_RATE2.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ARINVRow() As TRN_ARINVRow
            Return CType(Me.NewRow,TRN_ARINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ARINVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ARINVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.TERMSColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).DUEDAY"
            Me.TOTAL_AMTColumn.Expression = "SUM(CHILD(FK_TRN_ARINVD_TRN_ARINV).TOTAL_AMT)"
            Me.TOTAL_DOMESTICColumn.Expression = "SUM(CHILD(FK_TRN_ARINVD_TRN_ARINV).DOMESTIC_AMT)"
            Me.CUSTOMER_NAMEColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).CUSTOMER_NAME"
            Me.CUST_ADDR1Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR1"
            Me.CUST_ADDR2Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR2"
            Me.CUST_SHIPADDR3Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR3"
            Me.CUST_SHIPADDR4Column.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).ADDR4"
            Me.CUST_PHONEColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).PHONE"
            Me.CUST_FAXColumn.Expression = "PARENT(FK_TRN_ARINV_MST_CUSTOMER).FAX"
            Me.CALC_TAX_AMT1Column.Expression = "SUM(CHILD(FK_TRN_ARINVD_TRN_ARINV).TAX_AMT1)"
            Me.TAX_NAME1Column.Expression = "PARENT(MST_TAX_TRN_ARINV1).TAX_NAME"
            Me.TAX_NAME2Column.Expression = "PARENT(MST_TAX_TRN_ARINV2).TAX_NAME"
            Me.TAX_RATE1Column.Expression = "PARENT(MST_TAX_TRN_ARINV1).TAX_RATE"
            Me.TAX_RATE2Column.Expression = "PARENT(MST_TAX_TRN_ARINV2).TAX_RATE"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_ARINVRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ARINVRowChanged(Me, New TRN_ARINVRowChangeEvent(CType(e.Row,TRN_ARINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ARINVRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ARINVRowChanging(Me, New TRN_ARINVRowChangeEvent(CType(e.Row,TRN_ARINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_ARINVRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ARINVRowDeleted(Me, New TRN_ARINVRowChangeEvent(CType(e.Row,TRN_ARINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ARINVRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ARINVRowDeleting(Me, New TRN_ARINVRowChangeEvent(CType(e.Row,TRN_ARINVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ARINVRow(ByVal row As TRN_ARINVRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CSAccReceivableDataset = New CSAccReceivableDataset
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TRN_ARINVDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
