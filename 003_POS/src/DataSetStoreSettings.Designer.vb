Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of tblStoreSettingsTableAdapter: the tblStoreSettings table, one column per column mapping of the adapter.
'''</summary>
Partial Public Class DataSetStoreSettings
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSetStoreSettings"
        Me.Tables.Add(New tblStoreSettingsDataTable())
    End Sub

    Partial Public Class tblStoreSettingsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tblStoreSettings")
            Me.Columns.Add("StoreId", GetType(Global.System.Int32))
            Me.Columns.Add("CompanyName", GetType(Global.System.String))
            Me.Columns.Add("Address", GetType(Global.System.String))
            Me.Columns.Add("City", GetType(Global.System.String))
            Me.Columns.Add("State", GetType(Global.System.String))
            Me.Columns.Add("PostalCode", GetType(Global.System.String))
            Me.Columns.Add("PhoneNumber", GetType(Global.System.String))
            Me.Columns.Add("FaxNumber", GetType(Global.System.String))
            Me.Columns.Add("TaxRate1", GetType(Global.System.Decimal))
            Me.Columns.Add("TaxRate2", GetType(Global.System.Decimal))
            Me.Columns.Add("TaxRate3", GetType(Global.System.Decimal))
            Me.Columns.Add("NumberOfDecimals", GetType(Global.System.Int32))
            Me.Columns.Add("CurrentTicketNumber", GetType(Global.System.Decimal))
            Me.Columns.Add("ReceiptHeaderNote", GetType(Global.System.String))
            Me.Columns.Add("ReceiptFootNote1", GetType(Global.System.String))
            Me.Columns.Add("ReceiptFootNote2", GetType(Global.System.String))
            Me.Columns.Add("Tax1Alias", GetType(Global.System.String))
            Me.Columns.Add("Tax2Alias", GetType(Global.System.String))
            Me.Columns.Add("Tax3Alias", GetType(Global.System.String))
            Me.Columns.Add("RoundingValue", GetType(Global.System.Decimal))
            Me.Columns.Add("RoundingUp", GetType(Global.System.Boolean))
            Me.Columns.Add("TaxExemptSettings", GetType(Global.System.String))
            Me.Columns.Add("MerchantName", GetType(Global.System.String))
            Me.Columns.Add("MerchantSiteID", GetType(Global.System.String))
            Me.Columns.Add("MerchantKey", GetType(Global.System.String))
            Me.Columns.Add("DefTransType", GetType(Global.System.String))
        End Sub
    End Class
End Class
