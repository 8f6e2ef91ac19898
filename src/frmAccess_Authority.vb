''' <summary>
''' Edits one user's per-module permissions in a grid and saves them to tr_access. On load, every
''' module from ms_module fills the grid, and the user's tr_access rows then tick read plus their
''' add, edit and delete flags. Check_Row locks or unlocks each row's three permission cells from
''' the module's has_access string and the read tick; edits to the read column and clicks on column
''' headers run it again. OK deletes all of the user's rows, inserts one row per module with read
''' ticked, and sets bSuccess to True only on that path.
''' </summary>
Public Class frmAccess_Authority

    ''' <summary>
    ''' Read by Load and OK; Val keeps the value numeric inside the SQL text, while CInt on save
    ''' throws on non-numeric text.
    ''' </summary>
    Friend strUser_ID As String
    Friend strUser_Code As String
    Friend bSuccess As Boolean

    Private strSQL As String
    Private rs As DataTable

    ''' <summary>
    ''' Four header toggles indexed by column index minus 3, so bread, badd, bedit and bdelete must
    ''' sit at grid columns 3 to 6; index 0 is read.
    ''' </summary>
    Private arrColHead(3) As Boolean

    Private Sub frmAccess_Authority_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = Application.ProductName & " - Privilegi Accesso per " & strUser_Code

        Grid.AutoGenerateColumns = False
        bSuccess = False

        strSQL = "SELECT ms_module.module_id, ms_module.module_name, ms_module.has_access FROM ms_module" & _
                 " ORDER BY ms_module.module_id"

        Grid.DataSource = Get_DataSource(strSQL)

        strSQL = "SELECT tr_access.user_id, tr_access.module_id, tr_access.badd, tr_access.bedit, tr_access.bdelete" & _
                 " FROM tr_access WHERE tr_access.user_id = " & Val(strUser_ID) & " ORDER BY tr_access.module_id"
        rs = Get_DataSource(strSQL)

        Dim i, j As Integer
        ' Both queries are ordered by module_id, so j only moves forward and each access row is
        ' searched for from the previous match. Example: grid modules 1,2,3,5 and access rows 2,5
        ' stop j at 1, then at 3.
        j = -1
        For i = 0 To (rs.Rows.Count - 1)
            Do While True
                j = j + 1
                If rs.Rows(i)("module_id").ToString = Grid("module_id", j).Value.ToString Then Exit Do
            Loop
            ' A tr_access row existing for the module is what counts as read access; the table has
            ' no read column.
            Grid("bread", j).Value = True
            Grid("badd", j).Value = rs.Rows(i)("badd")
            Grid("bedit", j).Value = rs.Rows(i)("bedit")
            Grid("bdelete", j).Value = rs.Rows(i)("bdelete")
        Next i

        For i = 0 To (Grid.Rows.Count - 1)
            Check_Row(i)
        Next
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        bSuccess = False
        Me.Close()
    End Sub

    Private Sub Grid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid.CellContentClick
        ' Committing the checkbox click at once raises CellEndEdit, so Check_Row runs without the
        ' user leaving the cell.
        Grid.EndEdit()
    End Sub

    Private Sub Check_Row(ByVal RowIndex As Integer)
        ' has_access holds comma-separated flags for add, edit and delete, where "1" unlocks a
        ' cell. Example: "1,0,1" leaves add and delete editable and turns edit grey and read-only.
        If Grid("bread", RowIndex).Value Then
            Dim strHas_Access() As String
            strHas_Access = Split(Grid("has_access", RowIndex).Value.ToString, ",")
            If strHas_Access(0) = "1" Then
                Grid("badd", RowIndex).Style.BackColor = Color.LightGoldenrodYellow
                Grid("badd", RowIndex).ReadOnly = False
            Else
                Grid("badd", RowIndex).Style.BackColor = Color.LightGray
                Grid("badd", RowIndex).ReadOnly = True
            End If
            If strHas_Access(1) = "1" Then
                Grid("bedit", RowIndex).Style.BackColor = Color.LightGoldenrodYellow
                Grid("bedit", RowIndex).ReadOnly = False
            Else
                Grid("bedit", RowIndex).Style.BackColor = Color.LightGray
                Grid("bedit", RowIndex).ReadOnly = True
            End If
            If strHas_Access(2) = "1" Then
                Grid("bdelete", RowIndex).Style.BackColor = Color.LightGoldenrodYellow
                Grid("bdelete", RowIndex).ReadOnly = False
            Else
                Grid("bdelete", RowIndex).Style.BackColor = Color.LightGray
                Grid("bdelete", RowIndex).ReadOnly = True
            End If
        Else
            ' With read unticked, all three values are cleared and locked, so they cannot be saved
            ' as true.
            Grid("badd", RowIndex).Value = False
            Grid("bedit", RowIndex).Value = False
            Grid("bdelete", RowIndex).Value = False
            Grid("badd", RowIndex).Style.BackColor = Color.LightGray
            Grid("bedit", RowIndex).Style.BackColor = Color.LightGray
            Grid("bdelete", RowIndex).Style.BackColor = Color.LightGray
            Grid("badd", RowIndex).ReadOnly = True
            Grid("bedit", RowIndex).ReadOnly = True
            Grid("bdelete", RowIndex).ReadOnly = True
        End If
    End Sub

    Private Sub Grid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles Grid.CellEndEdit
        ' A negative row index means the header row, which has no cells to check.
        If e.RowIndex < 0 Then Exit Sub
        If Grid.Columns(e.ColumnIndex).Name = "bread" Then
            Check_Row(e.RowIndex)
        End If
    End Sub

    Private Sub Grid_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Grid.ColumnHeaderMouseClick
        If Grid.Columns(e.ColumnIndex).Name = "module_name" Then Exit Sub
        Dim i As Integer
        Dim ind As Integer = e.ColumnIndex - 3
        ' Flips this column's toggle, so repeated header clicks alternate between setting every
        ' row true and false.
        If arrColHead(ind) Then
            arrColHead(ind) = False
        Else
            arrColHead(ind) = True
        End If
        For i = 0 To (Grid.RowCount - 1)
            If Grid.Columns(e.ColumnIndex).Name = "bread" Then
                Grid("bread", i).Value = arrColHead(ind)
                ' Clearing read also clears every permission, and Check_Row then applies the locks
                ' again.
                If arrColHead(0) = False Then
                    Grid("badd", i).Value = False
                    Grid("bedit", i).Value = False
                    Grid("bdelete", i).Value = False
                End If
                Check_Row(i)
            Else
                ' Permission columns change only in rows with read ticked and an unlocked cell,
                ' which keeps has_access limits.
                If Grid("bread", i).Value And Not Grid(e.ColumnIndex, i).ReadOnly Then Grid(e.ColumnIndex, i).Value = arrColHead(ind)
            End If
        Next
        ' After read is toggled, the permission toggles are reset, so the next click on each of
        ' them sets true.
        If Grid.Columns(e.ColumnIndex).Name = "bread" Then
            arrColHead(1) = False
            arrColHead(2) = False
            arrColHead(3) = False
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Saving replaces the rows: delete them all, then insert. The SELECT after this returns an
        ' empty table with the tr_access columns, which serves as the template for NewRow.
        Execute_Non_Query("DELETE FROM tr_access WHERE user_id = " & Val(strUser_ID))
        Refresh_Schema()

        strSQL = "SELECT tr_access.user_id, tr_access.module_id, tr_access.badd, tr_access.bedit, tr_access.bdelete" & _
                 " FROM tr_access WHERE tr_access.user_id = " & Val(strUser_ID)

        rs = Get_DataSource(strSQL)
        Dim i As Integer
        Dim rw As DataRow

        For i = 0 To (Grid.RowCount - 1)
            ' Modules without read ticked get no row, which is how read access is stored.
            If Grid("bread", i).Value Then
                rw = rs.NewRow
                rw("user_id") = CInt(strUser_ID)
                rw("module_id") = Grid("module_id", i).Value()
                rw("badd") = CBool(Grid("badd", i).Value)
                rw("bedit") = CBool(Grid("bedit", i).Value)
                rw("bdelete") = CBool(Grid("bdelete", i).Value)
                rs.Rows.Add(rw)
            End If
        Next
        Update_DataTable(rs)
        rs = Nothing
        bSuccess = True
        Me.Close()
    End Sub
End Class
