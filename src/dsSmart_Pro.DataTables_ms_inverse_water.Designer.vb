Option Strict Off
Option Explicit On

Partial Public Class dsSmart_Pro
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ms_inverse_waterDataTable
        Inherits Global.System.Data.TypedTableBase(Of ms_inverse_waterRow)
        
        Private columnmix_requested As Global.System.Data.DataColumn
        
        Private columnsaccarose_water As Global.System.Data.DataColumn
        
        Private columnegg_yolk_water As Global.System.Data.DataColumn
        
        Private columnstabilizer_water As Global.System.Data.DataColumn
        
        Private columndextrose_water As Global.System.Data.DataColumn
        
        Private columnslng_water As Global.System.Data.DataColumn
        
        Private columnfat_water As Global.System.Data.DataColumn
        
        Private columnsaccarose_water2 As Global.System.Data.DataColumn
        
        Private columnegg_yolk_water2 As Global.System.Data.DataColumn
        
        Private columnstabilizer_water2 As Global.System.Data.DataColumn
        
        Private columndextrose_water2 As Global.System.Data.DataColumn
        
        Private columnwhole_milk_water As Global.System.Data.DataColumn
        
        Private columncream_35_water As Global.System.Data.DataColumn
        
        Private columnskim_dry_milk_water As Global.System.Data.DataColumn
        
        Private columntotal_water As Global.System.Data.DataColumn
        
        Private columnserum_water As Global.System.Data.DataColumn
        
        Private columnmilk_cream_water As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ms_inverse_water"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mix_requestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmix_requested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saccarose_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaccarose_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property egg_yolk_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnegg_yolk_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stabilizer_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstabilizer_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dextrose_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndextrose_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property slng_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnslng_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fat_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfat_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saccarose_water2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaccarose_water2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property egg_yolk_water2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnegg_yolk_water2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stabilizer_water2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstabilizer_water2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dextrose_water2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndextrose_water2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property whole_milk_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwhole_milk_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cream_35_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncream_35_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property skim_dry_milk_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskim_dry_milk_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property serum_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserum_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property milk_cream_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmilk_cream_water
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ms_inverse_waterRow
            Get
                Return CType(Me.Rows(index),ms_inverse_waterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ms_inverse_waterRowChanging As ms_inverse_waterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ms_inverse_waterRowChanged As ms_inverse_waterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ms_inverse_waterRowDeleting As ms_inverse_waterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ms_inverse_waterRowDeleted As ms_inverse_waterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addms_inverse_waterRow(ByVal row As ms_inverse_waterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addms_inverse_waterRow( _
                    ByVal mix_requested As Decimal,  _
                    ByVal saccarose_water As Decimal,  _
                    ByVal egg_yolk_water As Decimal,  _
                    ByVal stabilizer_water As Decimal,  _
                    ByVal dextrose_water As Decimal,  _
                    ByVal slng_water As Decimal,  _
                    ByVal fat_water As Decimal,  _
                    ByVal saccarose_water2 As Decimal,  _
                    ByVal egg_yolk_water2 As Decimal,  _
                    ByVal stabilizer_water2 As Decimal,  _
                    ByVal dextrose_water2 As Decimal,  _
                    ByVal whole_milk_water As Decimal,  _
                    ByVal cream_35_water As Decimal,  _
                    ByVal skim_dry_milk_water As Decimal,  _
                    ByVal total_water As Decimal,  _
                    ByVal serum_water As Decimal,  _
                    ByVal milk_cream_water As Decimal) As ms_inverse_waterRow
            Dim rowms_inverse_waterRow As ms_inverse_waterRow = CType(Me.NewRow,ms_inverse_waterRow)
            Dim columnValuesArray() As Object = New Object() {mix_requested, saccarose_water, egg_yolk_water, stabilizer_water, dextrose_water, slng_water, fat_water, saccarose_water2, egg_yolk_water2, stabilizer_water2, dextrose_water2, whole_milk_water, cream_35_water, skim_dry_milk_water, total_water, serum_water, milk_cream_water}
            rowms_inverse_waterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowms_inverse_waterRow)
            Return rowms_inverse_waterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ms_inverse_waterDataTable = CType(MyBase.Clone,ms_inverse_waterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ms_inverse_waterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmix_requested = MyBase.Columns("mix_requested")
            Me.columnsaccarose_water = MyBase.Columns("saccarose_water")
            Me.columnegg_yolk_water = MyBase.Columns("egg_yolk_water")
            Me.columnstabilizer_water = MyBase.Columns("stabilizer_water")
            Me.columndextrose_water = MyBase.Columns("dextrose_water")
            Me.columnslng_water = MyBase.Columns("slng_water")
            Me.columnfat_water = MyBase.Columns("fat_water")
            Me.columnsaccarose_water2 = MyBase.Columns("saccarose_water2")
            Me.columnegg_yolk_water2 = MyBase.Columns("egg_yolk_water2")
            Me.columnstabilizer_water2 = MyBase.Columns("stabilizer_water2")
            Me.columndextrose_water2 = MyBase.Columns("dextrose_water2")
            Me.columnwhole_milk_water = MyBase.Columns("whole_milk_water")
            Me.columncream_35_water = MyBase.Columns("cream_35_water")
            Me.columnskim_dry_milk_water = MyBase.Columns("skim_dry_milk_water")
            Me.columntotal_water = MyBase.Columns("total_water")
            Me.columnserum_water = MyBase.Columns("serum_water")
            Me.columnmilk_cream_water = MyBase.Columns("milk_cream_water")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmix_requested = New Global.System.Data.DataColumn("mix_requested", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmix_requested)
            Me.columnsaccarose_water = New Global.System.Data.DataColumn("saccarose_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaccarose_water)
            Me.columnegg_yolk_water = New Global.System.Data.DataColumn("egg_yolk_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnegg_yolk_water)
            Me.columnstabilizer_water = New Global.System.Data.DataColumn("stabilizer_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstabilizer_water)
            Me.columndextrose_water = New Global.System.Data.DataColumn("dextrose_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndextrose_water)
            Me.columnslng_water = New Global.System.Data.DataColumn("slng_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslng_water)
            Me.columnfat_water = New Global.System.Data.DataColumn("fat_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfat_water)
            Me.columnsaccarose_water2 = New Global.System.Data.DataColumn("saccarose_water2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaccarose_water2)
            Me.columnegg_yolk_water2 = New Global.System.Data.DataColumn("egg_yolk_water2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnegg_yolk_water2)
            Me.columnstabilizer_water2 = New Global.System.Data.DataColumn("stabilizer_water2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstabilizer_water2)
            Me.columndextrose_water2 = New Global.System.Data.DataColumn("dextrose_water2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndextrose_water2)
            Me.columnwhole_milk_water = New Global.System.Data.DataColumn("whole_milk_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhole_milk_water)
            Me.columncream_35_water = New Global.System.Data.DataColumn("cream_35_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncream_35_water)
            Me.columnskim_dry_milk_water = New Global.System.Data.DataColumn("skim_dry_milk_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskim_dry_milk_water)
            Me.columntotal_water = New Global.System.Data.DataColumn("total_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_water)
            Me.columnserum_water = New Global.System.Data.DataColumn("serum_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserum_water)
            Me.columnmilk_cream_water = New Global.System.Data.DataColumn("milk_cream_water", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmilk_cream_water)
            Me.columnsaccarose_water.Caption = "saccarose_cream"
            Me.columnegg_yolk_water.Caption = "egg_yolk_cream"
            Me.columnstabilizer_water.Caption = "stabilizer_cream"
            Me.columndextrose_water.Caption = "dextrose_cream"
            Me.columnslng_water.Caption = "slng_cream"
            Me.columnfat_water.Caption = "fat_milk_cream"
            Me.columnsaccarose_water2.Caption = "saccarose_cream2"
            Me.columnegg_yolk_water2.Caption = "egg_yolk_cream2"
            Me.columnstabilizer_water2.Caption = "stabilizer_cream2"
            Me.columndextrose_water2.Caption = "dextrose_cream2"
            Me.columnwhole_milk_water.Caption = "whole_milk_cream"
            Me.columncream_35_water.Caption = "butter"
            Me.columnskim_dry_milk_water.Caption = "skim_dry_milk_cream"
            Me.columntotal_water.Caption = "total_cream"
            Me.columnserum_water.Caption = "serum_cream"
            Me.columnmilk_cream_water.Caption = "milk_cream_cream"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newms_inverse_waterRow() As ms_inverse_waterRow
            Return CType(Me.NewRow,ms_inverse_waterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ms_inverse_waterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ms_inverse_waterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ms_inverse_waterRowChangedEvent) Is Nothing) Then
                RaiseEvent ms_inverse_waterRowChanged(Me, New ms_inverse_waterRowChangeEvent(CType(e.Row,ms_inverse_waterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ms_inverse_waterRowChangingEvent) Is Nothing) Then
                RaiseEvent ms_inverse_waterRowChanging(Me, New ms_inverse_waterRowChangeEvent(CType(e.Row,ms_inverse_waterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ms_inverse_waterRowDeletedEvent) Is Nothing) Then
                RaiseEvent ms_inverse_waterRowDeleted(Me, New ms_inverse_waterRowChangeEvent(CType(e.Row,ms_inverse_waterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ms_inverse_waterRowDeletingEvent) Is Nothing) Then
                RaiseEvent ms_inverse_waterRowDeleting(Me, New ms_inverse_waterRowChangeEvent(CType(e.Row,ms_inverse_waterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removems_inverse_waterRow(ByVal row As ms_inverse_waterRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
