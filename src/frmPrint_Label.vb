''' <summary>
''' Takes the production and expiry dates, storage note, lot and label side for one recipe
''' (tr_recipe_h, or tr_recipe_soft_h when bRecipe_Soft), fills dsSmart_Pro.dPrint_Label and shows
''' it through reports\recipe_label.xml. bSuccess tells the caller that the label was shown.
''' </summary>
Public Class frmPrint_Label
    Friend strRecipe_ID As String
    Friend bRecipe_Soft As Boolean
    Friend bSuccess As Boolean

    Private Sub frmPrint_Label_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName & " - Print Label"
        bSuccess = False
    End Sub

    ''' <summary>One row for the recipe; its ingredients are listed by name, largest quantity first.</summary>
    Friend Function Fill_Label() As dsSmart_Pro.dPrint_LabelDataTable
        Dim sTable As String = If(bRecipe_Soft, "tr_recipe_soft", "tr_recipe")
        Dim rs As DataTable = Get_DataSource_Param("SELECT h.recipe_id, h.recipe_name, i.ingredient_name FROM " & sTable & "_h h " &
            "INNER JOIN " & sTable & "_d d ON h.recipe_id = d.recipe_id INNER JOIN ms_ingredient i ON i.ingredient_id = d.ingredient_id " &
            "WHERE h.recipe_id = @p0 ORDER BY d.qty DESC", Val(strRecipe_ID))
        Dim ds As New dsSmart_Pro

        If rs.Rows.Count > 0 Then
            Dim sIngredient As String = String.Join(", ", rs.AsEnumerable().Select(Function(r) r("ingredient_name").ToString))
            ds.dPrint_Label.AdddPrint_LabelRow(CInt(rs.Rows(0)("recipe_id")), rs.Rows(0)("recipe_name").ToString, sCompany_Name, Convert.FromBase64String(sLogo),
                sIngredient, dtpProd.Value.Date, dtpScad.Value.Date, txtConserv.Text, txtLotto.Text, If(optRight.Checked, "1", "0"))
        End If
        Return ds.dPrint_Label
    End Function

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ShowReport(Application.StartupPath & "\reports\recipe_label.xml", Fill_Label())
        bSuccess = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        bSuccess = False
        Me.Close()
    End Sub

End Class
