<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecipe = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAdditive = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecipe_Soft = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPercentage_Soft = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUser, Me.mnuRecipe, Me.mnuAdditive, Me.mnuRecipe_Soft, Me.mnuPercentage_Soft, Me.mnuExit})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        '
        'mnuUser
        '
        Me.mnuUser.Name = "mnuUser"
        Me.mnuUser.Text = "Utenti"
        '
        'mnuRecipe
        '
        Me.mnuRecipe.Name = "mnuRecipe"
        Me.mnuRecipe.Text = "Ricette"
        '
        'mnuAdditive
        '
        Me.mnuAdditive.Name = "mnuAdditive"
        Me.mnuAdditive.Text = "Additivi U.E"
        '
        'mnuRecipe_Soft
        '
        Me.mnuRecipe_Soft.Name = "mnuRecipe_Soft"
        Me.mnuRecipe_Soft.Text = "Ricette Soft"
        '
        'mnuPercentage_Soft
        '
        Me.mnuPercentage_Soft.Name = "mnuPercentage_Soft"
        Me.mnuPercentage_Soft.Text = "Valori Soft Ice"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Text = "Esci"
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IXVOTIA"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecipe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAdditive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecipe_Soft As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPercentage_Soft As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
End Class
