Partial Class frmRecipe_New
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla usando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecipe_New))
        Me.PictureFrame1 = New System.Windows.Forms.PictureBox()
        Me.TxtId = New System.Windows.Forms.TextBox()
        Me.txtRecipe_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnRecalculate = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSave_Add_New = New System.Windows.Forms.Button()
        Me.lblPercent_Overrun_Optimal = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblPercent_Max_Overrun = New System.Windows.Forms.Label()
        Me.lblTemperature_Display = New System.Windows.Forms.Label()
        Me.label = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblFDR_POD = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblPercent_Max_SLNG = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblMax_PAC = New System.Windows.Forms.Label()
        Me.lblMax_Solid_Total = New System.Windows.Forms.Label()
        Me.lblMax_SLNG = New System.Windows.Forms.Label()
        Me.lblMax_Fat = New System.Windows.Forms.Label()
        Me.lblMax_Sugar = New System.Windows.Forms.Label()
        Me.lblMin_PAC = New System.Windows.Forms.Label()
        Me.lblMin_Solid_Total = New System.Windows.Forms.Label()
        Me.lblMin_SLNG = New System.Windows.Forms.Label()
        Me.lblMin_Fat = New System.Windows.Forms.Label()
        Me.lblMin_Sugar = New System.Windows.Forms.Label()
        Me.lblTotal_PAC = New System.Windows.Forms.Label()
        Me.lblTotal_Solid_Total = New System.Windows.Forms.Label()
        Me.lblTotal_SLNG = New System.Windows.Forms.Label()
        Me.lblTotal_Fat = New System.Windows.Forms.Label()
        Me.lblTotal_Sugar = New System.Windows.Forms.Label()
        Me.lblAD_PAC = New System.Windows.Forms.Label()
        Me.lblAD_Solid_Total = New System.Windows.Forms.Label()
        Me.lblAD_Sugar = New System.Windows.Forms.Label()
        Me.lblAD_SLNG = New System.Windows.Forms.Label()
        Me.lblAD_Fat = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd_Ingredient = New System.Windows.Forms.Button()
        Me.txtTotal_Recalculate = New IXVOTIA.txtCur()
        Me.txtTotal_Qty = New IXVOTIA.txtCur()
        Me.txtTotal_Percentage = New IXVOTIA.txtCur()
        Me.txtTotal_Sugar = New IXVOTIA.txtCur()
        Me.txtTotal_Fat = New IXVOTIA.txtCur()
        Me.txtTotal_SLNG = New IXVOTIA.txtCur()
        Me.txtTotal_Other_Solid = New IXVOTIA.txtCur()
        Me.txtTotal_Solid_Total = New IXVOTIA.txtCur()
        Me.txtTotal_PAC = New IXVOTIA.txtCur()
        Me.Grid = New System.Windows.Forms.DataGridView()
        Me.ingredient_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ingredient_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.percentage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.slng = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.other_solid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.solid_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.recalculate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fdr_pod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCost_per_KG = New IXVOTIA.txtCur()
        Me.Grid2 = New System.Windows.Forms.DataGridView()
        Me.ingredient_id2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit_cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNotice = New System.Windows.Forms.TextBox()
        Me.cboRecipe_Group = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblFreeWater = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblTotal_PAC_Absolute = New System.Windows.Forms.Label()
        Me.lblAD_PAC_Absolute = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnSave_As = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblGlucidi_KCal = New System.Windows.Forms.Label()
        Me.lblProteine_KCal = New System.Windows.Forms.Label()
        Me.lblGrassi_KCal = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblKJoule = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTotale_KCal = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblGlucidi_Percent = New System.Windows.Forms.Label()
        Me.lblProteine_Percent = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblGrassi_Percent = New System.Windows.Forms.Label()
        Me.txtRecalculate = New IXVOTIA.txtCur()
        CType(Me.PictureFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PictureFrame1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureFrame1
        '
        Me.PictureFrame1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureFrame1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureFrame1.Controls.Add(Me.TxtId)
        Me.PictureFrame1.Location = New System.Drawing.Point(12, 25)
        Me.PictureFrame1.Name = "PictureFrame1"
        Me.PictureFrame1.Size = New System.Drawing.Size(1048, 50)
        Me.PictureFrame1.TabIndex = 8
        Me.PictureFrame1.TabStop = False
        '
        'TxtId
        '
        Me.TxtId.BackColor = System.Drawing.SystemColors.Window
        Me.TxtId.Enabled = False
        Me.TxtId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtId.Location = New System.Drawing.Point(704, 4410)
        Me.TxtId.Name = "TxtId"
        Me.TxtId.Size = New System.Drawing.Size(13, 20)
        Me.TxtId.TabIndex = 12
        Me.TxtId.Visible = False
        '
        'txtRecipe_Name
        '
        Me.txtRecipe_Name.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecipe_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipe_Name.Location = New System.Drawing.Point(111, 39)
        Me.txtRecipe_Name.Name = "txtRecipe_Name"
        Me.txtRecipe_Name.Size = New System.Drawing.Size(316, 20)
        Me.txtRecipe_Name.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(742, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "New Quantity gr."
        '
        'btnRecalculate
        '
        Me.btnRecalculate.Location = New System.Drawing.Point(960, 39)
        Me.btnRecalculate.Name = "btnRecalculate"
        Me.btnRecalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnRecalculate.TabIndex = 2
        Me.btnRecalculate.Text = "Calculate"
        Me.btnRecalculate.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Recipe"
        '
        'btnSave_Add_New
        '
        Me.btnSave_Add_New.Location = New System.Drawing.Point(691, 670)
        Me.btnSave_Add_New.Name = "btnSave_Add_New"
        Me.btnSave_Add_New.Size = New System.Drawing.Size(138, 23)
        Me.btnSave_Add_New.TabIndex = 8
        Me.btnSave_Add_New.Text = "Save && Add New"
        Me.btnSave_Add_New.UseVisualStyleBackColor = True
        '
        'lblPercent_Overrun_Optimal
        '
        Me.lblPercent_Overrun_Optimal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPercent_Overrun_Optimal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent_Overrun_Optimal.Location = New System.Drawing.Point(157, 104)
        Me.lblPercent_Overrun_Optimal.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblPercent_Overrun_Optimal.Name = "lblPercent_Overrun_Optimal"
        Me.lblPercent_Overrun_Optimal.Size = New System.Drawing.Size(74, 17)
        Me.lblPercent_Overrun_Optimal.TabIndex = 74
        Me.lblPercent_Overrun_Optimal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Location = New System.Drawing.Point(12, 16)
        Me.Label34.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(139, 18)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "Display Temperature"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent_Max_Overrun
        '
        Me.lblPercent_Max_Overrun.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPercent_Max_Overrun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent_Max_Overrun.Location = New System.Drawing.Point(157, 82)
        Me.lblPercent_Max_Overrun.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblPercent_Max_Overrun.Name = "lblPercent_Max_Overrun"
        Me.lblPercent_Max_Overrun.Size = New System.Drawing.Size(74, 17)
        Me.lblPercent_Max_Overrun.TabIndex = 73
        Me.lblPercent_Max_Overrun.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTemperature_Display
        '
        Me.lblTemperature_Display.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTemperature_Display.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTemperature_Display.Location = New System.Drawing.Point(157, 16)
        Me.lblTemperature_Display.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblTemperature_Display.Name = "lblTemperature_Display"
        Me.lblTemperature_Display.Size = New System.Drawing.Size(74, 17)
        Me.lblTemperature_Display.TabIndex = 70
        Me.lblTemperature_Display.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'label
        '
        Me.label.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label.BackColor = System.Drawing.Color.LemonChiffon
        Me.label.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.label.Location = New System.Drawing.Point(12, 60)
        Me.label.Name = "label"
        Me.label.Size = New System.Drawing.Size(139, 19)
        Me.label.TabIndex = 46
        Me.label.Text = "% Max MSNF"
        Me.label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Location = New System.Drawing.Point(12, 82)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(139, 19)
        Me.Label35.TabIndex = 47
        Me.Label35.Text = "% Max Overrun "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFDR_POD
        '
        Me.lblFDR_POD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFDR_POD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFDR_POD.Location = New System.Drawing.Point(157, 38)
        Me.lblFDR_POD.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblFDR_POD.Name = "lblFDR_POD"
        Me.lblFDR_POD.Size = New System.Drawing.Size(74, 17)
        Me.lblFDR_POD.TabIndex = 71
        Me.lblFDR_POD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Location = New System.Drawing.Point(12, 38)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(139, 19)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "FDR/POD"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercent_Max_SLNG
        '
        Me.lblPercent_Max_SLNG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPercent_Max_SLNG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPercent_Max_SLNG.Location = New System.Drawing.Point(157, 60)
        Me.lblPercent_Max_SLNG.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblPercent_Max_SLNG.Name = "lblPercent_Max_SLNG"
        Me.lblPercent_Max_SLNG.Size = New System.Drawing.Size(74, 17)
        Me.lblPercent_Max_SLNG.TabIndex = 72
        Me.lblPercent_Max_SLNG.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(12, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(139, 19)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "% Overrun Optimal"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(844, 670)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(107, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblMax_PAC
        '
        Me.lblMax_PAC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMax_PAC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMax_PAC.Location = New System.Drawing.Point(402, 147)
        Me.lblMax_PAC.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMax_PAC.Name = "lblMax_PAC"
        Me.lblMax_PAC.Size = New System.Drawing.Size(74, 20)
        Me.lblMax_PAC.TabIndex = 69
        Me.lblMax_PAC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMax_Solid_Total
        '
        Me.lblMax_Solid_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMax_Solid_Total.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMax_Solid_Total.Location = New System.Drawing.Point(402, 122)
        Me.lblMax_Solid_Total.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMax_Solid_Total.Name = "lblMax_Solid_Total"
        Me.lblMax_Solid_Total.Size = New System.Drawing.Size(74, 20)
        Me.lblMax_Solid_Total.TabIndex = 68
        Me.lblMax_Solid_Total.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMax_SLNG
        '
        Me.lblMax_SLNG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMax_SLNG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMax_SLNG.Location = New System.Drawing.Point(402, 95)
        Me.lblMax_SLNG.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMax_SLNG.Name = "lblMax_SLNG"
        Me.lblMax_SLNG.Size = New System.Drawing.Size(74, 20)
        Me.lblMax_SLNG.TabIndex = 67
        Me.lblMax_SLNG.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMax_Fat
        '
        Me.lblMax_Fat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMax_Fat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMax_Fat.Location = New System.Drawing.Point(402, 69)
        Me.lblMax_Fat.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMax_Fat.Name = "lblMax_Fat"
        Me.lblMax_Fat.Size = New System.Drawing.Size(74, 20)
        Me.lblMax_Fat.TabIndex = 66
        Me.lblMax_Fat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMax_Sugar
        '
        Me.lblMax_Sugar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMax_Sugar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMax_Sugar.Location = New System.Drawing.Point(402, 44)
        Me.lblMax_Sugar.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMax_Sugar.Name = "lblMax_Sugar"
        Me.lblMax_Sugar.Size = New System.Drawing.Size(74, 20)
        Me.lblMax_Sugar.TabIndex = 65
        Me.lblMax_Sugar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMin_PAC
        '
        Me.lblMin_PAC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMin_PAC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMin_PAC.Location = New System.Drawing.Point(322, 147)
        Me.lblMin_PAC.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMin_PAC.Name = "lblMin_PAC"
        Me.lblMin_PAC.Size = New System.Drawing.Size(74, 20)
        Me.lblMin_PAC.TabIndex = 64
        Me.lblMin_PAC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMin_Solid_Total
        '
        Me.lblMin_Solid_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMin_Solid_Total.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMin_Solid_Total.Location = New System.Drawing.Point(322, 122)
        Me.lblMin_Solid_Total.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMin_Solid_Total.Name = "lblMin_Solid_Total"
        Me.lblMin_Solid_Total.Size = New System.Drawing.Size(74, 20)
        Me.lblMin_Solid_Total.TabIndex = 63
        Me.lblMin_Solid_Total.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMin_SLNG
        '
        Me.lblMin_SLNG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMin_SLNG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMin_SLNG.Location = New System.Drawing.Point(322, 95)
        Me.lblMin_SLNG.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMin_SLNG.Name = "lblMin_SLNG"
        Me.lblMin_SLNG.Size = New System.Drawing.Size(74, 20)
        Me.lblMin_SLNG.TabIndex = 62
        Me.lblMin_SLNG.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMin_Fat
        '
        Me.lblMin_Fat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMin_Fat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMin_Fat.Location = New System.Drawing.Point(322, 69)
        Me.lblMin_Fat.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMin_Fat.Name = "lblMin_Fat"
        Me.lblMin_Fat.Size = New System.Drawing.Size(74, 20)
        Me.lblMin_Fat.TabIndex = 61
        Me.lblMin_Fat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMin_Sugar
        '
        Me.lblMin_Sugar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMin_Sugar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMin_Sugar.Location = New System.Drawing.Point(322, 44)
        Me.lblMin_Sugar.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblMin_Sugar.Name = "lblMin_Sugar"
        Me.lblMin_Sugar.Size = New System.Drawing.Size(74, 20)
        Me.lblMin_Sugar.TabIndex = 60
        Me.lblMin_Sugar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTotal_PAC
        '
        Me.lblTotal_PAC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal_PAC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal_PAC.Location = New System.Drawing.Point(230, 147)
        Me.lblTotal_PAC.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblTotal_PAC.Name = "lblTotal_PAC"
        Me.lblTotal_PAC.Size = New System.Drawing.Size(74, 20)
        Me.lblTotal_PAC.TabIndex = 59
        Me.lblTotal_PAC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTotal_Solid_Total
        '
        Me.lblTotal_Solid_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal_Solid_Total.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal_Solid_Total.Location = New System.Drawing.Point(230, 122)
        Me.lblTotal_Solid_Total.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblTotal_Solid_Total.Name = "lblTotal_Solid_Total"
        Me.lblTotal_Solid_Total.Size = New System.Drawing.Size(74, 20)
        Me.lblTotal_Solid_Total.TabIndex = 58
        Me.lblTotal_Solid_Total.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTotal_SLNG
        '
        Me.lblTotal_SLNG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal_SLNG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal_SLNG.Location = New System.Drawing.Point(230, 95)
        Me.lblTotal_SLNG.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblTotal_SLNG.Name = "lblTotal_SLNG"
        Me.lblTotal_SLNG.Size = New System.Drawing.Size(74, 20)
        Me.lblTotal_SLNG.TabIndex = 57
        Me.lblTotal_SLNG.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTotal_Fat
        '
        Me.lblTotal_Fat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal_Fat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal_Fat.Location = New System.Drawing.Point(230, 69)
        Me.lblTotal_Fat.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblTotal_Fat.Name = "lblTotal_Fat"
        Me.lblTotal_Fat.Size = New System.Drawing.Size(74, 20)
        Me.lblTotal_Fat.TabIndex = 56
        Me.lblTotal_Fat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTotal_Sugar
        '
        Me.lblTotal_Sugar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal_Sugar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal_Sugar.Location = New System.Drawing.Point(230, 44)
        Me.lblTotal_Sugar.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblTotal_Sugar.Name = "lblTotal_Sugar"
        Me.lblTotal_Sugar.Size = New System.Drawing.Size(74, 20)
        Me.lblTotal_Sugar.TabIndex = 55
        Me.lblTotal_Sugar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAD_PAC
        '
        Me.lblAD_PAC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAD_PAC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAD_PAC.Location = New System.Drawing.Point(169, 147)
        Me.lblAD_PAC.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblAD_PAC.Name = "lblAD_PAC"
        Me.lblAD_PAC.Size = New System.Drawing.Size(55, 20)
        Me.lblAD_PAC.TabIndex = 54
        Me.lblAD_PAC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAD_Solid_Total
        '
        Me.lblAD_Solid_Total.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAD_Solid_Total.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAD_Solid_Total.Location = New System.Drawing.Point(169, 122)
        Me.lblAD_Solid_Total.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblAD_Solid_Total.Name = "lblAD_Solid_Total"
        Me.lblAD_Solid_Total.Size = New System.Drawing.Size(55, 20)
        Me.lblAD_Solid_Total.TabIndex = 53
        Me.lblAD_Solid_Total.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAD_Sugar
        '
        Me.lblAD_Sugar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAD_Sugar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAD_Sugar.Location = New System.Drawing.Point(169, 43)
        Me.lblAD_Sugar.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblAD_Sugar.Name = "lblAD_Sugar"
        Me.lblAD_Sugar.Size = New System.Drawing.Size(55, 20)
        Me.lblAD_Sugar.TabIndex = 50
        Me.lblAD_Sugar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAD_SLNG
        '
        Me.lblAD_SLNG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAD_SLNG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAD_SLNG.Location = New System.Drawing.Point(169, 95)
        Me.lblAD_SLNG.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblAD_SLNG.Name = "lblAD_SLNG"
        Me.lblAD_SLNG.Size = New System.Drawing.Size(55, 20)
        Me.lblAD_SLNG.TabIndex = 52
        Me.lblAD_SLNG.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAD_Fat
        '
        Me.lblAD_Fat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAD_Fat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAD_Fat.Location = New System.Drawing.Point(169, 70)
        Me.lblAD_Fat.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblAD_Fat.Name = "lblAD_Fat"
        Me.lblAD_Fat.Size = New System.Drawing.Size(55, 20)
        Me.lblAD_Fat.TabIndex = 51
        Me.lblAD_Fat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.BackColor = System.Drawing.Color.LightGreen
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Location = New System.Drawing.Point(99, 201)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(250, 17)
        Me.Label29.TabIndex = 49
        Me.Label29.Text = "A = Low   D = Excessive   R = Regular"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Location = New System.Drawing.Point(8, 147)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(157, 20)
        Me.Label28.TabIndex = 48
        Me.Label28.Text = "PAC Relative"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(157, 15)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "Values in the Recipe"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BackColor = System.Drawing.Color.LightGreen
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(322, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(74, 15)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "Minimum"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Location = New System.Drawing.Point(8, 122)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(157, 20)
        Me.Label27.TabIndex = 47
        Me.Label27.Text = "Total of Solids"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(230, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 15)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "Total"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Location = New System.Drawing.Point(8, 95)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(157, 20)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "MSNF"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Location = New System.Drawing.Point(8, 43)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(157, 20)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Sugars"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BackColor = System.Drawing.Color.DarkOrange
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(402, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 15)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "Maximum"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Location = New System.Drawing.Point(8, 69)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(157, 20)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "Fat"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(171, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 15)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "A/D/R"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(227, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "Total"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.btnAdd_Ingredient)
        Me.GroupBox1.Controls.Add(Me.txtTotal_Recalculate)
        Me.GroupBox1.Controls.Add(Me.txtTotal_Qty)
        Me.GroupBox1.Controls.Add(Me.txtTotal_Percentage)
        Me.GroupBox1.Controls.Add(Me.txtTotal_Sugar)
        Me.GroupBox1.Controls.Add(Me.txtTotal_Fat)
        Me.GroupBox1.Controls.Add(Me.txtTotal_SLNG)
        Me.GroupBox1.Controls.Add(Me.txtTotal_Other_Solid)
        Me.GroupBox1.Controls.Add(Me.txtTotal_Solid_Total)
        Me.GroupBox1.Controls.Add(Me.txtTotal_PAC)
        Me.GroupBox1.Controls.Add(Me.Grid)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(852, 372)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mix Calculation"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(201, 23)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(164, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Delete Selected Row"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd_Ingredient
        '
        Me.btnAdd_Ingredient.Location = New System.Drawing.Point(8, 23)
        Me.btnAdd_Ingredient.Name = "btnAdd_Ingredient"
        Me.btnAdd_Ingredient.Size = New System.Drawing.Size(129, 23)
        Me.btnAdd_Ingredient.TabIndex = 3
        Me.btnAdd_Ingredient.Text = "Add Ingredient"
        Me.btnAdd_Ingredient.UseVisualStyleBackColor = True
        '
        'txtTotal_Recalculate
        '
        Me.txtTotal_Recalculate.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_Recalculate.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_Recalculate.Enabled = False
        Me.txtTotal_Recalculate.Location = New System.Drawing.Point(777, 341)
        Me.txtTotal_Recalculate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_Recalculate.MaxLength = 0
        Me.txtTotal_Recalculate.Name = "txtTotal_Recalculate"
        Me.txtTotal_Recalculate.Size = New System.Drawing.Size(70, 20)
        Me.txtTotal_Recalculate.strFormat = Nothing
        Me.txtTotal_Recalculate.TabIndex = 75
        '
        'txtTotal_Qty
        '
        Me.txtTotal_Qty.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_Qty.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_Qty.Enabled = False
        Me.txtTotal_Qty.Location = New System.Drawing.Point(267, 341)
        Me.txtTotal_Qty.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_Qty.MaxLength = 0
        Me.txtTotal_Qty.Name = "txtTotal_Qty"
        Me.txtTotal_Qty.Size = New System.Drawing.Size(70, 20)
        Me.txtTotal_Qty.strFormat = Nothing
        Me.txtTotal_Qty.TabIndex = 74
        '
        'txtTotal_Percentage
        '
        Me.txtTotal_Percentage.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_Percentage.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_Percentage.Enabled = False
        Me.txtTotal_Percentage.Location = New System.Drawing.Point(337, 341)
        Me.txtTotal_Percentage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_Percentage.MaxLength = 0
        Me.txtTotal_Percentage.Name = "txtTotal_Percentage"
        Me.txtTotal_Percentage.Size = New System.Drawing.Size(60, 20)
        Me.txtTotal_Percentage.strFormat = Nothing
        Me.txtTotal_Percentage.TabIndex = 73
        '
        'txtTotal_Sugar
        '
        Me.txtTotal_Sugar.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_Sugar.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_Sugar.Enabled = False
        Me.txtTotal_Sugar.Location = New System.Drawing.Point(397, 341)
        Me.txtTotal_Sugar.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_Sugar.MaxLength = 0
        Me.txtTotal_Sugar.Name = "txtTotal_Sugar"
        Me.txtTotal_Sugar.Size = New System.Drawing.Size(60, 20)
        Me.txtTotal_Sugar.strFormat = Nothing
        Me.txtTotal_Sugar.TabIndex = 72
        '
        'txtTotal_Fat
        '
        Me.txtTotal_Fat.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_Fat.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_Fat.Enabled = False
        Me.txtTotal_Fat.Location = New System.Drawing.Point(457, 341)
        Me.txtTotal_Fat.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_Fat.MaxLength = 0
        Me.txtTotal_Fat.Name = "txtTotal_Fat"
        Me.txtTotal_Fat.Size = New System.Drawing.Size(60, 20)
        Me.txtTotal_Fat.strFormat = Nothing
        Me.txtTotal_Fat.TabIndex = 71
        '
        'txtTotal_SLNG
        '
        Me.txtTotal_SLNG.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_SLNG.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_SLNG.Enabled = False
        Me.txtTotal_SLNG.Location = New System.Drawing.Point(517, 341)
        Me.txtTotal_SLNG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_SLNG.MaxLength = 0
        Me.txtTotal_SLNG.Name = "txtTotal_SLNG"
        Me.txtTotal_SLNG.Size = New System.Drawing.Size(60, 20)
        Me.txtTotal_SLNG.strFormat = Nothing
        Me.txtTotal_SLNG.TabIndex = 70
        '
        'txtTotal_Other_Solid
        '
        Me.txtTotal_Other_Solid.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_Other_Solid.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_Other_Solid.Enabled = False
        Me.txtTotal_Other_Solid.Location = New System.Drawing.Point(577, 341)
        Me.txtTotal_Other_Solid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_Other_Solid.MaxLength = 0
        Me.txtTotal_Other_Solid.Name = "txtTotal_Other_Solid"
        Me.txtTotal_Other_Solid.Size = New System.Drawing.Size(70, 20)
        Me.txtTotal_Other_Solid.strFormat = Nothing
        Me.txtTotal_Other_Solid.TabIndex = 69
        '
        'txtTotal_Solid_Total
        '
        Me.txtTotal_Solid_Total.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_Solid_Total.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_Solid_Total.Enabled = False
        Me.txtTotal_Solid_Total.Location = New System.Drawing.Point(647, 341)
        Me.txtTotal_Solid_Total.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_Solid_Total.MaxLength = 0
        Me.txtTotal_Solid_Total.Name = "txtTotal_Solid_Total"
        Me.txtTotal_Solid_Total.Size = New System.Drawing.Size(70, 20)
        Me.txtTotal_Solid_Total.strFormat = Nothing
        Me.txtTotal_Solid_Total.TabIndex = 68
        '
        'txtTotal_PAC
        '
        Me.txtTotal_PAC.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTotal_PAC.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal_PAC.Enabled = False
        Me.txtTotal_PAC.Location = New System.Drawing.Point(717, 341)
        Me.txtTotal_PAC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotal_PAC.MaxLength = 0
        Me.txtTotal_PAC.Name = "txtTotal_PAC"
        Me.txtTotal_PAC.Size = New System.Drawing.Size(60, 20)
        Me.txtTotal_PAC.strFormat = Nothing
        Me.txtTotal_PAC.TabIndex = 67
        '
        'Grid
        '
        Me.Grid.AllowUserToAddRows = False
        Me.Grid.AllowUserToResizeColumns = False
        Me.Grid.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid.BackgroundColor = System.Drawing.Color.LemonChiffon
        Me.Grid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Grid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.Grid.ColumnHeadersHeight = 34
        Me.Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ingredient_id, Me.ingredient_name, Me.qty, Me.percentage, Me.sugar, Me.fat, Me.slng, Me.other_solid, Me.solid_total, Me.pac, Me.recalculate, Me.fdr_pod})
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid.DefaultCellStyle = DataGridViewCellStyle32
        Me.Grid.EnableHeadersVisualStyles = False
        Me.Grid.GridColor = System.Drawing.Color.Chocolate
        Me.Grid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Grid.Location = New System.Drawing.Point(8, 63)
        Me.Grid.Margin = New System.Windows.Forms.Padding(2)
        Me.Grid.MultiSelect = False
        Me.Grid.Name = "Grid"
        Me.Grid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.NullValue = Nothing
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.RowHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.Grid.RowHeadersVisible = False
        Me.Grid.RowHeadersWidth = 24
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid.RowsDefaultCellStyle = DataGridViewCellStyle34
        Me.Grid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid.Size = New System.Drawing.Size(839, 278)
        Me.Grid.StandardTab = True
        Me.Grid.TabIndex = 5
        '
        'ingredient_id
        '
        Me.ingredient_id.DataPropertyName = "ingredient_id"
        Me.ingredient_id.HeaderText = "ingredient_id"
        Me.ingredient_id.MinimumWidth = 8
        Me.ingredient_id.Name = "ingredient_id"
        Me.ingredient_id.Visible = False
        Me.ingredient_id.Width = 150
        '
        'ingredient_name
        '
        Me.ingredient_name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ingredient_name.DataPropertyName = "ingredient_name"
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ingredient_name.DefaultCellStyle = DataGridViewCellStyle35
        Me.ingredient_name.HeaderText = "Ingredient"
        Me.ingredient_name.MaxInputLength = 250
        Me.ingredient_name.MinimumWidth = 8
        Me.ingredient_name.Name = "ingredient_name"
        Me.ingredient_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'qty
        '
        Me.qty.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.qty.DataPropertyName = "qty"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N0"
        DataGridViewCellStyle36.NullValue = "0"
        Me.qty.DefaultCellStyle = DataGridViewCellStyle36
        Me.qty.HeaderText = "Quantity/gr."
        Me.qty.MaxInputLength = 12
        Me.qty.MinimumWidth = 8
        Me.qty.Name = "qty"
        Me.qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.qty.Width = 70
        '
        'percentage
        '
        Me.percentage.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.percentage.DataPropertyName = "percentage"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle37.NullValue = "0"
        Me.percentage.DefaultCellStyle = DataGridViewCellStyle37
        Me.percentage.HeaderText = "Perc. %"
        Me.percentage.MinimumWidth = 8
        Me.percentage.Name = "percentage"
        Me.percentage.ReadOnly = True
        Me.percentage.Width = 60
        '
        'sugar
        '
        Me.sugar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.sugar.DataPropertyName = "sugar"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle38.NullValue = "0"
        Me.sugar.DefaultCellStyle = DataGridViewCellStyle38
        Me.sugar.HeaderText = "Sugar"
        Me.sugar.MaxInputLength = 5
        Me.sugar.MinimumWidth = 8
        Me.sugar.Name = "sugar"
        Me.sugar.ReadOnly = True
        Me.sugar.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.sugar.Width = 60
        '
        'fat
        '
        Me.fat.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.fat.DataPropertyName = "fat"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "N0"
        DataGridViewCellStyle39.NullValue = "0"
        Me.fat.DefaultCellStyle = DataGridViewCellStyle39
        Me.fat.HeaderText = "Fat"
        Me.fat.MaxInputLength = 12
        Me.fat.MinimumWidth = 8
        Me.fat.Name = "fat"
        Me.fat.ReadOnly = True
        Me.fat.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.fat.Width = 60
        '
        'slng
        '
        Me.slng.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.slng.DataPropertyName = "slng"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "##0%"
        DataGridViewCellStyle40.NullValue = "0"
        Me.slng.DefaultCellStyle = DataGridViewCellStyle40
        Me.slng.HeaderText = "MSNF"
        Me.slng.MaxInputLength = 9
        Me.slng.MinimumWidth = 8
        Me.slng.Name = "slng"
        Me.slng.ReadOnly = True
        Me.slng.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.slng.Width = 60
        '
        'other_solid
        '
        Me.other_solid.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.other_solid.DataPropertyName = "other_solid"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.NullValue = "0"
        Me.other_solid.DefaultCellStyle = DataGridViewCellStyle1
        Me.other_solid.HeaderText = "O.S."
        Me.other_solid.MinimumWidth = 8
        Me.other_solid.Name = "other_solid"
        Me.other_solid.ReadOnly = True
        Me.other_solid.Width = 70
        '
        'solid_total
        '
        Me.solid_total.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.solid_total.DataPropertyName = "solid_total"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = "0"
        Me.solid_total.DefaultCellStyle = DataGridViewCellStyle2
        Me.solid_total.HeaderText = "Total Solids"
        Me.solid_total.MaxInputLength = 12
        Me.solid_total.MinimumWidth = 8
        Me.solid_total.Name = "solid_total"
        Me.solid_total.ReadOnly = True
        Me.solid_total.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.solid_total.Width = 70
        '
        'pac
        '
        Me.pac.DataPropertyName = "pac"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.NullValue = "0"
        Me.pac.DefaultCellStyle = DataGridViewCellStyle3
        Me.pac.HeaderText = "PAC"
        Me.pac.MinimumWidth = 8
        Me.pac.Name = "pac"
        Me.pac.ReadOnly = True
        Me.pac.Width = 60
        '
        'recalculate
        '
        Me.recalculate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.recalculate.DataPropertyName = "recalculate"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.NullValue = "0"
        Me.recalculate.DefaultCellStyle = DataGridViewCellStyle4
        Me.recalculate.HeaderText = "Recalculation"
        Me.recalculate.MinimumWidth = 8
        Me.recalculate.Name = "recalculate"
        Me.recalculate.Width = 70
        '
        'fdr_pod
        '
        Me.fdr_pod.DataPropertyName = "fdr_pod"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.NullValue = "0"
        Me.fdr_pod.DefaultCellStyle = DataGridViewCellStyle5
        Me.fdr_pod.HeaderText = "FDR/POD"
        Me.fdr_pod.MinimumWidth = 8
        Me.fdr_pod.Name = "fdr_pod"
        Me.fdr_pod.ReadOnly = True
        Me.fdr_pod.Visible = False
        Me.fdr_pod.Width = 150
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtCost_per_KG)
        Me.GroupBox2.Controls.Add(Me.Grid2)
        Me.GroupBox2.Location = New System.Drawing.Point(873, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 372)
        Me.GroupBox2.TabIndex = 67
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cost Analysis"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(13, 348)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Cost per Kg"
        '
        'txtCost_per_KG
        '
        Me.txtCost_per_KG.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCost_per_KG.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCost_per_KG.Enabled = False
        Me.txtCost_per_KG.Location = New System.Drawing.Point(99, 346)
        Me.txtCost_per_KG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtCost_per_KG.MaxLength = 0
        Me.txtCost_per_KG.Name = "txtCost_per_KG"
        Me.txtCost_per_KG.Size = New System.Drawing.Size(91, 20)
        Me.txtCost_per_KG.strFormat = Nothing
        Me.txtCost_per_KG.TabIndex = 68
        '
        'Grid2
        '
        Me.Grid2.AllowUserToAddRows = False
        Me.Grid2.AllowUserToResizeColumns = False
        Me.Grid2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid2.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.Grid2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Grid2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid2.ColumnHeadersHeight = 34
        Me.Grid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ingredient_id2, Me.unit_cost, Me.amount})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Orange
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid2.DefaultCellStyle = DataGridViewCellStyle7
        Me.Grid2.EnableHeadersVisualStyles = False
        Me.Grid2.GridColor = System.Drawing.Color.Chocolate
        Me.Grid2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Grid2.Location = New System.Drawing.Point(12, 63)
        Me.Grid2.Margin = New System.Windows.Forms.Padding(2)
        Me.Grid2.MultiSelect = False
        Me.Grid2.Name = "Grid2"
        Me.Grid2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.NullValue = Nothing
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid2.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid2.RowHeadersVisible = False
        Me.Grid2.RowHeadersWidth = 24
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.PapayaWhip
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.PeachPuff
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid2.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Grid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid2.Size = New System.Drawing.Size(179, 278)
        Me.Grid2.StandardTab = True
        Me.Grid2.TabIndex = 55
        '
        'ingredient_id2
        '
        Me.ingredient_id2.DataPropertyName = "ingredient_id2"
        Me.ingredient_id2.HeaderText = "ingredient_id2"
        Me.ingredient_id2.MinimumWidth = 8
        Me.ingredient_id2.Name = "ingredient_id2"
        Me.ingredient_id2.Visible = False
        Me.ingredient_id2.Width = 150
        '
        'unit_cost
        '
        Me.unit_cost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.unit_cost.DataPropertyName = "unit_cost"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.Gray
        DataGridViewCellStyle10.NullValue = "0"
        Me.unit_cost.DefaultCellStyle = DataGridViewCellStyle10
        Me.unit_cost.HeaderText = "Cost per Kg."
        Me.unit_cost.MaxInputLength = 5
        Me.unit_cost.MinimumWidth = 8
        Me.unit_cost.Name = "unit_cost"
        Me.unit_cost.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.unit_cost.Width = 80
        '
        'amount
        '
        Me.amount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.amount.DataPropertyName = "amount"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = "0"
        Me.amount.DefaultCellStyle = DataGridViewCellStyle11
        Me.amount.HeaderText = "Total Cost"
        Me.amount.MaxInputLength = 12
        Me.amount.MinimumWidth = 8
        Me.amount.Name = "amount"
        Me.amount.ReadOnly = True
        Me.amount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(966, 670)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(107, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(503, 615)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Note"
        '
        'txtNotice
        '
        Me.txtNotice.Location = New System.Drawing.Point(506, 629)
        Me.txtNotice.Multiline = True
        Me.txtNotice.Name = "txtNotice"
        Me.txtNotice.Size = New System.Drawing.Size(242, 33)
        Me.txtNotice.TabIndex = 6
        Me.txtNotice.Text = ""
        '
        'cboRecipe_Group
        '
        Me.cboRecipe_Group.DisplayMember = "grupo"
        Me.cboRecipe_Group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRecipe_Group.FormattingEnabled = True
        Me.cboRecipe_Group.Items.AddRange(New Object() {"Milk Base", "Water Base"})
        Me.cboRecipe_Group.Location = New System.Drawing.Point(557, 39)
        Me.cboRecipe_Group.Name = "cboRecipe_Group"
        Me.cboRecipe_Group.Size = New System.Drawing.Size(122, 21)
        Me.cboRecipe_Group.TabIndex = 78
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(481, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "Group"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox4.Controls.Add(Me.lblFreeWater)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.lblPercent_Overrun_Optimal)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.lblPercent_Max_Overrun)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.lblTemperature_Display)
        Me.GroupBox4.Controls.Add(Me.lblFDR_POD)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.label)
        Me.GroupBox4.Controls.Add(Me.lblPercent_Max_SLNG)
        Me.GroupBox4.Location = New System.Drawing.Point(506, 459)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(242, 153)
        Me.GroupBox4.TabIndex = 70
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Mix Info"
        '
        'lblFreeWater
        '
        Me.lblFreeWater.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFreeWater.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFreeWater.Location = New System.Drawing.Point(157, 129)
        Me.lblFreeWater.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblFreeWater.Name = "lblFreeWater"
        Me.lblFreeWater.Size = New System.Drawing.Size(74, 17)
        Me.lblFreeWater.TabIndex = 76
        Me.lblFreeWater.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Location = New System.Drawing.Point(11, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(139, 19)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "Free Water"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblTotal_PAC_Absolute)
        Me.GroupBox3.Controls.Add(Me.lblAD_PAC_Absolute)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.lblMax_PAC)
        Me.GroupBox3.Controls.Add(Me.lblMax_Solid_Total)
        Me.GroupBox3.Controls.Add(Me.lblMax_SLNG)
        Me.GroupBox3.Controls.Add(Me.lblMax_Fat)
        Me.GroupBox3.Controls.Add(Me.lblMax_Sugar)
        Me.GroupBox3.Controls.Add(Me.lblMin_PAC)
        Me.GroupBox3.Controls.Add(Me.lblMin_Solid_Total)
        Me.GroupBox3.Controls.Add(Me.lblMin_SLNG)
        Me.GroupBox3.Controls.Add(Me.lblMin_Fat)
        Me.GroupBox3.Controls.Add(Me.lblMin_Sugar)
        Me.GroupBox3.Controls.Add(Me.lblTotal_PAC)
        Me.GroupBox3.Controls.Add(Me.lblTotal_Solid_Total)
        Me.GroupBox3.Controls.Add(Me.lblTotal_SLNG)
        Me.GroupBox3.Controls.Add(Me.lblTotal_Fat)
        Me.GroupBox3.Controls.Add(Me.lblTotal_Sugar)
        Me.GroupBox3.Controls.Add(Me.lblAD_PAC)
        Me.GroupBox3.Controls.Add(Me.lblAD_Solid_Total)
        Me.GroupBox3.Controls.Add(Me.lblAD_Sugar)
        Me.GroupBox3.Controls.Add(Me.lblAD_SLNG)
        Me.GroupBox3.Controls.Add(Me.lblAD_Fat)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 459)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(482, 222)
        Me.GroupBox3.TabIndex = 68
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Recipe Analysis"
        '
        'lblTotal_PAC_Absolute
        '
        Me.lblTotal_PAC_Absolute.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal_PAC_Absolute.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotal_PAC_Absolute.Location = New System.Drawing.Point(230, 174)
        Me.lblTotal_PAC_Absolute.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblTotal_PAC_Absolute.Name = "lblTotal_PAC_Absolute"
        Me.lblTotal_PAC_Absolute.Size = New System.Drawing.Size(74, 20)
        Me.lblTotal_PAC_Absolute.TabIndex = 72
        Me.lblTotal_PAC_Absolute.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblAD_PAC_Absolute
        '
        Me.lblAD_PAC_Absolute.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAD_PAC_Absolute.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAD_PAC_Absolute.Location = New System.Drawing.Point(169, 174)
        Me.lblAD_PAC_Absolute.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblAD_PAC_Absolute.Name = "lblAD_PAC_Absolute"
        Me.lblAD_PAC_Absolute.Size = New System.Drawing.Size(55, 20)
        Me.lblAD_PAC_Absolute.TabIndex = 71
        Me.lblAD_PAC_Absolute.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Location = New System.Drawing.Point(8, 173)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(157, 20)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "PAC Absolute"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSave_As
        '
        Me.btnSave_As.Location = New System.Drawing.Point(529, 670)
        Me.btnSave_As.Name = "btnSave_As"
        Me.btnSave_As.Size = New System.Drawing.Size(156, 23)
        Me.btnSave_As.TabIndex = 80
        Me.btnSave_As.Text = "Save as New Recipe"
        Me.btnSave_As.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox5.Controls.Add(Me.lblGlucidi_KCal)
        Me.GroupBox5.Controls.Add(Me.lblProteine_KCal)
        Me.GroupBox5.Controls.Add(Me.lblGrassi_KCal)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.lblKJoule)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.lblTotale_KCal)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.lblGlucidi_Percent)
        Me.GroupBox5.Controls.Add(Me.lblProteine_Percent)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.lblGrassi_Percent)
        Me.GroupBox5.Location = New System.Drawing.Point(763, 459)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(310, 176)
        Me.GroupBox5.TabIndex = 81
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Nutritional Fact per 100 gr."
        '
        'lblGlucidi_KCal
        '
        Me.lblGlucidi_KCal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblGlucidi_KCal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGlucidi_KCal.Location = New System.Drawing.Point(225, 52)
        Me.lblGlucidi_KCal.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblGlucidi_KCal.Name = "lblGlucidi_KCal"
        Me.lblGlucidi_KCal.Size = New System.Drawing.Size(74, 17)
        Me.lblGlucidi_KCal.TabIndex = 78
        Me.lblGlucidi_KCal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblProteine_KCal
        '
        Me.lblProteine_KCal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblProteine_KCal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProteine_KCal.Location = New System.Drawing.Point(225, 74)
        Me.lblProteine_KCal.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblProteine_KCal.Name = "lblProteine_KCal"
        Me.lblProteine_KCal.Size = New System.Drawing.Size(74, 17)
        Me.lblProteine_KCal.TabIndex = 79
        Me.lblProteine_KCal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblGrassi_KCal
        '
        Me.lblGrassi_KCal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblGrassi_KCal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGrassi_KCal.Location = New System.Drawing.Point(225, 98)
        Me.lblGrassi_KCal.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblGrassi_KCal.Name = "lblGrassi_KCal"
        Me.lblGrassi_KCal.Size = New System.Drawing.Size(74, 17)
        Me.lblGrassi_KCal.TabIndex = 80
        Me.lblGrassi_KCal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(225, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(74, 19)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "KCal"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(143, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 19)
        Me.Label18.TabIndex = 76
        Me.Label18.Text = "Perc. %"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(127, 19)
        Me.Label30.TabIndex = 75
        Me.Label30.Text = "Category"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblKJoule
        '
        Me.lblKJoule.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblKJoule.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKJoule.Location = New System.Drawing.Point(225, 148)
        Me.lblKJoule.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblKJoule.Name = "lblKJoule"
        Me.lblKJoule.Size = New System.Drawing.Size(74, 17)
        Me.lblKJoule.TabIndex = 74
        Me.lblKJoule.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(10, 52)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(127, 18)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Glucides"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Location = New System.Drawing.Point(10, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(207, 19)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "KJoule"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotale_KCal
        '
        Me.lblTotale_KCal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTotale_KCal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotale_KCal.Location = New System.Drawing.Point(225, 123)
        Me.lblTotale_KCal.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblTotale_KCal.Name = "lblTotale_KCal"
        Me.lblTotale_KCal.Size = New System.Drawing.Size(74, 17)
        Me.lblTotale_KCal.TabIndex = 73
        Me.lblTotale_KCal.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(10, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 19)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Protein"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGlucidi_Percent
        '
        Me.lblGlucidi_Percent.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblGlucidi_Percent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGlucidi_Percent.Location = New System.Drawing.Point(143, 52)
        Me.lblGlucidi_Percent.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblGlucidi_Percent.Name = "lblGlucidi_Percent"
        Me.lblGlucidi_Percent.Size = New System.Drawing.Size(74, 17)
        Me.lblGlucidi_Percent.TabIndex = 70
        Me.lblGlucidi_Percent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblProteine_Percent
        '
        Me.lblProteine_Percent.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblProteine_Percent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProteine_Percent.Location = New System.Drawing.Point(143, 74)
        Me.lblProteine_Percent.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblProteine_Percent.Name = "lblProteine_Percent"
        Me.lblProteine_Percent.Size = New System.Drawing.Size(74, 17)
        Me.lblProteine_Percent.TabIndex = 71
        Me.lblProteine_Percent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(10, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(207, 19)
        Me.Label15.TabIndex = 47
        Me.Label15.Text = "Total Kcal"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(10, 99)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(127, 19)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Fat"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGrassi_Percent
        '
        Me.lblGrassi_Percent.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblGrassi_Percent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGrassi_Percent.Location = New System.Drawing.Point(143, 98)
        Me.lblGrassi_Percent.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.lblGrassi_Percent.Name = "lblGrassi_Percent"
        Me.lblGrassi_Percent.Size = New System.Drawing.Size(74, 17)
        Me.lblGrassi_Percent.TabIndex = 72
        Me.lblGrassi_Percent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtRecalculate
        '
        Me.txtRecalculate.Appearance = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRecalculate.CurValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRecalculate.Location = New System.Drawing.Point(864, 40)
        Me.txtRecalculate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtRecalculate.MaxLength = 0
        Me.txtRecalculate.Name = "txtRecalculate"
        Me.txtRecalculate.Size = New System.Drawing.Size(76, 20)
        Me.txtRecalculate.strFormat = Nothing
        Me.txtRecalculate.TabIndex = 1
        '
        'frmRecipe_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1085, 701)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btnSave_As)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboRecipe_Group)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.txtRecalculate)
        Me.Controls.Add(Me.btnSave_Add_New)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtRecipe_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnRecalculate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureFrame1)
        Me.Controls.Add(Me.txtNotice)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRecipe_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mix Calculation"
        CType(Me.PictureFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PictureFrame1.ResumeLayout(False)
        Me.PictureFrame1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Grid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
