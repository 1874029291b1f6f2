Imports POS.GroupItemDataSetTableAdapters

Public Class MenuGroupTests

    Public Sub New()
        ' Empties tblGroup and points the connection at the test server before each test.
        Reset("tblGroup")
    End Sub

    ''' <summary>
    ''' Picture, path and colour are left Nothing. The id is found by name, so group names must be
    ''' unique within a test.
    ''' </summary>
    Private Shared Function AddGroup(ByVal name As String, ByVal displayOrder As Decimal, ByVal visible As Boolean) As Decimal
        Call New tblGroupTableAdapter().Insert(name, displayOrder, Nothing, Nothing, visible, Nothing)
        Return CDec(Execute("SELECT groupID FROM tblGroup WHERE groupName = @p0", name))
    End Function

    <Fact>
    Public Sub P1_MainWindowListsTheVisibleGroupsInDisplayOrder()
        AddGroup("Drinks", 2, True)
        ' This hidden group has the lowest display order and must still be left out.
        AddGroup("Hidden", 0, False)
        AddGroup("Starters", 1, True)
        Using form As New frmMain()
            ' Showing the form raises its Load event, which fills lstGroups from the adapter.
            form.Show()
            Assert.Equal({"Starters", "Drinks"}, form.lstGroups.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub P2_GetDataGivesVisibleGroupsInDisplayOrder()
        AddGroup("Second", 2, True)
        ' This group shares display order 1 with "First", so only the visible filter can remove
        ' it.
        AddGroup("Hidden", 1, False)
        AddGroup("First", 1, True)
        Dim groups = New tblGroupTableAdapter().GetData()
        Assert.Equal({"First", "Second"}, Values(Of String)(groups, "groupName"))
        Assert.IsType(Of Decimal)(groups.Rows(0)("groupID"))
        Assert.True(CBool(groups.Rows(0)("visible")))
    End Sub

    <Fact>
    Public Sub P2_InsertStoresNothingAsNullAndRefusesAMissingName()
        Dim adapter As New tblGroupTableAdapter()
        Assert.Equal(1, adapter.Insert("Sides", Nothing, Nothing, Nothing, Nothing, Nothing))
        ' Every column passed as Nothing must be stored as NULL, checked with IS NULL in SQL.
        Assert.Equal(1, CInt(Execute("SELECT COUNT(*) FROM tblGroup WHERE groupName = @p0 AND displayOrder IS NULL AND picture IS NULL AND picturePath IS NULL AND visible IS NULL AND color IS NULL", "Sides")))
        Assert.Throws(Of ArgumentNullException)(Function() adapter.Insert(Nothing, 1, Nothing, Nothing, True, Nothing))
        Dim picture As Byte() = {1, 2, 3}
        adapter.Insert("Pictured", 4, picture, "C:\pictures\sides.png", True, 12.5)
        ' "Sides" has a NULL visible flag and is not returned by GetData, so the first row is
        ' "Pictured".
        Dim row = adapter.GetData().Rows(0)
        Assert.Equal(picture, CType(row("picture"), Byte()))
        Assert.Equal("C:\pictures\sides.png", row("picturePath"))
        Assert.Equal(12.5, row("color"))
    End Sub

    <Fact>
    Public Sub P2_UpdateAndDeleteActOnTheOriginalIDOnly()
        Dim kept = AddGroup("Kept", 1, True)
        Dim changed = AddGroup("Old name", 2, True)
        Dim adapter As New tblGroupTableAdapter()
        ' The last two arguments both take the changed group's id. The other group must keep its
        ' name.
        Assert.Equal(1, adapter.Update("New name", 3, Nothing, Nothing, False, 1.5, changed, changed))
        Assert.Equal("New name", Execute("SELECT groupName FROM tblGroup WHERE groupID = @p0", changed))
        Assert.Equal("Kept", Execute("SELECT groupName FROM tblGroup WHERE groupID = @p0", kept))
        Assert.Equal(1, adapter.Delete(changed))
        ' Deleting an id that is already gone affects 0 rows and does not throw.
        Assert.Equal(0, adapter.Delete(changed))
        Assert.Equal(1, CInt(Execute("SELECT COUNT(*) FROM tblGroup")))
    End Sub

    <Fact>
    Public Sub P2_UpdateOfAChangedTableSavesEachRowAndRefreshesTheNewIdentity()
        AddGroup("To change", 1, True)
        AddGroup("To remove", 2, True)
        Dim adapter As New tblGroupTableAdapter()
        Dim groups = adapter.GetData()
        groups.Rows(0)("groupName") = "Changed"
        groups.Rows(1).Delete()
        ' Values follow column order. groupID is passed as Nothing and is filled in by the
        ' database.
        Dim added = groups.Rows.Add(Nothing, "Added", 5D, Nothing, Nothing, True, Nothing)
        ' One changed, one deleted and one added row make three affected rows. The id of the added
        ' row is then read back from the table.
        Assert.Equal(3, adapter.Update(groups))
        Assert.Equal(CDec(Execute("SELECT groupID FROM tblGroup WHERE groupName = @p0", "Added")), added("groupID"))
        Assert.Equal({"Changed", "Added"}, Values(Of String)(adapter.GetData(), "groupName"))
    End Sub

End Class
