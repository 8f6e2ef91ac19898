' Recalculates a recipe's composition and cost from two grids that hold the same ingredient rows
' in the same order, checks the totals against stored limits, and saves the recipe with its
' ingredient lines to the database. Count_Total turns each row's quantity into a fraction of the
' batch, multiplies ingredient values by it and sums the results. It also sets the form-level
' cTotal_Cost and cTotal_FDR_POD. Save_Data later writes those fields and the totals text boxes,
' so a recount should run before saving. Both save buttons go through Save_Data inside one
' transaction.
Imports Softgroup.Calculator
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class frmRecipe_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each row's fraction is qty divided by total qty, and every nutrient column is that fraction
    ''' times the ingredient's own value. So the totals are weighted averages of the ingredient
    ''' values. Results go to the grids, the totals text boxes and the labels, in that order,
    ''' because the later steps read the text boxes back.
    ''' </summary>
    Public Sub Count_Total()
        Dim iRow As Integer
        Dim cQty_Total As Decimal = 0 'Total Qty
        Dim cPerc_Total As Decimal = 0 'Total Percentage
        Dim cSugar_Total As Decimal = 0
        Dim cFat_Total As Decimal = 0
        Dim cSLNG_Total As Decimal = 0
        Dim cSolid_Total As Decimal = 0
        Dim cOther_Solid_Total As Decimal = 0
        Dim cTotal_PAC As Decimal = 0

        Dim sIngredient_Code As String
        Dim sIngredient_Name As String
        Dim nCategory As Byte
        Dim cPacIng As Decimal
        Dim cSugarIng As Decimal
        Dim cFatIng As Decimal
        Dim cSLNGIng As Decimal
        Dim cOtherSolidIng As Decimal
        Dim cSolidIng As Decimal
        Dim cAmountIng As Decimal
        Dim cFDR_POD_Ing As Decimal
        Dim cPercentage As Decimal

        ' These are form fields rather than locals, since Save_Data stores them; they must start
        ' from zero on every recount.
        cTotal_Cost = 0
        cTotal_FDR_POD = 0
        ' With no rows, the text boxes are zeroed and the method returns before Empty_Labels, so
        ' the labels and flags keep whatever the previous run showed.
        If Grid.RowCount = 0 Then
            txtTotal_Qty.CurValue = 0
            txtCost_per_KG.CurValue = 0
            txtTotal_Percentage.CurValue = 0
            txtTotal_Sugar.CurValue = 0
            txtTotal_Fat.CurValue = 0
            txtTotal_SLNG.CurValue = 0
            txtTotal_Other_Solid.CurValue = 0
            txtTotal_Solid_Total.CurValue = 0
            txtTotal_PAC.CurValue = 0
            Exit Sub
        End If

        'qui conto Total Quantity
        For iRow = 0 To Grid.Rows.Count - 1
            ' A total quantity of zero gives a share and cost per KG of zero below.
            cQty_Total = cQty_Total + CDec(Grid("qty", iRow).Value)
        Next
        txtTotal_Qty.CurValue = cQty_Total

        ' Example: rows of 600 and 400 give fractions 0.6 and 0.4, so cPerc_Total ends at 1 rather
        ' than 100.
        For iRow = 0 To Grid.Rows.Count - 1
            'conto il percentage
            Grid("percentage", iRow).Value = If(cQty_Total = 0, 0D, CDec(Grid("qty", iRow).Value) / cQty_Total)
            cPerc_Total = cPerc_Total + CDec(Grid("percentage", iRow).Value)

            sIngredient_Code = Grid("ingredient_id", iRow).Value.ToString
            sIngredient_Name = ""
            nCategory = 0
            ' The per-ingredient values used below come from this call; name and category are
            ' reset before each call.
            Call Get_Ingredient(sIngredient_Code, sIngredient_Name, nCategory, cSugarIng, cFatIng, cSLNGIng, cOtherSolidIng, cSolidIng, cPacIng, cAmountIng, cFDR_POD_Ing)

            'Sugar
            Grid("sugar", iRow).Value = CDec(Grid("percentage", iRow).Value) * cSugarIng

            'Fat
            Grid("fat", iRow).Value = CDec(Grid("percentage", iRow).Value) * cFatIng

            'SNLG
            Grid("slng", iRow).Value = CDec(Grid("percentage", iRow).Value) * cSLNGIng

            'Other Solid
            Grid("other_solid", iRow).Value = CDec(Grid("percentage", iRow).Value) * cOtherSolidIng

            'Solid Total
            Grid("solid_total", iRow).Value = CDec(Grid("percentage", iRow).Value) * cSolidIng

            'Pac
            Grid("pac", iRow).Value = CDec(Grid("percentage", iRow).Value) * cPacIng

            'FDR - POD
            Grid("fdr_pod", iRow).Value = CDec(Grid("percentage", iRow).Value) * cFDR_POD_Ing
            'conto per le row 2
            Grid2("unit_cost", iRow).Value = cAmountIng
            '-------------
            cSugar_Total = cSugar_Total + CDec(Grid("sugar", iRow).Value)
            cFat_Total = cFat_Total + CDec(Grid("fat", iRow).Value)
            cSLNG_Total = cSLNG_Total + CDec(Grid("slng", iRow).Value)
            cOther_Solid_Total = cOther_Solid_Total + CDec(Grid("other_solid", iRow).Value)
            cSolid_Total = cSolid_Total + CDec(Grid("solid_total", iRow).Value)
            cTotal_PAC = cTotal_PAC + CDec(Grid("pac", iRow).Value)
            cTotal_FDR_POD = cTotal_FDR_POD + CDec(Grid("fdr_pod", iRow).Value)

            '---------------
            'quindi su grid2 conto prezzo*quantita
            Grid2("amount", iRow).Value = (CDec(Grid2("unit_cost", iRow).Value) * CDec(Grid("qty", iRow).Value) / 1000)
            cTotal_Cost = cTotal_Cost + CDec(Grid2("amount", iRow).Value)
            '---------------

        Next

        ' Continuing the example, a second row of 400 at 10 adds 4, so the cost is 7 over 1000 of
        ' quantity, giving 7 / 1000 × 1000 = 7.
        txtCost_per_KG.CurValue = If(cQty_Total = 0, 0D, (cTotal_Cost / cQty_Total) * 1000)
        txtTotal_Percentage.CurValue = cPerc_Total
        txtTotal_Sugar.CurValue = cSugar_Total
        txtTotal_Fat.CurValue = cFat_Total
        txtTotal_SLNG.CurValue = cSLNG_Total
        txtTotal_Other_Solid.CurValue = cOther_Solid_Total
        txtTotal_Solid_Total.CurValue = cSolid_Total
        txtTotal_PAC.CurValue = cTotal_PAC

        'qui scrivo le formule ---> cerco nella tabella la riga corrispondente al grasso
        Call Empty_Labels()

        lblTotal_Sugar.Text = Format(cSugar_Total, sQty2_Format) 'qui scrive lo zucchero totale della ricetta
        lblTotal_Solid_Total.Text = Format(cSolid_Total, sQty2_Format) 'qui scrive il solido totale della ricetta
        lblTotal_PAC.Text = Format(cTotal_PAC, sQty2_Format)
        ' The PAC is read back from the formatted label, so it is already rounded. Example: PAC 25
        ' with solids 37.5 gives 25 × 100 / 62.5 = 40.
        lblTotal_PAC_Absolute.Text = Format((Double.Parse(lblTotal_PAC.Text) * 100) / (100 - Format(txtTotal_Solid_Total.CurValue, sQty2_Format)), sQty2_Format)

        ' Index 0 takes sugar, SLNG and solid limits from ms_range for the recipe's fat level,
        ' plus PAC and fat limits from ms_range2. Any other index uses only ms_range2 and never
        ' fills the fat or SLNG total, limit or flag labels, which stay blank after Empty_Labels.
        Select Case cboRecipe_Group.SelectedIndex
            Case 0 '--- gelati ---

                lblTotal_Fat.Text = Format(cFat_Total, sQty2_Format) 'qui scrive il grasso totale della ricetta
                lblTotal_SLNG.Text = Format(cSLNG_Total, sQty2_Format) 'qui scrive il SLNG della ricetta

                ' Fat is rounded up to the next half: 7.2 becomes Ceiling(14.4) / 2 = 7.5. The
                ' comma is swapped for a dot so the number is a valid SQL literal under cultures
                ' that use a decimal comma.
                strSQL = "SELECT  ms_range.mg, ms_range.min_slng, ms_range.max_slng, ms_range.min_sugar, ms_range.max_sugar, " &
                         "ms_range.min_solid_total, ms_range.max_solid_total FROM ms_range WHERE ms_range.mg = " &
                         Replace((System.Math.Ceiling(cFat_Total * 2) / 2).ToString, ",", ".")
                rs = Get_DataSource(strSQL)
                ' If no ms_range row matches that fat level, the sugar, SLNG and solid limits and
                ' flags are left empty.
                If rs.Rows.Count > 0 Then
                    lblMin_Sugar.Text = Format(rs.Rows(0)("min_sugar"), sQty2_Format)
                    lblMax_Sugar.Text = Format(rs.Rows(0)("max_sugar"), sQty2_Format)
                    lblMin_SLNG.Text = Format(rs.Rows(0)("min_slng"), sQty2_Format)
                    lblMax_SLNG.Text = Format(rs.Rows(0)("max_slng"), sQty2_Format)
                    lblMin_Solid_Total.Text = Format(rs.Rows(0)("min_solid_total"), sQty2_Format)
                    lblMax_Solid_Total.Text = Format(rs.Rows(0)("max_solid_total"), sQty2_Format)

                    ' Each flag reads "A" (yellow) below the minimum, "D" (red) above the maximum,
                    ' and "R" (green) otherwise; a value equal to either bound counts as "R".
                    Select Case cSugar_Total
                        Case Is < rs.Rows(0)("min_sugar")
                            lblAD_Sugar.Text = "A"
                            lblAD_Sugar.BackColor = Color.Yellow
                        Case Is > rs.Rows(0)("max_sugar")
                            lblAD_Sugar.Text = "D"
                            lblAD_Sugar.BackColor = Color.Red
                        Case Else
                            lblAD_Sugar.Text = "R"
                            lblAD_Sugar.BackColor = Color.Green
                    End Select
                    Select Case cSLNG_Total
                        Case Is < rs.Rows(0)("min_slng")
                            lblAD_SLNG.Text = "A"
                            lblAD_SLNG.BackColor = Color.Yellow
                        Case Is > rs.Rows(0)("max_slng")
                            lblAD_SLNG.Text = "D"
                            lblAD_SLNG.BackColor = Color.Red
                        Case Else
                            lblAD_SLNG.Text = "R"
                            lblAD_SLNG.BackColor = Color.Green
                    End Select
                    Select Case cSolid_Total
                        Case Is < rs.Rows(0)("min_solid_total")
                            lblAD_Solid_Total.Text = "A"
                            lblAD_Solid_Total.BackColor = Color.Yellow
                        Case Is > rs.Rows(0)("max_solid_total")
                            lblAD_Solid_Total.Text = "D"
                            lblAD_Solid_Total.BackColor = Color.Red
                        Case Else
                            lblAD_Solid_Total.Text = "R"
                            lblAD_Solid_Total.BackColor = Color.Green
                    End Select

                End If

                ' ms_range2 is read without a filter and only its first row is used.
                strSQL = "SELECT ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_fat, ms_range2.max_fat FROM ms_range2"
                rs = Get_DataSource(strSQL)
                If rs.Rows.Count > 0 Then
                    lblMin_PAC.Text = Format(rs.Rows(0)("min_pac"), sQty2_Format)
                    lblMax_PAC.Text = Format(rs.Rows(0)("max_pac"), sQty2_Format)
                    lblMin_Fat.Text = Format(rs.Rows(0)("min_fat"), sQty2_Format)
                    lblMax_Fat.Text = Format(rs.Rows(0)("max_fat"), sQty2_Format)

                    Select Case cTotal_PAC
                        Case Is < rs.Rows(0)("min_pac")
                            lblAD_PAC.Text = "A"
                            lblAD_PAC.BackColor = Color.Yellow
                        Case Is > rs.Rows(0)("max_pac")
                            lblAD_PAC.Text = "D"
                            lblAD_PAC.BackColor = Color.Red
                        Case Else
                            lblAD_PAC.Text = "R"
                            lblAD_PAC.BackColor = Color.Green
                    End Select

                    Select Case cFat_Total
                        Case Is < rs.Rows(0)("min_fat")
                            lblAD_Fat.Text = "A"
                            lblAD_Fat.BackColor = Color.Yellow
                        Case Is > rs.Rows(0)("max_fat")
                            lblAD_Fat.Text = "D"
                            lblAD_Fat.BackColor = Color.Red
                        Case Else
                            lblAD_Fat.Text = "R"
                            lblAD_Fat.BackColor = Color.Green
                    End Select

                End If

            Case Else  '--- sorbetti ---
                strSQL = "SELECT ms_range2.min_pac, ms_range2.max_pac, ms_range2.min_solid_total, ms_range2.max_solid_total, " &
                    "ms_range2.min_sugar_total, ms_range2.max_sugar_total FROM ms_range2"
                rs = Get_DataSource(strSQL)
                If rs.Rows.Count > 0 Then
                    lblMin_Sugar.Text = Format(rs.Rows(0)("min_sugar_total"), sQty2_Format)
                    lblMax_Sugar.Text = Format(rs.Rows(0)("max_sugar_total"), sQty2_Format)

                    lblMin_Solid_Total.Text = Format(rs.Rows(0)("min_solid_total"), sQty2_Format)
                    lblMax_Solid_Total.Text = Format(rs.Rows(0)("max_solid_total"), sQty2_Format)

                    lblMin_PAC.Text = Format(rs.Rows(0)("min_pac"), sQty2_Format)
                    lblMax_PAC.Text = Format(rs.Rows(0)("max_pac"), sQty2_Format)

                    Select Case cSugar_Total
                        Case Is < rs.Rows(0)("min_sugar_total")
                            lblAD_Sugar.Text = "A"
                            lblAD_Sugar.BackColor = Color.Yellow
                        Case Is > rs.Rows(0)("max_sugar_total")
                            lblAD_Sugar.Text = "D"
                            lblAD_Sugar.BackColor = Color.Red
                        Case Else
                            lblAD_Sugar.Text = "R"
                            lblAD_Sugar.BackColor = Color.Green
                    End Select

                    Select Case cSolid_Total
                        Case Is < rs.Rows(0)("min_solid_total")
                            lblAD_Solid_Total.Text = "A"
                            lblAD_Solid_Total.BackColor = Color.Yellow
                        Case Is > rs.Rows(0)("max_solid_total")
                            lblAD_Solid_Total.Text = "D"
                            lblAD_Solid_Total.BackColor = Color.Red
                        Case Else
                            lblAD_Solid_Total.Text = "R"
                            lblAD_Solid_Total.BackColor = Color.Green
                    End Select

                    Select Case cTotal_PAC
                        Case Is < rs.Rows(0)("min_pac")
                            lblAD_PAC.Text = "A"
                            lblAD_PAC.BackColor = Color.Yellow
                        Case Is > rs.Rows(0)("max_pac")
                            lblAD_PAC.Text = "D"
                            lblAD_PAC.BackColor = Color.Red
                        Case Else
                            lblAD_PAC.Text = "R"
                            lblAD_PAC.BackColor = Color.Green
                    End Select
                End If
        End Select

        ' Example: PAC 30 gives 30 / 2 × -0.96 = -14.4.
        lblTemperature_Display.Text = Format(Convert.ToDouble(cTotal_PAC / 2) * -0.96, sQty_Format)
        lblFDR_POD.Text = Format(cTotal_FDR_POD, sQty2_Format)
        'qui va fatto un calcolo simile a quello che faceva lei solo che sono a posto delle costanti ci sta un valore che vaira da ricetta a ricetta per il calcolo va inserito su 
        lblPercent_Max_SLNG.Text = Format(Convert.ToDouble(100 - cSugar_Total - cFat_Total - cOther_Solid_Total) / 5.4, sQty2_Format)
        lblPercent_Max_Overrun.Text = Format(Convert.ToDouble(cSolid_Total) * 1.22, sQty2_Format)
        lblPercent_Overrun_Optimal.Text = Format(cSolid_Total, sQty2_Format)
        ' Example: total solids of 37.5 leave 62.5.
        lblFreeWater.Text = Format(100 - txtTotal_Solid_Total.CurValue, sQty2_Format)

        'qui calcolo il recalculate
        For iRow = 0 To Grid.Rows.Count - 1
            ' This scales each row's fraction to the target in txtTotal_Recalculate: 0.25 of a
            ' 2000 target is 500.
            Grid("recalculate", iRow).Value = CDec(Grid("percentage", iRow).Value) * txtTotal_Recalculate.CurValue
        Next

        'qui inizio il calcolo delle kcal apertura react va inserita in grassetto la valirabile che verra messa in pasto al programma
        'valore sbagliato va inserito il grasso totale della ricetper e non lo zuchero lo zuchero e scritto per errore a = Sugar totale della ricetta + No Fat Milk Solid della riceta + SLNG totale della riceta / 2
        Dim value_A As Decimal = txtTotal_Sugar.CurValue + txtTotal_Other_Solid.CurValue + txtTotal_SLNG.CurValue / 2
        ' Operator precedence halves only the SLNG inside value_A. Example: sugar 20, other solids
        ' 5, SLNG 10 and fat 8 give A = 30, A1 = 5 and kcal 120 + 20 + 72 = 212.
        Dim value_A1 As Decimal = txtTotal_SLNG.CurValue / 2
        Dim value_A2 As Decimal = value_A * 4
        Dim value_A3 As Decimal = value_A1 * 4
        Dim value_A4 As Decimal = txtTotal_Fat.CurValue * 9
        Dim value_A5 As Decimal = value_A2 + value_A3 + value_A4
        lblGlucidi_Percent.Text = Format(value_A, "#,##0.0#")
        lblProteine_Percent.Text = Format(value_A1, "#,##0.0#")
        lblGrassi_Percent.Text = Format(txtTotal_Fat.CurValue, "#,##0.0#")
        lblGlucidi_KCal.Text = Format(value_A2, "#,##0.0#")
        lblProteine_KCal.Text = Format(value_A3, "#,##0.0#")
        lblGrassi_KCal.Text = Format(value_A4, "#,##0.0#")
        lblTotale_KCal.Text = Format(value_A5, "#,##0.0#")
        ' Continuing the example, 212 × 4.18 = 886.16.
        lblKJoule.Text = Format(Convert.ToDouble(value_A5) * 4.18, "#,##0.0#")

    End Sub

    ''' <summary>
    ''' Clears the totals, limits and flags before Count_Total refills them, so a branch that leaves
    ''' a label alone shows it blank rather than stale.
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
    ''' Returns True only after a commit. Duplicate names and edit conflicts jump to err_handler,
    ''' which rolls back and returns False. Any exception rolls back and is rethrown to the caller.
    ''' </summary>
    Private Function Save_Data() As Boolean
        Dim rw As DataRow
        Dim iRow As Integer


        ' A blank or whitespace-only name stops the save before a transaction is opened.
        If Trim(txtRecipe_Name.Text) = "" Then
            MsgBox("Insert Recipe Name.", MsgBoxStyle.Information, "Info")
            txtRecipe_Name.Focus()
            Return False
        End If

        ' From here every exit either commits, rolls back at err_handler, or rolls back in the
        ' Catch.
        Begin_Transaction()
        Try

        'verifico che non ci sia una ricetta con lo stesso codice
        If bEdit_Data = False Then
            Refresh_Schema()
            strSQL = "SELECT recipe_id, recipe_name, recipe_group_id, total_qty, total_sugar, " &
                 "total_fat, total_slng, total_other_solid, total_solid_total, " &
                 "total_pac, total_cost, total_fdr_pod, recalculate, notice, last_update, user_code, last_user " &
                 "FROM tr_recipe_h " &
                 "WHERE recipe_name = '" & Replace(txtRecipe_Name.Text, "'", "''") & "'"
            rs = Get_DataSource(strSQL)
            If rs.Rows.Count <> 0 Then
                MsgBox("Ricetta esistente!.", MsgBoxStyle.Information, "Info")
                txtRecipe_Name.Focus()
                GoTo err_handler
            End If

            ' A new header row is built from the by-name query's table, which the duplicate check
            ' has just shown to be empty.
            rw = rs.NewRow
        Else
            'verifico se esista altra ricetta con stesso nome
            strSQL = "SELECT recipe_id, recipe_name FROM tr_recipe_h WHERE recipe_name='" & Replace(txtRecipe_Name.Text, "'", "''") & "' and recipe_id<>" & strRecipe_ID
            rs = Get_DataSource(strSQL)
            If rs.Rows.Count <> 0 Then
                MsgBox("Ricetta esistente!.", MsgBoxStyle.Information, "Info")
                txtRecipe_Name.Focus()
                GoTo err_handler
            End If

            Refresh_Schema()

            strSQL = "SELECT recipe_id, recipe_name, recipe_group_id, total_qty, total_sugar, " &
                 "total_fat, total_slng, total_other_solid, total_solid_total, " &
                 "total_pac, total_cost, total_fdr_pod, recalculate, notice, last_update, user_code, last_user " &
                 "FROM tr_recipe_h " &
                 "WHERE recipe_id=" & strRecipe_ID

            rs = Get_DataSource(strSQL)
            ' If the recipe no longer exists, Rows(0) throws and the Catch rolls back and
            ' rethrows.
            rw = rs.Rows(0)
            ' If the stored stamp differs from the one held by the form, the changes are not
            ' written. The data is reloaded and the save fails instead.
            If CDate(rw("last_update")) <> dPrev_Last_Update Then
                MsgBox("Updated from other User. Reopen Data.", MsgBoxStyle.Information, "Info")
                Load_data()
                GoTo err_handler
            End If
        End If

        rw("recipe_name") = Check_Text(txtRecipe_Name.Text)
        ' The combo index is stored as the group id, the same value Count_Total branches on.
        rw("recipe_group_id") = cboRecipe_Group.SelectedIndex
        rw("total_qty") = txtTotal_Qty.CurValue
        rw("total_sugar") = txtTotal_Sugar.CurValue
        rw("total_fat") = txtTotal_Fat.CurValue
        rw("total_slng") = txtTotal_SLNG.CurValue
        rw("total_other_solid") = txtTotal_Other_Solid.CurValue
        rw("total_solid_total") = txtTotal_Solid_Total.CurValue
        rw("total_pac") = txtTotal_PAC.CurValue
        ' Both cost and FDR-POD values come from the last Count_Total run, not from the grid at
        ' save time.
        rw("total_fdr_pod") = cTotal_FDR_POD
        rw("total_cost") = cTotal_Cost
        rw("recalculate") = txtRecalculate.CurValue
        rw("notice") = txtNotice.Text

        If bEdit_Data = False Then
            ' The creator code is set only on insert; the last user and the time stamp change on
            ' every save.
            rw("user_code") = sUser_Code
        End If
        rw("last_user") = sUser_Code
        ' This stamp is what the edit path's last_update check compares on the next save.
        rw("last_update") = Now
        If bEdit_Data = False Then
            rs.Rows.Add(rw)
        End If

        Update_DataTable(rs)
        rs.Clear()
        rs = Fill_DataTable()
        ' The id is read from the first row of the table Fill_DataTable returns. This is how a
        ' newly inserted header supplies its id before the ingredient lines are written.
        strRecipe_ID = rs.Rows(0)("recipe_id").ToString

        ' Ingredient lines are replaced as a whole, deleted and then re-added in the same
        ' transaction, so a failure leaves the old lines in place.
        Execute_Non_Query("Delete FROM tr_recipe_d WHERE recipe_id = " & strRecipe_ID)

        strSQL = "SELECT recipe_id, sequence, ingredient_id, qty, sugar, " &
            "fat, slng, other_solid, solid_total, " &
            "pac, unit_cost " &
            "FROM tr_recipe_d " &
            "WHERE recipe_id=" & strRecipe_ID

        Refresh_Schema()

        rs = Get_DataSource(strSQL)
        For iRow = 0 To Grid.Rows.Count - 1
            rw = rs.NewRow
            rw("recipe_id") = strRecipe_ID
            ' The sequence keeps the grid order, so the lines can be read back in the order they
            ' were entered.
            rw("sequence") = iRow

            rw("ingredient_id") = Grid("ingredient_id", iRow).Value
            rw("qty") = Grid("qty", iRow).Value
            rw("sugar") = Grid("sugar", iRow).Value
            rw("fat") = Grid("fat", iRow).Value
            rw("slng") = Grid("slng", iRow).Value
            rw("other_solid") = Grid("other_solid", iRow).Value
            rw("solid_total") = Grid("solid_total", iRow).Value
            rw("pac") = Grid("pac", iRow).Value
            rw("unit_cost") = Grid2("unit_cost", iRow).Value
            rs.Rows.Add(rw)
        Next

        Update_DataTable(rs)
        rs = Nothing

        Commit_Transaction()
        Catch
            RollBack_Transaction()
            Throw
        End Try
        ' This is set only after a successful commit.
        bSuccess = True

        ' Hands the saved id back to the recipe list.
        Stampe1.strID = strRecipe_ID

        Return True

err_handler:
        ' This is reached only by GoTo from the duplicate-name and conflict checks, after the
        ' transaction was opened.
        RollBack_Transaction()

        Return False
    End Function

    ''' <summary>
    ''' The entered target is copied into the total field before the recount, because Count_Total
    ''' scales the recalculate column from txtTotal_Recalculate.
    ''' </summary>
    Private Sub btnRecalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecalculate.Click
        txtTotal_Recalculate.CurValue = txtRecalculate.CurValue
        Count_Total()
    End Sub

    ''' <summary>
    ''' The form stays open when the save fails, so the user can fix the name or reload the data.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Save_Data() = False Then Exit Sub

        Me.Close()
    End Sub

    Private Sub btnSave_As_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave_As.Click
        ' An empty id and the insert path make the whole-table duplicate check apply, so Save As
        ' needs a new name. On failure the form goes back to the recipe it had open.
        Dim strPrev_ID As String = strRecipe_ID
        Dim bPrev_Edit As Boolean = bEdit_Data
        strRecipe_ID = ""
        bEdit_Data = False
        If Save_Data() = False Then
            strRecipe_ID = strPrev_ID
            bEdit_Data = bPrev_Edit
            Exit Sub
        End If

        ' After a successful save the form refers to the newly stored recipe, so later saves take
        ' the edit path.
        bEdit_Data = True

        Me.Close()
    End Sub

End Class
