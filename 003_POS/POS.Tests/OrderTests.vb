Imports POS.OrdersDataSetTableAdapters

Public Class OrderTests

    ''' <summary>
    ''' Ids of the rows the constructor creates in each referenced table, used as keys by every
    ''' test.
    ''' </summary>
    Private ReadOnly ann, joe As Integer
    Private ReadOnly bob As Decimal
    Private ReadOnly window As Integer
    Private ReadOnly open, walkIn, paid, voided, paidLater, paidAtStart As Decimal
    ''' <summary>
    ''' The first instant of the date range the history and paid-order tests use. One paid order
    ''' sits exactly on it.
    ''' </summary>
    Private Shared ReadOnly December1 As New Date(2026, 12, 1)
    ''' <summary>
    ''' The last second of that range. The paid order lies exactly here, so both ends of the range
    ''' are tested as inclusive.
    ''' </summary>
    Private Shared ReadOnly December5End As New Date(2026, 12, 5, 23, 59, 59)

    Public Sub New()
        ' Empties the orders table and the three tables it refers to, and sets the connection.
        Reset("tblOrders", "tblEmployees", "tblCustomers", "tblTables")
        ' The INSERT is followed by a SELECT on SCOPE_IDENTITY, so Execute's scalar result is the
        ' new row's id.
        ann = CInt(Execute("INSERT INTO tblEmployees (EmpFirstName, EmpLastName) VALUES (@p0, @p1); SELECT EmployeeID FROM tblEmployees WHERE EmployeeID = SCOPE_IDENTITY()", "Ann", "Lee"))
        joe = CInt(Execute("INSERT INTO tblEmployees (EmpFirstName, EmpLastName) VALUES (@p0, @p1); SELECT EmployeeID FROM tblEmployees WHERE EmployeeID = SCOPE_IDENTITY()", "Joe", "Kim"))
        bob = CDec(Execute("INSERT INTO tblCustomers (CustomerName, CustomerLastName) VALUES (@p0, @p1); SELECT CustomerID FROM tblCustomers WHERE CustomerID = SCOPE_IDENTITY()", "Bob", "Roe"))
        window = CInt(Execute("INSERT INTO tblTables (TableName) VALUES (@p0); SELECT TableID FROM tblTables WHERE TableID = SCOPE_IDENTITY()", "Window"))
        ' Status 1 is open, 2 paid and 3 void, as ReopenPaidOrder and VoidOrder show below. Two
        ' orders are open, one of them with no customer or table; one paid order is inside the
        ' range, one after it and one at its start; one void order is inside the range.
        open = AddOrder(1, ann, bob, window, 11, New Date(2026, 12, 2, 12, 0, 0))
        walkIn = AddOrder(1, joe, Nothing, Nothing, 12, New Date(2026, 12, 2, 13, 0, 0))
        paid = AddOrder(2, ann, bob, window, 13, December5End)
        voided = AddOrder(3, ann, bob, Nothing, 14, New Date(2026, 12, 3))
        paidLater = AddOrder(2, ann, bob, Nothing, 15, New Date(2026, 12, 6))
        paidAtStart = AddOrder(2, joe, Nothing, Nothing, 16, December1)
    End Sub

    ''' <summary>
    ''' StationID 1, AmoutDue 20.5 and DiscountAmount 0 are fixed. Customer and table are Object so
    ''' that Nothing reaches the database as DBNull.
    ''' </summary>
    Private Shared Function AddOrder(ByVal status As Integer, ByVal employee As Integer, ByVal customer As Object, ByVal table As Object, ByVal ticket As Decimal, ByVal orderDate As Date) As Decimal
        Return CDec(Execute("INSERT INTO tblOrders (OrderStatus, EmployeeID, CustomerID, TableID, TicketNumber, OrderDate, StationID, AmoutDue, DiscountAmount) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 1, 20.5, 0); SELECT OrderID FROM tblOrders WHERE OrderID = SCOPE_IDENTITY()",
                            status, employee, customer, table, ticket, orderDate))
    End Function

    Private Shared Function Ids(ByVal orders As DataTable) As Decimal()
        Return Values(Of Decimal)(orders, "OrderID")
    End Function

    Private Shared Function Status(ByVal order As Decimal) As Integer
        Return CInt(Execute("SELECT OrderStatus FROM tblOrders WHERE OrderID = @p0", order))
    End Function

    <Fact>
    Public Sub P5_ListsOpenOrdersWithEmployeeCustomerAndTableNames()
        Dim orders As New OrdersDataSet.tblOpenOrdersDataTable()
        ' Only the two status-1 orders are listed.
        Assert.Equal(2, New tblOpenOrdersTableAdapter().FillByOpenOrders(orders))
        Dim first = orders.Select("OrderID = " & open)(0)
        ' The full names are the first and last name joined by one space.
        Assert.Equal({"Ann Lee", "Bob Roe", "Window"}, {first("EmployeeFullName"), first("CustomerFullName"), first("TableName")})
        Assert.Equal(20.5D, CDec(first("AmoutDue")))
        Dim walkInRow = orders.Select("OrderID = " & walkIn)(0)
        ' The walk-in order is still listed without a customer or table, and TryCast turns their
        ' DBNull values into Nothing.
        Assert.Equal({"Joe Kim", Nothing, Nothing}, {walkInRow("EmployeeFullName"), TryCast(walkInRow("CustomerFullName"), String), TryCast(walkInRow("TableName"), String)})
        Assert.Equal(2, New tblOpenOrdersTableAdapter().GetDataByOpenOrders().Rows.Count)
    End Sub

    <Fact>
    Public Sub P5_OpenOrdersByCustomerTableAndEmployee()
        Dim adapter As New tblOpenOrdersTableAdapter()
        Dim orders As New OrdersDataSet.tblOpenOrdersDataTable()
        ' The customer has four orders, but only the open one counts here.
        Assert.Equal(1, adapter.FillByCustomerID(orders, bob))
        Assert.Equal({open}, Ids(orders))
        Assert.Equal({open}, Ids(adapter.GetDataByCustomerID(bob)))
        Assert.Empty(adapter.GetDataByCustomerID(Nothing).Rows)
        Assert.Equal(1, adapter.FillByOpenOrderByTable(orders, window))
        Assert.Equal({open}, Ids(adapter.GetDataByOpenOrderByTable(window)))
        ' This employee also has a paid order, which is left out.
        Assert.Equal(1, adapter.FillByOpenOrdersByEmployee(orders, joe))
        Assert.Equal({walkIn}, Ids(adapter.GetDataByOpenOrdersByEmployee(joe)))
    End Sub

    <Fact>
    Public Sub P5_AnOrderByIDOrTicketNumberUnlessItIsVoid()
        Dim adapter As New tblOpenOrdersTableAdapter()
        Dim orders As New OrdersDataSet.tblOpenOrdersDataTable()
        Assert.Equal(1, adapter.FillByOrderID(orders, paid))
        Assert.Equal({paid}, Ids(adapter.GetDataByOrderID(paid)))
        Assert.Empty(adapter.GetDataByOrderID(voided).Rows)
        Assert.Equal(1, adapter.FillByTicketNumber(orders, 11))
        Assert.Equal({open}, Ids(orders))
        Assert.Equal({paid}, Ids(adapter.GetDataByTicketNumber(13)))
        Assert.Empty(adapter.GetDataByTicketNumber(14).Rows)
    End Sub

    <Fact>
    Public Sub P5_HistoryAndPaidOrdersBetweenTwoDatesInclusive()
        Dim adapter As New tblOpenOrdersTableAdapter()
        Dim orders As New OrdersDataSet.tblOpenOrdersDataTable()
        Assert.Equal(2, adapter.FillByCustomerIDHistory(orders, bob, December1, December5End))
        ' The open order in the range is left out. The paid order on the end bound and the void
        ' order are kept.
        Assert.Equal({paid, voided}, Ids(orders).OrderBy(Function(id) id))
        ' Moving the end one day later also takes in the paid order placed at midnight after the
        ' range.
        Assert.Equal(3, adapter.GetDataByCustomerIDHistory(bob, December1, December5End.AddDays(1)).Rows.Count)
        Assert.Equal(2, adapter.FillByPaidOrders(orders, December1, December5End))
        ' Both boundary orders are included, and the assertion fixes the order in which the
        ' adapter returns them.
        Assert.Equal({paid, paidAtStart}, Ids(orders))
        Assert.Equal(2, orders.Select("OrderID = " & paid)(0)("OrderStatus"))
        ' A range that starts and ends at the same midnight still matches the order placed exactly
        ' then.
        Assert.Equal({paidAtStart}, Ids(adapter.GetDataByPaidOrders(December1, December1)))
    End Sub

    <Fact>
    Public Sub P5_ReopenOnlyAPaidOrderAndVoidAnOrder()
        Dim adapter As New tblOpenOrdersTableAdapter()
        ' Reopening sets a paid order back to status 1.
        Assert.Equal(1, adapter.ReopenPaidOrder(paid))
        Assert.Equal(1, Status(paid))
        ' Void and open orders are left unchanged and 0 rows are affected.
        Assert.Equal(0, adapter.ReopenPaidOrder(voided))
        Assert.Equal(3, Status(voided))
        Assert.Equal(0, adapter.ReopenPaidOrder(open))
        Assert.Equal(1, adapter.VoidOrder(open))
        Assert.Equal(3, Status(open))
        ' The voided order leaves the open list and the reopened one joins it.
        Assert.Equal({walkIn, paid}, Ids(adapter.GetDataByOpenOrders()).OrderBy(Function(id) id))
    End Sub

End Class
