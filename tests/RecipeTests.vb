''' <summary>The milk/water recipes (Stampe1, frmRecipe_New, frmAdd_Ingredient) and the soft-ice ones (frmRecipe_Soft, frmRecipe_Soft_New).</summary>
Public Class RecipeTests

    ''' <summary>
    ''' Each recipe test starts from a fresh seeded database.
    ''' </summary>
    Public Sub New()
        Open_Fresh_Database()
    End Sub

    Private Function Open_Recipes() As Stampe1
        ' This is the default instance, so the forms that the handlers later reach through Forms
        ' are the ones that this list opens.
        Dim f As Stampe1 = Forms.Stampe1
        ' The rights are set by hand so that every button works without going through
        ' Get_Authority.
        f.bAdd = True : f.bEdit = True : f.bDelete = True
        f.Show()
        Return f
    End Function

    ''' <summary>Opens the recipe of the list row with this name and runs act inside the balance form.</summary>
    Private Sub Open_Recipe(ByVal f As Stampe1, ByVal sName As String, ByVal act As Action(Of frmRecipe_New))
        ' Makes the row with that name current; when no row matches, whichever row is current
        ' stays selected.
        For i As Integer = 0 To f.Grid.RowCount - 1
            If CStr(f.Grid("recipe_name", i).Value) = sName Then f.Grid.CurrentCell = f.Grid("recipe_name", i)
        Next
        ' The handler is scheduled before the click because the edit form opens modally, and the
        ' click returns only once that form closes.
        Run_In_Recipe(act)
        f.UbahToolStripMenuItem.PerformClick()
    End Sub

    Private Sub Run_In_Recipe(ByVal act As Action(Of frmRecipe_New))
        ' Waits for the default frmRecipe_New to be visible, so that act runs inside its modal
        ' loop.
        When_Ready(Function() Forms.frmRecipe_New.Visible, Sub() act(Forms.frmRecipe_New))
    End Sub

    Private Function Stored_Lines(ByVal sTable As String, ByVal sName As String) As String()
        ' Gives one "ingredient_id:qty" string per line in sequence order, with qty rounded to a
        ' whole number; sTable is the prefix that takes _h and _d, and a line of ingredient 3 with
        ' qty 1510 gives "3:1510".
        Return Get_DataSource("SELECT d.ingredient_id, d.qty FROM " & sTable & "_h h INNER JOIN " & sTable & "_d d ON h.recipe_id = d.recipe_id WHERE h.recipe_name = '" & sName & "' ORDER BY d.sequence").
            AsEnumerable.Select(Function(r) r(0).ToString & ":" & CDec(r(1)).ToString("0")).ToArray
    End Function

    <Fact>
    Public Sub Base_Bianca_Opens_Balanced_Against_Its_Fat_Range_With_Flags_Below_Within_And_Above()
        Dim f = Open_Recipes()
        ' The seed holds these two recipes, in this order.
        Assert.Equal({"Base Bianca", "Cioccolato"}, Enumerable.Range(0, f.Grid.RowCount).Select(Function(i) CStr(f.Grid("recipe_name", i).Value)).ToArray)
        Dim seen As New Dictionary(Of String, String)
        ' Values are read inside the modal form and kept, so they are asserted only after the
        ' dialog has closed.
        Open_Recipe(f, "Base Bianca", Sub(r)
                                          seen("rows") = r.Grid.RowCount.ToString
                                          seen("qty") = r.txtTotal_Qty.CurValue.ToString("0")
                                          seen("sugar") = r.lblTotal_Sugar.Text
                                          seen("fat") = r.lblTotal_Fat.Text
                                          seen("range") = r.lblMin_Sugar.Text & "-" & r.lblMax_Sugar.Text & " " & r.lblMin_SLNG.Text & "-" & r.lblMax_SLNG.Text
                                          seen("flags") = r.lblAD_Sugar.Text & r.lblAD_SLNG.Text & r.lblAD_Solid_Total.Text & r.lblAD_PAC.Text & r.lblAD_Fat.Text
                                          seen("kcal") = r.lblTotale_KCal.Text
                                          seen("cost") = r.txtCost_per_KG.CurValue.ToString("0.00")
                                          seen("percentage") = CDec(r.Grid("percentage", 2).Value).ToString("0.0000")
                                          ' Cancel closes the dialog so that the edit click
                                          ' returns.
                                          r.btnCancel.PerformClick()
                                      End Sub)
        Assert.Equal("6", seen("rows"))
        Assert.Equal("1490", seen("qty"))
        ' Grid row 2 holds 1000 of the 1490 total, and 1000 / 1490 = 0.6711, so the grid shows
        ' this column as a share and not in percent.
        Assert.Equal("0.6711", seen("percentage"))
        Assert.Equal("24.23", seen("sugar"))
        Assert.Equal("4.78", seen("fat"))
        ' Fat 4.78 rounds up to the ms_range row of mg 5.
        Assert.Equal("17.60-19.40 10.35-11.65", seen("range"))
        ' Sugar above, SLNG below, solids above; PAC and fat within.
        Assert.Equal("DADRR", seen("flags"))
        ' Only the first five characters are compared, so further decimals do not matter.
        Assert.Equal("170.5", seen("kcal").Substring(0, 5))
        ' The cost per kg agrees with the printed batch amount: 2.0840 / 1.49 kg gives about 1.40.
        Assert.Equal("1.40", seen("cost"))
    End Sub

    <Fact>
    Public Sub A_Changed_Qty_Recounts_And_Recalculate_Scales_And_Save_Stores_It()
        Dim f = Open_Recipes()
        Dim seen As New Dictionary(Of String, String)
        Open_Recipe(f, "Base Bianca", Sub(r)
                                          ' Row 2 goes from 1000 to 1510, adding 510, so the total
                                          ' becomes 1490 + 510 = 2000.
                                          Type_In_Cell(r.Grid, "qty", 2, "1510")
                                          seen("qty") = r.txtTotal_Qty.CurValue.ToString("0")
                                          ' Recalculating to 4000 doubles every line: row 5 has
                                          ' 220, and 220 * 4000 / 2000 = 440.0.
                                          r.txtRecalculate.CurValue = 4000
                                          r.btnRecalculate.PerformClick()
                                          seen("recalculate") = CDec(r.Grid("recalculate", 5).Value).ToString("0.0")
                                          r.btnSave.PerformClick()
                                      End Sub)
        Assert.Equal("2000", seen("qty"))
        Assert.Equal("440.0", seen("recalculate"))
        ' Only the third line changed; the other five lines keep their seeded quantities.
        Assert.Equal({"1:50", "2:100", "3:1510", "129:100", "812:20", "818:220"}, Stored_Lines("tr_recipe", "Base Bianca"))
        Dim h = Rows("SELECT total_qty, total_sugar, recalculate, last_user FROM tr_recipe_h WHERE recipe_name = 'Base Bianca'")(0)
        ' The stored header holds the new total, the sugar recounted for it and the recalculate
        ' figure, and last_user is the admin that Open_Fresh_Database logs in.
        Assert.Equal({"2000", "18.05", "4000", "admin"}, {CDec(h(0)).ToString("0"), CDec(h(1)).ToString("0.00"), CDec(h(2)).ToString("0"), h(3).ToString})
    End Sub

    <Fact>
    Public Sub Save_As_Refuses_A_Taken_Or_Empty_Name_And_Stores_A_New_One()
        Dim f = Open_Recipes()
        Dim messages As New List(Of String)
        Open_Recipe(f, "Base Bianca", Sub(r)
                                          ' One name is taken by the other recipe and the other is
                                          ' empty; each is refused with a message box that is
                                          ' answered OK.
                                          For Each sName As String In {"Cioccolato", ""}
                                              r.txtRecipe_Name.Text = sName
                                              ' The answer is scheduled before the click because
                                              ' the message box is modal.
                                              Dim message = Answer_MsgBox(DialogResult.OK)
                                              r.btnSave_As.PerformClick()
                                              Application.DoEvents()
                                              messages.Add(message())
                                          Next
                                          r.txtRecipe_Name.Text = "Base Bianca 2"
                                          r.btnSave_As.PerformClick()
                                      End Sub)
        ' Both refused names gave a message.
        Assert.Equal(2, messages.Where(Function(m) m IsNot Nothing).Count)
        ' The copy stores the same lines as the recipe it was made from.
        Assert.Equal(Stored_Lines("tr_recipe", "Base Bianca"), Stored_Lines("tr_recipe", "Base Bianca 2"))
        ' The list gains the copy and makes it the current row.
        Assert.Equal(3, f.Grid.RowCount)
        Assert.Equal("Base Bianca 2", f.Grid("recipe_name", f.Grid.CurrentRow.Index).Value)
    End Sub

    <Fact>
    Public Sub Tambah_Starts_A_Recipe_From_Ticked_Ingredients_And_Save_And_Add_New_Clears_For_The_Next()
        Dim f = Open_Recipes()
        Dim seen As New Dictionary(Of String, String)
        ' Two dialogs nest here: the recipe form is handled once it shows, and inside it the
        ' ingredient picker is handled before the button that opens it is pressed.
        Run_In_Recipe(Sub(r)
                          When_Ready(Function() Forms.frmAdd_Ingredient.Visible,
                                     Sub()
                                         Dim a = Forms.frmAdd_Ingredient
                                         ' Group 1 lists three ingredients; the "Sacc" text then
                                         ' narrows the grid so that row 0 is the one to tick.
                                         a.cboGroup.SelectedIndex = 1
                                         seen("group") = a.Grid.RowCount.ToString
                                         a.TextBox1.Text = "Sacc"
                                         ' The tick box is ticked with a real mouse click, as a
                                         ' user would do it.
                                         Click_Cell(a.Grid, "selected", 0)
                                         Click(a.btnAdd_to_Recipe)
                                     End Sub)
                          r.btnAdd_Ingredient.PerformClick()
                          ' With a qty of 0 the total is 0 and the cost per kg reads 0.00, so a
                          ' zero total gives no error.
                          Type_In_Cell(r.Grid, "qty", 0, "0")
                          seen("zero") = r.txtTotal_Qty.CurValue.ToString("0") & " " & r.txtCost_per_KG.CurValue.ToString("0.00")
                          Type_In_Cell(r.Grid, "qty", 0, "300")
                          r.txtRecipe_Name.Text = "Sciroppo"
                          ' Save and Add New stores the recipe and then clears the name and the
                          ' lines for the next one.
                          r.btnSave_Add_New.PerformClick()
                          seen("cleared") = r.txtRecipe_Name.Text & r.Grid.RowCount.ToString
                          r.btnCancel.PerformClick()
                      End Sub)
        f.TambahBaruToolStripMenuItem.PerformClick()
        Assert.Equal("3", seen("group"))
        Assert.Equal("0 0.00", seen("zero"))
        Assert.Equal("0", seen("cleared"))
        ' The stored recipe holds just the picked ingredient with its qty of 300.
        Assert.Equal({"818:300"}, Stored_Lines("tr_recipe", "Sciroppo"))
        ' The two seeded recipes plus the new one.
        Assert.Equal(3, f.Grid.RowCount)
    End Sub

    <Fact>
    Public Sub A_Recipe_Saved_Without_Lines_Opens_Again_With_No_Lines_And_No_Note()
        Dim f = Open_Recipes()
        Run_In_Recipe(Sub(r)
                          r.txtRecipe_Name.Text = "Vuota"
                          ' The recipe is saved with a name and no lines at all.
                          r.btnSave.PerformClick()
                      End Sub)
        f.TambahBaruToolStripMenuItem.PerformClick()
        Dim seen As String = Nothing
        Open_Recipe(f, "Vuota", Sub(r)
                                    seen = r.txtRecipe_Name.Text & "|" & r.Grid.RowCount & "|" & r.txtNotice.Text
                                    r.btnCancel.PerformClick()
                                End Sub)
        ' It opens again with its name, no lines and an empty notice.
        Assert.Equal("Vuota|0|", seen)
    End Sub

    <Fact>
    Public Sub After_A_Refused_Save_As_Save_Stores_The_Open_Recipe()
        Dim f = Open_Recipes()
        Open_Recipe(f, "Base Bianca", Sub(r)
                                          r.txtRecipe_Name.Text = "Cioccolato"
                                          ' The refusal is answered and its text is not needed.
                                          Answer_MsgBox(DialogResult.OK)
                                          r.btnSave_As.PerformClick()
                                          r.txtRecipe_Name.Text = "Base Bianca Light"
                                          r.btnSave.PerformClick()
                                      End Sub)
        ' Save after the refused Save As renamed the open recipe and created no second record, so
        ' the two headers in id order are the renamed one and the other recipe.
        Assert.Equal({"Base Bianca Light", "Cioccolato"}, Rows("SELECT recipe_name FROM tr_recipe_h ORDER BY recipe_id").Cast(Of DataRow).Select(Function(h) h(0).ToString).ToArray)
    End Sub

    <Fact>
    Public Sub User_Information_Of_The_View_Menu_Names_Creator_Last_Changer_And_Date()
        ' The creator, last changer and date are set straight in the table so that the message has
        ' known values.
        Execute_Non_Query("UPDATE tr_recipe_h SET user_code = 'mario', last_user = 'admin', last_update = '2026-12-15 10:30:00' WHERE recipe_name = 'Cioccolato'")
        Dim f = Open_Recipes()
        ' Row 1 is the second seeded recipe, whose header was just changed.
        f.Grid.CurrentCell = f.Grid("recipe_name", 1)
        Dim message = Answer_MsgBox(DialogResult.OK)
        ' The item is looked up by name among the View menu's items.
        f.LihatToolStripMenuItem.DropDownItems("mnuUser_Information").PerformClick()
        ' Each \s+ allows for the padding between a label and its value, and the date shows as
        ' day, short month, year and time.
        Assert.Matches("Creata da\s+: mario\s+Modificata da\s+: admin\s+Last Update : 15-Dec-2026 10:30", message())
    End Sub

    <Fact>
    Public Sub Soft_List_Shows_The_Names_That_Begin_With_What_Is_Typed_A_Quote_Included()
        ' The doubled quote stores a single apostrophe in the name.
        Execute_Non_Query("INSERT INTO tr_recipe_soft_h (recipe_name, last_update) VALUES ('L''uva', '2026-12-15 10:30:00')")
        Dim f As frmRecipe_Soft = Forms.frmRecipe_Soft
        f.Show()
        Assert.Equal(2, f.Grid.RowCount)
        ' A typed apostrophe filters without breaking the query, and the prefix match leaves one
        ' row.
        f.txtName.Text = "L'"
        Assert.Equal("L'uva", f.Grid("recipe_name", 0).Value)
        Assert.Equal(1, f.Grid.RowCount)
        f.txtName.Text = "Yog"
        Assert.Equal("Yogurt Soft", f.Grid("recipe_name", 0).Value)
        Assert.Equal(1, f.Grid.RowCount)
    End Sub

    <Fact>
    Public Sub Soft_Recipe_Opens_Against_The_Soft_Ranges_And_Saves()
        Dim f As frmRecipe_Soft = Forms.frmRecipe_Soft
        ' Only add and edit are granted; nothing here deletes.
        f.bAdd = True : f.bEdit = True
        f.Show()
        Assert.Equal("Yogurt Soft", f.Grid("recipe_name", 0).Value)
        Dim seen As New Dictionary(Of String, String)
        ' The soft recipe form is handled once it shows, so this is set up before Edit is pressed.
        When_Ready(Function() Forms.frmRecipe_Soft_New.Visible,
                   Sub()
                       Dim r = Forms.frmRecipe_Soft_New
                       seen("rows") = r.Grid.RowCount.ToString
                       seen("range") = r.lblMin_Sugar.Text & "-" & r.lblMax_Sugar.Text & " " & r.lblMin_PAC.Text & "-" & r.lblMax_PAC.Text
                       seen("flags") = r.lblAD_Sugar.Text & r.lblAD_PAC.Text
                       seen("qty") = r.txtTotal_Qty.CurValue.ToString("0")
                       ' Adds 100 to the first line's qty, so the total must rise by exactly 100.
                       Type_In_Cell(r.Grid, "qty", 0, (CDec(r.Grid("qty", 0).Value) + 100).ToString)
                       seen("recounted") = r.txtTotal_Qty.CurValue.ToString("0")
                       r.txtRecipe_Name.Text = "Yogurt Soft 2"
                       ' Save As stores the changed recipe under the new name and leaves the
                       ' original as it was.
                       r.btnSave_As.PerformClick()
                   End Sub)
        f.Grid.Focus()
        f.btnEdit.PerformClick()
        Assert.Equal("5", seen("rows"))
        ' Fat 2.81 rounds up to the ms_range_soft row of mg 3.
        Assert.Equal("15.10-16.90 12.00-25.00", seen("range"))
        Assert.Equal(CInt(seen("qty")) + 100, CInt(seen("recounted")))
        ' Skip(1) drops the first line, the only one whose qty differs between the original and
        ' the copy.
        Assert.Equal(Stored_Lines("tr_recipe_soft", "Yogurt Soft").Skip(1), Stored_Lines("tr_recipe_soft", "Yogurt Soft 2").Skip(1))
        Assert.Equal(seen("recounted"), CDec(Rows("SELECT total_qty FROM tr_recipe_soft_h WHERE recipe_name = 'Yogurt Soft 2'")(0)(0)).ToString("0"))
        ' The list gains the copy and makes it the current row.
        Assert.Equal(2, f.Grid.RowCount)
        Assert.Equal("Yogurt Soft 2", f.Grid("recipe_name", f.Grid.CurrentRow.Index).Value)
    End Sub

    <Fact>
    Public Sub Soft_Recipe_Recounts_When_A_Line_Is_Deleted_And_Saves_The_New_Totals()
        Dim f As frmRecipe_Soft = Forms.frmRecipe_Soft
        f.bAdd = True : f.bEdit = True
        f.Show()
        Dim seen As String = Nothing
        When_Ready(Function() Forms.frmRecipe_Soft_New.Visible,
                   Sub()
                       Dim r = Forms.frmRecipe_Soft_New
                       ' The first line is made current so that Delete removes it.
                       r.Grid.CurrentCell = r.Grid("qty", 0)
                       r.btnDelete.PerformClick()
                       seen = r.txtTotal_Qty.CurValue.ToString("0")
                       r.btnSave.PerformClick()
                   End Sub)
        f.Grid.Focus()
        f.btnEdit.PerformClick()
        ' The fresh database holds one soft recipe, so grouping on total_qty gives one row, which
        ' sets the stored total beside the sum of the lines that remain.
        Dim h = Rows("SELECT h.total_qty, SUM(d.qty) FROM tr_recipe_soft_h h INNER JOIN tr_recipe_soft_d d ON h.recipe_id = d.recipe_id GROUP BY h.total_qty")(0)
        Assert.Equal({seen, seen}, {CDec(h(0)).ToString("0"), CDec(h(1)).ToString("0")})
    End Sub

End Class
