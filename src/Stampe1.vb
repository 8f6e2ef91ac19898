' Lists recipe headers from tr_recipe_h in a grid and prints recipe reports from them. Fill_Grid
' runs a query built from three fields: strSQL, which the Load handler sets once with a TOP row
' cap; the single WHERE filter last written by the name box or the group combo; and a fixed order.
' Load must therefore set strSQL before any filter handler or Fill_Grid call runs. Each print
' handler builds its own SELECT over tr_recipe_h, tr_recipe_d, ms_ingredient and the range tables,
' fetches it through mGeneral.Get_DataSource and passes it, with an XML layout from the reports
' folder, to mGeneral.ShowReport. In popup mode, double-click or Enter closes the form and
' FormClosing leaves the chosen recipe in strID and strName; otherwise they open frmRecipe_New for
' editing, and the grid refills when that dialog reports success.
Imports System.Math
Imports Softgroup.NetCalculator.Evaluator
Imports System.Windows.Forms

Public Class Stampe1
    '--
    Private strSQL As String, strFilter As String, strOrder As String
    ''' <summary>
    ''' When True, double-click and Enter on the grid close the form instead of editing, and the
    ''' caller reads the pick from strID and strName after the form has closed.
    ''' </summary>
    Friend bPopup As Boolean
    ''' <summary>
    ''' strID works both ways: when non-empty, every Fill_Grid reselects the row with that
    ''' recipe_id, and FormClosing overwrites it with the current row's id, or with "0" when no row
    ''' is selected. strName is only written at closing.
    ''' </summary>
    Friend strID As String, strName As String
    ''' <summary>
    ''' bEdit must be True for Edit to open the dialog. It defaults to False, so a caller that never
    ''' sets it gets no editing from double-click, Enter or the menu.
    ''' </summary>
    Friend bAdd As Boolean, bEdit As Boolean, bDelete As Boolean
    ''' <summary>
    ''' Opens frmRecipe_New's default instance in add mode and refills the grid only when the dialog
    ''' reports success.
    ''' </summary>
    Private Sub Add(ByVal sender As Object, ByVal e As EventArgs) Handles TambahBaruToolStripMenuItem.Click
        ' An empty id together with bEdit_Data False is the add-mode signal the dialog reads when
        ' it is shown.
        frmRecipe_New.strRecipe_ID = ""
        frmRecipe_New.bEdit_Data = False
        frmRecipe_New.ShowDialog()
        ' bSuccess is read before Dispose because, once the form is disposed, the next reference
        ' to frmRecipe_New yields a new default instance whose flag says nothing about this
        ' dialog.
        If frmRecipe_New.bSuccess = True Then Me.Fill_Grid()
        frmRecipe_New.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the current row's recipe for editing. The If below skips this when the grid is empty
    ''' or bEdit is False, and it evaluates both conditions because And does not short-circuit.
    ''' </summary>
    Private Sub Edit(ByVal sender As Object, ByVal e As EventArgs) Handles UbahToolStripMenuItem.Click
        '--
        If Grid.RowCount > 0 And Me.bEdit = True Then
            ' The id comes from the current row, not from the selection, so when several rows are
            ' selected only the focused one is edited.
            frmRecipe_New.strRecipe_ID = Grid.Item("recipe_id", Grid.CurrentRow.Index).Value.ToString
            frmRecipe_New.bEdit_Data = True
            frmRecipe_New.ShowDialog()
            ' Same order as Add: check bSuccess, refill, then dispose the default instance.
            If frmRecipe_New.bSuccess = True Then Me.Fill_Grid()
            frmRecipe_New.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Joins the recipe_id of every selected row into one OR chain. For selected ids 5 and 9 it
    ''' returns tr_recipe_h.recipe_id = 5 OR tr_recipe_h.recipe_id = 9, and with no selection it
    ''' returns an empty string. The terms are not parenthesised, so a caller that adds AND
    ''' conditions must wrap the result, since AND binds tighter than OR.
    ''' </summary>
    Private Function Get_ID() As String
        Dim rsTemp As DataGridViewRow, strTemp As String = ""
        '--
        For Each rsTemp In Grid.SelectedRows
            ' The first id gets no leading OR; each later id is appended with one.
            If strTemp = "" Then
                strTemp = "tr_recipe_h.recipe_id = " & rsTemp.Cells("recipe_id").Value.ToString
            Else
                strTemp = strTemp & " OR tr_recipe_h.recipe_id = " & rsTemp.Cells("recipe_id").Value.ToString
            End If
        Next
        Return strTemp
    End Function
    ''' <summary>
    ''' Prints the current row's recipe with the recipe_form layout and picks the query by the
    ''' recipe's group: 0 joins the fat-banded ms_range limits, while 1 takes its limits from
    ''' ms_range2 only.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles mnuPrint_Selected.Click
        ' This local strSQL shadows the field that Fill_Grid uses, so building a report query
        ' never changes the grid's base query.
        Dim strSQL As String = ""
        Dim ReportName As String
        ' Only groups 0 and 1 have a query below; for any other value strSQL is still empty when
        ' it reaches Get_DataSource.
        Dim lng As Byte
        '--
        If Grid.CurrentRow Is Nothing Then Exit Sub
        ' The cell value is converted implicitly to Byte, so a null cell or a group id outside 0
        ' to 255 throws here before any query runs.
        lng = Grid.CurrentRow.Cells("recipe_group_id").Value
        ' A single-recipe predicate such as tr_recipe_h.recipe_id = 12, spliced into the WHERE
        ' clause of either query.
        sIDs = "tr_recipe_h.recipe_id = " & Grid.CurrentRow.Cells("recipe_id").Value.ToString
        Select Case lng
            ' Group 0 picks one ms_range row per recipe. The correlated subquery sums fat * qty /
            ' total_qty over that recipe's lines and rounds up to the next half with CEILING(x *
            ' 2) / 2. A fat total of 7.3 becomes 14.6, then 15, then 7.5, so only the ms_range row
            ' with mg 7.5 joins. If no row has that mg, the recipe yields no report rows at all.
            Case 0
                ' Each ingredient line is scaled by its share qty / total_qty. For qty 250 in a
                ' total_qty of 1000 the share is 0.25, so percentage is 25, sugar is the
                ' ingredient's sugar times 0.25, and with recalculate 5000 recalculate_qty is
                ' 1250. amount is unit_cost * qty / 1000, so a unit_cost of 8 gives 2. A header
                ' with total_qty 0 makes every ratio divide by zero. ms_setting and ms_range2 are
                ' cross joined: with one row each, the output has one row per ingredient line, and
                ' extra rows would repeat the lines.
                strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Milk Base' as recipe_group_name, " &
                            "ms_setting.company_name, ms_setting.logo, tr_recipe_h.total_qty, 100.00 as total_percentage, " &
                            "tr_recipe_h.recalculate, tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as amount, tr_recipe_d.sequence, " &
                            " ms_range.min_sugar, ms_range.max_sugar as max_sugar, " &
                            "ms_range.min_slng, ms_range.max_slng, ms_range.min_solid_total, ms_range.max_solid_total, " &
                            "ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_setting CROSS JOIN ms_range2 CROSS JOIN ms_range CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                            "WHERE " & sIDs & " AND (ms_range.mg IN (SELECT CEILING(SUM(ms_ingredient_1.fat * tr_recipe_d_1.qty / tr_recipe_h_1.total_qty) * 2) / 2 AS mg " &
                            "FROM tr_recipe_h AS tr_recipe_h_1 INNER JOIN tr_recipe_d AS tr_recipe_d_1 ON tr_recipe_h_1.recipe_id = tr_recipe_d_1.recipe_id " &
                            "INNER JOIN ms_ingredient AS ms_ingredient_1 ON tr_recipe_d_1.ingredient_id = ms_ingredient_1.ingredient_id " &
                            "GROUP BY tr_recipe_h_1.recipe_id HAVING (tr_recipe_h_1.recipe_id = tr_recipe_h.recipe_id))) " &
                            "ORDER BY tr_recipe_h.recipe_id, tr_recipe_d.sequence"
            ' Group 1 has no ms_range join and no fat band. Its sugar limits come from ms_range2's
            ' sugar totals, and its slng limits are returned as NULL so the result keeps the same
            ' columns as group 0.
            Case 1
                ' Line values are computed exactly as in group 0; only the joins and the limit
                ' columns differ.
                strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Water Base' as recipe_group_name, " &
                            "ms_setting.company_name, ms_setting.logo, tr_recipe_h.total_qty, 100.00 as total_percentage, " &
                            "tr_recipe_h.recalculate, tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as amount, tr_recipe_d.sequence, " &
                            " ms_range2.min_sugar_total as min_sugar, ms_range2.max_sugar_total as max_sugar, NULL as min_slng, NULL as max_slng, " &
                            "ms_range2.min_solid_total, ms_range2.max_solid_total, ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_setting CROSS JOIN ms_range2 CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                            "WHERE " & sIDs &
                            " ORDER BY tr_recipe_h.recipe_id, tr_recipe_d.sequence"
        End Select
        ' The layout file is resolved under a reports folder beside the executable, so that folder
        ' must sit next to it.
        ReportName = Application.StartupPath & "\reports\recipe_form.xml"
        ' The query runs here, before the viewer opens, and ShowReport receives the fetched result
        ' together with the layout path.
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub

    ''' <summary>
    ''' Prints every group 0 recipe with the same columns and fat-band ms_range join as the
    ''' single-recipe group 0 query. It filters by recipe_group_id instead of an id and orders by
    ''' recipe_id, then line sequence.
    ''' </summary>
    Private Sub MnuPrint_All_Base_Latte_Click(sender As Object, e As EventArgs) Handles MnuPrint_All_Base_Latte.Click
        Dim strSQL As String, ReportName As String
        ' The correlated subquery still works per recipe: for each outer tr_recipe_h row it
        ' computes that recipe's own fat band, so a recipe whose band has no ms_range row drops
        ' out of the printout.
        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Milk Base' as recipe_group_name, " &
                            "ms_setting.company_name, ms_setting.logo, tr_recipe_h.total_qty, 100.00 as total_percentage, " &
                            "tr_recipe_h.recalculate, tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as amount, tr_recipe_d.sequence, " &
                            " ms_range.min_sugar, ms_range.max_sugar as max_sugar, " &
                            "ms_range.min_slng, ms_range.max_slng, ms_range.min_solid_total, ms_range.max_solid_total, " &
                            "ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_setting CROSS JOIN ms_range2 CROSS JOIN ms_range CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                            "WHERE tr_recipe_h.recipe_group_id = 0 AND (ms_range.mg IN (SELECT CEILING(SUM(ms_ingredient_1.fat * tr_recipe_d_1.qty / tr_recipe_h_1.total_qty) * 2) / 2 AS mg " &
                            "FROM tr_recipe_h AS tr_recipe_h_1 INNER JOIN tr_recipe_d AS tr_recipe_d_1 ON tr_recipe_h_1.recipe_id = tr_recipe_d_1.recipe_id " &
                            "INNER JOIN ms_ingredient AS ms_ingredient_1 ON tr_recipe_d_1.ingredient_id = ms_ingredient_1.ingredient_id " &
                            "GROUP BY tr_recipe_h_1.recipe_id HAVING (tr_recipe_h_1.recipe_id = tr_recipe_h.recipe_id))) " &
                            "ORDER BY tr_recipe_h.recipe_id, tr_recipe_d.sequence"
        ReportName = Application.StartupPath & "\reports\recipe_form.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub

    ''' <summary>
    ''' Prints every group 1 recipe with the group 1 columns, using ms_range2 sugar totals as the
    ''' sugar limits and NULL slng limits, ordered by recipe_id, then sequence.
    ''' </summary>
    Private Sub MnuPrint_All_Base_Acqua_Click(sender As Object, e As EventArgs) Handles MnuPrint_All_Base_Acqua.Click
        Dim strSQL As String, ReportName As String
        ' Nothing filters by fat band here, so every group 1 recipe with at least one ingredient
        ' line appears. The inner joins drop recipes that have no lines, and lines whose
        ' ingredient has no ms_ingredient row.
        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Water Base' as recipe_group_name, " &
                            "ms_setting.company_name, ms_setting.logo, tr_recipe_h.total_qty, 100.00 as total_percentage, " &
                            "tr_recipe_h.recalculate, tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as amount, tr_recipe_d.sequence, " &
                            " ms_range2.min_sugar_total as min_sugar, ms_range2.max_sugar_total as max_sugar, NULL as min_slng, NULL as max_slng, " &
                            "ms_range2.min_solid_total, ms_range2.max_solid_total, ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_setting CROSS JOIN ms_range2 CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                            "WHERE tr_recipe_h.recipe_group_id = 1" &
                            " ORDER BY tr_recipe_h.recipe_id, tr_recipe_d.sequence"
        ReportName = Application.StartupPath & "\reports\recipe_form.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub

    ''' <summary>
    ''' Prints all recipes of both groups, unfiltered, with the recipe_ingredient layout. Lines are
    ''' sorted by qty descending within each recipe, so the largest ingredient prints first, unlike
    ''' the sequence order used by the other queries.
    ''' </summary>
    Private Sub mnuPrint_All_Recipe_Ingredients_Click(sender As Object, e As EventArgs) Handles mnuPrint_All_Recipe_Ingredients.Click
        Dim strSQL As String, ReportName As String
        ' recipe_group_name is one constant literal for every row, whatever the recipe's
        ' recipe_group_id. The limit columns always come from ms_range2 with NULL slng limits,
        ' group 0 recipes included.
        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Base Aecqua' as recipe_group_name, " &
                            "ms_setting.company_name, ms_setting.logo, tr_recipe_h.total_qty, 100.00 as total_percentage, " &
                            "tr_recipe_h.recalculate, tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as amount, tr_recipe_d.sequence, " &
                            " ms_range2.min_sugar_total as min_sugar, ms_range2.max_sugar_total as max_sugar, NULL as min_slng, NULL as max_slng, " &
                            "ms_range2.min_solid_total, ms_range2.max_solid_total, ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_setting CROSS JOIN ms_range2 CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                            "ORDER BY tr_recipe_h.recipe_id, tr_recipe_d.qty DESC"
        ReportName = Application.StartupPath & "\reports\recipe_ingredient.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub

    ''' <summary>
    ''' Same query as the all-recipes ingredient listing, with the same constant group name and
    ''' ms_range2 limits. Here the lines come in their stored sequence and are rendered through
    ''' recipe_form_2_column.xml.
    ''' </summary>
    Private Sub mnuPrint_All_Recipe_2_Column_Click(sender As Object, e As EventArgs) Handles mnuPrint_All_Recipe_2_Column.Click
        Dim strSQL As String, ReportName As String
        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Base Afcqua' as recipe_group_name, " &
                 "ms_setting.company_name, ms_setting.logo, tr_recipe_h.total_qty, 100.00 as total_percentage, " &
                 "tr_recipe_h.recalculate, tr_recipe_h.notice, " &
                 "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                 "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                 "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage, " &
                 "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                 "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                 "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                 "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                 "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                 "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                 "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                 "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                 "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as amount, tr_recipe_d.sequence, " &
                 " ms_range2.min_sugar_total as min_sugar, ms_range2.max_sugar_total as max_sugar, NULL as min_slng, NULL as max_slng, " &
                 "ms_range2.min_solid_total, ms_range2.max_solid_total, ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_setting CROSS JOIN ms_range2 CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                 "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                 "ORDER BY tr_recipe_h.recipe_id, tr_recipe_d.sequence"
        ReportName = Application.StartupPath & "\reports\recipe_form_2_column.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub

    ''' <summary>
    ''' Needs a current row. The dialog prints the label itself; Dispose resets the default
    ''' instance for the next call.
    ''' </summary>
    Private Sub mnuPrint_Label_Click(sender As Object, e As EventArgs) Handles mnuPrint_Label.Click
        '--
        If Grid.RowCount > 0 Then
            ' Both label handlers in this form pass False for bRecipe_Soft.
            frmPrint_Label.strRecipe_ID = Grid.Item("recipe_id", Grid.CurrentRow.Index).Value.ToString
            frmPrint_Label.bRecipe_Soft = False
            frmPrint_Label.ShowDialog()
            frmPrint_Label.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Runs strSQL &amp; strFilter &amp; strOrder. After Load and a group pick, this is SELECT
    ''' TOP(n) ... FROM tr_recipe_h WHERE recipe_group_id = 0 ORDER BY recipe_name, where n is
    ''' mGeneral.iPage_Size, so only the first n matching recipes by name are listed. The filter
    ''' must be empty or begin with WHERE and hold one condition, since nothing here combines two.
    ''' </summary>
    Friend Sub Fill_Grid()
        Grid.DataSource = mGeneral.Get_DataSource(strSQL & strFilter & strOrder)
        ' Rebinding loses the previous position, so the row with strID is searched for again after
        ' every refill. An id that falls outside the TOP-limited page cannot be found in the grid.
        If strID <> "" Then mGeneral.Search_Grid(Grid, "recipe_id", strID)
    End Sub
    ''' <summary>
    ''' Keeps the grid filling the panel below the name box: a panel 400 high with a 20-high text
    ''' box gives a 380-high grid.
    ''' </summary>
    Private Sub Panel1_SizeChanged(sender As Object, e As EventArgs) Handles Panel1.SizeChanged
        Grid.Height = Panel1.Height - txtName.Height
    End Sub
    ''' <summary>
    ''' Records the current row for the caller before the form goes away. strID becomes "0" when
    ''' nothing is selected, which a caller can tell apart from an empty id.
    ''' </summary>
    Private Sub frmrecipe_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Grid.SelectedRows.Count > 0 Then
            strID = Grid.Item("recipe_id", Grid.CurrentRow.Index).Value.ToString
            strName = Grid.Item("recipe_name", Grid.CurrentRow.Index).Value.ToString
        Else
            strID = "0"
        End If
        ' Unbinding comes after strID and strName have been read, because the cell values are gone
        ' once the data source is cleared.
        Grid.DataSource = Nothing
    End Sub
    ''' <summary>
    ''' Sets up the list in order: the base query, the name order, an empty filter, then the first
    ''' fill.
    ''' </summary>
    Private Sub frmrecipe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window title is the application's product name followed by " - Print Options".
        Me.Text = Application.ProductName & " - Print Options"
        ' With AutoGenerateColumns False, the grid shows only the columns defined on the form.
        ' Every column name this class looks up (recipe_id, recipe_name, recipe_group_id,
        ' user_code, last_user, last_update) must therefore exist there under that Name.
        Grid.AutoGenerateColumns = False
        '--
        strSQL = "SELECT TOP(" & mGeneral.iPage_Size.ToString() & ") recipe_id, recipe_name, recipe_group_id, " &
                    "(CASE recipe_group_id WHEN 0 THEN 'Milk Base' ELSE 'Water Base' END) as recipe_group, " & "user_code, last_user, last_update " &
                    "FROM tr_recipe_h"
        ' strOrder is fixed and is appended after any filter, so a filter must never carry its own
        ' ORDER BY.
        strOrder = " ORDER BY recipe_name"
        strFilter = ""
        ' strSQL, strFilter and strOrder must all be set before this first fill.
        Call Fill_Grid()
        If bPopup = True And strID <> "" Then mGeneral.Search_Grid(Grid, "recipe_id", strID)
        ' Index 0 means all groups. If the combo's index was not already 0, this raises
        ' SelectedIndexChanged, which clears strFilter and refills the grid a second time.
        Me.cboRecipe_Group.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Double-click either ends a popup pick, with FormClosing capturing the current row, or edits
    ''' that row; an empty grid does nothing.
    ''' </summary>
    Private Sub Grid_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles Grid.CellDoubleClick
        '--
        If Grid.RowCount > 0 Then
            If bPopup Then Me.Close() Else Edit(sender, e)
        End If
    End Sub
    Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid.KeyDown
        ' Enter does the same as a double-click but skips the empty-grid check. In popup mode the
        ' form closes and FormClosing stores "0" if no row is selected; otherwise Edit applies its
        ' own row check.
        If e.KeyCode = Keys.Enter Then
            If bPopup Then Me.Close() Else Edit(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Key presses in the name box go to mGeneral.Check_Ascii along with this form, the popup flag
    ''' and the grid, and Edit runs only when it returns True.
    ''' </summary>
    Private Sub txtKeyDown(sender As Object, e As KeyEventArgs) Handles txtName.KeyDown
        If mGeneral.Check_Ascii(e.KeyCode, Me, bPopup, Grid) Then
            Call Edit(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Prefix match: typing Van gives LIKE N'Van%'. Quotes are doubled, so a name containing an
    ''' apostrophe stays one literal, but % and _ typed by the user still act as wildcards. This
    ''' replaces any group filter, and a combo change replaces this one, so only the last one
    ''' applies.
    ''' </summary>
    Private Sub txtName_TextChanged(sender As Object, e As EventArgs) Handles txtName.TextChanged
        '--
        strFilter = " WHERE recipe_name LIKE N'" & Replace(txtName.Text, "'", "''") & "%'"
        ' Each keystroke reruns the full query, so the list follows the typed prefix as it
        ' changes.
        Call Fill_Grid()
    End Sub
    ''' <summary>
    ''' Index 0 clears the filter, and any other index maps to recipe_group_id = index - 1, so index
    ''' 1 gives group 0 and index 2 gives group 1.
    ''' </summary>
    Private Sub cboRecipe_Group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRecipe_Group.SelectedIndexChanged
        If cboRecipe_Group.SelectedIndex = 0 Then
            strFilter = ""
        Else
            strFilter = " WHERE recipe_group_id = " & (cboRecipe_Group.SelectedIndex - 1).ToString
        End If
        Call Fill_Grid()
    End Sub
    ''' <summary>
    ''' Reruns the current query with whichever filter was set last, then reselects strID.
    ''' </summary>
    Private Sub mnuRefresh_Click(sender As Object, e As EventArgs) Handles RefreshToolStripMenuItem.Click
        Me.Fill_Grid()
    End Sub
    ''' <summary>
    ''' Three controls share this handler. Closing goes through FormClosing, so strID and strName
    ''' are updated however the form is closed.
    ''' </summary>
    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click, mnuExit.Click, KeluarToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows who created and last changed the current recipe, and when. last_update uses the
    ''' pattern dd-MMM-yyyy HH:mm: a two-digit day, the abbreviated month name, a four-digit year
    ''' and 24-hour time.
    ''' </summary>
    Private Sub mnuUser_Information_Click(sender As Object, e As EventArgs) Handles mnuUser_Information.Click
        '--
        If Grid.RowCount > 0 Then
            ' A DBNull creator or modifier cell shows as empty text, since DBNull.ToString returns
            ' an empty string.
            MsgBox("Creata da       : " & Grid.Item("user_code", Grid.CurrentRow.Index).Value.ToString & vbCrLf &
                   "Modificata da         : " & Grid.Item("last_user", Grid.CurrentRow.Index).Value.ToString & vbCrLf &
                   "Last Update : " & Format(Grid.Item("last_update", Grid.CurrentRow.Index).Value, "dd-MMM-yyyy HH:mm"), MsgBoxStyle.Information, "Info")
        End If
    End Sub
    ''' <summary>
    ''' Single-recipe print for btnPrint_Selected, with the same group 0 / group 1 split as the menu
    ''' version. Unlike that version, it selects no ms_setting columns, reads the stored header
    ''' totals total_pac and total_cost, names its columns percentage_qty and cost_amount, and fills
    ''' the group 1 slng limits with 0 rather than NULL.
    ''' </summary>
    Private Sub btnPrint_Selected_Click(sender As Object, e As EventArgs) Handles btnPrint_Selected.Click
        Dim strSQL As String = ""
        Dim ReportName As String
        Dim lng As Byte
        '--
        If Grid.CurrentRow Is Nothing Then Exit Sub
        ' Same implicit Byte conversion as the menu handler: a null or out-of-range group id
        ' throws here.
        lng = Grid.CurrentRow.Cells("recipe_group_id").Value
        sIDs = "tr_recipe_h.recipe_id = " & Grid.CurrentRow.Cells("recipe_id").Value.ToString
        Select Case lng
            Case 0
                ' glucydes adds total_sugar, total_other_solid and half of total_slng, and protein
                ' is the other half. With total_sugar 20, total_other_solid 5 and total_slng 10,
                ' glucydes is 30 and protein is 5. These come from the header's stored totals,
                ' while the line columns are recomputed from ingredient data, so the two agree
                ' only as far as the stored totals match the lines.
                strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Milk Base' as recipe_group_name, " &
                            "tr_recipe_h.total_qty, tr_recipe_h.total_pac, tr_recipe_h.total_cost, tr_recipe_h.recalculate, " &
                            "(tr_recipe_h.total_sugar + tr_recipe_h.total_other_solid + (tr_recipe_h.total_slng /2)) as glucydes, ((tr_recipe_h.total_slng / 2)) as protein, " &
                            "tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage_qty, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as cost_amount, " &
                            "ms_range.min_sugar, ms_range.max_sugar as max_sugar, " &
                            "ms_range.min_slng, ms_range.max_slng, ms_range.min_solid_total, ms_range.max_solid_total, " &
                            "ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_range2 CROSS JOIN ms_range CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                            "WHERE " & sIDs & " AND (ms_range.mg IN (SELECT CEILING(SUM(ms_ingredient_1.fat * tr_recipe_d_1.qty / tr_recipe_h_1.total_qty) * 2) / 2 AS mg " &
                            "FROM tr_recipe_h AS tr_recipe_h_1 INNER JOIN tr_recipe_d AS tr_recipe_d_1 ON tr_recipe_h_1.recipe_id = tr_recipe_d_1.recipe_id " &
                            "INNER JOIN ms_ingredient AS ms_ingredient_1 ON tr_recipe_d_1.ingredient_id = ms_ingredient_1.ingredient_id " &
                            "GROUP BY tr_recipe_h_1.recipe_id HAVING (tr_recipe_h_1.recipe_id = tr_recipe_h.recipe_id))) " &
                            "ORDER BY tr_recipe_h.recipe_id, tr_recipe_d.sequence"
            Case 1
                ' ms_range2 supplies every limit for group 1, and min_slng and max_slng are the
                ' constant 0 here.
                strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Water Base' as recipe_group_name, " &
                            "tr_recipe_h.total_qty, tr_recipe_h.total_pac, tr_recipe_h.total_cost, tr_recipe_h.recalculate, " &
                            "(tr_recipe_h.total_sugar + tr_recipe_h.total_other_solid + (tr_recipe_h.total_slng /2)) as glucydes, ((tr_recipe_h.total_slng / 2)) as protein, " &
                            "tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage_qty, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as cost_amount, " &
                            "ms_range2.min_sugar_total as min_sugar, ms_range2.max_sugar_total as max_sugar, 0 as min_slng, 0 as max_slng, " &
                            "ms_range2.min_solid_total, ms_range2.max_solid_total, ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_range2 CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON tr_recipe_d.ingredient_id = ms_ingredient.ingredient_id " &
                            "WHERE " & sIDs &
                            " ORDER BY tr_recipe_h.recipe_id, tr_recipe_d.sequence"
        End Select
        ' Both branches feed the same recipe_form.xml layout as the menu handler, although the
        ' column set differs from that handler's query.
        ReportName = Application.StartupPath & "\reports\recipe_form.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub

    ''' <summary>
    ''' All group 0 recipes with the header-total columns of btnPrint_Selected_Click. Unlike the
    ''' menu version, recipes are ordered by recipe_name, then line sequence.
    ''' </summary>
    Private Sub btnPrint_All_Base_Latte_Click(sender As Object, e As EventArgs) Handles btnPrint_All_Base_Latte.Click
        Dim strSQL As String, ReportName As String
        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Milk Base' as recipe_group_name, " &
                            "tr_recipe_h.total_qty, tr_recipe_h.total_pac, tr_recipe_h.total_cost, tr_recipe_h.recalculate, " &
                            "(tr_recipe_h.total_sugar + tr_recipe_h.total_other_solid + (tr_recipe_h.total_slng /2)) as glucydes, ((tr_recipe_h.total_slng / 2)) as protein, " &
                            "tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage_qty, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as cost_amount, " &
                            "ms_range.min_sugar, ms_range.max_sugar as max_sugar, " &
                            "ms_range.min_slng, ms_range.max_slng, ms_range.min_solid_total, ms_range.max_solid_total, " &
                            "ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_range2 CROSS JOIN ms_range CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                            "WHERE tr_recipe_h.recipe_group_id = 0 AND (ms_range.mg IN (SELECT CEILING(SUM(ms_ingredient_1.fat * tr_recipe_d_1.qty / tr_recipe_h_1.total_qty) * 2) / 2 AS mg " &
                            "FROM tr_recipe_h AS tr_recipe_h_1 INNER JOIN tr_recipe_d AS tr_recipe_d_1 ON tr_recipe_h_1.recipe_id = tr_recipe_d_1.recipe_id " &
                            "INNER JOIN ms_ingredient AS ms_ingredient_1 ON tr_recipe_d_1.ingredient_id = ms_ingredient_1.ingredient_id " &
                            "GROUP BY tr_recipe_h_1.recipe_id HAVING (tr_recipe_h_1.recipe_id = tr_recipe_h.recipe_id))) " &
                            "ORDER BY tr_recipe_h.recipe_name, tr_recipe_d.sequence"
        ReportName = Application.StartupPath & "\reports\recipe_form.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub
    ''' <summary>
    ''' All group 1 recipes with ms_range2 limits and zero slng limits, ordered by recipe_name, then
    ''' sequence.
    ''' </summary>
    Private Sub btnPrint_All_Base_Acqua_Click(sender As Object, e As EventArgs) Handles btnPrint_All_Base_Acqua.Click
        Dim strSQL As String, ReportName As String
        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.recipe_group_id, 'Water Base' as recipe_group_name, " &
                            "tr_recipe_h.total_qty, tr_recipe_h.total_pac, tr_recipe_h.total_cost, tr_recipe_h.recalculate, " &
                            "(tr_recipe_h.total_sugar + tr_recipe_h.total_other_solid + (tr_recipe_h.total_slng /2)) as glucydes, ((tr_recipe_h.total_slng / 2)) as protein, " &
                            "tr_recipe_h.notice, " &
                            "tr_recipe_d.ingredient_id, ms_ingredient.ingredient_name, tr_recipe_d.qty, " &
                            "((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                            "(tr_recipe_d.qty / tr_recipe_h.total_qty) * 100 as percentage_qty, " &
                            "(ms_ingredient.sugar * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as sugar, " &
                            "(ms_ingredient.fat * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fat, " &
                            "(ms_ingredient.slng * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as slng, " &
                            "(ms_ingredient.other_solid * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as other_solid, " &
                            "((ms_ingredient.sugar + ms_ingredient.fat + ms_ingredient.slng + ms_ingredient.fat_from_milk + ms_ingredient.other_solid) " &
                            "* (tr_recipe_d.qty / tr_recipe_h.total_qty)) as solid_total, " &
                            "(ms_ingredient.pac * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as pac, " &
                            "(ms_ingredient.fdr_pod * (tr_recipe_d.qty / tr_recipe_h.total_qty)) as fdr_pod, " &
                            "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as cost_amount, " &
                            "ms_range2.min_sugar_total as min_sugar, ms_range2.max_sugar_total as max_sugar, 0 as min_slng, 0 as max_slng, " &
                            "ms_range2.min_solid_total, ms_range2.max_solid_total, ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_range2 CROSS JOIN tr_recipe_h INNER JOIN tr_recipe_d " &
                            "ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id INNER JOIN ms_ingredient ON tr_recipe_d.ingredient_id = ms_ingredient.ingredient_id " &
                            "WHERE tr_recipe_h.recipe_group_id = 1" &
                            " ORDER BY tr_recipe_h.recipe_name, tr_recipe_d.sequence"
        ReportName = Application.StartupPath & "\reports\recipe_form.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub
    ''' <summary>
    ''' Lists all recipes with header energy figures and their lines by descending qty, through
    ''' recipe_ingredient.xml. No range or setting tables are joined, so no group filter or limit
    ''' columns apply.
    ''' </summary>
    Private Sub btnPrint_All_Recipe_Ingredients_Click(sender As Object, e As EventArgs) Handles btnPrint_All_Recipe_Ingredients.Click
        Dim strSQL As String, ReportName As String
        ' kcal_glucydes is (total_sugar + total_other_solid + total_slng / 2) * 4.5, kcal_protein
        ' is total_slng / 2 with no factor, and kcal_fat is total_fat * 9. With sugar 20, other
        ' solids 5, slng 10 and fat 8, these are 135, 5 and 72. percentage_qty here is the raw
        ' share (0.25 for a quarter of total_qty), not 25 as in the recipe_form queries.
        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.total_qty, tr_recipe_h.total_pac, " &
                 "tr_recipe_h.total_cost, tr_recipe_h.recalculate, ((tr_recipe_h.total_sugar + tr_recipe_h.total_other_solid + " &
                 "(tr_recipe_h.total_slng /2)) * 4.5) as kcal_glucydes, (((tr_recipe_h.total_slng / 2))) as kcal_protein, " &
                 "(tr_recipe_h.total_fat * 9) as kcal_fat, tr_recipe_h.notice, tr_recipe_d.ingredient_id, " &
                 "ms_ingredient.ingredient_name, tr_recipe_d.qty, ((tr_recipe_d.qty / tr_recipe_h.total_qty) " &
                 "* tr_recipe_h.recalculate) as recalculate_qty, (tr_recipe_d.qty / tr_recipe_h.total_qty) as percentage_qty " &
                 "FROM tr_recipe_h INNER JOIN tr_recipe_d ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id " &
                 "INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                 "ORDER BY tr_recipe_h.recipe_name, tr_recipe_d.qty DESC"
        ReportName = Application.StartupPath & "\reports\recipe_ingredient.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub

    ''' <summary>
    ''' Same header energy columns as the ingredient listing, plus unit_cost and cost_amount per
    ''' line (unit_cost * qty / 1000) and no percentage column. Rows are ordered by recipe_name,
    ''' then sequence, for recipe_ingredient_2_column.xml.
    ''' </summary>
    Private Sub btnPrint_All_Recipe_2_Column_Click(sender As Object, e As EventArgs) Handles btnPrint_All_Recipe_2_Column.Click
        Dim strSQL As String, ReportName As String
        strSQL = "SELECT tr_recipe_h.recipe_id, tr_recipe_h.recipe_name, tr_recipe_h.total_qty, tr_recipe_h.total_pac, " &
                 "tr_recipe_h.total_cost, tr_recipe_h.recalculate, ((tr_recipe_h.total_sugar + tr_recipe_h.total_other_solid + " &
                 "(tr_recipe_h.total_slng /2)) * 4.5) as kcal_glucydes, (((tr_recipe_h.total_slng / 2))) as kcal_protein, " &
                 "(tr_recipe_h.total_fat * 9) as kcal_fat, tr_recipe_h.notice, tr_recipe_d.ingredient_id, " &
                 "ms_ingredient.ingredient_name, tr_recipe_d.qty, ((tr_recipe_d.qty / tr_recipe_h.total_qty) * tr_recipe_h.recalculate) as recalculate_qty, " &
                 "ms_ingredient.unit_cost, (ms_ingredient.unit_cost * tr_recipe_d.qty / 1000) as cost_amount, tr_recipe_d.sequence " &
                 "FROM tr_recipe_h INNER JOIN tr_recipe_d ON tr_recipe_h.recipe_id = tr_recipe_d.recipe_id " &
                 "INNER JOIN ms_ingredient ON ms_ingredient.ingredient_id = tr_recipe_d.ingredient_id " &
                 "ORDER BY tr_recipe_h.recipe_name, tr_recipe_d.sequence"

        ReportName = Application.StartupPath & "\reports\recipe_ingredient_2_column.xml"
        rs = mGeneral.Get_DataSource(strSQL)
        Call mGeneral.ShowReport(ReportName, rs)
    End Sub

    ''' <summary>
    ''' Same steps as mnuPrint_Label_Click, wired to btnPrint_Label.
    ''' </summary>
    Private Sub btnPrint_Label_Click(sender As Object, e As EventArgs) Handles btnPrint_Label.Click
        '--
        If Grid.RowCount > 0 Then
            frmPrint_Label.strRecipe_ID = Grid.Item("recipe_id", Grid.CurrentRow.Index).Value.ToString
            frmPrint_Label.bRecipe_Soft = False
            frmPrint_Label.ShowDialog()
            frmPrint_Label.Dispose()
        End If
    End Sub
End Class
