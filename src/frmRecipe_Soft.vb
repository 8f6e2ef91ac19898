''' <summary>
''' The list of soft-ice recipes (tr_recipe_soft_h). New and Edit open frmRecipe_Soft_New as bAdd
''' and bEdit allow; a saved recipe is reselected through strID.
''' </summary>
Public Class frmRecipe_Soft
    ''' <summary>
    ''' Fill_Grid joins strSQL, strFilter and strOrder in that order, so strFilter must start with
    ''' its own WHERE and strOrder must stay last.
    ''' </summary>
    Private strSQL As String, strFilter As String, strOrder As String
    Friend strID As String
    Friend bAdd As Boolean, bEdit As Boolean

    Private Sub Add(ByVal sender As Object, ByVal e As EventArgs) Handles btnNew.Click
        frmRecipe_Soft_New.strRecipe_ID = ""
        frmRecipe_Soft_New.bEdit_Data = False
        frmRecipe_Soft_New.ShowDialog()
        If frmRecipe_Soft_New.bSuccess = True Then Me.Fill_Grid()
        ' Disposing the default instance makes the next open start from a fresh form.
        frmRecipe_Soft_New.Dispose()
    End Sub

    Private Sub Edit(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click
        ' Edit reads CurrentRow, so it needs rows, and it does nothing without the bEdit
        ' permission.
        If Grid.RowCount > 0 And Me.bEdit = True Then
            frmRecipe_Soft_New.strRecipe_ID = Grid.Item("recipe_id", Grid.CurrentRow.Index).Value.ToString
            frmRecipe_Soft_New.bEdit_Data = True
            frmRecipe_Soft_New.ShowDialog()
            If frmRecipe_Soft_New.bSuccess = True Then Me.Fill_Grid()
            frmRecipe_Soft_New.Dispose()
        End If
    End Sub

    ''' <summary>A filter compares with @p0, the typed name followed by %.</summary>
    Friend Sub Fill_Grid()
        ' The @p0 value is passed even when strFilter is empty and the query does not use it.
        Grid.DataSource = Get_DataSource_Param(strSQL & strFilter & strOrder, txtName.Text & "%")
        ' After each refill, the row whose recipe_id equals strID is reselected.
        If strID <> "" Then Search_Grid(Grid, "recipe_id", strID)
    End Sub

    Private Sub frmRecipe_Soft_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Soft Ice Recipes"
        Grid.AutoGenerateColumns = False
        strSQL = "SELECT TOP(" & iPage_Size.ToString() & ") recipe_id, recipe_name, last_update FROM tr_recipe_soft_h"
        strOrder = " ORDER BY recipe_name"
        strFilter = ""
        ' The first fill has no filter, so it shows the first iPage_Size recipes by name.
        Fill_Grid()
        btnNew.Enabled = bAdd
        btnEdit.Enabled = bEdit
    End Sub

    Private Sub frmRecipe_Soft_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Grid.DataSource = Nothing
    End Sub

    Private Sub Grid_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid.CellDoubleClick
        ' Double-click and Enter both go through Edit, so they obey the same bEdit check.
        If Grid.RowCount > 0 Then Edit(sender, e)
    End Sub

    Private Sub Grid_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Grid.KeyDown
        If e.KeyCode = Keys.Enter Then Edit(sender, e)
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtName.TextChanged
        ' The filter stays set once text changes; clearing the box sends "%", which matches every
        ' name.
        strFilter = " WHERE recipe_name LIKE @p0"
        Fill_Grid()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
