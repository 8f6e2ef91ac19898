''' <summary>
''' A picker dialog that lists ingredients, lets the user narrow the list by group or by a typed
''' name prefix, and copies each ticked ingredient into the ingredient and cost grids of one of two
''' recipe forms. Load builds the base query and sort order. Fill_Grid re-runs base query, filter
''' and order whenever the group or the text changes. Both filters write the same strFilter, so only
''' the most recently changed filter applies. The caller sets FrmCaller before showing the form and
''' can read bAdd_Ing afterwards to learn whether rows were added.
''' </summary>
Public Class frmAdd_Ingredient
    ''' <summary>
    ''' strSQL, strFilter and strOrder are joined in that order by Fill_Grid, so each must hold a
    ''' complete SQL fragment with its own leading space.
    ''' </summary>
    Dim strSQL As String
    Dim strFilter As String
    Dim strOrder As String
    ''' <summary>
    ''' This is True only after btnAdd_to_Recipe finishes. Load resets it and closing by Exit leaves
    ''' it False.
    ''' </summary>
    Friend bAdd_Ing As Boolean
    ''' <summary>
    ''' A value of 1 sends rows to frmRecipe_New; any other value sends them to frmRecipe_Soft_New.
    ''' </summary>
    Friend FrmCaller As Byte

    Private Sub frmAdd_Ingredient_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Add to Recipe"

        ' Only the designer's columns are shown, and the add loop reads the "selected" and
        ' "ingredient_id" columns by name.
        Grid.AutoGenerateColumns = False

        strSQL = "SELECT group_id, group_name FROM ms_group ORDER BY group_id"
        cboGroup.ValueMember = "group_id"
        cboGroup.DisplayMember = "group_name"
        cboGroup.DataSource = Get_DataSource(strSQL)

        ' TOP limits every grid fill to iPage_Size rows, including filtered fills.
        strSQL = "SELECT TOP(" & iPage_Size.ToString & ") ms_ingredient.ingredient_id, ms_ingredient.ingredient_name " & _
            " FROM ms_ingredient "

        strOrder = " ORDER BY ingredient_id"
        Fill_Grid()
        bAdd_Ing = False
    End Sub

    Private Sub Fill_Grid()
        Grid.DataSource = Get_DataSource(strSQL & strFilter & strOrder)
    End Sub
    Private Sub cboGroup_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboGroup.SelectedIndexChanged
        ' Position 0 clears the filter. Any other position is placed directly into the WHERE
        ' clause as the group_id value.
        If cboGroup.SelectedIndex = 0 Then
            strFilter = ""
        Else
            strFilter = " WHERE ms_ingredient.group_id = " & cboGroup.SelectedIndex
        End If
        Fill_Grid()
    End Sub
    Private Sub btnAdd_to_Recipe_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd_to_Recipe.Click
        Dim bUnit As Byte
        Dim sName As String = ""
        Dim curSugar, curFat, curSLNG, curOther_Solid, curSolid_Tot, curPAC, curCost, curFDR_POD As Decimal

        For i = 0 To Grid.Rows.Count - 1
            ' Only rows whose "selected" cell is True are copied. Unticked rows are skipped.
            If Grid.Item("selected", i).Value = True Then
                If FrmCaller = 1 Then
                    ' A row is added to both Grid and Grid2 so they stay in step. Each later
                    ' Rows.Count - 1 addresses the pair just added.
                    frmRecipe_New.Grid.Rows.Add()
                    frmRecipe_New.Grid2.Rows.Add()

                    frmRecipe_New.Grid.Item("ingredient_id", frmRecipe_New.Grid.Rows.Count - 1).Value = Grid.Item("ingredient_id", i).Value

                    ' bUnit is reset before each lookup. The name and cur variables are read back
                    ' after Get_Ingredient as that ingredient's data.
                    bUnit = 0
                    Get_Ingredient(Grid.Item("ingredient_id", i).Value.ToString, sName, bUnit, curSugar, curFat, curSLNG, curOther_Solid, curSolid_Tot, curPAC, curCost, curFDR_POD)
                    frmRecipe_New.Grid.Item("ingredient_name", frmRecipe_New.Grid.Rows.Count - 1).Value = sName
                    ' Each added ingredient starts with a quantity of 1.
                    frmRecipe_New.Grid.Item("qty", frmRecipe_New.Grid.Rows.Count - 1).Value = 1
                    frmRecipe_New.Grid.Item("sugar", frmRecipe_New.Grid.Rows.Count - 1).Value = curSugar
                    frmRecipe_New.Grid.Item("fat", frmRecipe_New.Grid.Rows.Count - 1).Value = curFat
                    frmRecipe_New.Grid.Item("slng", frmRecipe_New.Grid.Rows.Count - 1).Value = curSLNG
                    frmRecipe_New.Grid.Item("other_solid", frmRecipe_New.Grid.Rows.Count - 1).Value = curOther_Solid
                    frmRecipe_New.Grid.Item("solid_total", frmRecipe_New.Grid.Rows.Count - 1).Value = curSolid_Tot
                    frmRecipe_New.Grid.Item("pac", frmRecipe_New.Grid.Rows.Count - 1).Value = curPAC
                    frmRecipe_New.Grid.Item("fdr_pod", frmRecipe_New.Grid.Rows.Count - 1).Value = curFDR_POD
                    frmRecipe_New.Grid2.Item("unit_cost", frmRecipe_New.Grid2.Rows.Count - 1).Value = curCost
                    ' Amount is the new row's percentage cell times the unit cost just written.
                    ' For example, 0.5 and 12 give 6.
                    frmRecipe_New.Grid2.Item("amount", frmRecipe_New.Grid2.Rows.Count - 1).Value = CDec(frmRecipe_New.Grid.Item("percentage", frmRecipe_New.Grid.Rows.Count - 1).Value) * CDec(frmRecipe_New.Grid2.Item("unit_cost", frmRecipe_New.Grid2.Rows.Count - 1).Value)
                Else
                    frmRecipe_Soft_New.Grid.Rows.Add()
                    frmRecipe_Soft_New.Grid2.Rows.Add()

                    frmRecipe_Soft_New.Grid.Item("ingredient_id", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = Grid.Item("ingredient_id", i).Value

                    bUnit = 0
                    Get_Ingredient(Grid.Item("ingredient_id", i).Value.ToString, sName, bUnit, curSugar, curFat, curSLNG, curOther_Solid, curSolid_Tot, curPAC, curCost, curFDR_POD)
                    frmRecipe_Soft_New.Grid.Item("ingredient_name", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = sName
                    frmRecipe_Soft_New.Grid.Item("qty", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = 1
                    frmRecipe_Soft_New.Grid.Item("sugar", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = curSugar
                    frmRecipe_Soft_New.Grid.Item("fat", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = curFat
                    frmRecipe_Soft_New.Grid.Item("slng", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = curSLNG
                    frmRecipe_Soft_New.Grid.Item("other_solid", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = curOther_Solid
                    frmRecipe_Soft_New.Grid.Item("solid_total", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = curSolid_Tot
                    frmRecipe_Soft_New.Grid.Item("pac", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = curPAC
                    frmRecipe_Soft_New.Grid.Item("fdr_pod", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value = curFDR_POD
                    frmRecipe_Soft_New.Grid2.Item("unit_cost", frmRecipe_Soft_New.Grid2.Rows.Count - 1).Value = curCost
                    frmRecipe_Soft_New.Grid2.Item("amount", frmRecipe_Soft_New.Grid2.Rows.Count - 1).Value = CDec(frmRecipe_Soft_New.Grid.Item("percentage", frmRecipe_Soft_New.Grid.Rows.Count - 1).Value) * CDec(frmRecipe_Soft_New.Grid2.Item("unit_cost", frmRecipe_Soft_New.Grid2.Rows.Count - 1).Value)
                End If
            End If
        Next i

        ' The flag is set after the loop, even when no row was ticked.
        bAdd_Ing = True
        Me.Close()
    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' Single quotes are doubled so the typed text stays inside the N'' literal, and the
        ' trailing % matches names that begin with it. O'Ne becomes N'O''Ne%'. Empty text gives
        ' N'%', which matches every name.
        strFilter = " WHERE ingredient_name LIKE N'" & Replace(TextBox1.Text, "'", "''") & "%'"
        Fill_Grid()
    End Sub
End Class
