Imports POS.DataSetEmpTimeCardTableAdapters

Public Class TimeCardTests

    ''' <summary>
    ''' The fixed clock-in time all cards are built around.
    ''' </summary>
    Private Shared ReadOnly Morning As New Date(2026, 12, 14, 8, 0, 0)

    Public Sub New()
        Reset("tblEmployeeTimeCard")
    End Sub

    ''' <summary>
    ''' Uses the clock-in time for two of the insert's date arguments and its date part as the work
    ''' date. The id is taken as MAX(TimeCardID), which assumes the newest card has the highest id.
    ''' </summary>
    Private Shared Function ClockIn(ByVal employee As Integer, ByVal time As Date) As Decimal
        Call New tblEmployeeTimeCardTableAdapter().Insert(employee, time, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, time, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, time.Date, Nothing)
        Return CDec(Execute("SELECT MAX(TimeCardID) FROM tblEmployeeTimeCard"))
    End Function

    Private Shared Function Ids(ByVal cards As DataTable) As Decimal()
        Return Values(Of Decimal)(cards, "TimeCardID")
    End Function

    <Fact>
    Public Sub P6_ClockingInOpensACardThatIsFoundAsTheEmployeesOpenCard()
        Dim card = ClockIn(7, Morning)
        Dim cards As New DataSetEmpTimeCard.tblEmployeeTimeCardDataTable()
        ' The new card has no clock-out time and is the one found for employee 7.
        Assert.Equal(1, New tblEmployeeTimeCardTableAdapter().FillByCurrentDate(cards, 7))
        Assert.Equal({card}, Ids(cards))
        Assert.Equal(Morning, cards.Rows(0)("ClockInTime"))
        Assert.Equal(Morning.Date, cards.Rows(0)("WorkDate"))
        Assert.Equal(DBNull.Value, cards.Rows(0)("ClockOutTime"))
    End Sub

    <Fact>
    Public Sub P6_OpenCardsFollowOrigClockOutTimeOrClockOutTimeOfTheEmployee()
        Dim adapter As New tblEmployeeTimeCardTableAdapter()
        Dim open = ClockIn(7, Morning)
        Dim closed = ClockIn(7, Morning.AddDays(-1))
        Dim corrected = ClockIn(7, Morning.AddDays(-2))
        ClockIn(8, Morning)
        ' The closed card gets both ClockOutTime and OrigClockOutTime. The corrected card at the
        ' next line gets only OrigClockOutTime.
        Execute("UPDATE tblEmployeeTimeCard SET ClockOutTime = @p1, OrigClockOutTime = @p1 WHERE TimeCardID = @p0", closed, Morning.AddDays(-1).AddHours(8))
        Execute("UPDATE tblEmployeeTimeCard SET OrigClockOutTime = @p1 WHERE TimeCardID = @p0", corrected, Morning.AddDays(-2).AddHours(8))
        ' Only the card with neither time set is found.
        Assert.Equal({open}, Ids(adapter.GetDataByCurrentDate(7)))
        Dim cards As New DataSetEmpTimeCard.tblEmployeeTimeCardDataTable()
        Assert.Equal(2, adapter.FillByEmployee(cards, 7))
        ' Cards without a ClockOutTime are returned even if OrigClockOutTime is set, so only the
        ' closed card drops out.
        Assert.Equal({open, corrected}, Ids(cards).OrderBy(Function(id) id))
        Assert.Equal(2, adapter.GetDataByEmployee(7).Rows.Count)
        ' GetData and Fill return every card of every employee.
        Assert.Equal(4, adapter.GetData().Rows.Count)
        Assert.Equal(4, adapter.Fill(cards))
    End Sub

    <Fact>
    Public Sub P6_ChangeAndRemoveACard()
        Dim adapter As New tblEmployeeTimeCardTableAdapter()
        Dim other = ClockIn(8, Morning)
        Dim card = ClockIn(7, Morning)
        Dim out = Morning.AddHours(8.5)
        Assert.Equal(1, adapter.Update(7, Morning, out, 12.75D, Morning.AddHours(3), Morning.AddHours(3.5), Nothing, Nothing, Nothing, Nothing, Morning, out, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Closed by manager", Morning.Date, 8D, card, card))
        Dim row = adapter.GetData().Select("TimeCardID = " & card)(0)
        Assert.Equal(out, row("ClockOutTime"))
        Assert.Equal(12.75D, CDec(row("Tips")))
        Assert.Equal(Morning.AddHours(3.5), row("Break1EndTime"))
        Assert.Equal("Closed by manager", row("Comments"))
        Assert.Empty(adapter.GetDataByEmployee(7).Rows)
        ' The other employee's card is untouched.
        Assert.Equal({other}, Ids(adapter.GetDataByEmployee(8)))
        Assert.Equal(1, adapter.Delete(card))
        Assert.Equal({other}, Ids(adapter.GetData()))
    End Sub

    <Fact>
    Public Sub P6_UpdateOfAChangedTableSavesEachRowAndRefreshesTheNewIdentity()
        Dim adapter As New tblEmployeeTimeCardTableAdapter()
        ClockIn(7, Morning)
        ClockIn(8, Morning)
        Dim cards = adapter.GetData()
        cards.Rows(0)("Comments") = "Checked"
        cards.Rows(1).Delete()
        Dim added = cards.NewRow()
        added("EmployeeID") = 9
        added("ClockInTime") = Morning.AddHours(1)
        added("WorkDate") = Morning.Date
        cards.Rows.Add(added)
        ' One edited, one deleted and one added card make three affected rows.
        Assert.Equal(3, adapter.Update(cards))
        ' The added row receives the TimeCardID the database assigned.
        Assert.Equal(CDec(Execute("SELECT TimeCardID FROM tblEmployeeTimeCard WHERE EmployeeID = 9")), added("TimeCardID"))
        Assert.Equal("Checked", Execute("SELECT Comments FROM tblEmployeeTimeCard WHERE EmployeeID = 7"))
        Assert.Equal(2, adapter.GetData().Rows.Count)
    End Sub

End Class
