Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of tblGroupTableAdapter: the tblGroup table, one column per column mapping of the adapter.
'''</summary>
Partial Public Class GroupItemDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "GroupItemDataSet"
        Me.Tables.Add(New tblGroupDataTable())
    End Sub

    Partial Public Class tblGroupDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("tblGroup")
            Me.Columns.Add("groupID", GetType(Global.System.Decimal))
            Me.Columns.Add("groupName", GetType(Global.System.String))
            Me.Columns.Add("displayOrder", GetType(Global.System.Decimal))
            Me.Columns.Add("picture", GetType(Global.System.Byte()))
            Me.Columns.Add("picturePath", GetType(Global.System.String))
            Me.Columns.Add("visible", GetType(Global.System.Boolean))
            Me.Columns.Add("color", GetType(Global.System.Double))
        End Sub
    End Class
End Class
