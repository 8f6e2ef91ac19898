Option Strict Off
Option Explicit On

Partial Public Class dsSmart_Pro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ms_inverse_creamRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mix_requested() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.mix_requestedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'mix_requested' nella tabella 'ms_inverse_cream' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.mix_requestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saccarose_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.saccarose_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'saccarose_cream' nella tabella 'ms_inverse_cream' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.saccarose_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property egg_yolk_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.egg_yolk_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'egg_yolk_cream' nella tabella 'ms_inverse_cream' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.egg_yolk_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stabilizer_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.stabilizer_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stabilizer_cream' nella tabella 'ms_inverse_cream' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.stabilizer_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dextrose_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.dextrose_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dextrose_cream' nella tabella 'ms_inverse_cream' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.dextrose_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property slng_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.slng_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'slng_cream' nella tabella 'ms_inverse_cream' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.slng_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fat_milk_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.fat_milk_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'fat_milk_cream' nella tabella 'ms_inverse_cream' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.fat_milk_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fat_butter_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.fat_butter_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'fat_butter_cream' nella tabella 'ms_inverse_cream' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.fat_butter_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saccarose_cream2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.saccarose_cream2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'saccarose_cream2' nella tabella 'ms_inverse_cream' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.saccarose_cream2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property egg_yolk_cream2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.egg_yolk_cream2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'egg_yolk_cream2' nella tabella 'ms_inverse_cream' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.egg_yolk_cream2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stabilizer_cream2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.stabilizer_cream2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stabilizer_cream2' nella tabella 'ms_inverse_cream' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.stabilizer_cream2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dextrose_cream2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.dextrose_cream2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dextrose_cream2' nella tabella 'ms_inverse_cream' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.dextrose_cream2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property whole_milk_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.whole_milk_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'whole_milk_cream' nella tabella 'ms_inverse_cream' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.whole_milk_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cream_35_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.cream_35_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'cream_35_cream' nella tabella 'ms_inverse_cream' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.cream_35_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property skim_dry_milk_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.skim_dry_milk_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'skim_dry_milk_cream' nella tabella 'ms_inverse_cream' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.skim_dry_milk_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property total_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.total_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'total_cream' nella tabella 'ms_inverse_cream' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.total_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property serum_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.serum_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'serum_cream' nella tabella 'ms_inverse_cream' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.serum_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property milk_cream_cream() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_cream.milk_cream_creamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'milk_cream_cream' nella tabella 'ms_inverse_cream' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_cream.milk_cream_creamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismix_requestedNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.mix_requestedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmix_requestedNull()
            Me(Me.tablems_inverse_cream.mix_requestedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaccarose_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.saccarose_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaccarose_creamNull()
            Me(Me.tablems_inverse_cream.saccarose_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isegg_yolk_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.egg_yolk_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setegg_yolk_creamNull()
            Me(Me.tablems_inverse_cream.egg_yolk_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstabilizer_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.stabilizer_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstabilizer_creamNull()
            Me(Me.tablems_inverse_cream.stabilizer_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdextrose_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.dextrose_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdextrose_creamNull()
            Me(Me.tablems_inverse_cream.dextrose_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isslng_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.slng_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setslng_creamNull()
            Me(Me.tablems_inverse_cream.slng_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfat_milk_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.fat_milk_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfat_milk_creamNull()
            Me(Me.tablems_inverse_cream.fat_milk_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfat_butter_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.fat_butter_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfat_butter_creamNull()
            Me(Me.tablems_inverse_cream.fat_butter_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issaccarose_cream2Null() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.saccarose_cream2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsaccarose_cream2Null()
            Me(Me.tablems_inverse_cream.saccarose_cream2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isegg_yolk_cream2Null() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.egg_yolk_cream2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setegg_yolk_cream2Null()
            Me(Me.tablems_inverse_cream.egg_yolk_cream2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isstabilizer_cream2Null() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.stabilizer_cream2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setstabilizer_cream2Null()
            Me(Me.tablems_inverse_cream.stabilizer_cream2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdextrose_cream2Null() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.dextrose_cream2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdextrose_cream2Null()
            Me(Me.tablems_inverse_cream.dextrose_cream2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswhole_milk_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.whole_milk_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwhole_milk_creamNull()
            Me(Me.tablems_inverse_cream.whole_milk_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscream_35_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.cream_35_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcream_35_creamNull()
            Me(Me.tablems_inverse_cream.cream_35_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isskim_dry_milk_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.skim_dry_milk_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setskim_dry_milk_creamNull()
            Me(Me.tablems_inverse_cream.skim_dry_milk_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istotal_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.total_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settotal_creamNull()
            Me(Me.tablems_inverse_cream.total_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isserum_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.serum_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setserum_creamNull()
            Me(Me.tablems_inverse_cream.serum_creamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismilk_cream_creamNull() As Boolean
            Return Me.IsNull(Me.tablems_inverse_cream.milk_cream_creamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmilk_cream_creamNull()
            Me(Me.tablems_inverse_cream.milk_cream_creamColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ms_inverse_waterRow
        Inherits Global.System.Data.DataRow
        
        Private tablems_inverse_water As ms_inverse_waterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablems_inverse_water = CType(Me.Table,ms_inverse_waterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mix_requested() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.mix_requestedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'mix_requested' nella tabella 'ms_inverse_water' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.mix_requestedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property saccarose_water() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablems_inverse_water.saccarose_waterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'saccarose_water' nella tabella 'ms_inverse_water' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablems_inverse_water.saccarose_waterColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
