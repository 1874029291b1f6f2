''' <summary>
''' The till's main window: lists the visible menu groups in display order.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim groupAdapter As New GroupItemDataSetTableAdapters.tblGroupTableAdapter()
            For Each group As DataRow In groupAdapter.GetData().Rows
                lstGroups.Items.Add(group("groupName"))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
