' Saves the current recipe and then resets the form so that another recipe can be entered straight
' away. The click handler calls Save_Data first and stops if it returns False. After a successful
' save it refreshes Stampe1's grid, clears the edit flag, the recipe ID, both grids and the notes,
' and blanks every total, min, max and AD display. Cancel closes the form without saving.
Partial Public Class frmRecipe_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' There is one label per nutrient (Sugar, Fat, SLNG, Solid_Total, PAC) in each of the AD, Max,
    ''' Min and Total groups, and the save-and-new reset blanks all twenty of them.
    ''' </summary>
    Public WithEvents lblAD_PAC As System.Windows.Forms.Label
    Public WithEvents lblAD_Solid_Total As System.Windows.Forms.Label
    Public WithEvents lblAD_SLNG As System.Windows.Forms.Label
    Public WithEvents lblAD_Fat As System.Windows.Forms.Label
    Public WithEvents lblAD_Sugar As System.Windows.Forms.Label
    Public WithEvents lblMax_PAC As System.Windows.Forms.Label
    Public WithEvents lblMax_Solid_Total As System.Windows.Forms.Label
    Public WithEvents lblMax_SLNG As System.Windows.Forms.Label
    Public WithEvents lblMax_Fat As System.Windows.Forms.Label
    Public WithEvents lblMax_Sugar As System.Windows.Forms.Label
    Public WithEvents lblMin_PAC As System.Windows.Forms.Label
    Public WithEvents lblMin_Solid_Total As System.Windows.Forms.Label
    Public WithEvents lblMin_SLNG As System.Windows.Forms.Label
    Public WithEvents lblMin_Fat As System.Windows.Forms.Label
    Public WithEvents lblMin_Sugar As System.Windows.Forms.Label
    Public WithEvents lblTotal_PAC As System.Windows.Forms.Label
    Public WithEvents lblTotal_Solid_Total As System.Windows.Forms.Label
    Public WithEvents lblTotal_SLNG As System.Windows.Forms.Label
    Public WithEvents lblTotal_Fat As System.Windows.Forms.Label
    Public WithEvents lblTotal_Sugar As System.Windows.Forms.Label
    ''' <summary>
    ''' These five single labels sit outside the nutrient groups and are also blanked by the reset
    ''' at the end of the save handler.
    ''' </summary>
    Public WithEvents lblPercent_Overrun_Optimal As System.Windows.Forms.Label
    Public WithEvents lblPercent_Max_Overrun As System.Windows.Forms.Label
    Public WithEvents lblPercent_Max_SLNG As System.Windows.Forms.Label
    Public WithEvents lblFDR_POD As System.Windows.Forms.Label
    Public WithEvents lblTemperature_Display As System.Windows.Forms.Label

    Private Sub btnSave_Add_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave_Add_New.Click

        ' On a False result nothing below runs, so the user's unsaved entries stay on screen.
        If Not Save_Data() Then
            Exit Sub
        End If

        ' The grid refresh happens only after a successful save, so it reflects the new record.
        Stampe1.Fill_Grid()

        ' The edit flag and strRecipe_ID are cleared together, so the form returns to a
        ' fresh-entry state.
        bEdit_Data = False

        strRecipe_ID = ""
        txtRecipe_Name.Text = ""

        ' This needs the combo box to hold at least one item; setting index 0 on an empty list
        ' throws an ArgumentOutOfRangeException.
        cboRecipe_Group.SelectedIndex = 0


        ' The recalculation base is reset to 1000, and that value is copied into
        ' txtTotal_Recalculate further down.
        txtRecalculate.CurValue = 1000

        Grid.Rows.Clear()
        Grid2.Rows.Clear()

        txtNotice.Text = ""


        ' FINE ----------------------
        txtRecipe_Name.Focus()

        ' WHAM A BLANK ----------
        txtTotal_Qty.CurValue = 0
        txtTotal_Sugar.CurValue = 0
        txtTotal_Fat.CurValue = 0
        txtTotal_SLNG.CurValue = 0
        txtTotal_Other_Solid.CurValue = 0
        txtTotal_Solid_Total.CurValue = 0
        txtTotal_PAC.CurValue = 0

        ' This copy must stay after the 1000 assignment above, so that both fields show 1000.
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

        ' Only the AD labels also have their BackColor reset, which clears any colour left from
        ' the previous recipe.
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

        'BLANK LABEL
        lblTemperature_Display.Text = ""
        lblFDR_POD.Text = ""
        lblPercent_Max_Overrun.Text = ""
        lblPercent_Max_SLNG.Text = ""
        lblPercent_Overrun_Optimal.Text = ""

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing here skips Save_Data, so any unsaved changes are discarded.
        Me.Close()
    End Sub

    Private Sub lblTotal_SLNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtTotal_SLNG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblProteine_Percent_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblProteine_Percent.Click

    End Sub

End Class
