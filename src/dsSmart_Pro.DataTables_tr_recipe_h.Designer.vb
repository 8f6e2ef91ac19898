Partial Public Class dsSmart_Pro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tr_recipe_hDataTable
        Inherits Global.System.Data.TypedTableBase(Of tr_recipe_hRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ingredient_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columningredient_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property recalculate_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecalculate_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property percentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sugarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsugar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property slngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnslng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property other_solidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother_solid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property solid_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsolid_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fdr_podColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdr_pod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property unit_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property min_sugarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmin_sugar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property min_fatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmin_fat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property min_slngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmin_slng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property min_solid_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmin_solid_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property min_pacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmin_pac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property max_sugarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmax_sugar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property max_fatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmax_fat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property max_slngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmax_slng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property max_solid_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmax_solid_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property max_pacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmax_pac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tr_recipe_hRow
            Get
                Return CType(Me.Rows(index),tr_recipe_hRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tr_recipe_hRowChanging As tr_recipe_hRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tr_recipe_hRowChanged As tr_recipe_hRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tr_recipe_hRowDeleting As tr_recipe_hRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tr_recipe_hRowDeleted As tr_recipe_hRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtr_recipe_hRow(ByVal row As tr_recipe_hRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtr_recipe_hRow(ByVal recipe_id As String, ByVal recipe_name As String, ByVal recipe_group_id As Byte, ByVal recipe_group_name As String, ByVal total_qty As Decimal, ByVal recalculate As Decimal, ByVal total_percentage As String, ByVal notice As String, ByVal company_name As String, ByVal logo() As Byte, ByVal ingredient_id As String, ByVal ingredient_name As String, ByVal qty As Decimal, ByVal recalculate_qty As Decimal, ByVal percentage As Decimal, ByVal sugar As Decimal, ByVal fat As Decimal, ByVal slng As Decimal, ByVal other_solid As Decimal, ByVal solid_total As Decimal, ByVal pac As Decimal, ByVal fdr_pod As Decimal, ByVal unit_cost As Decimal, ByVal amount As Decimal, ByVal min_sugar As Decimal, ByVal min_fat As Decimal, ByVal min_slng As Decimal, ByVal min_solid_total As Decimal, ByVal min_pac As Decimal, ByVal max_sugar As Decimal, ByVal max_fat As Decimal, ByVal max_slng As Decimal, ByVal max_solid_total As Decimal, ByVal max_pac As Decimal) As tr_recipe_hRow
            Dim rowtr_recipe_hRow As tr_recipe_hRow = CType(Me.NewRow,tr_recipe_hRow)
            Dim columnValuesArray() As Object = New Object() {recipe_id, recipe_name, recipe_group_id, recipe_group_name, total_qty, recalculate, total_percentage, notice, company_name, logo, ingredient_id, ingredient_name, qty, recalculate_qty, percentage, sugar, fat, slng, other_solid, solid_total, pac, fdr_pod, unit_cost, amount, min_sugar, min_fat, min_slng, min_solid_total, min_pac, max_sugar, max_fat, max_slng, max_solid_total, max_pac}
            rowtr_recipe_hRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtr_recipe_hRow)
            Return rowtr_recipe_hRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tr_recipe_hDataTable = CType(MyBase.Clone,tr_recipe_hDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tr_recipe_hDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnrecipe_id = MyBase.Columns("recipe_id")
            Me.columnrecipe_name = MyBase.Columns("recipe_name")
            Me.columnrecipe_group_id = MyBase.Columns("recipe_group_id")
            Me.columnrecipe_group_name = MyBase.Columns("recipe_group_name")
            Me.columntotal_qty = MyBase.Columns("total_qty")
            Me.columnrecalculate = MyBase.Columns("recalculate")
            Me.columntotal_percentage = MyBase.Columns("total_percentage")
            Me.columnnotice = MyBase.Columns("notice")
            Me.columncompany_name = MyBase.Columns("company_name")
            Me.columnlogo = MyBase.Columns("logo")
            Me.columningredient_id = MyBase.Columns("ingredient_id")
            Me.columningredient_name = MyBase.Columns("ingredient_name")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnrecalculate_qty = MyBase.Columns("recalculate_qty")
            Me.columnpercentage = MyBase.Columns("percentage")
            Me.columnsugar = MyBase.Columns("sugar")
            Me.columnfat = MyBase.Columns("fat")
            Me.columnslng = MyBase.Columns("slng")
            Me.columnother_solid = MyBase.Columns("other_solid")
            Me.columnsolid_total = MyBase.Columns("solid_total")
            Me.columnpac = MyBase.Columns("pac")
            Me.columnfdr_pod = MyBase.Columns("fdr_pod")
            Me.columnunit_cost = MyBase.Columns("unit_cost")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnmin_sugar = MyBase.Columns("min_sugar")
            Me.columnmin_fat = MyBase.Columns("min_fat")
            Me.columnmin_slng = MyBase.Columns("min_slng")
            Me.columnmin_solid_total = MyBase.Columns("min_solid_total")
            Me.columnmin_pac = MyBase.Columns("min_pac")
            Me.columnmax_sugar = MyBase.Columns("max_sugar")
            Me.columnmax_fat = MyBase.Columns("max_fat")
            Me.columnmax_slng = MyBase.Columns("max_slng")
            Me.columnmax_solid_total = MyBase.Columns("max_solid_total")
            Me.columnmax_pac = MyBase.Columns("max_pac")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnrecipe_id = New Global.System.Data.DataColumn("recipe_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipe_id)
            Me.columnrecipe_name = New Global.System.Data.DataColumn("recipe_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipe_name)
            Me.columnrecipe_group_id = New Global.System.Data.DataColumn("recipe_group_id", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipe_group_id)
            Me.columnrecipe_group_name = New Global.System.Data.DataColumn("recipe_group_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipe_group_name)
            Me.columntotal_qty = New Global.System.Data.DataColumn("total_qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_qty)
            Me.columnrecalculate = New Global.System.Data.DataColumn("recalculate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecalculate)
            Me.columntotal_percentage = New Global.System.Data.DataColumn("total_percentage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_percentage)
            Me.columnnotice = New Global.System.Data.DataColumn("notice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotice)
            Me.columncompany_name = New Global.System.Data.DataColumn("company_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompany_name)
            Me.columnlogo = New Global.System.Data.DataColumn("logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo)
            Me.columningredient_id = New Global.System.Data.DataColumn("ingredient_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columningredient_id)
            Me.columningredient_name = New Global.System.Data.DataColumn("ingredient_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columningredient_name)
            Me.columnqty = New Global.System.Data.DataColumn("qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnrecalculate_qty = New Global.System.Data.DataColumn("recalculate_qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecalculate_qty)
            Me.columnpercentage = New Global.System.Data.DataColumn("percentage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercentage)
            Me.columnsugar = New Global.System.Data.DataColumn("sugar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsugar)
            Me.columnfat = New Global.System.Data.DataColumn("fat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfat)
            Me.columnslng = New Global.System.Data.DataColumn("slng", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslng)
            Me.columnother_solid = New Global.System.Data.DataColumn("other_solid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_solid)
            Me.columnsolid_total = New Global.System.Data.DataColumn("solid_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsolid_total)
            Me.columnpac = New Global.System.Data.DataColumn("pac", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpac)
            Me.columnfdr_pod = New Global.System.Data.DataColumn("fdr_pod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdr_pod)
            Me.columnunit_cost = New Global.System.Data.DataColumn("unit_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_cost)
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnmin_sugar = New Global.System.Data.DataColumn("min_sugar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmin_sugar)
            Me.columnmin_fat = New Global.System.Data.DataColumn("min_fat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmin_fat)
            Me.columnmin_slng = New Global.System.Data.DataColumn("min_slng", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmin_slng)
            Me.columnmin_solid_total = New Global.System.Data.DataColumn("min_solid_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmin_solid_total)
            Me.columnmin_pac = New Global.System.Data.DataColumn("min_pac", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmin_pac)
            Me.columnmax_sugar = New Global.System.Data.DataColumn("max_sugar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_sugar)
            Me.columnmax_fat = New Global.System.Data.DataColumn("max_fat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_fat)
            Me.columnmax_slng = New Global.System.Data.DataColumn("max_slng", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_slng)
            Me.columnmax_solid_total = New Global.System.Data.DataColumn("max_solid_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_solid_total)
            Me.columnmax_pac = New Global.System.Data.DataColumn("max_pac", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_pac)
            Me.columnrecipe_group_id.DefaultValue = CType(0,Byte)
            Me.columntotal_qty.DefaultValue = CType(0,Decimal)
            Me.columnqty.DefaultValue = CType(0,Decimal)
            Me.columnpercentage.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtr_recipe_hRow() As tr_recipe_hRow
            Return CType(Me.NewRow,tr_recipe_hRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tr_recipe_hRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tr_recipe_hRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tr_recipe_hRowChangedEvent) Is Nothing) Then
                RaiseEvent tr_recipe_hRowChanged(Me, New tr_recipe_hRowChangeEvent(CType(e.Row,tr_recipe_hRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tr_recipe_hRowChangingEvent) Is Nothing) Then
                RaiseEvent tr_recipe_hRowChanging(Me, New tr_recipe_hRowChangeEvent(CType(e.Row,tr_recipe_hRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tr_recipe_hRowDeletedEvent) Is Nothing) Then
                RaiseEvent tr_recipe_hRowDeleted(Me, New tr_recipe_hRowChangeEvent(CType(e.Row,tr_recipe_hRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tr_recipe_hRowDeletingEvent) Is Nothing) Then
                RaiseEvent tr_recipe_hRowDeleting(Me, New tr_recipe_hRowChangeEvent(CType(e.Row,tr_recipe_hRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetr_recipe_hRow(ByVal row As tr_recipe_hRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
