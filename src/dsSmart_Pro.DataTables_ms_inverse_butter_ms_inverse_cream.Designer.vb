Option Strict Off
Option Explicit On

Partial Public Class dsSmart_Pro
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ms_inverse_butterDataTable
        Inherits Global.System.Data.TypedTableBase(Of ms_inverse_butterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property mix_requestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmix_requested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property saccarose_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaccarose_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property egg_yolk_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnegg_yolk_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property stabilizer_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstabilizer_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property dextrose_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndextrose_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property slng_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnslng_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property fat_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfat_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property saccarose_butter2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaccarose_butter2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property egg_yolk_butter2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnegg_yolk_butter2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property stabilizer_butter2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstabilizer_butter2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property dextrose_butter2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndextrose_butter2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property whole_milk_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwhole_milk_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbutter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property skim_dry_milk_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskim_dry_milk_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property total_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property serum_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserum_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property milk_cream_butterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmilk_cream_butter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ms_inverse_butterRow
            Get
                Return CType(Me.Rows(index),ms_inverse_butterRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub Addms_inverse_butterRow(ByVal row As ms_inverse_butterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function Addms_inverse_butterRow( _
                    ByVal mix_requested As Decimal,  _
                    ByVal saccarose_butter As Decimal,  _
                    ByVal egg_yolk_butter As Decimal,  _
                    ByVal stabilizer_butter As Decimal,  _
                    ByVal dextrose_butter As Decimal,  _
                    ByVal slng_butter As Decimal,  _
                    ByVal fat_butter As Decimal,  _
                    ByVal saccarose_butter2 As Decimal,  _
                    ByVal egg_yolk_butter2 As Decimal,  _
                    ByVal stabilizer_butter2 As Decimal,  _
                    ByVal dextrose_butter2 As Decimal,  _
                    ByVal whole_milk_butter As Decimal,  _
                    ByVal butter As Decimal,  _
                    ByVal skim_dry_milk_butter As Decimal,  _
                    ByVal total_butter As Decimal,  _
                    ByVal serum_butter As Decimal,  _
                    ByVal milk_cream_butter As Decimal) As ms_inverse_butterRow
            Dim rowms_inverse_butterRow As ms_inverse_butterRow = CType(Me.NewRow,ms_inverse_butterRow)
            Dim columnValuesArray() As Object = New Object() {mix_requested, saccarose_butter, egg_yolk_butter, stabilizer_butter, dextrose_butter, slng_butter, fat_butter, saccarose_butter2, egg_yolk_butter2, stabilizer_butter2, dextrose_butter2, whole_milk_butter, butter, skim_dry_milk_butter, total_butter, serum_butter, milk_cream_butter}
            rowms_inverse_butterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowms_inverse_butterRow)
            Return rowms_inverse_butterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ms_inverse_butterDataTable = CType(MyBase.Clone,ms_inverse_butterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ms_inverse_butterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnmix_requested = MyBase.Columns("mix_requested")
            Me.columnsaccarose_butter = MyBase.Columns("saccarose_butter")
            Me.columnegg_yolk_butter = MyBase.Columns("egg_yolk_butter")
            Me.columnstabilizer_butter = MyBase.Columns("stabilizer_butter")
            Me.columndextrose_butter = MyBase.Columns("dextrose_butter")
            Me.columnslng_butter = MyBase.Columns("slng_butter")
            Me.columnfat_butter = MyBase.Columns("fat_butter")
            Me.columnsaccarose_butter2 = MyBase.Columns("saccarose_butter2")
            Me.columnegg_yolk_butter2 = MyBase.Columns("egg_yolk_butter2")
            Me.columnstabilizer_butter2 = MyBase.Columns("stabilizer_butter2")
            Me.columndextrose_butter2 = MyBase.Columns("dextrose_butter2")
            Me.columnwhole_milk_butter = MyBase.Columns("whole_milk_butter")
            Me.columnbutter = MyBase.Columns("butter")
            Me.columnskim_dry_milk_butter = MyBase.Columns("skim_dry_milk_butter")
            Me.columntotal_butter = MyBase.Columns("total_butter")
            Me.columnserum_butter = MyBase.Columns("serum_butter")
            Me.columnmilk_cream_butter = MyBase.Columns("milk_cream_butter")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnmix_requested = New Global.System.Data.DataColumn("mix_requested", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmix_requested)
            Me.columnsaccarose_butter = New Global.System.Data.DataColumn("saccarose_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaccarose_butter)
            Me.columnegg_yolk_butter = New Global.System.Data.DataColumn("egg_yolk_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnegg_yolk_butter)
            Me.columnstabilizer_butter = New Global.System.Data.DataColumn("stabilizer_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstabilizer_butter)
            Me.columndextrose_butter = New Global.System.Data.DataColumn("dextrose_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndextrose_butter)
            Me.columnslng_butter = New Global.System.Data.DataColumn("slng_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslng_butter)
            Me.columnfat_butter = New Global.System.Data.DataColumn("fat_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfat_butter)
            Me.columnsaccarose_butter2 = New Global.System.Data.DataColumn("saccarose_butter2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaccarose_butter2)
            Me.columnegg_yolk_butter2 = New Global.System.Data.DataColumn("egg_yolk_butter2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnegg_yolk_butter2)
            Me.columnstabilizer_butter2 = New Global.System.Data.DataColumn("stabilizer_butter2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstabilizer_butter2)
            Me.columndextrose_butter2 = New Global.System.Data.DataColumn("dextrose_butter2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndextrose_butter2)
            Me.columnwhole_milk_butter = New Global.System.Data.DataColumn("whole_milk_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhole_milk_butter)
            Me.columnbutter = New Global.System.Data.DataColumn("butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbutter)
            Me.columnskim_dry_milk_butter = New Global.System.Data.DataColumn("skim_dry_milk_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskim_dry_milk_butter)
            Me.columntotal_butter = New Global.System.Data.DataColumn("total_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_butter)
            Me.columnserum_butter = New Global.System.Data.DataColumn("serum_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserum_butter)
            Me.columnmilk_cream_butter = New Global.System.Data.DataColumn("milk_cream_butter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmilk_cream_butter)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Newms_inverse_butterRow() As ms_inverse_butterRow
            Return CType(Me.NewRow,ms_inverse_butterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ms_inverse_butterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ms_inverse_butterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ms_inverse_butterRowChangedEvent) Is Nothing) Then
                RaiseEvent ms_inverse_butterRowChanged(Me, New ms_inverse_butterRowChangeEvent(CType(e.Row,ms_inverse_butterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ms_inverse_butterRowChangingEvent) Is Nothing) Then
                RaiseEvent ms_inverse_butterRowChanging(Me, New ms_inverse_butterRowChangeEvent(CType(e.Row,ms_inverse_butterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ms_inverse_butterRowDeletedEvent) Is Nothing) Then
                RaiseEvent ms_inverse_butterRowDeleted(Me, New ms_inverse_butterRowChangeEvent(CType(e.Row,ms_inverse_butterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ms_inverse_butterRowDeletingEvent) Is Nothing) Then
                RaiseEvent ms_inverse_butterRowDeleting(Me, New ms_inverse_butterRowChangeEvent(CType(e.Row,ms_inverse_butterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Removems_inverse_butterRow(ByVal row As ms_inverse_butterRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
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
            attribute2.FixedValue = "ms_inverse_butterDataTable"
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
    Partial Public Class ms_inverse_creamDataTable
        Inherits Global.System.Data.TypedTableBase(Of ms_inverse_creamRow)
        
        Private columnmix_requested As Global.System.Data.DataColumn
        
        Private columnsaccarose_cream As Global.System.Data.DataColumn
        
        Private columnegg_yolk_cream As Global.System.Data.DataColumn
        
        Private columnstabilizer_cream As Global.System.Data.DataColumn
        
        Private columndextrose_cream As Global.System.Data.DataColumn
        
        Private columnslng_cream As Global.System.Data.DataColumn
        
        Private columnfat_milk_cream As Global.System.Data.DataColumn
        
        Private columnfat_butter_cream As Global.System.Data.DataColumn
        
        Private columnsaccarose_cream2 As Global.System.Data.DataColumn
        
        Private columnegg_yolk_cream2 As Global.System.Data.DataColumn
        
        Private columnstabilizer_cream2 As Global.System.Data.DataColumn
        
        Private columndextrose_cream2 As Global.System.Data.DataColumn
        
        Private columnwhole_milk_cream As Global.System.Data.DataColumn
        
        Private columncream_35_cream As Global.System.Data.DataColumn
        
        Private columnskim_dry_milk_cream As Global.System.Data.DataColumn
        
        Private columntotal_cream As Global.System.Data.DataColumn
        
        Private columnserum_cream As Global.System.Data.DataColumn
        
        Private columnmilk_cream_cream As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ms_inverse_cream"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
