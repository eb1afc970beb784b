Partial Public Class POSDBDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRN_ITEM_BALDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnITMBALNO = MyBase.Columns("ITMBALNO")
            Me.columnWHNO = MyBase.Columns("WHNO")
            Me.columnITEM_NO = MyBase.Columns("ITEM_NO")
            Me.columnITEM_YEAR = MyBase.Columns("ITEM_YEAR")
            Me.columnOPEN_QTY = MyBase.Columns("OPEN_QTY")
            Me.columnRC_QTY_01 = MyBase.Columns("RC_QTY_01")
            Me.columnDO_QTY_01 = MyBase.Columns("DO_QTY_01")
            Me.columnAJ_QTY_01 = MyBase.Columns("AJ_QTY_01")
            Me.columnRI_QTY_01 = MyBase.Columns("RI_QTY_01")
            Me.columnRO_QTY_01 = MyBase.Columns("RO_QTY_01")
            Me.columnRC_QTY_02 = MyBase.Columns("RC_QTY_02")
            Me.columnDO_QTY_02 = MyBase.Columns("DO_QTY_02")
            Me.columnAJ_QTY_02 = MyBase.Columns("AJ_QTY_02")
            Me.columnRI_QTY_02 = MyBase.Columns("RI_QTY_02")
            Me.columnRO_QTY_02 = MyBase.Columns("RO_QTY_02")
            Me.columnRC_QTY_03 = MyBase.Columns("RC_QTY_03")
            Me.columnDO_QTY_03 = MyBase.Columns("DO_QTY_03")
            Me.columnAJ_QTY_03 = MyBase.Columns("AJ_QTY_03")
            Me.columnRI_QTY_03 = MyBase.Columns("RI_QTY_03")
            Me.columnRO_QTY_03 = MyBase.Columns("RO_QTY_03")
            Me.columnRC_QTY_04 = MyBase.Columns("RC_QTY_04")
            Me.columnDO_QTY_04 = MyBase.Columns("DO_QTY_04")
            Me.columnAJ_QTY_04 = MyBase.Columns("AJ_QTY_04")
            Me.columnRI_QTY_04 = MyBase.Columns("RI_QTY_04")
            Me.columnRO_QTY_04 = MyBase.Columns("RO_QTY_04")
            Me.columnRC_QTY_05 = MyBase.Columns("RC_QTY_05")
            Me.columnDO_QTY_05 = MyBase.Columns("DO_QTY_05")
            Me.columnAJ_QTY_05 = MyBase.Columns("AJ_QTY_05")
            Me.columnRI_QTY_05 = MyBase.Columns("RI_QTY_05")
            Me.columnRO_QTY_05 = MyBase.Columns("RO_QTY_05")
            Me.columnRC_QTY_06 = MyBase.Columns("RC_QTY_06")
            Me.columnDO_QTY_06 = MyBase.Columns("DO_QTY_06")
            Me.columnAJ_QTY_06 = MyBase.Columns("AJ_QTY_06")
            Me.columnRI_QTY_06 = MyBase.Columns("RI_QTY_06")
            Me.columnRO_QTY_06 = MyBase.Columns("RO_QTY_06")
            Me.columnRC_QTY_07 = MyBase.Columns("RC_QTY_07")
            Me.columnDO_QTY_07 = MyBase.Columns("DO_QTY_07")
            Me.columnAJ_QTY_07 = MyBase.Columns("AJ_QTY_07")
            Me.columnRI_QTY_07 = MyBase.Columns("RI_QTY_07")
            Me.columnRO_QTY_07 = MyBase.Columns("RO_QTY_07")
            Me.columnRC_QTY_08 = MyBase.Columns("RC_QTY_08")
            Me.columnDO_QTY_08 = MyBase.Columns("DO_QTY_08")
            Me.columnAJ_QTY_08 = MyBase.Columns("AJ_QTY_08")
            Me.columnRI_QTY_08 = MyBase.Columns("RI_QTY_08")
            Me.columnRO_QTY_08 = MyBase.Columns("RO_QTY_08")
            Me.columnRC_QTY_09 = MyBase.Columns("RC_QTY_09")
            Me.columnDO_QTY_09 = MyBase.Columns("DO_QTY_09")
            Me.columnAJ_QTY_09 = MyBase.Columns("AJ_QTY_09")
            Me.columnRI_QTY_09 = MyBase.Columns("RI_QTY_09")
            Me.columnRO_QTY_09 = MyBase.Columns("RO_QTY_09")
            Me.columnRC_QTY_10 = MyBase.Columns("RC_QTY_10")
            Me.columnDO_QTY_10 = MyBase.Columns("DO_QTY_10")
            Me.columnAJ_QTY_10 = MyBase.Columns("AJ_QTY_10")
            Me.columnRI_QTY_10 = MyBase.Columns("RI_QTY_10")
            Me.columnRO_QTY_10 = MyBase.Columns("RO_QTY_10")
            Me.columnRC_QTY_11 = MyBase.Columns("RC_QTY_11")
            Me.columnDO_QTY_11 = MyBase.Columns("DO_QTY_11")
            Me.columnAJ_QTY_11 = MyBase.Columns("AJ_QTY_11")
            Me.columnRI_QTY_11 = MyBase.Columns("RI_QTY_11")
            Me.columnRO_QTY_11 = MyBase.Columns("RO_QTY_11")
            Me.columnRC_QTY_12 = MyBase.Columns("RC_QTY_12")
            Me.columnDO_QTY_12 = MyBase.Columns("DO_QTY_12")
            Me.columnAJ_QTY_12 = MyBase.Columns("AJ_QTY_12")
            Me.columnRI_QTY_12 = MyBase.Columns("RI_QTY_12")
            Me.columnRO_QTY_12 = MyBase.Columns("RO_QTY_12")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnITMBALNO = New Global.System.Data.DataColumn("ITMBALNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITMBALNO)
            Me.columnWHNO = New Global.System.Data.DataColumn("WHNO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWHNO)
            Me.columnITEM_NO = New Global.System.Data.DataColumn("ITEM_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_NO)
            Me.columnITEM_YEAR = New Global.System.Data.DataColumn("ITEM_YEAR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_YEAR)
            Me.columnOPEN_QTY = New Global.System.Data.DataColumn("OPEN_QTY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPEN_QTY)
            Me.columnRC_QTY_01 = New Global.System.Data.DataColumn("RC_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_01)
            Me.columnDO_QTY_01 = New Global.System.Data.DataColumn("DO_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_01)
            Me.columnAJ_QTY_01 = New Global.System.Data.DataColumn("AJ_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_01)
            Me.columnRI_QTY_01 = New Global.System.Data.DataColumn("RI_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_01)
            Me.columnRO_QTY_01 = New Global.System.Data.DataColumn("RO_QTY_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_01)
            Me.columnRC_QTY_02 = New Global.System.Data.DataColumn("RC_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_02)
            Me.columnDO_QTY_02 = New Global.System.Data.DataColumn("DO_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_02)
            Me.columnAJ_QTY_02 = New Global.System.Data.DataColumn("AJ_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_02)
            Me.columnRI_QTY_02 = New Global.System.Data.DataColumn("RI_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_02)
            Me.columnRO_QTY_02 = New Global.System.Data.DataColumn("RO_QTY_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_02)
            Me.columnRC_QTY_03 = New Global.System.Data.DataColumn("RC_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_03)
            Me.columnDO_QTY_03 = New Global.System.Data.DataColumn("DO_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_03)
            Me.columnAJ_QTY_03 = New Global.System.Data.DataColumn("AJ_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_03)
            Me.columnRI_QTY_03 = New Global.System.Data.DataColumn("RI_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_03)
            Me.columnRO_QTY_03 = New Global.System.Data.DataColumn("RO_QTY_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_03)
            Me.columnRC_QTY_04 = New Global.System.Data.DataColumn("RC_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_04)
            Me.columnDO_QTY_04 = New Global.System.Data.DataColumn("DO_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_04)
            Me.columnAJ_QTY_04 = New Global.System.Data.DataColumn("AJ_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_04)
            Me.columnRI_QTY_04 = New Global.System.Data.DataColumn("RI_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_04)
            Me.columnRO_QTY_04 = New Global.System.Data.DataColumn("RO_QTY_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_04)
            Me.columnRC_QTY_05 = New Global.System.Data.DataColumn("RC_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_05)
            Me.columnDO_QTY_05 = New Global.System.Data.DataColumn("DO_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_05)
            Me.columnAJ_QTY_05 = New Global.System.Data.DataColumn("AJ_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_05)
            Me.columnRI_QTY_05 = New Global.System.Data.DataColumn("RI_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_05)
            Me.columnRO_QTY_05 = New Global.System.Data.DataColumn("RO_QTY_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_05)
            Me.columnRC_QTY_06 = New Global.System.Data.DataColumn("RC_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_06)
            Me.columnDO_QTY_06 = New Global.System.Data.DataColumn("DO_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_06)
            Me.columnAJ_QTY_06 = New Global.System.Data.DataColumn("AJ_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_06)
            Me.columnRI_QTY_06 = New Global.System.Data.DataColumn("RI_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_06)
            Me.columnRO_QTY_06 = New Global.System.Data.DataColumn("RO_QTY_06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_06)
            Me.columnRC_QTY_07 = New Global.System.Data.DataColumn("RC_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_07)
            Me.columnDO_QTY_07 = New Global.System.Data.DataColumn("DO_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_07)
            Me.columnAJ_QTY_07 = New Global.System.Data.DataColumn("AJ_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_07)
            Me.columnRI_QTY_07 = New Global.System.Data.DataColumn("RI_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_07)
            Me.columnRO_QTY_07 = New Global.System.Data.DataColumn("RO_QTY_07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_07)
            Me.columnRC_QTY_08 = New Global.System.Data.DataColumn("RC_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_08)
            Me.columnDO_QTY_08 = New Global.System.Data.DataColumn("DO_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_08)
            Me.columnAJ_QTY_08 = New Global.System.Data.DataColumn("AJ_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_08)
            Me.columnRI_QTY_08 = New Global.System.Data.DataColumn("RI_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_08)
            Me.columnRO_QTY_08 = New Global.System.Data.DataColumn("RO_QTY_08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_08)
            Me.columnRC_QTY_09 = New Global.System.Data.DataColumn("RC_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_09)
            Me.columnDO_QTY_09 = New Global.System.Data.DataColumn("DO_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_09)
            Me.columnAJ_QTY_09 = New Global.System.Data.DataColumn("AJ_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_09)
            Me.columnRI_QTY_09 = New Global.System.Data.DataColumn("RI_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_09)
            Me.columnRO_QTY_09 = New Global.System.Data.DataColumn("RO_QTY_09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_09)
            Me.columnRC_QTY_10 = New Global.System.Data.DataColumn("RC_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_10)
            Me.columnDO_QTY_10 = New Global.System.Data.DataColumn("DO_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_10)
            Me.columnAJ_QTY_10 = New Global.System.Data.DataColumn("AJ_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_10)
            Me.columnRI_QTY_10 = New Global.System.Data.DataColumn("RI_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_10)
            Me.columnRO_QTY_10 = New Global.System.Data.DataColumn("RO_QTY_10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_10)
            Me.columnRC_QTY_11 = New Global.System.Data.DataColumn("RC_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_11)
            Me.columnDO_QTY_11 = New Global.System.Data.DataColumn("DO_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_11)
            Me.columnAJ_QTY_11 = New Global.System.Data.DataColumn("AJ_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_11)
            Me.columnRI_QTY_11 = New Global.System.Data.DataColumn("RI_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_11)
            Me.columnRO_QTY_11 = New Global.System.Data.DataColumn("RO_QTY_11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_11)
            Me.columnRC_QTY_12 = New Global.System.Data.DataColumn("RC_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRC_QTY_12)
            Me.columnDO_QTY_12 = New Global.System.Data.DataColumn("DO_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDO_QTY_12)
            Me.columnAJ_QTY_12 = New Global.System.Data.DataColumn("AJ_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAJ_QTY_12)
            Me.columnRI_QTY_12 = New Global.System.Data.DataColumn("RI_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRI_QTY_12)
            Me.columnRO_QTY_12 = New Global.System.Data.DataColumn("RO_QTY_12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_QTY_12)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITMBALNO}, true))
            Me.columnITMBALNO.AutoIncrement = true
            Me.columnITMBALNO.AllowDBNull = false
            Me.columnITMBALNO.ReadOnly = true
            Me.columnITMBALNO.Unique = true
            Me.columnWHNO.AllowDBNull = false
            Me.columnITEM_NO.AllowDBNull = false
            Me.columnITEM_YEAR.AllowDBNull = false
            Me.columnOPEN_QTY.AllowDBNull = false
            Me.columnRC_QTY_01.AllowDBNull = false
            Me.columnDO_QTY_01.AllowDBNull = false
            Me.columnAJ_QTY_01.AllowDBNull = false
            Me.columnRI_QTY_01.AllowDBNull = false
            Me.columnRO_QTY_01.AllowDBNull = false
            Me.columnRC_QTY_02.AllowDBNull = false
            Me.columnDO_QTY_02.AllowDBNull = false
            Me.columnAJ_QTY_02.AllowDBNull = false
            Me.columnRI_QTY_02.AllowDBNull = false
            Me.columnRO_QTY_02.AllowDBNull = false
            Me.columnRC_QTY_03.AllowDBNull = false
            Me.columnDO_QTY_03.AllowDBNull = false
            Me.columnAJ_QTY_03.AllowDBNull = false
            Me.columnRI_QTY_03.AllowDBNull = false
            Me.columnRO_QTY_03.AllowDBNull = false
            Me.columnRC_QTY_04.AllowDBNull = false
            Me.columnDO_QTY_04.AllowDBNull = false
            Me.columnAJ_QTY_04.AllowDBNull = false
            Me.columnRI_QTY_04.AllowDBNull = false
            Me.columnRO_QTY_04.AllowDBNull = false
            Me.columnRC_QTY_05.AllowDBNull = false
            Me.columnDO_QTY_05.AllowDBNull = false
            Me.columnAJ_QTY_05.AllowDBNull = false
            Me.columnRI_QTY_05.AllowDBNull = false
            Me.columnRO_QTY_05.AllowDBNull = false
            Me.columnRC_QTY_06.AllowDBNull = false
            Me.columnDO_QTY_06.AllowDBNull = false
            Me.columnAJ_QTY_06.AllowDBNull = false
            Me.columnRI_QTY_06.AllowDBNull = false
            Me.columnRO_QTY_06.AllowDBNull = false
            Me.columnRC_QTY_07.AllowDBNull = false
            Me.columnDO_QTY_07.AllowDBNull = false
            Me.columnAJ_QTY_07.AllowDBNull = false
            Me.columnRI_QTY_07.AllowDBNull = false
            Me.columnRO_QTY_07.AllowDBNull = false
            Me.columnRC_QTY_08.AllowDBNull = false
            Me.columnDO_QTY_08.AllowDBNull = false
            Me.columnAJ_QTY_08.AllowDBNull = false
            Me.columnRI_QTY_08.AllowDBNull = false
            Me.columnRO_QTY_08.AllowDBNull = false
            Me.columnRC_QTY_09.AllowDBNull = false
            Me.columnDO_QTY_09.AllowDBNull = false
            Me.columnAJ_QTY_09.AllowDBNull = false
            Me.columnRI_QTY_09.AllowDBNull = false
            Me.columnRO_QTY_09.AllowDBNull = false
            Me.columnRC_QTY_10.AllowDBNull = false
            Me.columnDO_QTY_10.AllowDBNull = false
            Me.columnAJ_QTY_10.AllowDBNull = false
            Me.columnRI_QTY_10.AllowDBNull = false
            Me.columnRO_QTY_10.AllowDBNull = false
            Me.columnRC_QTY_11.AllowDBNull = false
            Me.columnDO_QTY_11.AllowDBNull = false
            Me.columnAJ_QTY_11.AllowDBNull = false
            Me.columnRI_QTY_11.AllowDBNull = false
            Me.columnRO_QTY_11.AllowDBNull = false
            Me.columnRC_QTY_12.AllowDBNull = false
            Me.columnDO_QTY_12.AllowDBNull = false
            Me.columnAJ_QTY_12.AllowDBNull = false
            Me.columnRI_QTY_12.AllowDBNull = false
            Me.columnRO_QTY_12.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRN_ITEM_BALRow() As TRN_ITEM_BALRow
            Return CType(Me.NewRow,TRN_ITEM_BALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRN_ITEM_BALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRN_ITEM_BALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRN_ITEM_BALRowChangedEvent) Is Nothing) Then
                RaiseEvent TRN_ITEM_BALRowChanged(Me, New TRN_ITEM_BALRowChangeEvent(CType(e.Row,TRN_ITEM_BALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRN_ITEM_BALRowChangingEvent) Is Nothing) Then
                RaiseEvent TRN_ITEM_BALRowChanging(Me, New TRN_ITEM_BALRowChangeEvent(CType(e.Row,TRN_ITEM_BALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRN_ITEM_BALRowDeletedEvent) Is Nothing) Then
                RaiseEvent TRN_ITEM_BALRowDeleted(Me, New TRN_ITEM_BALRowChangeEvent(CType(e.Row,TRN_ITEM_BALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRN_ITEM_BALRowDeletingEvent) Is Nothing) Then
                RaiseEvent TRN_ITEM_BALRowDeleting(Me, New TRN_ITEM_BALRowChangeEvent(CType(e.Row,TRN_ITEM_BALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRN_ITEM_BALRow(ByVal row As TRN_ITEM_BALRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As POSDBDataset = New POSDBDataset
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
            attribute2.FixedValue = "TRN_ITEM_BALDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRN_PRMRULESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPRMRULENO As Global.System.Data.DataColumn
        
        Private columnPRMNO As Global.System.Data.DataColumn
        
        Private columnFRQTY As Global.System.Data.DataColumn
        
        Private columnTOQTY As Global.System.Data.DataColumn
        
        Private columnDISCOUNT As Global.System.Data.DataColumn
        
        Private columnPRICE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRN_PRMRULES"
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
        Public ReadOnly Property PRMRULENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMRULENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRMNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRMNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRQTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRQTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOQTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOQTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRN_PRMRULESRow
            Get
                Return CType(Me.Rows(index),TRN_PRMRULESRow)
            End Get
        End Property
        
        Public Event TRN_PRMRULESRowChanging As TRN_PRMRULESRowChangeEventHandler
        
    End Class
    
End Class
