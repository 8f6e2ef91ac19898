Partial Public Class dsSmart_Pro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ms_ingredientRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfdr_podNull()
            Me(Me.tablems_ingredient.fdr_podColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnoticeNull() As Boolean
            Return Me.IsNull(Me.tablems_ingredient.noticeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnoticeNull()
            Me(Me.tablems_ingredient.noticeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tr_recipe_hRow
        Inherits Global.System.Data.DataRow
        
        Private tabletr_recipe_h As tr_recipe_hDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletr_recipe_h = CType(Me.Table,tr_recipe_hDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recipe_id() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.recipe_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'recipe_id' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.recipe_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recipe_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.recipe_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'recipe_name' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.recipe_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recipe_group_id() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.recipe_group_idColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'recipe_group_id' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.recipe_group_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recipe_group_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.recipe_group_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'recipe_group_name' nella tabella 'tr_recipe_h' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.recipe_group_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.total_qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'total_qty' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.total_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recalculate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.recalculateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'recalculate' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.recalculateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_percentage() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.total_percentageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'total_percentage' nella tabella 'tr_recipe_h' è DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.total_percentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property notice() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.noticeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'notice' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.noticeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property company_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.company_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'company_name' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.company_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.logoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'logo' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ingredient_id() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.ingredient_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ingredient_id' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.ingredient_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ingredient_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.ingredient_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ingredient_name' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.ingredient_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qty' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recalculate_qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.recalculate_qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'recalculate_qty' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.recalculate_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property percentage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.percentageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'percentage' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.percentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sugar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.sugarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'sugar' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.sugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.fatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'fat' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.fatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property slng() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.slngColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'slng' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.slngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property other_solid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.other_solidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'other_solid' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.other_solidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property solid_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.solid_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'solid_total' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.solid_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pac() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.pacColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'pac' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.pacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fdr_pod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.fdr_podColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'fdr_pod' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.fdr_podColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unit_cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.unit_costColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'unit_cost' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.unit_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'amount' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property min_sugar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.min_sugarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'min_sugar' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.min_sugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property min_fat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.min_fatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'min_fat' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.min_fatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property min_slng() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.min_slngColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'min_slng' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.min_slngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property min_solid_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.min_solid_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'min_solid_total' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.min_solid_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property min_pac() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.min_pacColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'min_pac' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.min_pacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property max_sugar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.max_sugarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'max_sugar' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.max_sugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property max_fat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.max_fatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'max_fat' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.max_fatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property max_slng() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.max_slngColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'max_slng' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.max_slngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property max_solid_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.max_solid_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'max_solid_total' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.max_solid_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property max_pac() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletr_recipe_h.max_pacColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'max_pac' nella tabella 'tr_recipe_h' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletr_recipe_h.max_pacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isrecipe_idNull() As Boolean
            Return Me.IsNull(Me.tabletr_recipe_h.recipe_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setrecipe_idNull()
            Me(Me.tabletr_recipe_h.recipe_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isrecipe_nameNull() As Boolean
            Return Me.IsNull(Me.tabletr_recipe_h.recipe_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setrecipe_nameNull()
            Me(Me.tabletr_recipe_h.recipe_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
