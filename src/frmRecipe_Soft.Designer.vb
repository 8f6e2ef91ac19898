<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecipe_Soft
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnNew = New System.Windows.Forms.ToolStripButton()
        Me.btnEdit = New System.Windows.Forms.ToolStripButton()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Grid = New System.Windows.Forms.DataGridView()
        Me.recipe_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.recipe_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.last_update = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNew, Me.btnEdit, Me.btnExit})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'btnNew
        '
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Text = "New"
        '
        'btnEdit
        '
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Text = "Edit"
        '
        'btnExit
        '
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Text = "Exit"
        '
        'txtName
        '
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 0
        '
        'Grid
        '
        Me.Grid.AllowUserToAddRows = False
        Me.Grid.AllowUserToDeleteRows = False
        Me.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.recipe_id, Me.recipe_name, Me.last_update})
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.MultiSelect = False
        Me.Grid.Name = "Grid"
        Me.Grid.ReadOnly = True
        Me.Grid.RowHeadersVisible = False
        Me.Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid.TabIndex = 1
        '
        'recipe_id
        '
        Me.recipe_id.DataPropertyName = "recipe_id"
        Me.recipe_id.Name = "recipe_id"
        Me.recipe_id.Visible = False
        '
        'recipe_name
        '
        Me.recipe_name.DataPropertyName = "recipe_name"
        Me.recipe_name.HeaderText = "Recipe Name"
        Me.recipe_name.Name = "recipe_name"
        Me.recipe_name.Width = 300
        '
        'last_update
        '
        Me.last_update.DataPropertyName = "last_update"
        Me.last_update.HeaderText = "Update"
        Me.last_update.Name = "last_update"
        Me.last_update.Width = 150
        '
        'frmRecipe_Soft
        '
        Me.ClientSize = New System.Drawing.Size(500, 400)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.ToolStrip1)
        Me.KeyPreview = True
        Me.Name = "frmRecipe_Soft"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Soft Ice Recipes"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Grid As System.Windows.Forms.DataGridView
    Friend WithEvents recipe_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents recipe_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents last_update As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
