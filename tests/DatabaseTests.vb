''' <summary>The SQL Server Compact stand-in running the program's own SQL.</summary>
Public Class DatabaseTests

    ''' <summary>
    ''' Each test gets its own newly created, seeded database file, so rows written by one test
    ''' never reach another.
    ''' </summary>
    Public Sub New()
        Open_Fresh_Database()
    End Sub

    <Fact>
    Public Sub Additive_List_Filters_By_Code_And_By_Name_Up_To_The_Page_Size()
        ' iPage_Size is the shared setting that caps how many rows a list query returns; with 5
        ' the count checks the cap and not the size of the seed.
        iPage_Size = 5
        Dim f As New frmAdditive
        f.Show()
        Assert.Equal(5, f.Grid.RowCount)
        ' Setting the text alone refilters the grid with no refresh click; the code matches as a
        ' prefix, so "E  330" comes second and five rows still fill the page.
        f.txtCode.Text = "E  33"
        Assert.Equal(5, f.Grid.RowCount)
        Assert.Equal("E  330", f.Grid(1, 0).Value)
        ' The page size is raised before the name filter so that every match fits, and the refresh
        ' reruns the query with the new size.
        iPage_Size = 500
        f.txtName.Text = "Acido"
        f.mnuRefresh.PerformClick()
        Assert.True(f.Grid.RowCount > 0)
        For i As Integer = 0 To f.Grid.RowCount - 1
            Assert.StartsWith("Acido", CStr(f.Grid("additive_name", i).Value))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub Update_DataTable_Writes_In_A_Transaction_And_Rollback_Undoes_It()
        ' The transaction begins before the schema refresh and the read, so Update_DataTable
        ' writes inside it and the rollback undoes both the edited row and the added one.
        Begin_Transaction()
        Refresh_Schema()
        Dim rs As DataTable = Get_DataSource("SELECT group_id, group_code, group_name FROM ms_group WHERE group_id = 7")
        rs.Rows(0)("group_name") = "Paste"
        Dim r As DataRow = rs.NewRow
        r("group_id") = 8 : r("group_code") = "X" : r("group_name") = "Nuovo"
        rs.Rows.Add(r)
        Update_DataTable(rs)
        ' The seed holds 8 groups, so the added row makes 9.
        Assert.Equal(9L, Rows("SELECT COUNT(*) AS n FROM ms_group")(0)("n"))
        RollBack_Transaction()
        Assert.Equal(8L, Rows("SELECT COUNT(*) AS n FROM ms_group")(0)("n"))
        Assert.Equal("Paste Grasse Classiche", Rows("SELECT group_name FROM ms_group WHERE group_id = 7")(0)(0))
    End Sub

    <Fact>
    Public Sub Quantities_Divide_As_Decimals()
        ' The division must run on decimals: 50 / 1490 * 100 = 3.3557, where integer division
        ' would give 0.
        Dim r As DataRow = Rows("SELECT (tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 AS percentage FROM tr_recipe_h INNER JOIN tr_recipe_d ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id WHERE tr_recipe_h.recipe_id = 1 AND tr_recipe_d.sequence = 0")(0)
        Assert.Equal(3.3557, Math.Round(CDbl(r(0)), 4))
    End Sub

    <Fact>
    Public Sub Soft_Ice_Values_Save_A_Change_That_A_Reopen_Shows()
        Dim f As New frmPercentage_Soft_New
        f.Show()
        Assert.Equal(39, f.Grid.Rows.Count)
        Type_In_Cell(f.Grid, "max_sugar", 3, "21.5")
        ' The limit is set through CurValue and not typed in, so the save reads it from the
        ' control.
        f.txtMax_PAC.CurValue = 26D
        f.btnSave.PerformClick()
        Assert.True(f.bSuccess)

        Dim f2 As New frmPercentage_Soft_New
        f2.Show()
        Assert.Equal(21.5D, CDec(f2.Grid("max_sugar", 3).Value))
        Assert.Equal(26D, CDec(f2.txtMax_PAC.CurValue))
        ' The range table still holds its 38 seeded rows, so the save updated the existing rows
        ' and added none.
        Assert.Equal(38L, Rows("SELECT COUNT(*) AS n FROM ms_range_soft")(0)("n"))
        f2.Close()
    End Sub

End Class
