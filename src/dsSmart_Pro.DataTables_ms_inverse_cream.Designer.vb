Partial Public Class dsSmart_Pro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ms_inverse_creamDataTable
        Inherits Global.System.Data.TypedTableBase(Of ms_inverse_creamRow)
        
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
        Public ReadOnly Property saccarose_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaccarose_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property egg_yolk_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnegg_yolk_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stabilizer_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstabilizer_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dextrose_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndextrose_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property slng_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnslng_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fat_milk_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfat_milk_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fat_butter_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfat_butter_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saccarose_cream2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaccarose_cream2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property egg_yolk_cream2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnegg_yolk_cream2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property stabilizer_cream2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstabilizer_cream2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dextrose_cream2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndextrose_cream2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property whole_milk_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwhole_milk_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cream_35_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncream_35_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property skim_dry_milk_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskim_dry_milk_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property total_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property serum_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserum_cream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property milk_cream_creamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmilk_cream_cream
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ms_inverse_creamRow
            Get
                Return CType(Me.Rows(index),ms_inverse_creamRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ms_inverse_creamRowChanging As ms_inverse_creamRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ms_inverse_creamRowChanged As ms_inverse_creamRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ms_inverse_creamRowDeleting As ms_inverse_creamRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ms_inverse_creamRowDeleted As ms_inverse_creamRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addms_inverse_creamRow(ByVal row As ms_inverse_creamRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addms_inverse_creamRow( _
                    ByVal mix_requested As Decimal,  _
                    ByVal saccarose_cream As Decimal,  _
                    ByVal egg_yolk_cream As Decimal,  _
                    ByVal stabilizer_cream As Decimal,  _
                    ByVal dextrose_cream As Decimal,  _
                    ByVal slng_cream As Decimal,  _
                    ByVal fat_milk_cream As Decimal,  _
                    ByVal fat_butter_cream As Decimal,  _
                    ByVal saccarose_cream2 As Decimal,  _
                    ByVal egg_yolk_cream2 As Decimal,  _
                    ByVal stabilizer_cream2 As Decimal,  _
                    ByVal dextrose_cream2 As Decimal,  _
                    ByVal whole_milk_cream As Decimal,  _
                    ByVal cream_35_cream As Decimal,  _
                    ByVal skim_dry_milk_cream As Decimal,  _
                    ByVal total_cream As Decimal,  _
                    ByVal serum_cream As Decimal,  _
                    ByVal milk_cream_cream As Decimal) As ms_inverse_creamRow
            Dim row0 As ms_inverse_creamRow = CType(Me.NewRow,ms_inverse_creamRow)
            Dim columnValuesArray() As Object = New Object() {mix_requested, saccarose_cream, egg_yolk_cream, stabilizer_cream, dextrose_cream, slng_cream, fat_milk_cream, fat_butter_cream, saccarose_cream2, egg_yolk_cream2, stabilizer_cream2, dextrose_cream2, whole_milk_cream, cream_35_cream, skim_dry_milk_cream, total_cream, serum_cream, milk_cream_cream}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ms_inverse_creamDataTable = CType(MyBase.Clone,ms_inverse_creamDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ms_inverse_creamDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmix_requested = MyBase.Columns("mix_requested")
            Me.columnsaccarose_cream = MyBase.Columns("saccarose_cream")
            Me.columnegg_yolk_cream = MyBase.Columns("egg_yolk_cream")
            Me.columnstabilizer_cream = MyBase.Columns("stabilizer_cream")
            Me.columndextrose_cream = MyBase.Columns("dextrose_cream")
            Me.columnslng_cream = MyBase.Columns("slng_cream")
            Me.columnfat_milk_cream = MyBase.Columns("fat_milk_cream")
            Me.columnfat_butter_cream = MyBase.Columns("fat_butter_cream")
            Me.columnsaccarose_cream2 = MyBase.Columns("saccarose_cream2")
            Me.columnegg_yolk_cream2 = MyBase.Columns("egg_yolk_cream2")
            Me.columnstabilizer_cream2 = MyBase.Columns("stabilizer_cream2")
            Me.columndextrose_cream2 = MyBase.Columns("dextrose_cream2")
            Me.columnwhole_milk_cream = MyBase.Columns("whole_milk_cream")
            Me.columncream_35_cream = MyBase.Columns("cream_35_cream")
            Me.columnskim_dry_milk_cream = MyBase.Columns("skim_dry_milk_cream")
            Me.columntotal_cream = MyBase.Columns("total_cream")
            Me.columnserum_cream = MyBase.Columns("serum_cream")
            Me.columnmilk_cream_cream = MyBase.Columns("milk_cream_cream")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmix_requested = New Global.System.Data.DataColumn("mix_requested", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmix_requested)
            Me.columnsaccarose_cream = New Global.System.Data.DataColumn("saccarose_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaccarose_cream)
            Me.columnegg_yolk_cream = New Global.System.Data.DataColumn("egg_yolk_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnegg_yolk_cream)
            Me.columnstabilizer_cream = New Global.System.Data.DataColumn("stabilizer_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstabilizer_cream)
            Me.columndextrose_cream = New Global.System.Data.DataColumn("dextrose_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndextrose_cream)
            Me.columnslng_cream = New Global.System.Data.DataColumn("slng_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslng_cream)
            Me.columnfat_milk_cream = New Global.System.Data.DataColumn("fat_milk_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfat_milk_cream)
            Me.columnfat_butter_cream = New Global.System.Data.DataColumn("fat_butter_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfat_butter_cream)
            Me.columnsaccarose_cream2 = New Global.System.Data.DataColumn("saccarose_cream2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaccarose_cream2)
            Me.columnegg_yolk_cream2 = New Global.System.Data.DataColumn("egg_yolk_cream2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnegg_yolk_cream2)
            Me.columnstabilizer_cream2 = New Global.System.Data.DataColumn("stabilizer_cream2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstabilizer_cream2)
            Me.columndextrose_cream2 = New Global.System.Data.DataColumn("dextrose_cream2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndextrose_cream2)
            Me.columnwhole_milk_cream = New Global.System.Data.DataColumn("whole_milk_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhole_milk_cream)
            Me.columncream_35_cream = New Global.System.Data.DataColumn("cream_35_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncream_35_cream)
            Me.columnskim_dry_milk_cream = New Global.System.Data.DataColumn("skim_dry_milk_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskim_dry_milk_cream)
            Me.columntotal_cream = New Global.System.Data.DataColumn("total_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_cream)
            Me.columnserum_cream = New Global.System.Data.DataColumn("serum_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserum_cream)
            Me.columnmilk_cream_cream = New Global.System.Data.DataColumn("milk_cream_cream", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmilk_cream_cream)
            Me.columncream_35_cream.Caption = "butter"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newms_inverse_creamRow() As ms_inverse_creamRow
            Return CType(Me.NewRow,ms_inverse_creamRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ms_inverse_creamRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ms_inverse_creamRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ms_inverse_creamRowChangedEvent) Is Nothing) Then
                RaiseEvent ms_inverse_creamRowChanged(Me, New ms_inverse_creamRowChangeEvent(CType(e.Row,ms_inverse_creamRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ms_inverse_creamRowChangingEvent) Is Nothing) Then
                RaiseEvent ms_inverse_creamRowChanging(Me, New ms_inverse_creamRowChangeEvent(CType(e.Row,ms_inverse_creamRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ms_inverse_creamRowDeletedEvent) Is Nothing) Then
                RaiseEvent ms_inverse_creamRowDeleted(Me, New ms_inverse_creamRowChangeEvent(CType(e.Row,ms_inverse_creamRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ms_inverse_creamRowDeletingEvent) Is Nothing) Then
                RaiseEvent ms_inverse_creamRowDeleting(Me, New ms_inverse_creamRowChangeEvent(CType(e.Row,ms_inverse_creamRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removems_inverse_creamRow(ByVal row As ms_inverse_creamRow)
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
            attribute2.FixedValue = "ms_inverse_creamDataTable"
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
    
End Class
