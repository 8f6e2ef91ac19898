<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Stampe1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ToolStrip1 As System.Windows.Forms.ToolStrip
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stampe1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnPrint_Selected = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint_All_Base_Latte = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint_All_Base_Acqua = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint_All_Recipe_Ingredients = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint_All_Recipe_2_Column = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint_Label = New System.Windows.Forms.ToolStripButton()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TambahBaruToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UbahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HapusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.KeluarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LihatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonfirmasiHapusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUser_Information = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Grid = New System.Windows.Forms.DataGridView()
        Me.recipe_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.recipe_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.recipe_group_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.recipe_group = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.user_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.last_user = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.last_update = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrint_Selected = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrint_All_Base_Latte = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrint_All_Base_Acqua = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint_All_Recipe_Ingredients = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint_All_Recipe_2_Column = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint_Label = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mnu = New System.Windows.Forms.MenuStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cboRecipe_Group = New System.Windows.Forms.ComboBox()
        ToolStrip1 = New System.Windows.Forms.ToolStrip()
        ToolStrip1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mnu.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        ToolStrip1.AllowMerge = False
        ToolStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        ToolStrip1.ImageScalingSize = New System.Drawing.Size(40, 40)
        ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPrint_Selected, Me.btnPrint_All_Base_Latte, Me.btnPrint_All_Base_Acqua, Me.btnPrint_All_Recipe_Ingredients, Me.btnPrint_All_Recipe_2_Column, Me.btnPrint_Label, Me.btnExit})
        ToolStrip1.Location = New System.Drawing.Point(0, 24)
        ToolStrip1.Name = "ToolStrip1"
        ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        ToolStrip1.Size = New System.Drawing.Size(694, 75)
        ToolStrip1.TabIndex = 3
        '
        'btnPrint_Selected
        '
        Me.btnPrint_Selected.Image = CType(resources.GetObject("btnPrint_Selected.Image"), System.Drawing.Image)
        Me.btnPrint_Selected.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint_Selected.Margin = New System.Windows.Forms.Padding(0, 1, 2, 2)
        Me.btnPrint_Selected.Name = "btnPrint_Selected"
        Me.btnPrint_Selected.Size = New System.Drawing.Size(98, 72)
        Me.btnPrint_Selected.Tag = ""
        Me.btnPrint_Selected.Text = "Selected Recipes"
        Me.btnPrint_Selected.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrint_All_Base_Latte
        '
        Me.btnPrint_All_Base_Latte.Image = CType(resources.GetObject("btnPrint_All_Base_Latte.Image"), System.Drawing.Image)
        Me.btnPrint_All_Base_Latte.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint_All_Base_Latte.Margin = New System.Windows.Forms.Padding(-2, 1, 2, 2)
        Me.btnPrint_All_Base_Latte.Name = "btnPrint_All_Base_Latte"
        Me.btnPrint_All_Base_Latte.Size = New System.Drawing.Size(107, 72)
        Me.btnPrint_All_Base_Latte.Text = "Milk  Base Recipes"
        Me.btnPrint_All_Base_Latte.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrint_All_Base_Acqua
        '
        Me.btnPrint_All_Base_Acqua.Image = CType(resources.GetObject("btnPrint_All_Base_Acqua.Image"), System.Drawing.Image)
        Me.btnPrint_All_Base_Acqua.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint_All_Base_Acqua.Margin = New System.Windows.Forms.Padding(-2, 1, 2, 2)
        Me.btnPrint_All_Base_Acqua.Name = "btnPrint_All_Base_Acqua"
        Me.btnPrint_All_Base_Acqua.Size = New System.Drawing.Size(112, 72)
        Me.btnPrint_All_Base_Acqua.Text = "Water Base Recipes"
        Me.btnPrint_All_Base_Acqua.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrint_All_Recipe_Ingredients
        '
        Me.btnPrint_All_Recipe_Ingredients.Image = CType(resources.GetObject("btnPrint_All_Recipe_Ingredients.Image"), System.Drawing.Image)
        Me.btnPrint_All_Recipe_Ingredients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint_All_Recipe_Ingredients.Margin = New System.Windows.Forms.Padding(-2, 1, 2, 2)
        Me.btnPrint_All_Recipe_Ingredients.Name = "btnPrint_All_Recipe_Ingredients"
        Me.btnPrint_All_Recipe_Ingredients.Size = New System.Drawing.Size(113, 72)
        Me.btnPrint_All_Recipe_Ingredients.Text = "Recipes Ingredients"
        Me.btnPrint_All_Recipe_Ingredients.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrint_All_Recipe_2_Column
        '
        Me.btnPrint_All_Recipe_2_Column.Image = CType(resources.GetObject("btnPrint_All_Recipe_2_Column.Image"), System.Drawing.Image)
        Me.btnPrint_All_Recipe_2_Column.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint_All_Recipe_2_Column.Margin = New System.Windows.Forms.Padding(-2, 1, 2, 2)
        Me.btnPrint_All_Recipe_2_Column.Name = "btnPrint_All_Recipe_2_Column"
        Me.btnPrint_All_Recipe_2_Column.Size = New System.Drawing.Size(115, 72)
        Me.btnPrint_All_Recipe_2_Column.Text = "Recipes in Columns"
        Me.btnPrint_All_Recipe_2_Column.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrint_Label
        '
        Me.btnPrint_Label.Image = CType(resources.GetObject("btnPrint_Label.Image"), System.Drawing.Image)
        Me.btnPrint_Label.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint_Label.Margin = New System.Windows.Forms.Padding(0, 1, 25, 2)
        Me.btnPrint_Label.Name = "btnPrint_Label"
        Me.btnPrint_Label.Size = New System.Drawing.Size(44, 72)
        Me.btnPrint_Label.Text = "Labels"
        Me.btnPrint_Label.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnExit
        '
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Black
        Me.btnExit.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.btnExit.Padding = New System.Windows.Forms.Padding(4, 4, 0, 4)
        Me.btnExit.Size = New System.Drawing.Size(56, 75)
        Me.btnExit.Text = "Exit"
        Me.btnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnExit.ToolTipText = "Exit"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TambahBaruToolStripMenuItem, Me.UbahToolStripMenuItem, Me.HapusToolStripMenuItem, Me.ToolStripMenuItem1, Me.KeluarToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'TambahBaruToolStripMenuItem
        '
        Me.TambahBaruToolStripMenuItem.Name = "TambahBaruToolStripMenuItem"
        Me.TambahBaruToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.TambahBaruToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.TambahBaruToolStripMenuItem.Text = "&Tambah"
        '
        'UbahToolStripMenuItem
        '
        Me.UbahToolStripMenuItem.Name = "UbahToolStripMenuItem"
        Me.UbahToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UbahToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.UbahToolStripMenuItem.Text = "&Ubah"
        '
        'HapusToolStripMenuItem
        '
        Me.HapusToolStripMenuItem.Name = "HapusToolStripMenuItem"
        Me.HapusToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HapusToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.HapusToolStripMenuItem.Text = "&Hapus"
        Me.HapusToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(153, 6)
        '
        'KeluarToolStripMenuItem
        '
        Me.KeluarToolStripMenuItem.Name = "KeluarToolStripMenuItem"
        Me.KeluarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.KeluarToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.KeluarToolStripMenuItem.Text = "&Keluar"
        '
        'LihatToolStripMenuItem
        '
        Me.LihatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KonfirmasiHapusToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.mnuUser_Information})
        Me.LihatToolStripMenuItem.Name = "LihatToolStripMenuItem"
        Me.LihatToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.LihatToolStripMenuItem.Text = "&Lihat"
        '
        'KonfirmasiHapusToolStripMenuItem
        '
        Me.KonfirmasiHapusToolStripMenuItem.Name = "KonfirmasiHapusToolStripMenuItem"
        Me.KonfirmasiHapusToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.KonfirmasiHapusToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.KonfirmasiHapusToolStripMenuItem.Text = "&Konfirmasi Hapus"
        Me.KonfirmasiHapusToolStripMenuItem.Visible = False
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'mnuUser_Information
        '
        Me.mnuUser_Information.Name = "mnuUser_Information"
        Me.mnuUser_Information.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuUser_Information.Size = New System.Drawing.Size(187, 22)
        Me.mnuUser_Information.Text = "User Information"
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(0, 1)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(595, 21)
        Me.txtName.TabIndex = 0
        '
        'Grid
        '
        Me.Grid.AllowUserToAddRows = False
        Me.Grid.AllowUserToResizeColumns = False
        Me.Grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Grid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.Grid.BackgroundColor = System.Drawing.Color.LemonChiffon
        Me.Grid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Grid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.recipe_id, Me.recipe_name, Me.recipe_group_id, Me.recipe_group, Me.user_code, Me.last_user, Me.last_update})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.PaleGoldenrod
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid.DefaultCellStyle = DataGridViewCellStyle2
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Grid.EnableHeadersVisualStyles = False
        Me.Grid.GridColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Grid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Grid.Location = New System.Drawing.Point(0, 29)
        Me.Grid.Margin = New System.Windows.Forms.Padding(2)
        Me.Grid.Name = "Grid"
        Me.Grid.ReadOnly = True
        Me.Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid.RowHeadersVisible = False
        Me.Grid.RowHeadersWidth = 24
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.WindowText
        Me.Grid.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid.Size = New System.Drawing.Size(694, 444)
        Me.Grid.StandardTab = True
        Me.Grid.TabIndex = 1
        '
        'recipe_id
        '
        Me.recipe_id.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.recipe_id.DataPropertyName = "recipe_id"
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.NullValue = "0"
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.recipe_id.DefaultCellStyle = DataGridViewCellStyle5
        Me.recipe_id.HeaderText = ""
        Me.recipe_id.MinimumWidth = 20
        Me.recipe_id.Name = "recipe_id"
        Me.recipe_id.ReadOnly = True
        Me.recipe_id.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.recipe_id.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.recipe_id.Visible = False
        '
        'recipe_name
        '
        Me.recipe_name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.recipe_name.DataPropertyName = "recipe_name"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.recipe_name.DefaultCellStyle = DataGridViewCellStyle6
        Me.recipe_name.FillWeight = 300.0!
        Me.recipe_name.HeaderText = "Recipe Name"
        Me.recipe_name.MaxInputLength = 250
        Me.recipe_name.Name = "recipe_name"
        Me.recipe_name.ReadOnly = True
        '
        'recipe_group_id
        '
        Me.recipe_group_id.DataPropertyName = "recipe_group_id"
        Me.recipe_group_id.HeaderText = "recipe_group_id"
        Me.recipe_group_id.Name = "recipe_group_id"
        Me.recipe_group_id.ReadOnly = True
        Me.recipe_group_id.Visible = False
        '
        'recipe_group
        '
        Me.recipe_group.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.recipe_group.DataPropertyName = "recipe_group"
        Me.recipe_group.HeaderText = "Group"
        Me.recipe_group.Name = "recipe_group"
        Me.recipe_group.ReadOnly = True
        '
        'user_code
        '
        Me.user_code.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.user_code.DataPropertyName = "user_code"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "N0"
        Me.user_code.DefaultCellStyle = DataGridViewCellStyle7
        Me.user_code.HeaderText = "Creator"
        Me.user_code.MaxInputLength = 6
        Me.user_code.Name = "user_code"
        Me.user_code.ReadOnly = True
        Me.user_code.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.user_code.Visible = False
        '
        'last_user
        '
        Me.last_user.DataPropertyName = "last_user"
        Me.last_user.HeaderText = "Edit by"
        Me.last_user.Name = "last_user"
        Me.last_user.ReadOnly = True
        Me.last_user.Visible = False
        '
        'last_update
        '
        Me.last_update.DataPropertyName = "last_update"
        Me.last_update.HeaderText = "Update"
        Me.last_update.Name = "last_update"
        Me.last_update.ReadOnly = True
        Me.last_update.Visible = False
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.mnuPrint_Selected, Me.MnuPrint_All_Base_Latte, Me.MnuPrint_All_Base_Acqua, Me.mnuPrint_All_Recipe_Ingredients, Me.mnuPrint_All_Recipe_2_Column, Me.mnuPrint_Label, Me.ToolStripMenuItem3, Me.mnuExit})
        Me.FileToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(41, 20)
        Me.FileToolStripMenuItem1.Text = "&Print"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(206, 6)
        '
        'mnuPrint_Selected
        '
        Me.mnuPrint_Selected.Name = "mnuPrint_Selected"
        Me.mnuPrint_Selected.Size = New System.Drawing.Size(209, 22)
        Me.mnuPrint_Selected.Text = "Print Selected Recipe"
        '
        'MnuPrint_All_Base_Latte
        '
        Me.MnuPrint_All_Base_Latte.Name = "MnuPrint_All_Base_Latte"
        Me.MnuPrint_All_Base_Latte.Size = New System.Drawing.Size(209, 22)
        Me.MnuPrint_All_Base_Latte.Text = "Print All Milk Base Recipes"
        '
        'MnuPrint_All_Base_Acqua
        '
        Me.MnuPrint_All_Base_Acqua.Name = "MnuPrint_All_Base_Acqua"
        Me.MnuPrint_All_Base_Acqua.Size = New System.Drawing.Size(209, 22)
        Me.MnuPrint_All_Base_Acqua.Text = "Print All Water Base Recipes"
        '
        'mnuPrint_All_Recipe_Ingredients
        '
        Me.mnuPrint_All_Recipe_Ingredients.Name = "mnuPrint_All_Recipe_Ingredients"
        Me.mnuPrint_All_Recipe_Ingredients.Size = New System.Drawing.Size(209, 22)
        Me.mnuPrint_All_Recipe_Ingredients.Text = "Print Recipes Ingredients"
        '
        'mnuPrint_All_Recipe_2_Column
        '
        Me.mnuPrint_All_Recipe_2_Column.Name = "mnuPrint_All_Recipe_2_Column"
        Me.mnuPrint_All_Recipe_2_Column.Size = New System.Drawing.Size(209, 22)
        Me.mnuPrint_All_Recipe_2_Column.Text = "Print Recipes in Colums"
        '
        'mnuPrint_Label
        '
        Me.mnuPrint_Label.Name = "mnuPrint_Label"
        Me.mnuPrint_Label.Size = New System.Drawing.Size(209, 22)
        Me.mnuPrint_Label.Text = "Print Labels"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(206, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Image = CType(resources.GetObject("mnuExit.Image"), System.Drawing.Image)
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(209, 22)
        Me.mnuExit.Text = "E&xit"
        '
        'Mnu
        '
        Me.Mnu.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.LihatToolStripMenuItem, Me.FileToolStripMenuItem1})
        Me.Mnu.Location = New System.Drawing.Point(0, 0)
        Me.Mnu.Name = "Mnu"
        Me.Mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Mnu.Size = New System.Drawing.Size(694, 24)
        Me.Mnu.TabIndex = 2
        Me.Mnu.Text = "MenuStrip1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Panel1.Controls.Add(Me.cboRecipe_Group)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.Grid)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(694, 473)
        Me.Panel1.TabIndex = 21
        '
        'cboRecipe_Group
        '
        Me.cboRecipe_Group.DisplayMember = "grupo"
        Me.cboRecipe_Group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRecipe_Group.FormattingEnabled = True
        Me.cboRecipe_Group.Items.AddRange(New Object() {"", "Milk Base", "Water Base"})
        Me.cboRecipe_Group.Location = New System.Drawing.Point(592, 0)
        Me.cboRecipe_Group.Name = "cboRecipe_Group"
        Me.cboRecipe_Group.Size = New System.Drawing.Size(102, 21)
        Me.cboRecipe_Group.TabIndex = 79
        '
        'Stampe1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(694, 572)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(ToolStrip1)
        Me.Controls.Add(Me.Mnu)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(22, 0)
        Me.MainMenuStrip = Me.Mnu
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 1000)
        Me.MinimizeBox = False
        Me.Name = "Stampe1"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print"
        ToolStrip1.ResumeLayout(False)
        ToolStrip1.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mnu.ResumeLayout(False)
        Me.Mnu.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TambahBaruToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UbahToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HapusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents KeluarToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LihatToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KonfirmasiHapusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents mnuUser_Information As ToolStripMenuItem
    Friend WithEvents txtName As TextBox
    Friend WithEvents Grid As DataGridView
    Friend WithEvents FileToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents mnuExit As ToolStripMenuItem
    Private WithEvents Mnu As MenuStrip
    Friend WithEvents btnExit As ToolStripButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents cboRecipe_Group As ComboBox
    Friend WithEvents mnuPrint_Selected As ToolStripMenuItem
    Friend WithEvents mnuPrint_All_Recipe_Ingredients As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents mnuPrint_All_Recipe_2_Column As ToolStripMenuItem
    Friend WithEvents mnuPrint_Label As ToolStripMenuItem
    Friend WithEvents MnuPrint_All_Base_Latte As ToolStripMenuItem
    Friend WithEvents MnuPrint_All_Base_Acqua As ToolStripMenuItem
    Friend WithEvents btnPrint_Selected As ToolStripButton
    Friend WithEvents btnPrint_All_Base_Latte As ToolStripButton
    Friend WithEvents btnPrint_All_Base_Acqua As ToolStripButton
    Friend WithEvents btnPrint_All_Recipe_Ingredients As ToolStripButton
    Friend WithEvents btnPrint_Label As ToolStripButton
    Friend WithEvents btnPrint_All_Recipe_2_Column As ToolStripButton
    Friend WithEvents recipe_id As DataGridViewTextBoxColumn
    Friend WithEvents recipe_name As DataGridViewTextBoxColumn
    Friend WithEvents recipe_group_id As DataGridViewTextBoxColumn
    Friend WithEvents recipe_group As DataGridViewTextBoxColumn
    Friend WithEvents user_code As DataGridViewTextBoxColumn
    Friend WithEvents last_user As DataGridViewTextBoxColumn
    Friend WithEvents last_update As DataGridViewTextBoxColumn
End Class
