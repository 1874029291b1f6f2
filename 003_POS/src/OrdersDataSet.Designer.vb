Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of tblOpenOrdersTableAdapter: the tblOpenOrders table, one column per column mapping of the adapter.
'''</summary>
Partial Public Class OrdersDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "OrdersDataSet"
        Me.Tables.Add(New tblOpenOrdersDataTable())
    End Sub

    Partial Public Class tblOpenOrdersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tblOpenOrders")
            Me.Columns.Add("OrderID", GetType(Global.System.Decimal))
            Me.Columns.Add("OrderDate", GetType(Global.System.DateTime))
            Me.Columns.Add("StationID", GetType(Global.System.Int32))
            Me.Columns.Add("DiscountAmount", GetType(Global.System.Decimal))
            Me.Columns.Add("AmoutDue", GetType(Global.System.Decimal))
            Me.Columns.Add("OrderStatus", GetType(Global.System.Int32))
            Me.Columns.Add("TicketNumber", GetType(Global.System.Decimal))
            Me.Columns.Add("EmployeeID", GetType(Global.System.Int32))
            Me.Columns.Add("TableID", GetType(Global.System.Int32))
            Me.Columns.Add("Notes", GetType(Global.System.String))
            Me.Columns.Add("TableName", GetType(Global.System.String))
            Me.Columns.Add("CustomerID", GetType(Global.System.Decimal))
            Me.Columns.Add("EmployeeFullName", GetType(Global.System.String))
            Me.Columns.Add("CustomerFullName", GetType(Global.System.String))
        End Sub
    End Class
End Class
