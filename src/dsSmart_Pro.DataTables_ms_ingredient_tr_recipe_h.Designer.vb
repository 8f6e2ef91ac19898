Option Strict Off
Option Explicit On

Partial Public Class dsSmart_Pro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ms_ingredientDataTable
        Inherits Global.System.Data.TypedTableBase(Of ms_ingredientRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fdr_podColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdr_pod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property noticeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotice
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ms_ingredientRow
            Get
                Return CType(Me.Rows(index),ms_ingredientRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addms_ingredientRow(ByVal row As ms_ingredientRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addms_ingredientRow( _
                    ByVal ingredient_id As String,  _
                    ByVal ingredient_name As String,  _
                    ByVal group_id As String,  _
                    ByVal group_code As String,  _
                    ByVal group_name As String,  _
                    ByVal sugar As Decimal,  _
                    ByVal fat As Decimal,  _
                    ByVal slng As Decimal,  _
                    ByVal fat_from_milk As Decimal,  _
                    ByVal other_solid As Decimal,  _
                    ByVal point_of_sweet As Decimal,  _
                    ByVal pac As Decimal,  _
                    ByVal specific_volume As Decimal,  _
                    ByVal unit_cost As Decimal,  _
                    ByVal lactose As Decimal,  _
                    ByVal protein As Decimal,  _
                    ByVal mineral_salt As Decimal,  _
                    ByVal alcohol As Decimal,  _
                    ByVal fibre As Decimal,  _
                    ByVal cholesterol As Decimal,  _
                    ByVal fdr_pod As Decimal,  _
                    ByVal notice As String) As ms_ingredientRow
            Dim rowms_ingredientRow As ms_ingredientRow = CType(Me.NewRow,ms_ingredientRow)
            Dim columnValuesArray() As Object = New Object() {ingredient_id, ingredient_name, group_id, group_code, group_name, sugar, fat, slng, fat_from_milk, other_solid, point_of_sweet, pac, specific_volume, unit_cost, lactose, protein, mineral_salt, alcohol, fibre, cholesterol, fdr_pod, notice}
            rowms_ingredientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowms_ingredientRow)
            Return rowms_ingredientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ms_ingredientDataTable = CType(MyBase.Clone,ms_ingredientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ms_ingredientDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columningredient_id = MyBase.Columns("ingredient_id")
            Me.columningredient_name = MyBase.Columns("ingredient_name")
            Me.columngroup_id = MyBase.Columns("group_id")
            Me.columngroup_code = MyBase.Columns("group_code")
            Me.columngroup_name = MyBase.Columns("group_name")
            Me.columnsugar = MyBase.Columns("sugar")
            Me.columnfat = MyBase.Columns("fat")
            Me.columnslng = MyBase.Columns("slng")
            Me.columnfat_from_milk = MyBase.Columns("fat_from_milk")
            Me.columnother_solid = MyBase.Columns("other_solid")
            Me.columnpoint_of_sweet = MyBase.Columns("point_of_sweet")
            Me.columnpac = MyBase.Columns("pac")
            Me.columnspecific_volume = MyBase.Columns("specific_volume")
            Me.columnunit_cost = MyBase.Columns("unit_cost")
            Me.columnlactose = MyBase.Columns("lactose")
            Me.columnprotein = MyBase.Columns("protein")
            Me.columnmineral_salt = MyBase.Columns("mineral_salt")
            Me.columnalcohol = MyBase.Columns("alcohol")
            Me.columnfibre = MyBase.Columns("fibre")
            Me.columncholesterol = MyBase.Columns("cholesterol")
            Me.columnfdr_pod = MyBase.Columns("fdr_pod")
            Me.columnnotice = MyBase.Columns("notice")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columningredient_id = New Global.System.Data.DataColumn("ingredient_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columningredient_id)
            Me.columningredient_name = New Global.System.Data.DataColumn("ingredient_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columningredient_name)
            Me.columngroup_id = New Global.System.Data.DataColumn("group_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_id)
            Me.columngroup_code = New Global.System.Data.DataColumn("group_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_code)
            Me.columngroup_name = New Global.System.Data.DataColumn("group_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngroup_name)
            Me.columnsugar = New Global.System.Data.DataColumn("sugar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsugar)
            Me.columnfat = New Global.System.Data.DataColumn("fat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfat)
            Me.columnslng = New Global.System.Data.DataColumn("slng", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslng)
            Me.columnfat_from_milk = New Global.System.Data.DataColumn("fat_from_milk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfat_from_milk)
            Me.columnother_solid = New Global.System.Data.DataColumn("other_solid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_solid)
            Me.columnpoint_of_sweet = New Global.System.Data.DataColumn("point_of_sweet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpoint_of_sweet)
            Me.columnpac = New Global.System.Data.DataColumn("pac", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpac)
            Me.columnspecific_volume = New Global.System.Data.DataColumn("specific_volume", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspecific_volume)
            Me.columnunit_cost = New Global.System.Data.DataColumn("unit_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_cost)
            Me.columnlactose = New Global.System.Data.DataColumn("lactose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlactose)
            Me.columnprotein = New Global.System.Data.DataColumn("protein", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprotein)
            Me.columnmineral_salt = New Global.System.Data.DataColumn("mineral_salt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmineral_salt)
            Me.columnalcohol = New Global.System.Data.DataColumn("alcohol", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalcohol)
            Me.columnfibre = New Global.System.Data.DataColumn("fibre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfibre)
            Me.columncholesterol = New Global.System.Data.DataColumn("cholesterol", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncholesterol)
            Me.columnfdr_pod = New Global.System.Data.DataColumn("fdr_pod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdr_pod)
            Me.columnnotice = New Global.System.Data.DataColumn("notice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotice)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newms_ingredientRow() As ms_ingredientRow
            Return CType(Me.NewRow,ms_ingredientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ms_ingredientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ms_ingredientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ms_ingredientRowChangedEvent) Is Nothing) Then
                RaiseEvent ms_ingredientRowChanged(Me, New ms_ingredientRowChangeEvent(CType(e.Row,ms_ingredientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ms_ingredientRowChangingEvent) Is Nothing) Then
                RaiseEvent ms_ingredientRowChanging(Me, New ms_ingredientRowChangeEvent(CType(e.Row,ms_ingredientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ms_ingredientRowDeletedEvent) Is Nothing) Then
                RaiseEvent ms_ingredientRowDeleted(Me, New ms_ingredientRowChangeEvent(CType(e.Row,ms_ingredientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ms_ingredientRowDeletingEvent) Is Nothing) Then
                RaiseEvent ms_ingredientRowDeleting(Me, New ms_ingredientRowChangeEvent(CType(e.Row,ms_ingredientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removems_ingredientRow(ByVal row As ms_ingredientRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSmart_Pro = New dsSmart_Pro()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ms_ingredientDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tr_recipe_hDataTable
        Inherits Global.System.Data.TypedTableBase(Of tr_recipe_hRow)
        
        Private columnrecipe_id As Global.System.Data.DataColumn
        
        Private columnrecipe_name As Global.System.Data.DataColumn
        
        Private columnrecipe_group_id As Global.System.Data.DataColumn
        
        Private columnrecipe_group_name As Global.System.Data.DataColumn
        
        Private columntotal_qty As Global.System.Data.DataColumn
        
        Private columnrecalculate As Global.System.Data.DataColumn
        
        Private columntotal_percentage As Global.System.Data.DataColumn
        
        Private columnnotice As Global.System.Data.DataColumn
        
        Private columncompany_name As Global.System.Data.DataColumn
        
        Private columnlogo As Global.System.Data.DataColumn
        
        Private columningredient_id As Global.System.Data.DataColumn
        
        Private columningredient_name As Global.System.Data.DataColumn
        
        Private columnqty As Global.System.Data.DataColumn
        
        Private columnrecalculate_qty As Global.System.Data.DataColumn
        
        Private columnpercentage As Global.System.Data.DataColumn
        
        Private columnsugar As Global.System.Data.DataColumn
        
        Private columnfat As Global.System.Data.DataColumn
        
        Private columnslng As Global.System.Data.DataColumn
        
        Private columnother_solid As Global.System.Data.DataColumn
        
        Private columnsolid_total As Global.System.Data.DataColumn
        
        Private columnpac As Global.System.Data.DataColumn
        
        Private columnfdr_pod As Global.System.Data.DataColumn
        
        Private columnunit_cost As Global.System.Data.DataColumn
        
        Private columnamount As Global.System.Data.DataColumn
        
        Private columnmin_sugar As Global.System.Data.DataColumn
        
        Private columnmin_fat As Global.System.Data.DataColumn
        
        Private columnmin_slng As Global.System.Data.DataColumn
        
        Private columnmin_solid_total As Global.System.Data.DataColumn
        
        Private columnmin_pac As Global.System.Data.DataColumn
        
        Private columnmax_sugar As Global.System.Data.DataColumn
        
        Private columnmax_fat As Global.System.Data.DataColumn
        
        Private columnmax_slng As Global.System.Data.DataColumn
        
        Private columnmax_solid_total As Global.System.Data.DataColumn
        
        Private columnmax_pac As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tr_recipe_h"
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
        Public ReadOnly Property recipe_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecipe_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property recipe_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecipe_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property recipe_group_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecipe_group_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property recipe_group_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecipe_group_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property recalculateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecalculate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_percentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_percentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property noticeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property company_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompany_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ingredient_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columningredient_id
            End Get
        End Property
        
    End Class
    
End Class
