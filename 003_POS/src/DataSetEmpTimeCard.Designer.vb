Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of tblEmployeeTimeCardTableAdapter: the tblEmployeeTimeCard table, one column per column mapping of the adapter.
'''</summary>
Partial Public Class DataSetEmpTimeCard
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DataSetEmpTimeCard"
        Me.Tables.Add(New tblEmployeeTimeCardDataTable())
    End Sub

    Partial Public Class tblEmployeeTimeCardDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tblEmployeeTimeCard")
            Me.Columns.Add("TimeCardID", GetType(Global.System.Decimal))
            Me.Columns.Add("EmployeeID", GetType(Global.System.Int32))
            Me.Columns.Add("ClockInTime", GetType(Global.System.DateTime))
            Me.Columns.Add("ClockOutTime", GetType(Global.System.DateTime))
            Me.Columns.Add("Tips", GetType(Global.System.Decimal))
            Me.Columns.Add("Break1BeginTime", GetType(Global.System.DateTime))
            Me.Columns.Add("Break1EndTime", GetType(Global.System.DateTime))
            Me.Columns.Add("Break2BeginTime", GetType(Global.System.DateTime))
            Me.Columns.Add("Break2EndTime", GetType(Global.System.DateTime))
            Me.Columns.Add("Break3BeginTime", GetType(Global.System.DateTime))
            Me.Columns.Add("Break3EndTime", GetType(Global.System.DateTime))
            Me.Columns.Add("OrigClockInTime", GetType(Global.System.DateTime))
            Me.Columns.Add("OrigClockOutTime", GetType(Global.System.DateTime))
            Me.Columns.Add("OrigBreak1BeginTime", GetType(Global.System.DateTime))
            Me.Columns.Add("OrigBreak1EndTime", GetType(Global.System.DateTime))
            Me.Columns.Add("OrigBreak2BeginTime", GetType(Global.System.DateTime))
            Me.Columns.Add("OrigBreak2EndTime", GetType(Global.System.DateTime))
            Me.Columns.Add("OrigBreak3BeginTime", GetType(Global.System.DateTime))
            Me.Columns.Add("OrigBreak3EndTime", GetType(Global.System.DateTime))
            Me.Columns.Add("Comments", GetType(Global.System.String))
            Me.Columns.Add("WorkDate", GetType(Global.System.DateTime))
            Me.Columns.Add("TotalTime", GetType(Global.System.Decimal))
        End Sub
    End Class
End Class
