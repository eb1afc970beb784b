Option Strict Off
Option Explicit On

Namespace CSMasterDatasetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSD"& _ 
        "esigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MST_CUSTOMERTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MST_CUSTOMER"
            tableMapping.ColumnMappings.Add("CUSTOMER_CODE", "CUSTOMER_CODE")
            tableMapping.ColumnMappings.Add("CUSTOMER_NAME", "CUSTOMER_NAME")
            tableMapping.ColumnMappings.Add("REG_CODE", "REG_CODE")
            tableMapping.ColumnMappings.Add("ADDR1", "ADDR1")
            tableMapping.ColumnMappings.Add("ADDR2", "ADDR2")
            tableMapping.ColumnMappings.Add("ADDR3", "ADDR3")
            tableMapping.ColumnMappings.Add("ADDR4", "ADDR4")
            tableMapping.ColumnMappings.Add("PHONE", "PHONE")
            tableMapping.ColumnMappings.Add("FAX", "FAX")
            tableMapping.ColumnMappings.Add("WEBPAGE", "WEBPAGE")
            tableMapping.ColumnMappings.Add("EMAIL", "EMAIL")
            tableMapping.ColumnMappings.Add("CONTACT1", "CONTACT1")
            tableMapping.ColumnMappings.Add("C1PHONE", "C1PHONE")
            tableMapping.ColumnMappings.Add("C1FAX", "C1FAX")
            tableMapping.ColumnMappings.Add("CONTACT2", "CONTACT2")
            tableMapping.ColumnMappings.Add("C2PHONE", "C2PHONE")
            tableMapping.ColumnMappings.Add("C2FAX", "C2FAX")
            tableMapping.ColumnMappings.Add("DISCDAY", "DISCDAY")
            tableMapping.ColumnMappings.Add("DISCPTG", "DISCPTG")
            tableMapping.ColumnMappings.Add("DUEDAY", "DUEDAY")
            tableMapping.ColumnMappings.Add("CURR_CODE", "CURR_CODE")
            tableMapping.ColumnMappings.Add("IS_COD", "IS_COD")
            tableMapping.ColumnMappings.Add("CREDIT_LIMIT", "CREDIT_LIMIT")
            tableMapping.ColumnMappings.Add("TAX_CODE1", "TAX_CODE1")
            tableMapping.ColumnMappings.Add("TAX_CODE2", "TAX_CODE2")
            tableMapping.ColumnMappings.Add("SALES_CODE", "SALES_CODE")
            tableMapping.ColumnMappings.Add("CUSTTYPE_CODE", "CUSTTYPE_CODE")
            tableMapping.ColumnMappings.Add("TAXEXAMPNO1", "TAXEXAMPNO1")
            tableMapping.ColumnMappings.Add("TAXEXAMPNO2", "TAXEXAMPNO2")
            tableMapping.ColumnMappings.Add("SHIPNAME", "SHIPNAME")
            tableMapping.ColumnMappings.Add("SHIPADDR1", "SHIPADDR1")
            tableMapping.ColumnMappings.Add("SHIPADDR2", "SHIPADDR2")
            tableMapping.ColumnMappings.Add("SHIPADDR3", "SHIPADDR3")
            tableMapping.ColumnMappings.Add("SHIPADDR4", "SHIPADDR4")
            tableMapping.ColumnMappings.Add("IS_SUSPEND", "IS_SUSPEND")
            tableMapping.ColumnMappings.Add("IS_PRINTSTM", "IS_PRINTSTM")
            tableMapping.ColumnMappings.Add("NOTES", "NOTES")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [MST_CUSTOMER] WHERE (([CUSTOMER_CODE] = @Original_CUSTOMER_CODE) AND"& _ 
                " ([CUSTOMER_NAME] = @Original_CUSTOMER_NAME) AND ((@IsNull_REG_CODE = 1 AND [REG"& _ 
                "_CODE] IS NULL) OR ([REG_CODE] = @Original_REG_CODE)) AND ((@IsNull_ADDR1 = 1 AN"& _ 
                "D [ADDR1] IS NULL) OR ([ADDR1] = @Original_ADDR1)) AND ((@IsNull_ADDR2 = 1 AND ["& _ 
                "ADDR2] IS NULL) OR ([ADDR2] = @Original_ADDR2)) AND ((@IsNull_ADDR3 = 1 AND [ADD"& _ 
                "R3] IS NULL) OR ([ADDR3] = @Original_ADDR3)) AND ((@IsNull_ADDR4 = 1 AND [ADDR4]"& _ 
                " IS NULL) OR ([ADDR4] = @Original_ADDR4)) AND ((@IsNull_PHONE = 1 AND [PHONE] IS"& _ 
                " NULL) OR ([PHONE] = @Original_PHONE)) AND ((@IsNull_FAX = 1 AND [FAX] IS NULL) "& _ 
                "OR ([FAX] = @Original_FAX)) AND ((@IsNull_WEBPAGE = 1 AND [WEBPAGE] IS NULL) OR "& _ 
                "([WEBPAGE] = @Original_WEBPAGE)) AND ((@IsNull_EMAIL = 1 AND [EMAIL] IS NULL) OR"& _ 
                " ([EMAIL] = @Original_EMAIL)) AND ((@IsNull_CONTACT1 = 1 AND [CONTACT1] IS NULL)"& _ 
                " OR ([CONTACT1] = @Original_CONTACT1)) AND ((@IsNull_C1PHONE = 1 AND [C1PHONE] I"& _ 
                "S NULL) OR ([C1PHONE] = @Original_C1PHONE)) AND ((@IsNull_C1FAX = 1 AND [C1FAX] "& _ 
                "IS NULL) OR ([C1FAX] = @Original_C1FAX)) AND ((@IsNull_CONTACT2 = 1 AND [CONTACT"& _ 
                "2] IS NULL) OR ([CONTACT2] = @Original_CONTACT2)) AND ((@IsNull_C2PHONE = 1 AND "& _ 
                "[C2PHONE] IS NULL) OR ([C2PHONE] = @Original_C2PHONE)) AND ((@IsNull_C2FAX = 1 A"& _ 
                "ND [C2FAX] IS NULL) OR ([C2FAX] = @Original_C2FAX)) AND ([DISCDAY] = @Original_D"& _ 
                "ISCDAY) AND ([DISCPTG] = @Original_DISCPTG) AND ([DUEDAY] = @Original_DUEDAY) AN"& _ 
                "D ([CURR_CODE] = @Original_CURR_CODE) AND ([IS_COD] = @Original_IS_COD) AND ([CR"& _ 
                "EDIT_LIMIT] = @Original_CREDIT_LIMIT) AND ((@IsNull_TAX_CODE1 = 1 AND [TAX_CODE1"& _ 
                "] IS NULL) OR ([TAX_CODE1] = @Original_TAX_CODE1)) AND ((@IsNull_TAX_CODE2 = 1 A"& _ 
                "ND [TAX_CODE2] IS NULL) OR ([TAX_CODE2] = @Original_TAX_CODE2)) AND ((@IsNull_SA"& _ 
                "LES_CODE = 1 AND [SALES_CODE] IS NULL) OR ([SALES_CODE] = @Original_SALES_CODE))"& _ 
                " AND ((@IsNull_CUSTTYPE_CODE = 1 AND [CUSTTYPE_CODE] IS NULL) OR ([CUSTTYPE_CODE"& _ 
                "] = @Original_CUSTTYPE_CODE)) AND ((@IsNull_TAXEXAMPNO1 = 1 AND [TAXEXAMPNO1] IS"& _ 
                " NULL) OR ([TAXEXAMPNO1] = @Original_TAXEXAMPNO1)) AND ((@IsNull_TAXEXAMPNO2 = 1"& _ 
                " AND [TAXEXAMPNO2] IS NULL) OR ([TAXEXAMPNO2] = @Original_TAXEXAMPNO2)) AND ((@I"& _ 
                "sNull_SHIPNAME = 1 AND [SHIPNAME] IS NULL) OR ([SHIPNAME] = @Original_SHIPNAME))"& _ 
                " AND ((@IsNull_SHIPADDR1 = 1 AND [SHIPADDR1] IS NULL) OR ([SHIPADDR1] = @Origina"& _ 
                "l_SHIPADDR1)) AND ((@IsNull_SHIPADDR2 = 1 AND [SHIPADDR2] IS NULL) OR ([SHIPADDR"& _ 
                "2] = @Original_SHIPADDR2)) AND ((@IsNull_SHIPADDR3 = 1 AND [SHIPADDR3] IS NULL) "& _ 
                "OR ([SHIPADDR3] = @Original_SHIPADDR3)) AND ((@IsNull_SHIPADDR4 = 1 AND [SHIPADD"& _ 
                "R4] IS NULL) OR ([SHIPADDR4] = @Original_SHIPADDR4)) AND ([IS_SUSPEND] = @Origin"& _ 
                "al_IS_SUSPEND) AND ([IS_PRINTSTM] = @Original_IS_PRINTSTM) AND ((@IsNull_NOTES ="& _ 
                " 1 AND [NOTES] IS NULL) OR ([NOTES] = @Original_NOTES)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CUSTOMER_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CUSTOMER_NAME", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_NAME", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_REG_CODE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "REG_CODE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_REG_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "REG_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ADDR1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ADDR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ADDR2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ADDR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ADDR3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ADDR3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ADDR4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR4", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ADDR4", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR4", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PHONE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PHONE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PHONE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_FAX", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FAX", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "FAX", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_WEBPAGE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "WEBPAGE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WEBPAGE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "WEBPAGE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_EMAIL", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "EMAIL", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EMAIL", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "EMAIL", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CONTACT1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CONTACT1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_C1PHONE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "C1PHONE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_C1PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C1PHONE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_C1FAX", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "C1FAX", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_C1FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C1FAX", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CONTACT2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CONTACT2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_C2PHONE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "C2PHONE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_C2PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C2PHONE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_C2FAX", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "C2FAX", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_C2FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C2FAX", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DISCDAY", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DISCDAY", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DISCPTG", System.Data.SqlDbType.[Decimal], 0, System.Data.ParameterDirection.Input, 5, 2, "DISCPTG", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DUEDAY", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DUEDAY", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CURR_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IS_COD", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_COD", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CREDIT_LIMIT", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "CREDIT_LIMIT", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_TAX_CODE1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_TAX_CODE1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_TAX_CODE2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_TAX_CODE2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SALES_CODE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SALES_CODE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SALES_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SALES_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CUSTTYPE_CODE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTTYPE_CODE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CUSTTYPE_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTTYPE_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_TAXEXAMPNO1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_TAXEXAMPNO1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_TAXEXAMPNO2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_TAXEXAMPNO2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPNAME", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPNAME", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPNAME", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPNAME", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPADDR1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPADDR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPADDR2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPADDR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPADDR3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPADDR3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPADDR4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR4", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPADDR4", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR4", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IS_SUSPEND", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_SUSPEND", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IS_PRINTSTM", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_PRINTSTM", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_NOTES", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "NOTES", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_NOTES", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "NOTES", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MST_CUSTOMER] ([CUSTOMER_CODE], [CUSTOMER_NAME], [REG_CODE], [ADDR1],"& _ 
                " [ADDR2], [ADDR3], [ADDR4], [PHONE], [FAX], [WEBPAGE], [EMAIL], [CONTACT1], [C1P"& _ 
                "HONE], [C1FAX], [CONTACT2], [C2PHONE], [C2FAX], [DISCDAY], [DISCPTG], [DUEDAY], ["& _ 
                "CURR_CODE], [IS_COD], [CREDIT_LIMIT], [TAX_CODE1], [TAX_CODE2], [SALES_CODE], [C"& _ 
                "USTTYPE_CODE], [TAXEXAMPNO1], [TAXEXAMPNO2], [SHIPNAME], [SHIPADDR1], [SHIPADDR2"& _ 
                "], [SHIPADDR3], [SHIPADDR4], [IS_SUSPEND], [IS_PRINTSTM], [NOTES]) VALUES (@CUST"& _ 
                "OMER_CODE, @CUSTOMER_NAME, @REG_CODE, @ADDR1, @ADDR2, @ADDR3, @ADDR4, @PHONE, @F"& _ 
                "AX, @WEBPAGE, @EMAIL, @CONTACT1, @C1PHONE, @C1FAX, @CONTACT2, @C2PHONE, @C2FAX, "& _ 
                "@DISCDAY, @DISCPTG, @DUEDAY, @CURR_CODE, @IS_COD, @CREDIT_LIMIT, @TAX_CODE1, @TA"& _ 
                "X_CODE2, @SALES_CODE, @CUSTTYPE_CODE, @TAXEXAMPNO1, @TAXEXAMPNO2, @SHIPNAME, @SH"& _ 
                "IPADDR1, @SHIPADDR2, @SHIPADDR3, @SHIPADDR4, @IS_SUSPEND, @IS_PRINTSTM, @NOTES);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CUSTOMER_CODE, CUSTOMER_NAME, REG_CODE, ADDR1, ADDR2, ADD"& _ 
                "R3, ADDR4, PHONE, FAX, WEBPAGE, EMAIL, CONTACT1, C1PHONE, C1FAX, CONTACT2, C2PHO"& _ 
                "NE, C2FAX, DISCDAY, DISCPTG, DUEDAY, CURR_CODE, IS_COD, CREDIT_LIMIT, TAX_CODE1,"& _ 
                " TAX_CODE2, SALES_CODE, CUSTTYPE_CODE, TAXEXAMPNO1, TAXEXAMPNO2, SHIPNAME, SHIPA"& _ 
                "DDR1, SHIPADDR2, SHIPADDR3, SHIPADDR4, IS_SUSPEND, IS_PRINTSTM, NOTES FROM MST_C"& _ 
                "USTOMER WHERE (CUSTOMER_CODE = @CUSTOMER_CODE)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CUSTOMER_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CUSTOMER_NAME", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_NAME", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@REG_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "REG_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ADDR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ADDR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ADDR3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ADDR4", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR4", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PHONE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "FAX", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WEBPAGE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "WEBPAGE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EMAIL", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "EMAIL", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CONTACT1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@C1PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C1PHONE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@C1FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C1FAX", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CONTACT2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@C2PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C2PHONE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@C2FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C2FAX", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DISCDAY", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DISCDAY", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DISCPTG", System.Data.SqlDbType.[Decimal], 0, System.Data.ParameterDirection.Input, 5, 2, "DISCPTG", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DUEDAY", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DUEDAY", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CURR_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IS_COD", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_COD", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CREDIT_LIMIT", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "CREDIT_LIMIT", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TAX_CODE1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TAX_CODE2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SALES_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SALES_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CUSTTYPE_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTTYPE_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TAXEXAMPNO1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TAXEXAMPNO2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPNAME", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPNAME", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPADDR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPADDR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPADDR3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPADDR4", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR4", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IS_SUSPEND", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_SUSPEND", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IS_PRINTSTM", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_PRINTSTM", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NOTES", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "NOTES", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [MST_CUSTOMER] SET [CUSTOMER_CODE] = @CUSTOMER_CODE, [CUSTOMER_NAME] = @CU"& _ 
                "STOMER_NAME, [REG_CODE] = @REG_CODE, [ADDR1] = @ADDR1, [ADDR2] = @ADDR2, [ADDR3]"& _ 
                " = @ADDR3, [ADDR4] = @ADDR4, [PHONE] = @PHONE, [FAX] = @FAX, [WEBPAGE] = @WEBPAG"& _ 
                "E, [EMAIL] = @EMAIL, [CONTACT1] = @CONTACT1, [C1PHONE] = @C1PHONE, [C1FAX] = @C1"& _ 
                "FAX, [CONTACT2] = @CONTACT2, [C2PHONE] = @C2PHONE, [C2FAX] = @C2FAX, [DISCDAY] = "& _ 
                "@DISCDAY, [DISCPTG] = @DISCPTG, [DUEDAY] = @DUEDAY, [CURR_CODE] = @CURR_CODE, [IS"& _ 
                "_COD] = @IS_COD, [CREDIT_LIMIT] = @CREDIT_LIMIT, [TAX_CODE1] = @TAX_CODE1, [TAX_"& _ 
                "CODE2] = @TAX_CODE2, [SALES_CODE] = @SALES_CODE, [CUSTTYPE_CODE] = @CUSTTYPE_COD"& _ 
                "E, [TAXEXAMPNO1] = @TAXEXAMPNO1, [TAXEXAMPNO2] = @TAXEXAMPNO2, [SHIPNAME] = @SHIP"& _ 
                "NAME, [SHIPADDR1] = @SHIPADDR1, [SHIPADDR2] = @SHIPADDR2, [SHIPADDR3] = @SHIPADD"& _ 
                "R3, [SHIPADDR4] = @SHIPADDR4, [IS_SUSPEND] = @IS_SUSPEND, [IS_PRINTSTM] = @IS_PR"& _ 
                "INTSTM, [NOTES] = @NOTES WHERE (([CUSTOMER_CODE] = @Original_CUSTOMER_CODE) AND ("& _ 
                "[CUSTOMER_NAME] = @Original_CUSTOMER_NAME) AND ((@IsNull_REG_CODE = 1 AND [REG_C"& _ 
                "ODE] IS NULL) OR ([REG_CODE] = @Original_REG_CODE)) AND ((@IsNull_ADDR1 = 1 AND "& _ 
                "[ADDR1] IS NULL) OR ([ADDR1] = @Original_ADDR1)) AND ((@IsNull_ADDR2 = 1 AND [AD"& _ 
                "DR2] IS NULL) OR ([ADDR2] = @Original_ADDR2)) AND ((@IsNull_ADDR3 = 1 AND [ADDR3"& _ 
                "] IS NULL) OR ([ADDR3] = @Original_ADDR3)) AND ((@IsNull_ADDR4 = 1 AND [ADDR4] I"& _ 
                "S NULL) OR ([ADDR4] = @Original_ADDR4)) AND ((@IsNull_PHONE = 1 AND [PHONE] IS N"& _ 
                "ULL) OR ([PHONE] = @Original_PHONE)) AND ((@IsNull_FAX = 1 AND [FAX] IS NULL) OR"& _ 
                " ([FAX] = @Original_FAX)) AND ((@IsNull_WEBPAGE = 1 AND [WEBPAGE] IS NULL) OR ([W"& _ 
                "EBPAGE] = @Original_WEBPAGE)) AND ((@IsNull_EMAIL = 1 AND [EMAIL] IS NULL) OR (["& _ 
                "EMAIL] = @Original_EMAIL)) AND ((@IsNull_CONTACT1 = 1 AND [CONTACT1] IS NULL) OR"& _ 
                " ([CONTACT1] = @Original_CONTACT1)) AND ((@IsNull_C1PHONE = 1 AND [C1PHONE] IS N"& _ 
                "ULL) OR ([C1PHONE] = @Original_C1PHONE)) AND ((@IsNull_C1FAX = 1 AND [C1FAX] IS "& _ 
                "NULL) OR ([C1FAX] = @Original_C1FAX)) AND ((@IsNull_CONTACT2 = 1 AND [CONTACT2] "& _ 
                "IS NULL) OR ([CONTACT2] = @Original_CONTACT2)) AND ((@IsNull_C2PHONE = 1 AND [C2"& _ 
                "PHONE] IS NULL) OR ([C2PHONE] = @Original_C2PHONE)) AND ((@IsNull_C2FAX = 1 AND "& _ 
                "[C2FAX] IS NULL) OR ([C2FAX] = @Original_C2FAX)) AND ([DISCDAY] = @Original_DISC"& _ 
                "DAY) AND ([DISCPTG] = @Original_DISCPTG) AND ([DUEDAY] = @Original_DUEDAY) AND (["& _ 
                "CURR_CODE] = @Original_CURR_CODE) AND ([IS_COD] = @Original_IS_COD) AND ([CREDIT"& _ 
                "_LIMIT] = @Original_CREDIT_LIMIT) AND ((@IsNull_TAX_CODE1 = 1 AND [TAX_CODE1] IS"& _ 
                " NULL) OR ([TAX_CODE1] = @Original_TAX_CODE1)) AND ((@IsNull_TAX_CODE2 = 1 AND ["& _ 
                "TAX_CODE2] IS NULL) OR ([TAX_CODE2] = @Original_TAX_CODE2)) AND ((@IsNull_SALES_"& _ 
                "CODE = 1 AND [SALES_CODE] IS NULL) OR ([SALES_CODE] = @Original_SALES_CODE)) AND"& _ 
                " ((@IsNull_CUSTTYPE_CODE = 1 AND [CUSTTYPE_CODE] IS NULL) OR ([CUSTTYPE_CODE] = "& _ 
                "@Original_CUSTTYPE_CODE)) AND ((@IsNull_TAXEXAMPNO1 = 1 AND [TAXEXAMPNO1] IS NUL"& _ 
                "L) OR ([TAXEXAMPNO1] = @Original_TAXEXAMPNO1)) AND ((@IsNull_TAXEXAMPNO2 = 1 AND"& _ 
                " [TAXEXAMPNO2] IS NULL) OR ([TAXEXAMPNO2] = @Original_TAXEXAMPNO2)) AND ((@IsNul"& _ 
                "l_SHIPNAME = 1 AND [SHIPNAME] IS NULL) OR ([SHIPNAME] = @Original_SHIPNAME)) AND "& _ 
                "((@IsNull_SHIPADDR1 = 1 AND [SHIPADDR1] IS NULL) OR ([SHIPADDR1] = @Original_SHI"& _ 
                "PADDR1)) AND ((@IsNull_SHIPADDR2 = 1 AND [SHIPADDR2] IS NULL) OR ([SHIPADDR2] = "& _ 
                "@Original_SHIPADDR2)) AND ((@IsNull_SHIPADDR3 = 1 AND [SHIPADDR3] IS NULL) OR (["& _ 
                "SHIPADDR3] = @Original_SHIPADDR3)) AND ((@IsNull_SHIPADDR4 = 1 AND [SHIPADDR4] I"& _ 
                "S NULL) OR ([SHIPADDR4] = @Original_SHIPADDR4)) AND ([IS_SUSPEND] = @Original_IS"& _ 
                "_SUSPEND) AND ([IS_PRINTSTM] = @Original_IS_PRINTSTM) AND ((@IsNull_NOTES = 1 AN"& _ 
                "D [NOTES] IS NULL) OR ([NOTES] = @Original_NOTES)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT CUSTOMER_CODE, CUSTOMER_NAME, REG_CODE, ADDR1, ADDR2, ADDR3, ADDR4, PHONE"& _ 
                ", FAX, WEBPAGE, EMAIL, CONTACT1, C1PHONE, C1FAX, CONTACT2, C2PHONE, C2FAX, DISCD"& _ 
                "AY, DISCPTG, DUEDAY, CURR_CODE, IS_COD, CREDIT_LIMIT, TAX_CODE1, TAX_CODE2, SALE"& _ 
                "S_CODE, CUSTTYPE_CODE, TAXEXAMPNO1, TAXEXAMPNO2, SHIPNAME, SHIPADDR1, SHIPADDR2,"& _ 
                " SHIPADDR3, SHIPADDR4, IS_SUSPEND, IS_PRINTSTM, NOTES FROM MST_CUSTOMER WHERE (C"& _ 
                "USTOMER_CODE = @CUSTOMER_CODE)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CUSTOMER_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CUSTOMER_NAME", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_NAME", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@REG_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "REG_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ADDR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ADDR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ADDR3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ADDR4", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR4", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PHONE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "FAX", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@WEBPAGE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "WEBPAGE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@EMAIL", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "EMAIL", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CONTACT1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@C1PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C1PHONE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@C1FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C1FAX", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CONTACT2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@C2PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C2PHONE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@C2FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C2FAX", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DISCDAY", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DISCDAY", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DISCPTG", System.Data.SqlDbType.[Decimal], 0, System.Data.ParameterDirection.Input, 5, 2, "DISCPTG", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DUEDAY", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DUEDAY", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CURR_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IS_COD", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_COD", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CREDIT_LIMIT", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "CREDIT_LIMIT", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TAX_CODE1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TAX_CODE2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SALES_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SALES_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CUSTTYPE_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTTYPE_CODE", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TAXEXAMPNO1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@TAXEXAMPNO2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPNAME", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPNAME", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPADDR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPADDR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPADDR3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@SHIPADDR4", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR4", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IS_SUSPEND", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_SUSPEND", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IS_PRINTSTM", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_PRINTSTM", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@NOTES", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "NOTES", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CUSTOMER_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CUSTOMER_NAME", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTOMER_NAME", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_REG_CODE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "REG_CODE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_REG_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "REG_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ADDR1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ADDR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ADDR2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ADDR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ADDR3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ADDR3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_ADDR4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR4", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ADDR4", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "ADDR4", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_PHONE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "PHONE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "PHONE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_FAX", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "FAX", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "FAX", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_WEBPAGE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "WEBPAGE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_WEBPAGE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "WEBPAGE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_EMAIL", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "EMAIL", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_EMAIL", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "EMAIL", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CONTACT1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CONTACT1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_C1PHONE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "C1PHONE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_C1PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C1PHONE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_C1FAX", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "C1FAX", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_C1FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C1FAX", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CONTACT2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CONTACT2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CONTACT2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_C2PHONE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "C2PHONE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_C2PHONE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C2PHONE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_C2FAX", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "C2FAX", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_C2FAX", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "C2FAX", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DISCDAY", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DISCDAY", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DISCPTG", System.Data.SqlDbType.[Decimal], 0, System.Data.ParameterDirection.Input, 5, 2, "DISCPTG", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_DUEDAY", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "DUEDAY", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CURR_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CURR_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IS_COD", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_COD", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CREDIT_LIMIT", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "CREDIT_LIMIT", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_TAX_CODE1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_TAX_CODE1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_TAX_CODE2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_TAX_CODE2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAX_CODE2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SALES_CODE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SALES_CODE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SALES_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SALES_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_CUSTTYPE_CODE", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTTYPE_CODE", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CUSTTYPE_CODE", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "CUSTTYPE_CODE", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_TAXEXAMPNO1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_TAXEXAMPNO1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_TAXEXAMPNO2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_TAXEXAMPNO2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "TAXEXAMPNO2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPNAME", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPNAME", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPNAME", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPNAME", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPADDR1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPADDR1", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPADDR2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPADDR2", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPADDR3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPADDR3", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_SHIPADDR4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR4", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_SHIPADDR4", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "SHIPADDR4", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IS_SUSPEND", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_SUSPEND", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_IS_PRINTSTM", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "IS_PRINTSTM", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_NOTES", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "NOTES", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_NOTES", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "NOTES", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.AlviNorDBConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT CUSTOMER_CODE, CUSTOMER_NAME, REG_CODE, ADDR1, ADDR2, ADDR3, ADDR4, PHONE,"& _ 
                " FAX, WEBPAGE, EMAIL, CONTACT1, C1PHONE, C1FAX, CONTACT2, C2PHONE, C2FAX, DISCDAY"& _ 
                ", DISCPTG, DUEDAY, CURR_CODE, IS_COD, CREDIT_LIMIT, TAX_CODE1, TAX_CODE2, SALES_C"& _ 
                "ODE, CUSTTYPE_CODE, TAXEXAMPNO1, TAXEXAMPNO2, SHIPNAME, SHIPADDR1, SHIPADDR2, SHI"& _ 
                "PADDR3, SHIPADDR4, IS_SUSPEND, IS_PRINTSTM, NOTES FROM MST_CUSTOMER"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CSMasterDataset.MST_CUSTOMERDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As CSMasterDataset.MST_CUSTOMERDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As CSMasterDataset.MST_CUSTOMERDataTable = New CSMasterDataset.MST_CUSTOMERDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As CSMasterDataset.MST_CUSTOMERDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As CSMasterDataset) As Integer
            Return Me.Adapter.Update(dataSet, "MST_CUSTOMER")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_CUSTOMER_CODE As String, ByVal Original_CUSTOMER_NAME As String, ByVal Original_REG_CODE As String, ByVal Original_ADDR1 As String, ByVal Original_ADDR2 As String, ByVal Original_ADDR3 As String, ByVal Original_ADDR4 As String, ByVal Original_PHONE As String, ByVal Original_FAX As String, ByVal Original_WEBPAGE As String, ByVal Original_EMAIL As String, ByVal Original_CONTACT1 As String, ByVal Original_C1PHONE As String, ByVal Original_C1FAX As String, ByVal Original_CONTACT2 As String, ByVal Original_C2PHONE As String, ByVal Original_C2FAX As String, ByVal Original_DISCDAY As Integer, ByVal Original_DISCPTG As Decimal, ByVal Original_DUEDAY As Integer, ByVal Original_CURR_CODE As String, ByVal Original_IS_COD As Boolean, ByVal Original_CREDIT_LIMIT As Decimal, ByVal Original_TAX_CODE1 As String, ByVal Original_TAX_CODE2 As String, ByVal Original_SALES_CODE As String, ByVal Original_CUSTTYPE_CODE As String, ByVal Original_TAXEXAMPNO1 As String, ByVal Original_TAXEXAMPNO2 As String, ByVal Original_SHIPNAME As String, ByVal Original_SHIPADDR1 As String, ByVal Original_SHIPADDR2 As String, ByVal Original_SHIPADDR3 As String, ByVal Original_SHIPADDR4 As String, ByVal Original_IS_SUSPEND As Boolean, ByVal Original_IS_PRINTSTM As Boolean, ByVal Original_NOTES As String) As Integer
            If (Original_CUSTOMER_CODE Is Nothing) Then
                Throw New System.ArgumentNullException("Original_CUSTOMER_CODE")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CUSTOMER_CODE,String)
            End If
            If (Original_CUSTOMER_NAME Is Nothing) Then
                Throw New System.ArgumentNullException("Original_CUSTOMER_NAME")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CUSTOMER_NAME,String)
            End If
            If (Original_REG_CODE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_REG_CODE,String)
            End If
            If (Original_ADDR1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ADDR1,String)
            End If
            If (Original_ADDR2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ADDR2,String)
            End If
            If (Original_ADDR3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ADDR3,String)
            End If
            If (Original_ADDR4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ADDR4,String)
            End If
            If (Original_PHONE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PHONE,String)
            End If
            If (Original_FAX Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_FAX,String)
            End If
            If (Original_WEBPAGE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_WEBPAGE,String)
            End If
            If (Original_EMAIL Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_EMAIL,String)
            End If
            If (Original_CONTACT1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_CONTACT1,String)
            End If
            If (Original_C1PHONE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_C1PHONE,String)
            End If
            If (Original_C1FAX Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_C1FAX,String)
            End If
            If (Original_CONTACT2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_CONTACT2,String)
            End If
            If (Original_C2PHONE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_C2PHONE,String)
            End If
            If (Original_C2FAX Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_C2FAX,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_DISCDAY,Integer)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_DISCPTG,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_DUEDAY,Integer)
            If (Original_CURR_CODE Is Nothing) Then
                Throw New System.ArgumentNullException("Original_CURR_CODE")
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_CURR_CODE,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_IS_COD,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_CREDIT_LIMIT,Decimal)
            If (Original_TAX_CODE1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_TAX_CODE1,String)
            End If
            If (Original_TAX_CODE2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_TAX_CODE2,String)
            End If
            If (Original_SALES_CODE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_SALES_CODE,String)
            End If
            If (Original_CUSTTYPE_CODE Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_CUSTTYPE_CODE,String)
            End If
            If (Original_TAXEXAMPNO1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_TAXEXAMPNO1,String)
            End If
            If (Original_TAXEXAMPNO2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_TAXEXAMPNO2,String)
            End If
            If (Original_SHIPNAME Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_SHIPNAME,String)
            End If
            If (Original_SHIPADDR1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_SHIPADDR1,String)
            End If
            If (Original_SHIPADDR2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_SHIPADDR2,String)
            End If
            If (Original_SHIPADDR3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_SHIPADDR3,String)
            End If
            If (Original_SHIPADDR4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_SHIPADDR4,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_IS_SUSPEND,Boolean)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_IS_PRINTSTM,Boolean)
            If (Original_NOTES Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_NOTES,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CUSTOMER_CODE As String, ByVal CUSTOMER_NAME As String, ByVal REG_CODE As String, ByVal ADDR1 As String, ByVal ADDR2 As String, ByVal ADDR3 As String, ByVal ADDR4 As String, ByVal PHONE As String, ByVal FAX As String, ByVal WEBPAGE As String, ByVal EMAIL As String, ByVal CONTACT1 As String, ByVal C1PHONE As String, ByVal C1FAX As String, ByVal CONTACT2 As String, ByVal C2PHONE As String, ByVal C2FAX As String, ByVal DISCDAY As Integer, ByVal DISCPTG As Decimal, ByVal DUEDAY As Integer, ByVal CURR_CODE As String, ByVal IS_COD As Boolean, ByVal CREDIT_LIMIT As Decimal, ByVal TAX_CODE1 As String, ByVal TAX_CODE2 As String, ByVal SALES_CODE As String, ByVal CUSTTYPE_CODE As String, ByVal TAXEXAMPNO1 As String, ByVal TAXEXAMPNO2 As String, ByVal SHIPNAME As String, ByVal SHIPADDR1 As String, ByVal SHIPADDR2 As String, ByVal SHIPADDR3 As String, ByVal SHIPADDR4 As String, ByVal IS_SUSPEND As Boolean, ByVal IS_PRINTSTM As Boolean, ByVal NOTES As String) As Integer
            If (CUSTOMER_CODE Is Nothing) Then
                Throw New System.ArgumentNullException("CUSTOMER_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CUSTOMER_CODE,String)
            End If
            If (CUSTOMER_NAME Is Nothing) Then
                Throw New System.ArgumentNullException("CUSTOMER_NAME")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CUSTOMER_NAME,String)
            End If
            If (REG_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(REG_CODE,String)
            End If
            If (ADDR1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ADDR1,String)
            End If
            If (ADDR2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ADDR2,String)
            End If
            If (ADDR3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ADDR3,String)
            End If
            If (ADDR4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ADDR4,String)
            End If
            If (PHONE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PHONE,String)
            End If
            If (FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FAX,String)
            End If
            If (WEBPAGE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(WEBPAGE,String)
            End If
            If (EMAIL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(EMAIL,String)
            End If
            If (CONTACT1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CONTACT1,String)
            End If
            If (C1PHONE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(C1PHONE,String)
            End If
            If (C1FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(C1FAX,String)
            End If
            If (CONTACT2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CONTACT2,String)
            End If
            If (C2PHONE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(C2PHONE,String)
            End If
            If (C2FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(C2FAX,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(DISCDAY,Integer)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(DISCPTG,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(DUEDAY,Integer)
            If (CURR_CODE Is Nothing) Then
                Throw New System.ArgumentNullException("CURR_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(CURR_CODE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(IS_COD,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(CREDIT_LIMIT,Decimal)
            If (TAX_CODE1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(TAX_CODE1,String)
            End If
            If (TAX_CODE2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(TAX_CODE2,String)
            End If
            If (SALES_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SALES_CODE,String)
            End If
            If (CUSTTYPE_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CUSTTYPE_CODE,String)
            End If
            If (TAXEXAMPNO1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TAXEXAMPNO1,String)
            End If
            If (TAXEXAMPNO2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(TAXEXAMPNO2,String)
            End If
            If (SHIPNAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SHIPNAME,String)
            End If
            If (SHIPADDR1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SHIPADDR1,String)
            End If
            If (SHIPADDR2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SHIPADDR2,String)
            End If
            If (SHIPADDR3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SHIPADDR3,String)
            End If
            If (SHIPADDR4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SHIPADDR4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(IS_SUSPEND,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(IS_PRINTSTM,Boolean)
            If (NOTES Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(NOTES,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CUSTOMER_CODE As String, ByVal CUSTOMER_NAME As String, ByVal REG_CODE As String, ByVal ADDR1 As String, ByVal ADDR2 As String, ByVal ADDR3 As String, ByVal ADDR4 As String, ByVal PHONE As String, ByVal FAX As String, ByVal WEBPAGE As String, ByVal EMAIL As String, ByVal CONTACT1 As String, ByVal C1PHONE As String, ByVal C1FAX As String, ByVal CONTACT2 As String, ByVal C2PHONE As String, ByVal C2FAX As String, ByVal DISCDAY As Integer, ByVal DISCPTG As Decimal, ByVal DUEDAY As Integer, ByVal CURR_CODE As String, ByVal IS_COD As Boolean, ByVal CREDIT_LIMIT As Decimal, ByVal TAX_CODE1 As String, ByVal TAX_CODE2 As String, ByVal SALES_CODE As String, ByVal CUSTTYPE_CODE As String, ByVal TAXEXAMPNO1 As String, ByVal TAXEXAMPNO2 As String, ByVal SHIPNAME As String, ByVal SHIPADDR1 As String, ByVal SHIPADDR2 As String, ByVal SHIPADDR3 As String, ByVal SHIPADDR4 As String, ByVal IS_SUSPEND As Boolean, ByVal IS_PRINTSTM As Boolean, ByVal NOTES As String, ByVal Original_CUSTOMER_CODE As String, ByVal Original_CUSTOMER_NAME As String, ByVal Original_REG_CODE As String, ByVal Original_ADDR1 As String, ByVal Original_ADDR2 As String, ByVal Original_ADDR3 As String, ByVal Original_ADDR4 As String, ByVal Original_PHONE As String, ByVal Original_FAX As String, ByVal Original_WEBPAGE As String, ByVal Original_EMAIL As String, ByVal Original_CONTACT1 As String, ByVal Original_C1PHONE As String, ByVal Original_C1FAX As String, ByVal Original_CONTACT2 As String, ByVal Original_C2PHONE As String, ByVal Original_C2FAX As String, ByVal Original_DISCDAY As Integer, ByVal Original_DISCPTG As Decimal, ByVal Original_DUEDAY As Integer, ByVal Original_CURR_CODE As String, ByVal Original_IS_COD As Boolean, ByVal Original_CREDIT_LIMIT As Decimal, ByVal Original_TAX_CODE1 As String, ByVal Original_TAX_CODE2 As String, ByVal Original_SALES_CODE As String, ByVal Original_CUSTTYPE_CODE As String, ByVal Original_TAXEXAMPNO1 As String, ByVal Original_TAXEXAMPNO2 As String, ByVal Original_SHIPNAME As String, ByVal Original_SHIPADDR1 As String, ByVal Original_SHIPADDR2 As String, ByVal Original_SHIPADDR3 As String, ByVal Original_SHIPADDR4 As String, ByVal Original_IS_SUSPEND As Boolean, ByVal Original_IS_PRINTSTM As Boolean, ByVal Original_NOTES As String) As Integer
            If (CUSTOMER_CODE Is Nothing) Then
                Throw New System.ArgumentNullException("CUSTOMER_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CUSTOMER_CODE,String)
            End If
            If (CUSTOMER_NAME Is Nothing) Then
                Throw New System.ArgumentNullException("CUSTOMER_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CUSTOMER_NAME,String)
            End If
            If (REG_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(REG_CODE,String)
            End If
            If (ADDR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ADDR1,String)
            End If
            If (ADDR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ADDR2,String)
            End If
            If (ADDR3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ADDR3,String)
            End If
            If (ADDR4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ADDR4,String)
            End If
            If (PHONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PHONE,String)
            End If
            If (FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FAX,String)
            End If
            If (WEBPAGE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(WEBPAGE,String)
            End If
            If (EMAIL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(EMAIL,String)
            End If
            If (CONTACT1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CONTACT1,String)
            End If
            If (C1PHONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(C1PHONE,String)
            End If
            If (C1FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(C1FAX,String)
            End If
            If (CONTACT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CONTACT2,String)
            End If
            If (C2PHONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(C2PHONE,String)
            End If
            If (C2FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(C2FAX,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DISCDAY,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DISCPTG,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DUEDAY,Integer)
            If (CURR_CODE Is Nothing) Then
                Throw New System.ArgumentNullException("CURR_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CURR_CODE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(IS_COD,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CREDIT_LIMIT,Decimal)
            If (TAX_CODE1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(TAX_CODE1,String)
            End If
            If (TAX_CODE2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TAX_CODE2,String)
            End If
            If (SALES_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SALES_CODE,String)
            End If
            If (CUSTTYPE_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CUSTTYPE_CODE,String)
            End If
            If (TAXEXAMPNO1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TAXEXAMPNO1,String)
            End If
            If (TAXEXAMPNO2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TAXEXAMPNO2,String)
            End If
            If (SHIPNAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SHIPNAME,String)
            End If
            If (SHIPADDR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(SHIPADDR1,String)
            End If
            If (SHIPADDR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SHIPADDR2,String)
            End If
            If (SHIPADDR3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(SHIPADDR3,String)
            End If
            If (SHIPADDR4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(SHIPADDR4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(IS_SUSPEND,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(IS_PRINTSTM,Boolean)
            If (NOTES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(NOTES,String)
            End If
            If (Original_CUSTOMER_CODE Is Nothing) Then
                Throw New System.ArgumentNullException("Original_CUSTOMER_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_CUSTOMER_CODE,String)
            End If
            If (Original_CUSTOMER_NAME Is Nothing) Then
                Throw New System.ArgumentNullException("Original_CUSTOMER_NAME")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_CUSTOMER_NAME,String)
            End If
            If (Original_REG_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_REG_CODE,String)
            End If
            If (Original_ADDR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_ADDR1,String)
            End If
            If (Original_ADDR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_ADDR2,String)
            End If
            If (Original_ADDR3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_ADDR3,String)
            End If
            If (Original_ADDR4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_ADDR4,String)
            End If
            If (Original_PHONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_PHONE,String)
            End If
            If (Original_FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_FAX,String)
            End If
            If (Original_WEBPAGE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_WEBPAGE,String)
            End If
            If (Original_EMAIL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_EMAIL,String)
            End If
            If (Original_CONTACT1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CONTACT1,String)
            End If
            If (Original_C1PHONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_C1PHONE,String)
            End If
            If (Original_C1FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_C1FAX,String)
            End If
            If (Original_CONTACT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_CONTACT2,String)
            End If
            If (Original_C2PHONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_C2PHONE,String)
            End If
            If (Original_C2FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_C2FAX,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_DISCDAY,Integer)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_DISCPTG,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_DUEDAY,Integer)
            If (Original_CURR_CODE Is Nothing) Then
                Throw New System.ArgumentNullException("Original_CURR_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CURR_CODE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_IS_COD,Boolean)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CREDIT_LIMIT,Decimal)
            If (Original_TAX_CODE1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_TAX_CODE1,String)
            End If
            If (Original_TAX_CODE2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_TAX_CODE2,String)
            End If
            If (Original_SALES_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_SALES_CODE,String)
            End If
            If (Original_CUSTTYPE_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_CUSTTYPE_CODE,String)
            End If
            If (Original_TAXEXAMPNO1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_TAXEXAMPNO1,String)
            End If
            If (Original_TAXEXAMPNO2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_TAXEXAMPNO2,String)
            End If
            If (Original_SHIPNAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_SHIPNAME,String)
            End If
            If (Original_SHIPADDR1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_SHIPADDR1,String)
            End If
            If (Original_SHIPADDR2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_SHIPADDR2,String)
            End If
            If (Original_SHIPADDR3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_SHIPADDR3,String)
            End If
            If (Original_SHIPADDR4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_SHIPADDR4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_IS_SUSPEND,Boolean)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_IS_PRINTSTM,Boolean)
            If (Original_NOTES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_NOTES,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
