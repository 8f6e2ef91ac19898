' Holds the controls and working state for a form that edits recipes. The Partial declaration is
' merged at compile time with the rest of frmRecipe_New, and the DesignerGenerated attribute marks
' it as Windows Forms Designer code. Every control is declared WithEvents, so handlers elsewhere
' in the class can attach to it with a Handles clause. The declared controls are two DataGridViews
' with named text-box columns, a set of txtCur total fields, and buttons for saving, adding,
' deleting, recalculating and cancelling. Friend fields can be reached from other code in the
' assembly, while the Dim fields stay private to the form.
Imports Softgroup.NetCalculator
Imports System.Data.SqlServerCe

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRecipe_New
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields moves any Handles wiring to
    ''' the new instance and detaches it from the old one.
    ''' </summary>
    Friend WithEvents PictureFrame1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtId As System.Windows.Forms.TextBox
    Friend WithEvents txtRecipe_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnRecalculate As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSave_Add_New As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Visual Basic ignores case, so inside this class an unqualified Label resolves to this field;
    ''' type references here must stay written in full as System.Windows.Forms.Label.
    ''' </summary>
    Friend WithEvents label As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Grid As System.Windows.Forms.DataGridView
    Friend WithEvents Grid2 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These totals and txtRecalculate all share the txtCur type, so a change to that type affects
    ''' every one of them at once.
    ''' </summary>
    Friend WithEvents txtTotal_Qty As txtCur
    Friend WithEvents txtTotal_Percentage As txtCur
    Friend WithEvents txtTotal_Sugar As txtCur
    Friend WithEvents txtTotal_Fat As txtCur
    Friend WithEvents txtTotal_SLNG As txtCur
    Friend WithEvents txtTotal_Other_Solid As txtCur
    Friend WithEvents txtTotal_Solid_Total As txtCur
    Friend WithEvents txtTotal_PAC As txtCur
    Friend WithEvents txtCost_per_KG As txtCur
    Friend WithEvents txtRecalculate As txtCur
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtTotal_Recalculate As txtCur
    Friend WithEvents btnAdd_Ingredient As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNotice As System.Windows.Forms.TextBox
    Friend WithEvents cboRecipe_Group As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave_As As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Because each grid column is a field, code can refer to a column through it, for example
    ''' qty.Index, instead of by a string name.
    ''' </summary>
    Friend WithEvents ingredient_id2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit_cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ingredient_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ingredient_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents percentage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sugar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents slng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents other_solid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents solid_total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents recalculate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fdr_pod As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Friend lets code elsewhere in the assembly read or assign the recipe id and the edit flag,
    ''' which starts as False.
    ''' </summary>
    Friend strRecipe_ID As String
    Friend bEdit_Data As Boolean
    ''' <summary>
    ''' A class-level Dim is private, and an unassigned Date holds Date.MinValue.
    ''' </summary>
    Dim dPrev_Last_Update As Date

    Dim strSQL As String
    ''' <summary>
    ''' rs stays Nothing until a DataTable is assigned to it.
    ''' </summary>
    Dim rs As DataTable
    ''' <summary>
    ''' These Decimal totals start at zero and keep their values between method calls, so they build
    ''' up across calls unless code resets them.
    ''' </summary>
    Dim cTotal_Cost As Decimal
    Dim cTotal_FDR_POD As Decimal
    ''' <summary>
    ''' bSuccess starts as False, and Friend access lets other code in the assembly read it.
    ''' </summary>
    Friend bSuccess As Boolean
End Class
