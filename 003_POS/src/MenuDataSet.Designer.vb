Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of tblItemByBarcodeTableAdapter: the tblItemByBarcode table, one column per column mapping of the adapter.
'''</summary>
Partial Public Class MenuDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "MenuDataSet"
        Me.Tables.Add(New tblItemByBarcodeDataTable())
    End Sub

    Partial Public Class tblItemByBarcodeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tblItemByBarcode")
            Me.Columns.Add("itemID", GetType(Global.System.Decimal))
            Me.Columns.Add("itemName", GetType(Global.System.String))
            Me.Columns.Add("categoryID", GetType(Global.System.Decimal))
            Me.Columns.Add("groupID", GetType(Global.System.Decimal))
            Me.Columns.Add("DefaultItemPrice", GetType(Global.System.Decimal))
            Me.Columns.Add("qtyOnHand", GetType(Global.System.Decimal))
            Me.Columns.Add("Tax1", GetType(Global.System.Boolean))
            Me.Columns.Add("Tax2", GetType(Global.System.Boolean))
            Me.Columns.Add("Tax3", GetType(Global.System.Boolean))
            Me.Columns.Add("hasModifierPopUp", GetType(Global.System.Boolean))
            Me.Columns.Add("picture", GetType(Global.System.Byte()))
            Me.Columns.Add("picturePath", GetType(Global.System.String))
            Me.Columns.Add("barcode", GetType(Global.System.String))
            Me.Columns.Add("price2", GetType(Global.System.Decimal))
            Me.Columns.Add("price3", GetType(Global.System.Decimal))
            Me.Columns.Add("price4", GetType(Global.System.Decimal))
            Me.Columns.Add("price5", GetType(Global.System.Decimal))
            Me.Columns.Add("price6", GetType(Global.System.Decimal))
            Me.Columns.Add("orderByWeight", GetType(Global.System.Boolean))
            Me.Columns.Add("printTo", GetType(Global.System.Int32))
            Me.Columns.Add("visible", GetType(Global.System.Boolean))
            Me.Columns.Add("Color", GetType(Global.System.Double))
            Me.Columns.Add("ItemCode", GetType(Global.System.String))
            Me.Columns.Add("IsStockItem", GetType(Global.System.Boolean))
            Me.Columns.Add("skuNumber", GetType(Global.System.String))
            Me.Columns.Add("DisplayIndex", GetType(Global.System.Decimal))
            Me.Columns.Add("itemCost", GetType(Global.System.Decimal))
        End Sub
    End Class
End Class
