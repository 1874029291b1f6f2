Imports POS.MenuDataSetTableAdapters

Public Class ItemTests

    Public Sub New()
        ' Each test starts with tblItem emptied and the connection setting pointed at the test
        ' server.
        Reset("tblItem")
    End Sub

    ''' <summary>
    ''' Inserts with category 1, group 2, price 9.99, Tax1 True and Tax2 False, then finds the id by
    ''' name, so item names must be unique within a test.
    ''' </summary>
    Private Shared Function AddItem(ByVal name As String, ByVal code As String, ByVal barcode As String, Optional ByVal visible As Boolean = True) As Decimal
        Call New tblItemByBarcodeTableAdapter().Insert(name, 1, 2, 9.99D, Nothing, True, False, Nothing, Nothing, Nothing, Nothing, barcode, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, visible, Nothing, code, Nothing, Nothing, Nothing, Nothing)
        Return CDec(Execute("SELECT itemID FROM tblItem WHERE itemName = @p0", name))
    End Function

    Private Shared Function Names(ByVal items As DataTable) As String()
        Return Values(Of String)(items, "itemName")
    End Function

    <Fact>
    Public Sub P3_FindsAVisibleItemByItsExactBarcode()
        AddItem("Cola", "C1", "5000112")
        ' This barcode only starts with the first item's barcode, and the hidden item repeats it
        ' exactly. The lookup must therefore match the whole barcode and visible items only,
        ' giving one row.
        AddItem("Cola Zero", "C2", "50001120")
        AddItem("Old Cola", "C3", "5000112", visible:=False)
        Dim items As New MenuDataSet.tblItemByBarcodeDataTable()
        Assert.Equal(1, New tblItemByBarcodeTableAdapter().FillByItemBarcode(items, "5000112"))
        Assert.Equal({"Cola"}, Names(items))
        Assert.Equal(9.99D, items.Rows(0)("DefaultItemPrice"))
        Assert.Equal(True, items.Rows(0)("Tax1"))
        Assert.Empty(New tblItemByBarcodeTableAdapter().GetDataByItemBarcode(Nothing).Rows)
    End Sub

    <Fact>
    Public Sub P3_FindsVisibleItemsWhoseCodeOrNameStartsWithWhatWasTyped_InOrder()
        AddItem("Tea", "B20", "1")
        ' The "B" prefix matches B20, B10 and the hidden B15. Beer sorts before Tea by both code
        ' and name, so either order passes here.
        AddItem("Beer", "B10", "2")
        AddItem("Hidden beer", "B15", "3", visible:=False)
        AddItem("Apple", "A10", "4")
        AddItem("Banana", "X10", "5")
        Dim adapter As New tblItemByBarcodeTableAdapter()
        Dim items As New MenuDataSet.tblItemByBarcodeDataTable()
        Assert.Equal(2, adapter.FillByItemCode(items, "B"))
        Assert.Equal({"Beer", "Tea"}, Names(items))
        ' A lower-case prefix finds the same rows.
        Assert.Equal({"Beer", "Tea"}, Names(adapter.GetDataByItemCode("b")))
        Assert.Empty(adapter.GetDataByItemCode(Nothing).Rows)
        Assert.Equal(2, adapter.FillByItemName(items, "B"))
        ' The name search matches "Banana" even though its code starts with X, so code and name
        ' are searched separately.
        Assert.Equal({"Banana", "Beer"}, Names(items))
        Assert.Equal({"Apple"}, Names(adapter.GetDataByItemName("Ap")))
        Assert.Throws(Of ArgumentNullException)(Function() adapter.GetDataByItemName(Nothing))
    End Sub

    <Fact>
    Public Sub P3_InsertUpdateAndDeleteAnItem()
        Dim adapter As New tblItemByBarcodeTableAdapter()
        ' A Nothing item name is rejected with ArgumentNullException.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, 1, 2, 1D, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        ' A second item lets the test show that the update and delete touch only the row whose id
        ' is given.
        Dim other = AddItem("Other", "O1", "9")
        Dim id = AddItem("Soup", "S1", "111")
        Dim picture As Byte() = {7, 8}
        ' The final two arguments both take id. The barcode changes to "222", so the row is found
        ' again by its new barcode.
        Assert.Equal(1, adapter.Update("Soup of the day", 3, 4, 4.5D, 10, False, True, True, True, picture, "soup.png", "222", 5.5D, 6.5D, Nothing, Nothing, 9.25D, True, 2, True, 255.0, "S2", True, "SKU-1", 7, 1.25D, id, id))
        Dim row = adapter.GetDataByItemBarcode("222").Rows(0)
        ' Invariant conversion fixes the formatting: decimals keep the column's scale (4.5 reads
        ' "4.50"), the Nothing price4 reads as "" from DBNull, and Color 255.0 reads "255".
        Assert.Equal({"Soup of the day", "3", "4", "4.50", "10", "False", "True", "True", "True", "soup.png", "5.50", "6.50", "", "9.25", "True", "2", "True", "255", "S2", "True", "SKU-1", "7", "1.25"},
                     {"itemName", "categoryID", "groupID", "DefaultItemPrice", "qtyOnHand", "Tax1", "Tax2", "Tax3", "hasModifierPopUp", "picturePath", "price2", "price3", "price4", "price6", "orderByWeight", "printTo", "visible", "Color", "ItemCode", "IsStockItem", "skuNumber", "DisplayIndex", "itemCost"}.
                        Select(Function(c) Convert.ToString(row(c), Globalization.CultureInfo.InvariantCulture)))
        Assert.Equal(picture, CType(row("picture"), Byte()))
        Assert.Equal("Other", Execute("SELECT itemName FROM tblItem WHERE itemID = @p0", other))
        Assert.Equal(1, adapter.Delete(id))
        ' Only the "Other" item remains after the delete.
        Assert.Equal(1, CInt(Execute("SELECT COUNT(*) FROM tblItem")))
    End Sub

    <Fact>
    Public Sub P3_UpdateOfAChangedTableSavesEachRowAndRefreshesTheNewIdentity()
        AddItem("Change me", "A1", "1")
        AddItem("Remove me", "A2", "2")
        Dim adapter As New tblItemByBarcodeTableAdapter()
        Dim items = adapter.GetDataByItemCode("A")
        items.Rows(0)("itemName") = "Changed"
        items.Rows(1).Delete()
        Dim added = items.NewRow()
        added("itemName") = "Added"
        added("categoryID") = 1D
        added("groupID") = 1D
        added("DefaultItemPrice") = 3.5D
        added("ItemCode") = "A3"
        added("visible") = True
        items.Rows.Add(added)
        ' GetDataByItemCode("A") lists A1 then A2. Changing one row, deleting one and adding one
        ' gives three affected rows.
        Assert.Equal(3, adapter.Update(items))
        ' Update writes the database-assigned itemID back into the added row.
        Assert.Equal(CDec(Execute("SELECT itemID FROM tblItem WHERE itemName = @p0", "Added")), added("itemID"))
        Assert.Equal({"Changed", "Added"}, Names(adapter.GetDataByItemCode("A")))
    End Sub

End Class
