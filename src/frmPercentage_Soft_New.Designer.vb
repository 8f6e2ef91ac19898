<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPercentage_Soft_New
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPercentage_Soft_New))
        Me.REFCREMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Grid = New System.Windows.Forms.DataGridView()
        Me.range_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.min_slng = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.max_slng = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.min_sugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.max_sugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.min_solid_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.max_solid_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtMin_PAC = New IXVOTIA.txtCur()
        Me.txtMax_PAC = New IXVOTIA.txtCur()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtMin_Fat = New IXVOTIA.txtCur()
        Me.txtMax_Fat = New IXVOTIA.txtCur()
        CType(Me.REFCREMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'REFCREMABindingSource
        '
        Me.REFCREMABindingSource.DataMember = "REF_CREMA"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label1.Location = New System.Drawing.Point(132, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(337, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Percentage of Composition Soft Ice"
        '
        'Grid
        '
        Me.Grid.AllowUserToResizeColumns = False
        Me.Grid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid.BackgroundColor = System.Drawing.Color.LemonChiffon
        Me.Grid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Grid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle69.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle69.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle69.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle69
        Me.Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.range_id, Me.mg, Me.min_slng, Me.max_slng, Me.min_sugar, Me.max_sugar, Me.min_solid_total, Me.max_solid_total})
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle70.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid.DefaultCellStyle = DataGridViewCellStyle70
        Me.Grid.EnableHeadersVisualStyles = False
        Me.Grid.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Grid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Grid.Location = New System.Drawing.Point(21, 47)
        Me.Grid.Margin = New System.Windows.Forms.Padding(2)
        Me.Grid.MultiSelect = False
        Me.Grid.Name = "Grid"
        Me.Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle71.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle71.NullValue = Nothing
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle71
        Me.Grid.RowHeadersVisible = False
        Me.Grid.RowHeadersWidth = 24
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle72.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.RowsDefaultCellStyle = DataGridViewCellStyle72
        Me.Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid.Size = New System.Drawing.Size(506, 383)
        Me.Grid.StandardTab = True
        Me.Grid.TabIndex = 55
        '
        'range_id
        '
        Me.range_id.DataPropertyName = "range_id"
        Me.range_id.HeaderText = "range_id"
        Me.range_id.Name = "range_id"
        Me.range_id.Visible = False
        '
        'mg
        '
        Me.mg.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.mg.DataPropertyName = "mg"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle73.NullValue = "0"
        DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.mg.DefaultCellStyle = DataGridViewCellStyle73
        Me.mg.HeaderText = "MG"
        Me.mg.MaxInputLength = 250
        Me.mg.Name = "mg"
        Me.mg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'min_slng
        '
        Me.min_slng.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.min_slng.DataPropertyName = "min_slng"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle74.Format = "N0"
        DataGridViewCellStyle74.NullValue = "0"
        Me.min_slng.DefaultCellStyle = DataGridViewCellStyle74
        Me.min_slng.HeaderText = "Min SLNG"
        Me.min_slng.MaxInputLength = 12
        Me.min_slng.Name = "min_slng"
        Me.min_slng.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.min_slng.Width = 70
        '
        'max_slng
        '
        Me.max_slng.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.max_slng.DataPropertyName = "max_slng"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle75.NullValue = "0"
        Me.max_slng.DefaultCellStyle = DataGridViewCellStyle75
        Me.max_slng.HeaderText = "Max SLNG"
        Me.max_slng.Name = "max_slng"
        Me.max_slng.Width = 70
        '
        'min_sugar
        '
        Me.min_sugar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.min_sugar.DataPropertyName = "min_sugar"
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle76.NullValue = "0"
        Me.min_sugar.DefaultCellStyle = DataGridViewCellStyle76
        Me.min_sugar.HeaderText = "Min Sugar"
        Me.min_sugar.MaxInputLength = 5
        Me.min_sugar.Name = "min_sugar"
        Me.min_sugar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.min_sugar.Width = 70
        '
        'max_sugar
        '
        Me.max_sugar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.max_sugar.DataPropertyName = "max_sugar"
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle77.Format = "N0"
        DataGridViewCellStyle77.NullValue = "0"
        Me.max_sugar.DefaultCellStyle = DataGridViewCellStyle77
        Me.max_sugar.HeaderText = "Max Sugar"
        Me.max_sugar.MaxInputLength = 12
        Me.max_sugar.Name = "max_sugar"
        Me.max_sugar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.max_sugar.Width = 70
        '
        'min_solid_total
        '
        Me.min_solid_total.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.min_solid_total.DataPropertyName = "min_solid_total"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "##0%"
        DataGridViewCellStyle1.NullValue = "0"
        Me.min_solid_total.DefaultCellStyle = DataGridViewCellStyle1
        Me.min_solid_total.HeaderText = "Min Solid Total"
        Me.min_solid_total.MaxInputLength = 9
        Me.min_solid_total.Name = "min_solid_total"
        Me.min_solid_total.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.min_solid_total.Width = 85
        '
        'max_solid_total
        '
        Me.max_solid_total.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.max_solid_total.DataPropertyName = "max_solid_total"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.NullValue = "0"
        Me.max_solid_total.DefaultCellStyle = DataGridViewCellStyle2
        Me.max_solid_total.HeaderText = "Max Solid Total"
        Me.max_solid_total.Name = "max_solid_total"
        Me.max_solid_total.Width = 85
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(695, 407)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(74, 23)
        Me.btnCancel.TabIndex = 77
        Me.btnCancel.Text = "Exit"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(590, 407)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(74, 23)
        Me.btnSave.TabIndex = 76
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(121, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Max"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Min"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtMin_PAC)
        Me.GroupBox1.Controls.Add(Me.txtMax_PAC)
        Me.GroupBox1.Location = New System.Drawing.Point(557, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(227, 57)
        Me.GroupBox1.TabIndex = 79
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PAC"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "Min"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(121, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Max"
        '
        'txtMin_PAC
        '
        Me.txtMin_PAC.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMin_PAC.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMin_PAC.Location = New System.Drawing.Point(48, 25)
        Me.txtMin_PAC.MaxLength = 0
        Me.txtMin_PAC.Name = "txtMin_PAC"
        Me.txtMin_PAC.Size = New System.Drawing.Size(55, 20)
        Me.txtMin_PAC.strFormat = Nothing
        Me.txtMin_PAC.TabIndex = 75
        '
        'txtMax_PAC
        '
        Me.txtMax_PAC.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMax_PAC.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMax_PAC.Location = New System.Drawing.Point(157, 25)
        Me.txtMax_PAC.MaxLength = 0
        Me.txtMax_PAC.Name = "txtMax_PAC"
        Me.txtMax_PAC.Size = New System.Drawing.Size(55, 20)
        Me.txtMax_PAC.strFormat = Nothing
        Me.txtMax_PAC.TabIndex = 76
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtMin_Fat)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.txtMax_Fat)
        Me.GroupBox5.Location = New System.Drawing.Point(557, 138)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(227, 57)
        Me.GroupBox5.TabIndex = 80
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fat"
        '
        'txtMin_Fat
        '
        Me.txtMin_Fat.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMin_Fat.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMin_Fat.Location = New System.Drawing.Point(47, 23)
        Me.txtMin_Fat.MaxLength = 0
        Me.txtMin_Fat.Name = "txtMin_Fat"
        Me.txtMin_Fat.Size = New System.Drawing.Size(55, 20)
        Me.txtMin_Fat.strFormat = Nothing
        Me.txtMin_Fat.TabIndex = 75
        '
        'txtMax_Fat
        '
        Me.txtMax_Fat.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMax_Fat.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMax_Fat.Location = New System.Drawing.Point(157, 23)
        Me.txtMax_Fat.MaxLength = 0
        Me.txtMax_Fat.Name = "txtMax_Fat"
        Me.txtMax_Fat.Size = New System.Drawing.Size(55, 20)
        Me.txtMax_Fat.strFormat = Nothing
        Me.txtMax_Fat.TabIndex = 76
        '
        'frmPercentage_Soft_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(808, 444)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPercentage_Soft_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Percentage"
        CType(Me.REFCREMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents REFCREMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SngminDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SngmaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AzminDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AzmaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StminDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StmaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Grid As System.Windows.Forms.DataGridView
    Friend WithEvents txtMax_PAC As txtCur
   Friend WithEvents txtMin_PAC As txtCur
   Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents range_id As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mg As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents min_slng As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents max_slng As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents min_sugar As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents max_sugar As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents min_solid_total As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents max_solid_total As Windows.Forms.DataGridViewTextBoxColumn
   Friend WithEvents txtMax_Fat As txtCur
   Friend WithEvents txtMin_Fat As txtCur
   Friend WithEvents Label8 As Windows.Forms.Label
   Friend WithEvents Label9 As Windows.Forms.Label
   Friend WithEvents GroupBox1 As Windows.Forms.GroupBox
   Friend WithEvents GroupBox5 As Windows.Forms.GroupBox
   Friend WithEvents Label2 As Windows.Forms.Label
   Friend WithEvents Label3 As Windows.Forms.Label
End Class
