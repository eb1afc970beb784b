''' <summary>
''' Registers the inventory screens with the host, in the order of their help topics. The module
''' has no menu icons.
''' </summary>
Public Class FormsInfo
    Inherits ZalnoTia.FormsInfoDef

    ''' <summary>
    ''' Each entry gives a caption, the full type name as a string and the Type itself, with Nothing
    ''' in the last argument.
    ''' </summary>
    Public Sub New()
        AddForm("Item Type", "CSAccInventory.FmItemType", GetType(FmItemType), Nothing)
        AddForm("Warehouse", "CSAccInventory.FmWarehouse", GetType(FmWarehouse), Nothing)
        ' The string must match the class name exactly, as here with its lower-case f,
        ' fmItemMaster.
        AddForm("Item Master File", "CSAccInventory.fmItemMaster", GetType(fmItemMaster), Nothing)
        AddForm("Receiving", "CSAccInventory.FmReceiving", GetType(FmReceiving), Nothing)
        AddForm("Delivery Order", "CSAccInventory.FmDO", GetType(FmDO), Nothing)
        AddForm("Adjustment", "CSAccInventory.FmAJ", GetType(FmAJ), Nothing)
        AddForm("Inventory Total", "CSAccInventory.FmInvTotal", GetType(FmInvTotal), Nothing)
        AddForm("Item Group", "CSAccInventory.FmItmGrp", GetType(FmItmGrp), Nothing)
        AddForm("Color", "CSAccInventory.FmItmColor", GetType(FmItmColor), Nothing)
        AddForm("Size", "CSAccInventory.FmItmSize", GetType(FmItmSize), Nothing)
        ' Class 1 and Class 2 are the twin class screens.
        AddForm("Class 1", "CSAccInventory.FmInvClass1", GetType(FmInvClass1), Nothing)
        AddForm("Class 2", "CSAccInventory.FmInvClass2", GetType(FmInvClass2), Nothing)
    End Sub
End Class
