''' <summary>
''' Edits one recipe, kept as a header row plus ingredient lines, in two grids that must stay
''' row-aligned: Grid holds each ingredient's quantity and derived composition, and Grid2 holds its
''' unit cost and amount at the same index. A caller sets strRecipe_ID before showing the form; a
''' blank id starts a new recipe, otherwise Load_data fills both grids from the stored lines. Every
''' quantity edit, ingredient add or delete, and recalculate click runs Count_Total, which rebuilds
''' every derived cell, the totals, the range flags and the energy labels from quantities alone.
''' Save_Data writes the header, then replaces all detail lines, inside one transaction, refusing
''' the save if another save changed the header since it was loaded. bSuccess and
''' frmRecipe_Soft.strID report a completed save back to the caller.
''' </summary>
Public Class frmRecipe_Soft_New

    ''' <summary>
    ''' Blank means a new recipe. After a save it holds the stored id, so later saves from the same
    ''' form update that row instead of inserting again.
    ''' </summary>
    Friend strRecipe_ID As String
    ''' <summary>
    ''' Chooses between the insert and update paths in Save_Data. It is set from strRecipe_ID at
    ''' load and reset by the save-as and save-and-add-new buttons.
    ''' </summary>
    Friend bEdit_Data As Boolean
    ''' <summary>
    ''' False at load and set true only after a committed save, so a caller can read it once the
    ''' dialog closes.
    ''' </summary>
    Friend bSuccess As Boolean
    ''' <summary>
    ''' The header's last_update as read by Load_data. Save_Data compares the stored value against
    ''' it before overwriting, and any mismatch stops the save.
    ''' </summary>
    Private dPrev_Last_Update As Date
    Private strSQL As String
    ''' <summary>
    ''' One working table reused by every query in turn. Count_Total and Save_Data both overwrite
    ''' it, so its contents cannot be relied on after calling either of them.
    ''' </summary>
    Private rs As DataTable
    ''' <summary>
    ''' Set only by Count_Total and written by Save_Data, so a save stores the cost from the last
    ''' recount.
    ''' </summary>
    Private cTotal_Cost As Decimal
    ''' <summary>
    ''' Set only by Count_Total and written by Save_Data, so a save stores the sum from the last
    ''' recount.
    ''' </summary>
    Private cTotal_FDR_POD As Decimal

    Private Sub frmRecipe_New_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Sof Ice Balance"
        bSuccess = False

        ' Formats are applied before any data loads, so values from Load_data display with the
        ' shared format strings.
        Grid.AutoGenerateColumns = False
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
        ' The scaling target used by Count_Total's recalculate column starts equal to the entered
        ' target.
        txtTotal_Recalculate.CurValue = txtRecalculate.CurValue

        ' Group index 0 is the only group that Count_Total checks against the range tables.
        If strRecipe_ID = "" Then
            bEdit_Data = False
            cboRecipe_Group.SelectedIndex = 0
        Else
            bEdit_Data = True
            Load_data()
        End If

        ' Keeps the form within the primary screen's working area when the designed size is
        ' larger.
        If Me.Width > Screen.PrimaryScreen.WorkingArea.Width Then Me.Width = Screen.PrimaryScreen.WorkingArea.Width
        If Me.Height > Screen.PrimaryScreen.WorkingArea.Height Then Me.Height = Screen.PrimaryScreen.WorkingArea.Height

    End Sub

    ''' <summary>
    ''' Each joined row repeats the header columns, so row 0 supplies the header. Ordering by
    ''' sequence restores the grid order Save_Data wrote. A recipe with no ingredient lines joins
    ''' to no rows, so its header is then read on its own and no grid rows are added.
    ''' </summary>
    Public Sub Load_data()
        ' The id is placed directly into the SQL text, so strRecipe_ID must hold a numeric id
        ' here.
        strSQL = "SELECT tr_recipe_soft_h.recipe_id, tr_recipe_soft_h.recipe_name, tr_recipe_soft_h.recipe_group_id, " & _
                 "tr_recipe_soft_h.total_qty, tr_recipe_soft_h.recalculate, tr_recipe_soft_h.notice, tr_recipe_soft_h.last_update, tr_recipe_soft_h.user_code, " & _
                 "tr_recipe_soft_h.last_user, tr_recipe_soft_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_soft_d.qty, " & _
                 "ms_ingredient.unit_cost, tr_recipe_soft_d.sequence " & _
                 "FROM ms_ingredient INNER JOIN (tr_recipe_soft_h INNER JOIN tr_recipe_soft_d ON tr_recipe_soft_h.recipe_id = tr_recipe_soft_d.recipe_id) " & _
                 "ON ms_ingredient.ingredient_id = tr_recipe_soft_d.ingredient_id " & _
                 "WHERE tr_recipe_soft_h.recipe_id=" & strRecipe_ID & " " & _
                 "ORDER BY tr_recipe_soft_d.sequence"
        rs = Get_DataSource(strSQL)
        Dim bNo_Lines As Boolean = False
        If rs.Rows.Count = 0 Then
            bNo_Lines = True
            strSQL = "SELECT recipe_id, recipe_name, recipe_group_id, total_qty, recalculate, notice, last_update, user_code, last_user " & _
                     "FROM tr_recipe_soft_h WHERE recipe_id=@p0"
            ' CLng also requires strRecipe_ID to be numeric. This header-only table has no
            ' ingredient columns, which is why the loop below is skipped.
            rs = Get_DataSource_Param(strSQL, CLng(strRecipe_ID))
        End If
        txtRecipe_Name.Text = rs.Rows(0).Item("recipe_name").ToString
        ' The stored group id is used directly as the combo index, so group ids must match the
        ' item positions.
        cboRecipe_Group.SelectedIndex = CInt(rs.Rows(0).Item("recipe_group_id"))
        txtTotal_Qty.CurValue = CDec(rs.Rows(0).Item("total_qty"))
        txtRecalculate.CurValue = CDec(rs.Rows(0).Item("recalculate"))
        txtTotal_Recalculate.CurValue = CDec(rs.Rows(0).Item("recalculate"))
        txtNotice.Text = rs.Rows(0).Item("notice").ToString
        dPrev_Last_Update = CDate(rs.Rows(0).Item("last_update"))

        Grid.Rows.Clear()
        Grid2.Rows.Clear()
        ' An upper bound of -1 runs the loop zero times when only the header was read.
        For i As Integer = 0 To If(bNo_Lines, -1, rs.Rows.Count - 1)
            Grid.Rows.Add()
            Grid.Item("ingredient_id", i).Value = rs.Rows(i).Item("ingredient_id")
            Grid.Item("ingredient_name", i).Value = rs.Rows(i).Item("ingredient_name")
            Grid.Item("qty", i).Value = rs.Rows(i).Item("qty")

            Grid2.Rows.Add()
            ' This cost is replaced by Count_Total, which rereads each ingredient's current unit
            ' cost.
            Grid2.Item("unit_cost", i).Value = rs.Rows(i).Item("unit_cost")
        Next i
        ' Percentage, composition, amount and recalculate cells are not loaded, so this recount
        ' fills them from the loaded quantities.
        Count_Total()
    End Sub

    ''' <summary>
    ''' Only qty edits trigger a recount, when the cell is validated and again when its edit ends with
    ''' the new value stored. The other grid columns are derived or read-only.
    ''' </summary>
    Private Sub Grid_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid.CellValidated, Grid.CellEndEdit
        Select Case Grid.Columns(e.ColumnIndex).Name
            Case Is = "qty"
                Count_Total()
        End Select
    End Sub

    Private Sub btnAdd_Ingredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd_Ingredient.Click
        ' The dialog runs modally; the ingredient totals are recounted after it closes, whether or
        ' not anything was added.
        frmAdd_Ingredient.FrmCaller = 2
        frmAdd_Ingredient.ShowDialog()
        If frmAdd_Ingredient.bAdd_Ing Then
            Count_Total()
        End If
        ' Disposing the default instance means the next use of frmAdd_Ingredient creates a fresh
        ' form.
        frmAdd_Ingredient.Dispose()
        Count_Total()
    End Sub

    ''' <summary>
    ''' The same index is removed from both grids to keep them aligned, and the totals are
    ''' recounted.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' With no current row there is nothing to remove from either grid.
        If Grid.CurrentRow Is Nothing Then Exit Sub
        Dim iRow As Integer = Grid.CurrentRow.Index
        Grid.Rows.RemoveAt(iRow)
        Grid2.Rows.RemoveAt(iRow)
        Count_Total()
    End Sub

    ''' <summary>
    ''' Makes two passes over Grid. The first sums quantities. The second sets each row's share of
    ''' that sum and multiplies it by the ingredient's per-unit figures to get the row's composition
    ''' and cost. The totals then drive the range flags, the derived labels, the recalculate column
    ''' and the energy labels.
    ''' </summary>
    Public Sub Count_Total()

        ' These are form fields that Save_Data reads, so they are reset here rather than
        ' accumulated across calls.
        cTotal_Cost = 0
        cTotal_FDR_POD = 0

        Dim E As Integer
        Dim cQty As Decimal
        Dim cPercentage As Decimal
        Dim cSugar As Decimal
        Dim cFat As Decimal
        Dim cSLNG As Decimal
        Dim cOther_Solid As Decimal
        Dim cSolid_Total As Decimal
        Dim cPAC As Decimal

        ' The sum must be complete before the second pass, because every row's share divides by
        ' it.
        For E = 0 To Grid.Rows.Count - 1
            cQty = cQty + CDec(Grid.Item("qty", E).Value)
        Next E

        txtTotal_Qty.CurValue = cQty

        ' The share is a fraction, not a value times 100. Quantities of 600 and 400 give 0.6 and
        ' 0.4, and the shares sum to 1 whenever the total is non-zero. A zero total gives 0 for
        ' every row instead of dividing by zero.
        For E = 0 To Grid.Rows.Count - 1
            If cQty <> 0 Then
                Grid.Item("percentage", E).Value = CDec(Grid.Item("qty", E).Value) / cQty
            Else
                Grid.Item("percentage", E).Value = 0D
            End If
            cPercentage = cPercentage + CDec(Grid.Item("percentage", E).Value)

            ' Every row needs an ingredient id, because ToString is called on the cell value.
            Dim strIngredient_Id As String = Grid.Item("ingredient_id", E).Value.ToString
            Dim strIng_Name As String = ""
            Dim bCheese As Byte = 0
            Dim unit_sugar As Decimal
            Dim unit_fat As Decimal
            Dim unit_slng As Decimal
            Dim unit_other_solid As Decimal
            Dim unit_solid_total As Decimal
            Dim unit_pac As Decimal
            Dim unit_cost As Decimal
            Dim unit_fdr_pod As Decimal

            ' The variables passed here are read afterward as the ingredient's per-unit figures.
            ' The row itself supplies only the id and quantity.
            Get_Ingredient(strIngredient_Id, strIng_Name, bCheese, unit_sugar, unit_fat, unit_slng, unit_other_solid, unit_solid_total, unit_pac, unit_cost, unit_fdr_pod)

            ' Each composition cell is the share times the per-unit value, so the column sums form
            ' a weighted blend. For example, a share of 0.6 with unit_sugar 20 gives 12, and a
            ' share of 0.4 with unit_sugar 5 gives 2, for a sugar total of 14.
            Grid.Item("sugar", E).Value = CDec(Grid.Item("percentage", E).Value) * unit_sugar
            Grid.Item("fat", E).Value = CDec(Grid.Item("percentage", E).Value) * unit_fat
            Grid.Item("slng", E).Value = CDec(Grid.Item("percentage", E).Value) * unit_slng
            Grid.Item("other_solid", E).Value = CDec(Grid.Item("percentage", E).Value) * unit_other_solid
            Grid.Item("solid_total", E).Value = CDec(Grid.Item("percentage", E).Value) * unit_solid_total
            Grid.Item("pac", E).Value = CDec(Grid.Item("percentage", E).Value) * unit_pac
            Grid.Item("fdr_pod", E).Value = CDec(Grid.Item("percentage", E).Value) * unit_fdr_pod
            ' This overwrites the cost loaded by Load_data, so the amount uses the ingredient's
            ' current cost.
            Grid2.Item("unit_cost", E).Value = unit_cost

            cSugar = cSugar + CDec(Grid.Item("sugar", E).Value)
            cFat = cFat + CDec(Grid.Item("fat", E).Value)
            cSLNG = cSLNG + CDec(Grid.Item("slng", E).Value)
            cOther_Solid = cOther_Solid + CDec(Grid.Item("other_solid", E).Value)
            cSolid_Total = cSolid_Total + CDec(Grid.Item("solid_total", E).Value)
            cPAC = cPAC + CDec(Grid.Item("pac", E).Value)
            cTotal_FDR_POD = cTotal_FDR_POD + CDec(Grid.Item("fdr_pod", E).Value)
            ' Cost is taken per 1000 quantity units. A unit cost of 5.00 with qty 600 gives 3.00.
            Grid2.Item("amount", E).Value = CDec(Grid2.Item("unit_cost", E).Value) * CDec(Grid.Item("qty", E).Value) / 1000

            cTotal_Cost = cTotal_Cost + CDec(Grid2.Item("amount", E).Value)
        Next E

        ' The result is scaled back to 1000 units. A total cost of 4.00 over qty 1000 gives 4.00,
        ' and over qty 500 gives 8.00. A zero total quantity shows 0.
        If cQty <> 0 Then
            txtCost_per_KG.CurValue = cTotal_Cost / cQty * 1000
        Else
            txtCost_per_KG.CurValue = 0
        End If

        txtTotal_Percentage.CurValue = cPercentage
        txtTotal_Sugar.CurValue = cSugar
        txtTotal_Fat.CurValue = cFat
        txtTotal_SLNG.CurValue = cSLNG
        txtTotal_Other_Solid.CurValue = cOther_Solid
        txtTotal_Solid_Total.CurValue = cSolid_Total
        txtTotal_PAC.CurValue = cPAC

        ' Clearing first means that groups other than index 0, or a missing range row, leave these
        ' labels blank instead of showing values from an earlier recount.
        Empty_Labels()
        lblTotal_Sugar.Text = Format(cSugar, sQty2_Format)
        lblTotal_Solid_Total.Text = Format(cSolid_Total, sQty2_Format)
        lblTotal_PAC.Text = Format(cPAC, sQty2_Format)

        ' Only group index 0 shows the fat and SLNG totals and the min, max and flag labels. Every
        ' other index leaves them empty.
        Select Case cboRecipe_Group.SelectedIndex
            Case Is = 0
                lblTotal_Fat.Text = Format(cFat, sQty2_Format)
                lblTotal_SLNG.Text = Format(cSLNG, sQty2_Format)

                ' The fat total is rounded up to the next 0.5 to pick the range row: 6.2 becomes
                ' 6.5, 6.5 stays 6.5, and 6.6 becomes 7. The comma is replaced because ToString
                ' follows the current culture's decimal separator. If no mg row matches, no range
                ' labels are filled.
                strSQL = "SELECT  ms_range_soft.mg, ms_range_soft.min_slng, ms_range_soft.max_slng, ms_range_soft.min_sugar, ms_range_soft.max_sugar, ms_range_soft.min_solid_total, ms_range_soft.max_solid_total " & _
                         "FROM ms_range_soft WHERE ms_range_soft.mg = " & Replace((Math.Ceiling(cFat * 2) / 2).ToString, ",", ".")
                rs = Get_DataSource(strSQL)
                If rs.Rows.Count > 0 Then
                    lblMin_Sugar.Text = Format(rs.Rows(0).Item("min_sugar"), sQty2_Format)
                    lblMax_Sugar.Text = Format(rs.Rows(0).Item("max_sugar"), sQty2_Format)
                    lblMin_SLNG.Text = Format(rs.Rows(0).Item("min_slng"), sQty2_Format)
                    lblMax_SLNG.Text = Format(rs.Rows(0).Item("max_slng"), sQty2_Format)
                    lblMin_Solid_Total.Text = Format(rs.Rows(0).Item("min_solid_total"), sQty2_Format)
                    lblMax_Solid_Total.Text = Format(rs.Rows(0).Item("max_solid_total"), sQty2_Format)

                    ' Both bounds are inclusive. Below min shows "A" on yellow, above max shows
                    ' "D" on red, and anything in between shows "R" on green. With min 16 and max
                    ' 22, a sugar total of 15 gives A, 22 gives R, and 23 gives D. The same rule
                    ' is applied to SLNG, total solids, PAC and fat.
                    Select Case cSugar
                        Case Is < rs.Rows(0).Item("min_sugar")
                            lblAD_Sugar.Text = "A"
                            lblAD_Sugar.BackColor = Color.Yellow
                        Case Is > rs.Rows(0).Item("max_sugar")
                            lblAD_Sugar.Text = "D"
                            lblAD_Sugar.BackColor = Color.Red
                        Case Else
                            lblAD_Sugar.Text = "R"
                            lblAD_Sugar.BackColor = Color.Green
                    End Select

                    Select Case cSLNG
                        Case Is < rs.Rows(0).Item("min_slng")
                            lblAD_SLNG.Text = "A"
                            lblAD_SLNG.BackColor = Color.Yellow
                        Case Is > rs.Rows(0).Item("max_slng")
                            lblAD_SLNG.Text = "D"
                            lblAD_SLNG.BackColor = Color.Red
                        Case Else
                            lblAD_SLNG.Text = "R"
                            lblAD_SLNG.BackColor = Color.Green
                    End Select

                    Select Case cSolid_Total
                        Case Is < rs.Rows(0).Item("min_solid_total")
                            lblAD_Solid_Total.Text = "A"
                            lblAD_Solid_Total.BackColor = Color.Yellow
                        Case Is > rs.Rows(0).Item("max_solid_total")
                            lblAD_Solid_Total.Text = "D"
                            lblAD_Solid_Total.BackColor = Color.Red
                        Case Else
                            lblAD_Solid_Total.Text = "R"
                            lblAD_Solid_Total.BackColor = Color.Green
                    End Select
                End If

                ' No filter is applied, so the first row's PAC and fat bounds apply whatever the
                ' fat total is.
                strSQL = "SELECT ms_range_soft2.min_pac, ms_range_soft2.max_pac, ms_range_soft2.min_fat, ms_range_soft2.max_fat FROM ms_range_soft2"
                rs = Get_DataSource(strSQL)
                If rs.Rows.Count > 0 Then
                    lblMin_PAC.Text = Format(rs.Rows(0).Item("min_pac"), sQty2_Format)
                    lblMax_PAC.Text = Format(rs.Rows(0).Item("max_pac"), sQty2_Format)
                    lblMin_Fat.Text = Format(rs.Rows(0).Item("min_fat"), sQty2_Format)
                    lblMax_Fat.Text = Format(rs.Rows(0).Item("max_fat"), sQty2_Format)

                    Select Case cPAC
                        Case Is < rs.Rows(0).Item("min_pac")
                            lblAD_PAC.Text = "A"
                            lblAD_PAC.BackColor = Color.Yellow
                        Case Is > rs.Rows(0).Item("max_pac")
                            lblAD_PAC.Text = "D"
                            lblAD_PAC.BackColor = Color.Red
                        Case Else
                            lblAD_PAC.Text = "R"
                            lblAD_PAC.BackColor = Color.Green
                    End Select

                    Select Case cFat
                        Case Is < rs.Rows(0).Item("min_fat")
                            lblAD_Fat.Text = "A"
                            lblAD_Fat.BackColor = Color.Yellow
                        Case Is > rs.Rows(0).Item("max_fat")
                            lblAD_Fat.Text = "D"
                            lblAD_Fat.BackColor = Color.Red
                        Case Else
                            lblAD_Fat.Text = "R"
                            lblAD_Fat.BackColor = Color.Green
                    End Select
                End If

        End Select

        ' Worked through: a PAC total of 30 gives 15 × -0.96 = -14.4.
        lblTemperature_Display.Text = Format((cPAC / 2) * -0.96, sQty_Format)
        lblFDR_POD.Text = Format(cTotal_FDR_POD, sQty2_Format)
        ' With sugar 18, fat 6 and other solids 4, this gives (100 - 28) / 5.4 = 13.33.
        lblPercent_Max_SLNG.Text = Format((100 - cSugar - cFat - cOther_Solid) / 5.4, sQty2_Format)
        ' A total-solids value of 36 shows 90 here, while the optimal label shows 36 itself.
        lblPercent_Max_Overrun.Text = Format(cSolid_Total * 2.5, sQty2_Format)
        lblPercent_Overrun_Optimal.Text = Format(cSolid_Total, sQty2_Format)

        ' Each share is scaled to the target: a share of 0.6 with a target of 1000 gives 600. The
        ' target only changes on load, on the recalculate button, and on save-and-add-new, so
        ' typing into txtRecalculate alone has no effect until the button is clicked.
        For E = 0 To Grid.Rows.Count - 1
            Grid.Item("recalculate", E).Value = CDec(Grid.Item("percentage", E).Value) * txtTotal_Recalculate.CurValue
        Next E

        ' These read the totals just written to the text boxes, and SLNG is split evenly between
        ' the two groups. With sugar 18, other solids 4, SLNG 10 and fat 6: 27 and 5, then 108 +
        ' 20 + 54 = 182, and 182 × 4.18 = 760.76 on the last label.
        Dim Tot_Glucidi As Decimal = txtTotal_Sugar.CurValue + txtTotal_Other_Solid.CurValue + txtTotal_SLNG.CurValue / 2
        Dim Tot_Proteine As Decimal = txtTotal_SLNG.CurValue / 2
        Dim Tot_Glucidi_KCAL As Decimal = Tot_Glucidi * 4
        Dim Tot_Proteine_KCAL As Decimal = Tot_Proteine * 4
        Dim Tot_Grassi_KCAL As Decimal = txtTotal_Fat.CurValue * 9
        Dim Totale_TCH_KCAL As Decimal = Tot_Glucidi_KCAL + Tot_Proteine_KCAL + Tot_Grassi_KCAL

        lblGlucidi_Percent.Text = Format(Tot_Glucidi, "#,##0.0#")
        lblProteine_Percent.Text = Format(Tot_Proteine, "#,##0.0#")
        lblGrassi_Percent.Text = Format(txtTotal_Fat.CurValue, "#,##0.0#")
        lblGlucidi_KCal.Text = Format(Tot_Glucidi_KCAL, "#,##0.0#")
        lblProteine_KCal.Text = Format(Tot_Proteine_KCAL, "#,##0.0#")
        lblGrassi_KCal.Text = Format(Tot_Grassi_KCAL, "#,##0.0#")
        lblTotale_KCal.Text = Format(Totale_TCH_KCAL, "#,##0.0#")
        lblKJoule.Text = Format(Totale_TCH_KCAL * 4.18, "#,##0.0#")

    End Sub

    ''' <summary>
    ''' Resets the whole range panel to blank text and transparent flags. Count_Total calls it
    ''' before refilling, and save-and-add-new repeats the same resets inline.
    ''' </summary>
    Public Sub Empty_Labels()
        lblTotal_Sugar.Text = ""
        lblTotal_Fat.Text = ""
        lblTotal_SLNG.Text = ""
        lblTotal_Solid_Total.Text = ""
        lblTotal_PAC.Text = ""

        lblAD_Sugar.Text = ""
        lblAD_Fat.Text = ""
        lblAD_SLNG.Text = ""
        lblAD_Solid_Total.Text = ""
        lblAD_PAC.Text = ""
        lblAD_Sugar.BackColor = Color.Transparent
        lblAD_Fat.BackColor = Color.Transparent
        lblAD_SLNG.BackColor = Color.Transparent
        lblAD_Solid_Total.BackColor = Color.Transparent
        lblAD_PAC.BackColor = Color.Transparent

        lblMin_Sugar.Text = ""
        lblMin_Fat.Text = ""
        lblMin_SLNG.Text = ""
        lblMin_Solid_Total.Text = ""
        lblMin_PAC.Text = ""

        lblMax_Sugar.Text = ""
        lblMax_Fat.Text = ""
        lblMax_SLNG.Text = ""
        lblMax_Solid_Total.Text = ""
        lblMax_PAC.Text = ""
    End Sub

    ''' <summary>
    ''' Returns False when the name is blank, the name is already taken, or the header was changed
    ''' by another save since load; each of these cases rolls back. Any other error rolls back and
    ''' is rethrown. Returns True only after commit.
    ''' </summary>
    Private Function Save_Data() As Boolean
        ' The name check runs before the transaction starts, so this early return needs no
        ' rollback.
        If Trim(txtRecipe_Name.Text) = "" Then
            MsgBox("Please insert Recipe Name.", MsgBoxStyle.Information, "Info")
            txtRecipe_Name.Focus()
            Return False
        End If

        ' From here, every path must end in a commit, in the rollback at Cancel_Save, or in
        ' rollback and rethrow.
        Begin_Transaction()
        Try

        Dim dr As DataRow
        If Not bEdit_Data Then
            ' Refresh_Schema runs just before each query whose table is later written back through
            ' Update_DataTable, here and before the edit and detail queries. The name-only check
            ' in the edit branch is never written back and skips it.
            Refresh_Schema()
            ' Selecting by name both detects a duplicate and, when nothing matches, yields an
            ' empty table with the full column set for NewRow.
            strSQL = "SELECT recipe_id, recipe_name, recipe_group_id, total_qty, total_sugar, total_fat, total_slng, total_other_solid, total_solid_total, " & _
                     "total_pac, total_cost, total_fdr_pod, recalculate, notice, last_update, user_code, last_user " & _
                     "FROM tr_recipe_soft_h " & _
                     "WHERE recipe_name = '" & Replace(txtRecipe_Name.Text, "'", "''") & "'"
            rs = Get_DataSource(strSQL)
            If rs.Rows.Count <> 0 Then
                MsgBox("Recipe Exist!", MsgBoxStyle.Information, "Info")
                txtRecipe_Name.Focus()
                GoTo Cancel_Save
            End If
            dr = rs.NewRow
        Else
            ' Excluding the recipe's own id lets an edit keep its current name.
            strSQL = "SELECT recipe_id, recipe_name FROM tr_recipe_soft_h WHERE recipe_name='" & Replace(txtRecipe_Name.Text, "'", "''") & "' and recipe_id<>" & strRecipe_ID
            rs = Get_DataSource(strSQL)
            If rs.Rows.Count <> 0 Then
                MsgBox("Recipe Exist!", MsgBoxStyle.Information, "Info")
                txtRecipe_Name.Focus()
                GoTo Cancel_Save
            End If

            Refresh_Schema()
            strSQL = "SELECT recipe_id, recipe_name, recipe_group_id, total_qty, total_sugar, total_fat, total_slng, total_other_solid, total_solid_total, " & _
                     "total_pac, total_cost, total_fdr_pod, recalculate, notice, last_update, user_code, last_user " & _
                     "FROM tr_recipe_soft_h " & _
                     "WHERE recipe_id=" & strRecipe_ID
            rs = Get_DataSource(strSQL)
            dr = rs.Rows(0)
            ' A stored value that differs from the one read at load means another save happened in
            ' between. Load_data then replaces this form's unsaved edits with the stored data.
            If CDate(dr.Item("last_update")) <> dPrev_Last_Update Then
                MsgBox("Data Updated from other user. Reopen Data.", MsgBoxStyle.Information, "Info")
                Load_data()
                GoTo Cancel_Save
            End If
        End If

        ' Totals are copied from the text boxes and fields last set by Count_Total; nothing is
        ' recomputed here.
        dr.Item("recipe_name") = Check_Text(txtRecipe_Name.Text)
        dr.Item("recipe_group_id") = cboRecipe_Group.SelectedIndex
        dr.Item("total_qty") = txtTotal_Qty.CurValue
        dr.Item("total_sugar") = txtTotal_Sugar.CurValue
        dr.Item("total_fat") = txtTotal_Fat.CurValue
        dr.Item("total_slng") = txtTotal_SLNG.CurValue
        dr.Item("total_other_solid") = txtTotal_Other_Solid.CurValue
        dr.Item("total_solid_total") = txtTotal_Solid_Total.CurValue
        dr.Item("total_pac") = txtTotal_PAC.CurValue
        dr.Item("total_fdr_pod") = cTotal_FDR_POD
        dr.Item("total_cost") = cTotal_Cost
        dr.Item("recalculate") = txtRecalculate.CurValue
        dr.Item("notice") = txtNotice.Text
        ' The creating user is written only on insert, while last_user and last_update change on
        ' every save.
        If Not bEdit_Data Then dr.Item("user_code") = sUser_Code
        dr.Item("last_user") = sUser_Code
        dr.Item("last_update") = Now()
        ' The edit path changes the fetched row in place; only the insert path adds a row.
        If Not bEdit_Data Then rs.Rows.Add(dr)
        Update_DataTable(rs)

        rs.Clear()
        ' The id comes from row 0 of the table Fill_DataTable returns. Storing it in strRecipe_ID
        ' lets the detail rows and any later save use it.
        rs = Fill_DataTable()
        strRecipe_ID = rs.Rows(0).Item("recipe_id").ToString

        ' Detail lines are replaced wholesale: every stored line is deleted and each grid row is
        ' inserted again.
        Execute_Non_Query("Delete FROM tr_recipe_soft_d WHERE recipe_id = " & strRecipe_ID)

        strSQL = "SELECT recipe_id, sequence, ingredient_id, qty, sugar, fat, slng, other_solid, solid_total, pac, unit_cost " & _
                 "FROM tr_recipe_soft_d WHERE recipe_id=" & strRecipe_ID
        Refresh_Schema()
        rs = Get_DataSource(strSQL)
        ' The sequence is the grid index, which Load_data orders by, so the row order survives a
        ' save and reload. Shares, fdr_pod and amounts are not stored per line.
        For i As Integer = 0 To Grid.Rows.Count - 1
            dr = rs.NewRow
            dr.Item("recipe_id") = strRecipe_ID
            dr.Item("sequence") = i
            dr.Item("ingredient_id") = (Grid.Item("ingredient_id", i).Value)
            dr.Item("qty") = (Grid.Item("qty", i).Value)
            dr.Item("sugar") = (Grid.Item("sugar", i).Value)
            dr.Item("fat") = (Grid.Item("fat", i).Value)
            dr.Item("slng") = (Grid.Item("slng", i).Value)
            dr.Item("other_solid") = (Grid.Item("other_solid", i).Value)
            dr.Item("solid_total") = (Grid.Item("solid_total", i).Value)
            dr.Item("pac") = (Grid.Item("pac", i).Value)
            dr.Item("unit_cost") = (Grid2.Item("unit_cost", i).Value)
            rs.Rows.Add(dr)
        Next
        Update_DataTable(rs)
        rs = Nothing

        Commit_Transaction()
        Catch
            RollBack_Transaction()
            Throw
        End Try

        ' Reached only after a commit.
        bSuccess = True
        ' Passes the saved id back to the soft recipe list.
        frmRecipe_Soft.strID = strRecipe_ID

        Return True
' Reached only by GoTo from inside the Try block, where the transaction is still open.
Cancel_Save:
        RollBack_Transaction()
        Return False
    End Function

    Private Sub btnRecalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalculate.Click
        ' Count_Total scales by txtTotal_Recalculate, so the entered target must be copied there
        ' first.
        txtTotal_Recalculate.CurValue = txtRecalculate.CurValue
        Count_Total()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not Save_Data() Then Exit Sub
        Close()
    End Sub

    Private Sub btnSave_As_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave_As.Click
        ' A blank id and a cleared edit flag send Save_Data down the insert path, with the
        ' new-recipe duplicate check, so the current name must not already exist. On failure both
        ' values are restored and the form keeps editing the original recipe.
        Dim strPrev_ID As String = strRecipe_ID
        Dim bPrev_Edit As Boolean = bEdit_Data
        strRecipe_ID = ""
        bEdit_Data = False
        If Not Save_Data() Then
            strRecipe_ID = strPrev_ID
            bEdit_Data = bPrev_Edit
            Exit Sub
        End If
        ' After a successful save, strRecipe_ID holds the new recipe's id.
        bEdit_Data = True
        Close()
    End Sub

    Private Sub btnSave_Add_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave_Add_New.Click
        ' The list form is refilled only after a successful save. The form is then reset to the
        ' same state a blank id gives at load, with a recalculate target of 1000; values and
        ' labels are cleared directly rather than through Count_Total.
        If Not Save_Data() Then Exit Sub
        frmRecipe_Soft.Fill_Grid()

        bEdit_Data = False
        strRecipe_ID = ""
        txtRecipe_Name.Text = ""
        cboRecipe_Group.SelectedIndex = 0
        txtRecalculate.CurValue = 1000
        Grid.Rows.Clear()
        Grid2.Rows.Clear()
        txtNotice.Text = ""
        txtRecipe_Name.Focus()

        txtTotal_Qty.CurValue = 0
        txtTotal_Sugar.CurValue = 0
        txtTotal_Fat.CurValue = 0
        txtTotal_SLNG.CurValue = 0
        txtTotal_Other_Solid.CurValue = 0
        txtTotal_Solid_Total.CurValue = 0
        txtTotal_PAC.CurValue = 0
        txtTotal_Recalculate.CurValue = txtRecalculate.CurValue
        txtCost_per_KG.CurValue = 0

        lblTotal_Sugar.Text = ""
        lblTotal_Fat.Text = ""
        lblTotal_SLNG.Text = ""
        lblTotal_Solid_Total.Text = ""
        lblTotal_PAC.Text = ""

        lblAD_Sugar.Text = ""
        lblAD_Fat.Text = ""
        lblAD_SLNG.Text = ""
        lblAD_Solid_Total.Text = ""
        lblAD_PAC.Text = ""
        lblAD_Sugar.BackColor = Color.Transparent
        lblAD_Fat.BackColor = Color.Transparent
        lblAD_SLNG.BackColor = Color.Transparent
        lblAD_Solid_Total.BackColor = Color.Transparent
        lblAD_PAC.BackColor = Color.Transparent

        lblMin_Sugar.Text = ""
        lblMin_Fat.Text = ""
        lblMin_SLNG.Text = ""
        lblMin_Solid_Total.Text = ""
        lblMin_PAC.Text = ""

        lblMax_Sugar.Text = ""
        lblMax_Fat.Text = ""
        lblMax_SLNG.Text = ""
        lblMax_Solid_Total.Text = ""
        lblMax_PAC.Text = ""

        lblTemperature_Display.Text = ""
        lblFDR_POD.Text = ""
        lblPercent_Max_Overrun.Text = ""
        lblPercent_Max_SLNG.Text = ""
        lblPercent_Overrun_Optimal.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without saving. bSuccess keeps whatever an earlier save-and-add-new set.
        Close()
    End Sub

    Private Sub lblProteine_Percent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProteine_Percent.Click

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub
End Class
