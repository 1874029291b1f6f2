Imports POS.DataSetStoreSettingsTableAdapters

Public Class StoreSettingsTests

    Public Sub New()
        ' Empties tblStoreSettings and points the connection at the test server.
        Reset("tblStoreSettings")
    End Sub

    ''' <summary>
    ''' Returns the number of rows Insert affected. Tax rate 3 is Nothing, decimals are 2, and the
    ''' last five strings fill the columns read back under aliases.
    ''' </summary>
    Private Shared Function AddStore(ByVal storeId As Integer, Optional ByVal ticket As Decimal? = 100) As Integer
        Return New tblStoreSettingsTableAdapter().Insert(storeId, "Corner Cafe", "1 Main St", "Springfield", "IL", "62701", "555-0100", "555-0101", 0.083D, 0.01D, Nothing, 2, ticket, "Welcome", "Thanks", "Come again", "Tax", "City tax", Nothing, 0.05D, True, "exempt:none", "Cafe merchant", "site-9", "key-7", "Sale")
    End Function

    <Fact>
    Public Sub P4_ReadsTheSettingsRowWithReservedStringsUnderTheirAliases()
        Assert.Equal(1, AddStore(1))
        Dim settings As New DataSetStoreSettings.tblStoreSettingsDataTable()
        Assert.Equal(1, New tblStoreSettingsTableAdapter().Fill(settings))
        Dim row = settings.Rows(0)
        ' These values read back under the alias names, in the order the insert's last five
        ' arguments gave them.
        Assert.Equal({"exempt:none", "Cafe merchant", "site-9", "key-7", "Sale"},
                     {row("TaxExemptSettings"), row("MerchantName"), row("MerchantSiteID"), row("MerchantKey"), row("DefTransType")})
        Assert.Equal("Corner Cafe", row("CompanyName"))
        Assert.Equal(0.083D, row("TaxRate1"))
        Assert.Equal(100D, row("CurrentTicketNumber"))
        Assert.Equal(True, row("RoundingUp"))
        ' The tax rate inserted as Nothing reads back as DBNull.
        Assert.Equal(DBNull.Value, row("TaxRate3"))
        Assert.Equal(2, row("NumberOfDecimals"))
    End Sub

    <Fact>
    Public Sub P4_CurrentTicketNumberIsReadAndSetOnStoreOne()
        Dim adapter As New tblStoreSettingsTableAdapter()
        ' GetCurrentTicketNumber returns a nullable value, which is empty when no row matches.
        Assert.False(adapter.GetCurrentTicketNumber().HasValue)
        AddStore(2, 500)
        ' Only StoreId 1 is read, so store 2's 500 is ignored and the update affects 0 rows.
        Assert.False(adapter.GetCurrentTicketNumber().HasValue)
        Assert.Equal(0, adapter.UpdateCurrentTicketNumber(7))
        AddStore(1, Nothing)
        ' Store 1 exists but its ticket number is NULL, so there is still no value.
        Assert.False(adapter.GetCurrentTicketNumber().HasValue)
        Assert.Equal(1, adapter.UpdateCurrentTicketNumber(42))
        Assert.Equal(42D, adapter.GetCurrentTicketNumber().Value)
        ' The update left store 2's ticket number unchanged.
        Assert.Equal(500D, Execute("SELECT CurrentTicketNumber FROM tblStoreSettings WHERE StoreId = 2"))
    End Sub

    <Fact>
    Public Sub P4_UpdatesStoreInfoSettingsAndTaxExemptSettingsOfStoreOne()
        AddStore(1)
        AddStore(2)
        Dim adapter As New tblStoreSettingsTableAdapter()
        Assert.Equal(1, adapter.UpdateStoreInfo("Harbour Grill", Nothing, "Portsmouth", "NH", "03801", "555-0199"))
        Assert.Throws(Of ArgumentNullException)(Function() adapter.UpdateStoreInfo(Nothing, "a", "b", "c", "d", "e"))
        Assert.Equal(1, adapter.UpdateStoreSettings(0.07D, Nothing, 0.02D, 3, 900, "Header", Nothing, "Foot 2", "VAT", Nothing, "Levy", 0.1D, False, Nothing, "Grill merchant", "site-1", "key-1", "Auth"))
        Assert.Equal(1, adapter.UpdateTaxExemptSettings("exempt:all"))
        Dim row = adapter.GetData().Select("StoreId = 1")(0)
        ' Tax rates read back with three decimals (0.07 gives "0.070"), rounding value with two,
        ' and every Nothing gives "".
        Assert.Equal({"Harbour Grill", "", "Portsmouth", "NH", "03801", "555-0199", "0.070", "", "0.020", "3", "900", "Header", "", "Foot 2", "VAT", "", "Levy", "0.10", "False", "exempt:all", "Grill merchant", "site-1", "key-1", "Auth"},
                     {"CompanyName", "Address", "City", "State", "PostalCode", "PhoneNumber", "TaxRate1", "TaxRate2", "TaxRate3", "NumberOfDecimals", "CurrentTicketNumber", "ReceiptHeaderNote", "ReceiptFootNote1", "ReceiptFootNote2", "Tax1Alias", "Tax2Alias", "Tax3Alias", "RoundingValue", "RoundingUp", "TaxExemptSettings", "MerchantName", "MerchantSiteID", "MerchantKey", "DefTransType"}.
                        Select(Function(c) Convert.ToString(row(c), Globalization.CultureInfo.InvariantCulture)))
        ' Store 2 keeps its original company name.
        Assert.Equal("Corner Cafe", adapter.GetData().Select("StoreId = 2")(0)("CompanyName"))
    End Sub

    <Fact>
    Public Sub P4_InsertRefusesMissingRequiredStringsAndDeleteRemovesTheRow()
        Dim adapter As New tblStoreSettingsTableAdapter()
        ' A Nothing company name throws. The next call shows a Nothing final string also throws,
        ' while empty strings are accepted.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(1, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", "", "", ""))
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(1, "Shop", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", "", "", Nothing))
        Assert.Equal(1, adapter.Insert(1, "Shop", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", "", "", ""))
        Assert.Equal(1, adapter.Delete(1))
        ' A second delete of the same store affects 0 rows.
        Assert.Equal(0, adapter.Delete(1))
        Assert.Empty(adapter.GetData().Rows)
    End Sub

    <Fact>
    Public Sub P4_UpdateOfAChangedTableAddsAndRemovesRows()
        AddStore(1)
        Dim adapter As New tblStoreSettingsTableAdapter()
        Dim settings = adapter.GetData()
        settings.Rows(0).Delete()
        Dim added = settings.NewRow()
        ' StoreId must be set by hand, since the row is saved as given.
        added("StoreId") = 2
        added("CompanyName") = "Second shop"
        added("TaxRate1") = 0.05D
        For Each aliasName In {"TaxExemptSettings", "MerchantName", "MerchantSiteID", "MerchantKey", "DefTransType"}
            added(aliasName) = aliasName & " of shop 2"
        Next
        settings.Rows.Add(added)
        ' One deleted and one added row make two affected rows.
        Assert.Equal(2, adapter.Update(settings))
        Dim row = adapter.GetData().Rows.Cast(Of DataRow)().Single()
        Assert.Equal(2, row("StoreId"))
        Assert.Equal("MerchantKey of shop 2", row("MerchantKey"))
    End Sub

End Class
