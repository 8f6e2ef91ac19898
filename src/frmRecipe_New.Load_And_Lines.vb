' Sets up a recipe editing form and keeps its ingredient totals current. On load it applies number
' formats to the grid columns and total boxes, then either starts a new recipe or reads an
' existing one from a SQL Server CE database. Ingredient lines go into two grids that are kept in
' step by row index: Grid holds the ingredient and its quantity, and Grid2 holds the unit cost.
' Loading a recipe, finishing a quantity edit, adding an ingredient and deleting a line all end by
' calling Count_Total, which recomputes the totals from these rows.
Imports System.Data.SqlServerCe

Partial Public Class frmRecipe_New
    Inherits System.Windows.Forms.Form

    Public WithEvents lblKJoule As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents lblTotale_KCal As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents lblGlucidi_Percent As System.Windows.Forms.Label
    Public WithEvents lblProteine_Percent As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents lblGrassi_Percent As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents lblGlucidi_KCal As System.Windows.Forms.Label
    Public WithEvents lblProteine_KCal As System.Windows.Forms.Label
    Public WithEvents lblGrassi_KCal As System.Windows.Forms.Label
    Public WithEvents lblTotal_PAC_Absolute As System.Windows.Forms.Label
    Public WithEvents lblAD_PAC_Absolute As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents lblFreeWater As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label

    ''' <summary>
    ''' Formats are set before Load_data fills the grids, so loaded values show in the right format
    ''' at once.
    ''' </summary>
    Private Sub frmRecipe_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Application.ProductName & " - Recipe Balance"

        ' The success flag is cleared on every load, so a value left from an earlier opening of
        ' the form is not reused.
        bSuccess = False

        Grid.AutoGenerateColumns = False


#Region "IMPOSTO IL FORMATO PER LE CELLE "

        Grid.Columns("qty").DefaultCellStyle.Format = sQty_Format
        Grid.Columns("percentage").DefaultCellStyle.Format = sPercent_Format
        Grid.Columns("sugar").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("fat").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("slng").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("other_solid").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("solid_total").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("pac").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("fdr_pod").DefaultCellStyle.Format = sQty2_Format
        Grid.Columns("recalculate").DefaultCellStyle.Format = sQty_Format

        Grid2.Columns("unit_cost").DefaultCellStyle.Format = sCurrency_Format
        Grid2.Columns("amount").DefaultCellStyle.Format = sCurrency_Format

#End Region


#Region "IMPOSTO TOTALI BOTTONI"

        ' These total boxes take their display format from the same format strings as the matching
        ' grid columns, so totals read like the cells.
        txtTotal_Qty.strFormat = sQty_Format
        txtTotal_Percentage.strFormat = sPercent_Format
        txtTotal_Sugar.strFormat = sQty2_Format
        txtTotal_Fat.strFormat = sQty2_Format
        txtTotal_SLNG.strFormat = sQty2_Format
        txtTotal_Other_Solid.strFormat = sQty2_Format
        txtTotal_Solid_Total.strFormat = sQty2_Format
        txtTotal_PAC.strFormat = sQty2_Format
        txtTotal_Recalculate.strFormat = sQty_Format
        txtCost_per_KG.strFormat = sCurrency_Format
        txtRecalculate.strFormat = sQty_Format

        ' For a new recipe this copies the recalculate box into its total. For an existing one,
        ' Load_data sets both boxes to the stored value.
        txtTotal_Recalculate.CurValue = txtRecalculate.CurValue

#End Region

        ' An empty recipe id means a new recipe. Any other value is loaded from the database and
        ' marks the form as editing.
        If strRecipe_ID = "" Then
            ' NEW DATA
            bEdit_Data = False
            ' A new recipe starts in the first group in the list.
            cboRecipe_Group.SelectedIndex = 0
        Else
            ' EDIT DATA
            bEdit_Data = True
            Load_data()
        End If


        ' CONTROLLO LE DIMENSIONI
        If (Me.Width) > Screen.PrimaryScreen.WorkingArea.Width Then Me.Width = Screen.PrimaryScreen.WorkingArea.Width
        If (Me.Height) > Screen.PrimaryScreen.WorkingArea.Height Then Me.Height = Screen.PrimaryScreen.WorkingArea.Height

    End Sub

    Public Sub Load_data()

        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, tr_recipe_h.recalculate, tr_recipe_h.notice, tr_recipe_h.last_update, tr_recipe_h.user_code, tr_recipe_h.last_user, tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, ms_ingredient.unit_cost, tr_recipe_d.sequence "
        strSQL = strSQL & "FROM ms_ingredient INNER JOIN (tr_recipe_h INNER JOIN tr_recipe_d ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id) ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id "
        ' Val reads the leading number from the id text and CLng makes it a whole number, so "12"
        ' becomes 12. Ordering by sequence keeps the grid rows in stored line order.
        strSQL = strSQL & "WHERE tr_recipe_h.recipe_id=" & CLng(Val(strRecipe_ID)).ToString & " ORDER BY tr_recipe_d.sequence"

        rs = Get_DataSource(strSQL)

        ' The inner joins return no rows for a recipe with no ingredient lines, so the header is
        ' then read on its own and no grid rows are added.
        Dim bNo_Lines As Boolean = False
        If rs.Rows.Count = 0 Then
            bNo_Lines = True
            strSQL = "SELECT recipe_id, recipe_name, recipe_group_id, recalculate, notice, last_update, user_code, last_user FROM tr_recipe_h "
            strSQL = strSQL & "WHERE recipe_id=@p0"
            rs = Get_DataSource_Param(strSQL, CLng(Val(strRecipe_ID)))
        End If

        ' Header fields are read from the first row.
        txtRecipe_Name.Text = rs.Rows(0)("recipe_name").ToString

        ' The stored group id is used directly as the combo's item position, so id 2 selects the
        ' third item. Group ids must match the list order.
        cboRecipe_Group.SelectedIndex = CInt(rs.Rows(0)("recipe_group_id"))

        txtRecalculate.CurValue = CDec(rs.Rows(0)("recalculate"))
        txtTotal_Recalculate.CurValue = CDec(rs.Rows(0)("recalculate"))

        txtNotice.Text = rs.Rows(0)("notice").ToString

        ' The header's last update time is kept in a form-level field, in both the lines case and
        ' the header-only case.
        dPrev_Last_Update = CDate(rs.Rows(0)("last_update"))

        Dim n As Integer

        ' Both grids are cleared together so their row indexes start aligned at zero.
        Grid.Rows.Clear()
        Grid2.Rows.Clear()

        ' With three ingredient lines, n runs from 0 to 2. A header-only result gives a range of 0
        ' to -1, so the loop does not run.
        For n = 0 To If(bNo_Lines, -1, rs.Rows.Count - 1)
            Grid.Rows.Add()
            Grid("ingredient_id", n).Value = rs.Rows(n)("ingredient_id")
            Grid("ingredient_name", n).Value = rs.Rows(n)("ingredient_name")
            Grid("qty", n).Value = rs.Rows(n)("qty")
            ' Each Grid row gets a matching Grid2 row at the same index n, which btnDelete_Click
            ' relies on.
            Grid2.Rows.Add()
            Grid2("unit_cost", n).Value = rs.Rows(n)("unit_cost")
        Next

        Count_Total()

    End Sub

    ''' <summary>
    ''' Totals change only when a qty cell passes validation or its edit ends, once the new value is
    ''' in the cell. Edits to other columns leave them as they are.
    ''' </summary>
    Private Sub Grid_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid.CellValidated, Grid.CellEndEdit
        Select Case Grid.Columns(e.ColumnIndex).Name
            Case "qty"
                Count_Total()
        End Select
    End Sub

    Private Sub btnAdd_Ingredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd_Ingredient.Click

        ' FrmCaller is set to 1 before the dialog is shown modally, so the dialog knows which form
        ' opened it.
        frmAdd_Ingredient.FrmCaller = 1
        frmAdd_Ingredient.ShowDialog()

        If frmAdd_Ingredient.bAdd_Ing = True Then
            Count_Total()
        End If

        ' Disposing the default instance means the next use of frmAdd_Ingredient builds a fresh
        ' form, so bAdd_Ing and FrmCaller are not carried over.
        frmAdd_Ingredient.Dispose()

        Count_Total()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Grid and Grid2 hold one row per ingredient at the same index, so a deletion must remove
        ' the same index from both. Nothing is removed when no row is current.
        If Grid.CurrentRow Is Nothing Then Exit Sub
        ' The index is read once and used for both grids, so each grid loses the row at the same
        ' position.
        Dim x As Integer = Grid.CurrentRow.Index
        Grid.Rows.RemoveAt(x)
        Grid2.Rows.RemoveAt(x)
        Count_Total()
    End Sub

End Class
