Option Strict Off
Option Explicit On

Partial Public Class dsSmart_Pro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ms_inverse_waterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property egg_yolk_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.egg_yolk_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'egg_yolk_water' nella tabella 'ms_inverse_water' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.egg_yolk_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stabilizer_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.stabilizer_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stabilizer_water' nella tabella 'ms_inverse_water' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.stabilizer_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dextrose_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.dextrose_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dextrose_water' nella tabella 'ms_inverse_water' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.dextrose_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property slng_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.slng_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'slng_water' nella tabella 'ms_inverse_water' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.slng_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fat_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.fat_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'fat_water' nella tabella 'ms_inverse_water' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.fat_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saccarose_water2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.saccarose_water2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'saccarose_water2' nella tabella 'ms_inverse_water' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.saccarose_water2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property egg_yolk_water2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.egg_yolk_water2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'egg_yolk_water2' nella tabella 'ms_inverse_water' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.egg_yolk_water2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stabilizer_water2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.stabilizer_water2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stabilizer_water2' nella tabella 'ms_inverse_water' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.stabilizer_water2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dextrose_water2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.dextrose_water2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dextrose_water2' nella tabella 'ms_inverse_water' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.dextrose_water2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property whole_milk_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.whole_milk_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'whole_milk_water' nella tabella 'ms_inverse_water' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.whole_milk_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cream_35_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.cream_35_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cream_35_water' nella tabella 'ms_inverse_water' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.cream_35_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property skim_dry_milk_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.skim_dry_milk_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'skim_dry_milk_water' nella tabella 'ms_inverse_water' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.skim_dry_milk_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.total_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'total_water' nella tabella 'ms_inverse_water' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.total_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property serum_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.serum_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'serum_water' nella tabella 'ms_inverse_water' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.serum_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property milk_cream_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.milk_cream_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'milk_cream_water' nella tabella 'ms_inverse_water' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.milk_cream_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismix_requestedNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.mix_requestedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmix_requestedNull()
            Me(Me.tablems_inverse_water.mix_requestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaccarose_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.saccarose_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaccarose_waterNull()
            Me(Me.tablems_inverse_water.saccarose_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isegg_yolk_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.egg_yolk_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setegg_yolk_waterNull()
            Me(Me.tablems_inverse_water.egg_yolk_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstabilizer_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.stabilizer_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstabilizer_waterNull()
            Me(Me.tablems_inverse_water.stabilizer_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdextrose_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.dextrose_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdextrose_waterNull()
            Me(Me.tablems_inverse_water.dextrose_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isslng_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.slng_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setslng_waterNull()
            Me(Me.tablems_inverse_water.slng_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfat_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.fat_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfat_waterNull()
            Me(Me.tablems_inverse_water.fat_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaccarose_water2Null() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.saccarose_water2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaccarose_water2Null()
            Me(Me.tablems_inverse_water.saccarose_water2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isegg_yolk_water2Null() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.egg_yolk_water2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setegg_yolk_water2Null()
            Me(Me.tablems_inverse_water.egg_yolk_water2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstabilizer_water2Null() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.stabilizer_water2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstabilizer_water2Null()
            Me(Me.tablems_inverse_water.stabilizer_water2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdextrose_water2Null() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.dextrose_water2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdextrose_water2Null()
            Me(Me.tablems_inverse_water.dextrose_water2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswhole_milk_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.whole_milk_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwhole_milk_waterNull()
            Me(Me.tablems_inverse_water.whole_milk_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscream_35_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.cream_35_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcream_35_waterNull()
            Me(Me.tablems_inverse_water.cream_35_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isskim_dry_milk_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.skim_dry_milk_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setskim_dry_milk_waterNull()
            Me(Me.tablems_inverse_water.skim_dry_milk_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istotal_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.total_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settotal_waterNull()
            Me(Me.tablems_inverse_water.total_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isserum_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.serum_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setserum_waterNull()
            Me(Me.tablems_inverse_water.serum_waterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismilk_cream_waterNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_water.milk_cream_waterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmilk_cream_waterNull()
            Me(Me.tablems_inverse_water.milk_cream_waterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dPrint_LabelRow
        Inherits Global.System.Data.DataRow
        
        Private tabledPrint_Label As dPrint_LabelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledPrint_Label = CType(Me.Table,dPrint_LabelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recipe_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledPrint_Label.recipe_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'recipe_id' nella tabella 'dPrint_Label' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledPrint_Label.recipe_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property recipe_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledPrint_Label.recipe_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'recipe_name' nella tabella 'dPrint_Label' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledPrint_Label.recipe_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property company_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledPrint_Label.company_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'company_name' nella tabella 'dPrint_Label' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledPrint_Label.company_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledPrint_Label.logoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'logo' nella tabella 'dPrint_Label' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledPrint_Label.logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ingredient() As String
            Get
                Try 
                    Return CType(Me(Me.tabledPrint_Label.ingredientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ingredient' nella tabella 'dPrint_Label' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledPrint_Label.ingredientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property prod() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledPrint_Label.prodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prod' nella tabella 'dPrint_Label' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledPrint_Label.prodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scad() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledPrint_Label.scadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'scad' nella tabella 'dPrint_Label' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledPrint_Label.scadColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
