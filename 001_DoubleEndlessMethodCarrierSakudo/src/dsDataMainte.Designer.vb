'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDataMainte"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsDataMainte
    Inherits Global.System.Data.DataSet
    
    Private tableKasagi As KasagiDataTable
    
    Private tableWireData As WireDataDataTable
    
    Private tableNTTower As NTTowerDataTable
    
    Private tableMaterial As MaterialDataTable
    
    Private tableKindsOfLine As KindsOfLineDataTable
    
    Private relationWireData_KindsOfLine As Global.System.Data.DataRelation
    
    Private relationKasagi_Material As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Kasagi")) Is Nothing) Then
                MyBase.Tables.Add(New KasagiDataTable(ds.Tables("Kasagi")))
            End If
            If (Not (ds.Tables("WireData")) Is Nothing) Then
                MyBase.Tables.Add(New WireDataDataTable(ds.Tables("WireData")))
            End If
            If (Not (ds.Tables("NTTower")) Is Nothing) Then
                MyBase.Tables.Add(New NTTowerDataTable(ds.Tables("NTTower")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("KindsOfLine")) Is Nothing) Then
                MyBase.Tables.Add(New KindsOfLineDataTable(ds.Tables("KindsOfLine")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kasagi() As KasagiDataTable
        Get
            Return Me.tableKasagi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WireData() As WireDataDataTable
        Get
            Return Me.tableWireData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NTTower() As NTTowerDataTable
        Get
            Return Me.tableNTTower
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Material() As MaterialDataTable
        Get
            Return Me.tableMaterial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KindsOfLine() As KindsOfLineDataTable
        Get
            Return Me.tableKindsOfLine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsDataMainte = CType(MyBase.Clone,dsDataMainte)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Kasagi")) Is Nothing) Then
                MyBase.Tables.Add(New KasagiDataTable(ds.Tables("Kasagi")))
            End If
            If (Not (ds.Tables("WireData")) Is Nothing) Then
                MyBase.Tables.Add(New WireDataDataTable(ds.Tables("WireData")))
            End If
            If (Not (ds.Tables("NTTower")) Is Nothing) Then
                MyBase.Tables.Add(New NTTowerDataTable(ds.Tables("NTTower")))
            End If
            If (Not (ds.Tables("Material")) Is Nothing) Then
                MyBase.Tables.Add(New MaterialDataTable(ds.Tables("Material")))
            End If
            If (Not (ds.Tables("KindsOfLine")) Is Nothing) Then
                MyBase.Tables.Add(New KindsOfLineDataTable(ds.Tables("KindsOfLine")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableKasagi = CType(MyBase.Tables("Kasagi"),KasagiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKasagi) Is Nothing) Then
                Me.tableKasagi.InitVars
            End If
        End If
        Me.tableWireData = CType(MyBase.Tables("WireData"),WireDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWireData) Is Nothing) Then
                Me.tableWireData.InitVars
            End If
        End If
        Me.tableNTTower = CType(MyBase.Tables("NTTower"),NTTowerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNTTower) Is Nothing) Then
                Me.tableNTTower.InitVars
            End If
        End If
        Me.tableMaterial = CType(MyBase.Tables("Material"),MaterialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaterial) Is Nothing) Then
                Me.tableMaterial.InitVars
            End If
        End If
        Me.tableKindsOfLine = CType(MyBase.Tables("KindsOfLine"),KindsOfLineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKindsOfLine) Is Nothing) Then
                Me.tableKindsOfLine.InitVars
            End If
        End If
        Me.relationWireData_KindsOfLine = Me.Relations("WireData_KindsOfLine")
        Me.relationKasagi_Material = Me.Relations("Kasagi_Material")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDataMainte"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDataMainte.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKasagi = New KasagiDataTable
        MyBase.Tables.Add(Me.tableKasagi)
        Me.tableWireData = New WireDataDataTable
        MyBase.Tables.Add(Me.tableWireData)
        Me.tableNTTower = New NTTowerDataTable
        MyBase.Tables.Add(Me.tableNTTower)
        Me.tableMaterial = New MaterialDataTable
        MyBase.Tables.Add(Me.tableMaterial)
        Me.tableKindsOfLine = New KindsOfLineDataTable
        MyBase.Tables.Add(Me.tableKindsOfLine)
        Me.relationWireData_KindsOfLine = New Global.System.Data.DataRelation("WireData_KindsOfLine", New Global.System.Data.DataColumn() {Me.tableWireData.線種Column}, New Global.System.Data.DataColumn() {Me.tableKindsOfLine.NoColumn}, false)
        Me.Relations.Add(Me.relationWireData_KindsOfLine)
        Me.relationKasagi_Material = New Global.System.Data.DataRelation("Kasagi_Material", New Global.System.Data.DataColumn() {Me.tableKasagi.MaterialColumn}, New Global.System.Data.DataColumn() {Me.tableMaterial.IDColumn}, false)
        Me.Relations.Add(Me.relationKasagi_Material)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKasagi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWireData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNTTower() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMaterial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKindsOfLine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsDataMainte = New dsDataMainte
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub KasagiRowChangeEventHandler(ByVal sender As Object, ByVal e As KasagiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WireDataRowChangeEventHandler(ByVal sender As Object, ByVal e As WireDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub NTTowerRowChangeEventHandler(ByVal sender As Object, ByVal e As NTTowerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub MaterialRowChangeEventHandler(ByVal sender As Object, ByVal e As MaterialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub KindsOfLineRowChangeEventHandler(ByVal sender As Object, ByVal e As KindsOfLineRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KasagiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn

        Private columnUnitWeight As Global.System.Data.DataColumn

        Private columnCrossSection As Global.System.Data.DataColumn
        
        Private columnModulaOfSectionZv As Global.System.Data.DataColumn
        
        Private columnModulaOfSectionZy As Global.System.Data.DataColumn
        
        Private columnCompressiveStressSI As Global.System.Data.DataColumn
        
        Private columnCompressiveStressCGS As Global.System.Data.DataColumn
        
        Private columnShearStressSI As Global.System.Data.DataColumn
        
        Private columnShearStressCGS As Global.System.Data.DataColumn

        Private columnKasagiViewName As Global.System.Data.DataColumn

        Private columnDanmen2RadiusIx As Global.System.Data.DataColumn

        Private columnDanmen2RadiusIy As Global.System.Data.DataColumn

        Private columnMaterial As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kasagi"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitWeight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CrossSectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrossSection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModulaOfSectionZvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModulaOfSectionZv
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModulaOfSectionZyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModulaOfSectionZy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompressiveStressSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompressiveStressSI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompressiveStressCGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompressiveStressCGS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShearStressSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShearStressSI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShearStressCGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShearStressCGS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KasagiViewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasagiViewName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Danmen2RadiusIxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDanmen2RadiusIx
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Danmen2RadiusIyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDanmen2RadiusIy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaterialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KasagiRow
            Get
                Return CType(Me.Rows(index),KasagiRow)
            End Get
        End Property
        
        Public Event KasagiRowChanging As KasagiRowChangeEventHandler
        
        Public Event KasagiRowChanged As KasagiRowChangeEventHandler
        
        Public Event KasagiRowDeleting As KasagiRowChangeEventHandler
        
        Public Event KasagiRowDeleted As KasagiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKasagiRow(ByVal row As KasagiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKasagiRow( _
                    ByVal Name As String, _
                    ByVal UnitWeight As Decimal, _
                    ByVal CrossSection As Decimal, _
                    ByVal ModulaOfSectionZv As Short, _
                    ByVal ModulaOfSectionZy As Short, _
                    ByVal CompressiveStressSI As Decimal, _
                    ByVal CompressiveStressCGS As Decimal, _
                    ByVal ShearStressSI As Decimal, _
                    ByVal ShearStressCGS As Decimal, _
                    ByVal KasagiViewName As String, _
                    ByVal Danmen2RadiusIx As Decimal, _
                    ByVal Danmen2RadiusIy As Decimal, _
                    ByVal Material As Integer) As KasagiRow
            Dim rowKasagiRow As KasagiRow = CType(Me.NewRow,KasagiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, UnitWeight, CrossSection, ModulaOfSectionZv, ModulaOfSectionZy, CompressiveStressSI, CompressiveStressCGS, ShearStressSI, ShearStressCGS, KasagiViewName, Danmen2RadiusIx, Danmen2RadiusIy, Material}
            rowKasagiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKasagiRow)
            Return rowKasagiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As KasagiRow
            Return CType(Me.Rows.Find(New Object() {ID}),KasagiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KasagiDataTable = CType(MyBase.Clone,KasagiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KasagiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnUnitWeight = MyBase.Columns("UnitWeight")
            Me.columnCrossSection = MyBase.Columns("CrossSection")
            Me.columnModulaOfSectionZv = MyBase.Columns("ModulaOfSectionZv")
            Me.columnModulaOfSectionZy = MyBase.Columns("ModulaOfSectionZy")
            Me.columnCompressiveStressSI = MyBase.Columns("CompressiveStressSI")
            Me.columnCompressiveStressCGS = MyBase.Columns("CompressiveStressCGS")
            Me.columnShearStressSI = MyBase.Columns("ShearStressSI")
            Me.columnShearStressCGS = MyBase.Columns("ShearStressCGS")
            Me.columnKasagiViewName = MyBase.Columns("KasagiViewName")
            Me.columnDanmen2RadiusIx = MyBase.Columns("Danmen2RadiusIx")
            Me.columnDanmen2RadiusIy = MyBase.Columns("Danmen2RadiusIy")
            Me.columnMaterial = MyBase.Columns("Material")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)

            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)

            Me.columnUnitWeight = New Global.System.Data.DataColumn("UnitWeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitWeight)

            Me.columnCrossSection = New Global.System.Data.DataColumn("CrossSection", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossSection)

            Me.columnModulaOfSectionZv = New Global.System.Data.DataColumn("ModulaOfSectionZv", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModulaOfSectionZv)

            Me.columnModulaOfSectionZy = New Global.System.Data.DataColumn("ModulaOfSectionZy", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModulaOfSectionZy)

            Me.columnCompressiveStressSI = New Global.System.Data.DataColumn("CompressiveStressSI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompressiveStressSI)

            Me.columnCompressiveStressCGS = New Global.System.Data.DataColumn("CompressiveStressCGS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompressiveStressCGS)

            Me.columnShearStressSI = New Global.System.Data.DataColumn("ShearStressSI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShearStressSI)

            Me.columnShearStressCGS = New Global.System.Data.DataColumn("ShearStressCGS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShearStressCGS)

            Me.columnKasagiViewName = New Global.System.Data.DataColumn("KasagiViewName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasagiViewName)

            Me.columnDanmen2RadiusIx = New Global.System.Data.DataColumn("Danmen2RadiusIx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDanmen2RadiusIx)

            Me.columnDanmen2RadiusIy = New Global.System.Data.DataColumn("Danmen2RadiusIy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDanmen2RadiusIy)

            Me.columnMaterial = New Global.System.Data.DataColumn("Material", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterial)

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnName.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKasagiRow() As KasagiRow
            Return CType(Me.NewRow,KasagiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KasagiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KasagiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KasagiRowChangedEvent) Is Nothing) Then
                RaiseEvent KasagiRowChanged(Me, New KasagiRowChangeEvent(CType(e.Row,KasagiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KasagiRowChangingEvent) Is Nothing) Then
                RaiseEvent KasagiRowChanging(Me, New KasagiRowChangeEvent(CType(e.Row,KasagiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KasagiRowDeletedEvent) Is Nothing) Then
                RaiseEvent KasagiRowDeleted(Me, New KasagiRowChangeEvent(CType(e.Row,KasagiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KasagiRowDeletingEvent) Is Nothing) Then
                RaiseEvent KasagiRowDeleting(Me, New KasagiRowChangeEvent(CType(e.Row,KasagiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKasagiRow(ByVal row As KasagiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDataMainte = New dsDataMainte
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KasagiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WireDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKey As Global.System.Data.DataColumn
        
        Private column種別 As Global.System.Data.DataColumn

        Private column線種 As Global.System.Data.DataColumn

        Private column径 As Global.System.Data.DataColumn

        Private column上層素線径 As Global.System.Data.DataColumn

        Private column計算断面積 As Global.System.Data.DataColumn

        Private column切断荷重_SI As Global.System.Data.DataColumn

        Private column切断荷重_CGS As Global.System.Data.DataColumn

        Private column単位重量 As Global.System.Data.DataColumn

        Private columnWireViewName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WireData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種別
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 線種Column() As Global.System.Data.DataColumn
            Get
                Return Me.column線種
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 径Column() As Global.System.Data.DataColumn
            Get
                Return Me.column径
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 上層素線径Column() As Global.System.Data.DataColumn
            Get
                Return Me.column上層素線径
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 計算断面積Column() As Global.System.Data.DataColumn
            Get
                Return Me.column計算断面積
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 切断荷重_SIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column切断荷重_SI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 切断荷重_CGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column切断荷重_CGS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property 単位重量Column() As Global.System.Data.DataColumn
            Get
                Return Me.column単位重量
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WireViewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWireViewName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WireDataRow
            Get
                Return CType(Me.Rows(index),WireDataRow)
            End Get
        End Property
        
        Public Event WireDataRowChanging As WireDataRowChangeEventHandler
        
        Public Event WireDataRowChanged As WireDataRowChangeEventHandler
        
        Public Event WireDataRowDeleting As WireDataRowChangeEventHandler
        
        Public Event WireDataRowDeleted As WireDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWireDataRow(ByVal row As WireDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWireDataRow(ByVal 種別 As String, ByVal 線種 As Integer, ByVal 径 As Decimal, ByVal 上層素線径 As Decimal, ByVal 計算断面積 As Decimal, ByVal 切断荷重_SI As Decimal, ByVal 切断荷重_CGS As Decimal, ByVal 単位重量 As Decimal, ByVal WireViewName As String) As WireDataRow
            Dim rowWireDataRow As WireDataRow = CType(Me.NewRow,WireDataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 種別, 線種, 径, 上層素線径, 計算断面積, 切断荷重_SI, 切断荷重_CGS, 単位重量, WireViewName}
            rowWireDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWireDataRow)
            Return rowWireDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKey(ByVal Key As Integer) As WireDataRow
            Return CType(Me.Rows.Find(New Object() {Key}),WireDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WireDataDataTable = CType(MyBase.Clone,WireDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WireDataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKey = MyBase.Columns("Key")
            Me.column種別 = MyBase.Columns("種別")
            Me.column線種 = MyBase.Columns("線種")
            Me.column径 = MyBase.Columns("径")
            Me.column上層素線径 = MyBase.Columns("上層素線径")
            Me.column計算断面積 = MyBase.Columns("計算断面積")
            Me.column切断荷重_SI = MyBase.Columns("切断荷重_SI")
            Me.column切断荷重_CGS = MyBase.Columns("切断荷重_CGS")
            Me.column単位重量 = MyBase.Columns("単位重量")
            Me.columnWireViewName = MyBase.Columns("WireViewName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKey = New Global.System.Data.DataColumn("Key", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKey)

            Me.column種別 = New Global.System.Data.DataColumn("種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種別)

            Me.column線種 = New Global.System.Data.DataColumn("線種", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column線種)

            Me.column径 = New Global.System.Data.DataColumn("径", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column径)

            Me.column上層素線径 = New Global.System.Data.DataColumn("上層素線径", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上層素線径)

            Me.column計算断面積 = New Global.System.Data.DataColumn("計算断面積", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column計算断面積)

            Me.column切断荷重_SI = New Global.System.Data.DataColumn("切断荷重_SI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column切断荷重_SI)

            Me.column切断荷重_CGS = New Global.System.Data.DataColumn("切断荷重_CGS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column切断荷重_CGS)

            Me.column単位重量 = New Global.System.Data.DataColumn("単位重量", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column単位重量)

            Me.columnWireViewName = New Global.System.Data.DataColumn("WireViewName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWireViewName)

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKey}, true))
            Me.columnKey.AutoIncrement = true
            Me.columnKey.AllowDBNull = false
            Me.columnKey.Unique = true
            Me.column種別.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWireDataRow() As WireDataRow
            Return CType(Me.NewRow,WireDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WireDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WireDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WireDataRowChangedEvent) Is Nothing) Then
                RaiseEvent WireDataRowChanged(Me, New WireDataRowChangeEvent(CType(e.Row,WireDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WireDataRowChangingEvent) Is Nothing) Then
                RaiseEvent WireDataRowChanging(Me, New WireDataRowChangeEvent(CType(e.Row,WireDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WireDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent WireDataRowDeleted(Me, New WireDataRowChangeEvent(CType(e.Row,WireDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WireDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent WireDataRowDeleting(Me, New WireDataRowChangeEvent(CType(e.Row,WireDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWireDataRow(ByVal row As WireDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDataMainte = New dsDataMainte
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WireDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NTTowerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn

        Private columnShityuWidth As Global.System.Data.DataColumn

        Private columnSyuzai As Global.System.Data.DataColumn

        Private columnHojyozai As Global.System.Data.DataColumn

        Private columnHojyozaiSpan As Global.System.Data.DataColumn

        Private columnHojyozaiSetAngle As Global.System.Data.DataColumn

        Private columnShityuWeight As Global.System.Data.DataColumn

        Private columnShityuPermitCompressOuryokuSI As Global.System.Data.DataColumn

        Private columnShityuPermitCompressOuryokuCGS As Global.System.Data.DataColumn

        Private columnSKDanmenseki As Global.System.Data.DataColumn

        Private columnSKJyuushinPosition As Global.System.Data.DataColumn

        Private columnSKDanmen2Moment As Global.System.Data.DataColumn

        Private columnSKDanmen2Radius As Global.System.Data.DataColumn

        Private columnNtTowerViewName As Global.System.Data.DataColumn

        Private columnHojyozaiDanmenseki As Global.System.Data.DataColumn

        Private columnHojyozaiDanmen2Radius As Global.System.Data.DataColumn

        Private columnHojyozaiLength As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NTTower"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShityuWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShityuWidth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SyuzaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyuzai
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HojyozaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojyozai
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HojyozaiSpanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojyozaiSpan
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HojyozaiSetAngleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojyozaiSetAngle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShityuWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShityuWeight
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShityuPermitCompressOuryokuSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShityuPermitCompressOuryokuSI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShityuPermitCompressOuryokuCGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShityuPermitCompressOuryokuCGS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKDanmensekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKDanmenseki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKJyuushinPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKJyuushinPosition
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKDanmen2MomentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKDanmen2Moment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKDanmen2RadiusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKDanmen2Radius
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NtTowerViewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNtTowerViewName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HojyozaiDanmensekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojyozaiDanmenseki
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HojyozaiDanmen2RadiusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojyozaiDanmen2Radius
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HojyozaiLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojyozaiLength
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NTTowerRow
            Get
                Return CType(Me.Rows(index),NTTowerRow)
            End Get
        End Property
        
        Public Event NTTowerRowChanging As NTTowerRowChangeEventHandler
        
        Public Event NTTowerRowChanged As NTTowerRowChangeEventHandler
        
        Public Event NTTowerRowDeleting As NTTowerRowChangeEventHandler
        
        Public Event NTTowerRowDeleted As NTTowerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNTTowerRow(ByVal row As NTTowerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNTTowerRow( _
                    ByVal Name As String, _
                    ByVal ShityuWidth As Decimal, _
                    ByVal Syuzai As String, _
                    ByVal Hojyozai As String, _
                    ByVal HojyozaiSpan As Short, _
                    ByVal HojyozaiSetAngle As Short, _
                    ByVal ShityuWeight As Integer, _
                    ByVal ShityuPermitCompressOuryokuSI As Decimal, _
                    ByVal ShityuPermitCompressOuryokuCGS As Integer, _
                    ByVal SKDanmenseki As Decimal, _
                    ByVal SKJyuushinPosition As Decimal, _
                    ByVal SKDanmen2Moment As Decimal, _
                    ByVal SKDanmen2Radius As Decimal, _
                    ByVal NtTowerViewName As String, _
                    ByVal HojyozaiDanmenseki As Decimal, _
                    ByVal HojyozaiDanmen2Radius As Decimal, _
                    ByVal HojyozaiLength As Decimal) As NTTowerRow
            Dim rowNTTowerRow As NTTowerRow = CType(Me.NewRow,NTTowerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, ShityuWidth, Syuzai, Hojyozai, HojyozaiSpan, HojyozaiSetAngle, ShityuWeight, ShityuPermitCompressOuryokuSI, ShityuPermitCompressOuryokuCGS, SKDanmenseki, SKJyuushinPosition, SKDanmen2Moment, SKDanmen2Radius, NtTowerViewName, HojyozaiDanmenseki, HojyozaiDanmen2Radius, HojyozaiLength}
            rowNTTowerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNTTowerRow)
            Return rowNTTowerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As NTTowerRow
            Return CType(Me.Rows.Find(New Object() {ID}),NTTowerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NTTowerDataTable = CType(MyBase.Clone,NTTowerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NTTowerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnShityuWidth = MyBase.Columns("ShityuWidth")
            Me.columnSyuzai = MyBase.Columns("Syuzai")
            Me.columnHojyozai = MyBase.Columns("Hojyozai")
            Me.columnHojyozaiSpan = MyBase.Columns("HojyozaiSpan")
            Me.columnHojyozaiSetAngle = MyBase.Columns("HojyozaiSetAngle")
            Me.columnShityuWeight = MyBase.Columns("ShityuWeight")
            Me.columnShityuPermitCompressOuryokuSI = MyBase.Columns("ShityuPermitCompressOuryokuSI")
            Me.columnShityuPermitCompressOuryokuCGS = MyBase.Columns("ShityuPermitCompressOuryokuCGS")
            Me.columnSKDanmenseki = MyBase.Columns("SKDanmenseki")
            Me.columnSKJyuushinPosition = MyBase.Columns("SKJyuushinPosition")
            Me.columnSKDanmen2Moment = MyBase.Columns("SKDanmen2Moment")
            Me.columnSKDanmen2Radius = MyBase.Columns("SKDanmen2Radius")
            Me.columnNtTowerViewName = MyBase.Columns("NtTowerViewName")
            Me.columnHojyozaiDanmenseki = MyBase.Columns("HojyozaiDanmenseki")
            Me.columnHojyozaiDanmen2Radius = MyBase.Columns("HojyozaiDanmen2Radius")
            Me.columnHojyozaiLength = MyBase.Columns("HojyozaiLength")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)

            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)

            Me.columnShityuWidth = New Global.System.Data.DataColumn("ShityuWidth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShityuWidth)

            Me.columnSyuzai = New Global.System.Data.DataColumn("Syuzai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyuzai)

            Me.columnHojyozai = New Global.System.Data.DataColumn("Hojyozai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojyozai)

            Me.columnHojyozaiSpan = New Global.System.Data.DataColumn("HojyozaiSpan", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojyozaiSpan)

            Me.columnHojyozaiSetAngle = New Global.System.Data.DataColumn("HojyozaiSetAngle", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojyozaiSetAngle)

            Me.columnShityuWeight = New Global.System.Data.DataColumn("ShityuWeight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShityuWeight)

            Me.columnShityuPermitCompressOuryokuSI = New Global.System.Data.DataColumn("ShityuPermitCompressOuryokuSI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShityuPermitCompressOuryokuSI)

            Me.columnShityuPermitCompressOuryokuCGS = New Global.System.Data.DataColumn("ShityuPermitCompressOuryokuCGS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShityuPermitCompressOuryokuCGS)

            Me.columnSKDanmenseki = New Global.System.Data.DataColumn("SKDanmenseki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKDanmenseki)

            Me.columnSKJyuushinPosition = New Global.System.Data.DataColumn("SKJyuushinPosition", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKJyuushinPosition)

            Me.columnSKDanmen2Moment = New Global.System.Data.DataColumn("SKDanmen2Moment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKDanmen2Moment)

            Me.columnSKDanmen2Radius = New Global.System.Data.DataColumn("SKDanmen2Radius", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSKDanmen2Radius)

            Me.columnNtTowerViewName = New Global.System.Data.DataColumn("NtTowerViewName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNtTowerViewName)

            Me.columnHojyozaiDanmenseki = New Global.System.Data.DataColumn("HojyozaiDanmenseki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojyozaiDanmenseki)

            Me.columnHojyozaiDanmen2Radius = New Global.System.Data.DataColumn("HojyozaiDanmen2Radius", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojyozaiDanmen2Radius)

            Me.columnHojyozaiLength = New Global.System.Data.DataColumn("HojyozaiLength", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojyozaiLength)

            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnName.MaxLength = 255
            Me.columnSyuzai.MaxLength = 255
            Me.columnHojyozai.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNTTowerRow() As NTTowerRow
            Return CType(Me.NewRow,NTTowerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NTTowerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NTTowerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NTTowerRowChangedEvent) Is Nothing) Then
                RaiseEvent NTTowerRowChanged(Me, New NTTowerRowChangeEvent(CType(e.Row,NTTowerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NTTowerRowChangingEvent) Is Nothing) Then
                RaiseEvent NTTowerRowChanging(Me, New NTTowerRowChangeEvent(CType(e.Row,NTTowerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NTTowerRowDeletedEvent) Is Nothing) Then
                RaiseEvent NTTowerRowDeleted(Me, New NTTowerRowChangeEvent(CType(e.Row,NTTowerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NTTowerRowDeletingEvent) Is Nothing) Then
                RaiseEvent NTTowerRowDeleting(Me, New NTTowerRowChangeEvent(CType(e.Row,NTTowerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNTTowerRow(ByVal row As NTTowerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDataMainte = New dsDataMainte
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NTTowerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MaterialDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMaterialName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Material"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaterialNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaterialName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MaterialRow
            Get
                Return CType(Me.Rows(index),MaterialRow)
            End Get
        End Property
        
        Public Event MaterialRowChanging As MaterialRowChangeEventHandler
        
        Public Event MaterialRowChanged As MaterialRowChangeEventHandler
        
        Public Event MaterialRowDeleting As MaterialRowChangeEventHandler
        
        Public Event MaterialRowDeleted As MaterialRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMaterialRow(ByVal row As MaterialRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMaterialRow(ByVal MaterialName As String) As MaterialRow
            Dim rowMaterialRow As MaterialRow = CType(Me.NewRow,MaterialRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MaterialName}
            rowMaterialRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaterialRow)
            Return rowMaterialRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As MaterialRow
            Return CType(Me.Rows.Find(New Object() {ID}),MaterialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaterialDataTable = CType(MyBase.Clone,MaterialDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaterialDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnMaterialName = MyBase.Columns("MaterialName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMaterialName = New Global.System.Data.DataColumn("MaterialName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaterialName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnMaterialName.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMaterialRow() As MaterialRow
            Return CType(Me.NewRow,MaterialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaterialRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaterialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MaterialRowChangedEvent) Is Nothing) Then
                RaiseEvent MaterialRowChanged(Me, New MaterialRowChangeEvent(CType(e.Row,MaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MaterialRowChangingEvent) Is Nothing) Then
                RaiseEvent MaterialRowChanging(Me, New MaterialRowChangeEvent(CType(e.Row,MaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MaterialRowDeletedEvent) Is Nothing) Then
                RaiseEvent MaterialRowDeleted(Me, New MaterialRowChangeEvent(CType(e.Row,MaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MaterialRowDeletingEvent) Is Nothing) Then
                RaiseEvent MaterialRowDeleting(Me, New MaterialRowChangeEvent(CType(e.Row,MaterialRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMaterialRow(ByVal row As MaterialRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDataMainte = New dsDataMainte
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MaterialDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class KindsOfLineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnKindsOfLineName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KindsOfLine"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KindsOfLineNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKindsOfLineName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As KindsOfLineRow
            Get
                Return CType(Me.Rows(index),KindsOfLineRow)
            End Get
        End Property
        
        Public Event KindsOfLineRowChanging As KindsOfLineRowChangeEventHandler
        
        Public Event KindsOfLineRowChanged As KindsOfLineRowChangeEventHandler
        
        Public Event KindsOfLineRowDeleting As KindsOfLineRowChangeEventHandler
        
        Public Event KindsOfLineRowDeleted As KindsOfLineRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKindsOfLineRow(ByVal row As KindsOfLineRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKindsOfLineRow(ByVal parentWireDataRowByWireData_KindsOfLine As WireDataRow, ByVal KindsOfLineName As String) As KindsOfLineRow
            Dim rowKindsOfLineRow As KindsOfLineRow = CType(Me.NewRow,KindsOfLineRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KindsOfLineName}
            If (Not (parentWireDataRowByWireData_KindsOfLine) Is Nothing) Then
                columnValuesArray(0) = parentWireDataRowByWireData_KindsOfLine(2)
            End If
            rowKindsOfLineRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKindsOfLineRow)
            Return rowKindsOfLineRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KindsOfLineDataTable = CType(MyBase.Clone,KindsOfLineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KindsOfLineDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNo = MyBase.Columns("No")
            Me.columnKindsOfLineName = MyBase.Columns("KindsOfLineName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnKindsOfLineName = New Global.System.Data.DataColumn("KindsOfLineName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKindsOfLineName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKindsOfLineRow() As KindsOfLineRow
            Return CType(Me.NewRow,KindsOfLineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KindsOfLineRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KindsOfLineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KindsOfLineRowChangedEvent) Is Nothing) Then
                RaiseEvent KindsOfLineRowChanged(Me, New KindsOfLineRowChangeEvent(CType(e.Row,KindsOfLineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KindsOfLineRowChangingEvent) Is Nothing) Then
                RaiseEvent KindsOfLineRowChanging(Me, New KindsOfLineRowChangeEvent(CType(e.Row,KindsOfLineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KindsOfLineRowDeletedEvent) Is Nothing) Then
                RaiseEvent KindsOfLineRowDeleted(Me, New KindsOfLineRowChangeEvent(CType(e.Row,KindsOfLineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KindsOfLineRowDeletingEvent) Is Nothing) Then
                RaiseEvent KindsOfLineRowDeleting(Me, New KindsOfLineRowChangeEvent(CType(e.Row,KindsOfLineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKindsOfLineRow(ByVal row As KindsOfLineRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsDataMainte = New dsDataMainte
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "KindsOfLineDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KasagiRow
        Inherits Global.System.Data.DataRow
        
        Private tableKasagi As KasagiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKasagi = CType(Me.Table,KasagiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableKasagi.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableKasagi.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableKasagi.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kasagi' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKasagi.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitWeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKasagi.UnitWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kasagi' にある列 'UnitWeight' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKasagi.UnitWeightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CrossSection() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKasagi.CrossSectionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kasagi' にある列 'CrossSection' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKasagi.CrossSectionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModulaOfSectionZv() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKasagi.ModulaOfSectionZvColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kasagi' にある列 'ModulaOfSectionZv' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKasagi.ModulaOfSectionZvColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModulaOfSectionZy() As Short
            Get
                Try 
                    Return CType(Me(Me.tableKasagi.ModulaOfSectionZyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kasagi' にある列 'ModulaOfSectionZy' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKasagi.ModulaOfSectionZyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompressiveStressSI() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKasagi.CompressiveStressSIColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Kasagi' にある列 'CompressiveStressSI' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableKasagi.CompressiveStressSIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property CompressiveStressCGS() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKasagi.CompressiveStressCGSColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Kasagi' にある列 'CompressiveStressCGS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableKasagi.CompressiveStressCGSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property ShearStressSI() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKasagi.ShearStressSIColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Kasagi' にある列 'ShearStressSI' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableKasagi.ShearStressSIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property ShearStressCGS() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKasagi.ShearStressCGSColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Kasagi' にある列 'ShearStressCGS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableKasagi.ShearStressCGSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasagiViewName() As String
            Get
                Try
                    Return CType(Me(Me.tableKasagi.KasagiViewNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Kasagi' にある列 'KasagiViewName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableKasagi.KasagiViewNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Danmen2RadiusIx() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKasagi.Danmen2RadiusIxColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Kasagi' にある列 'Danmen2RadiusIx' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableKasagi.Danmen2RadiusIxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Danmen2RadiusIy() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableKasagi.Danmen2RadiusIyColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'Kasagi' にある列 'Danmen2RadiusIy' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableKasagi.Danmen2RadiusIyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Material() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKasagi.MaterialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Kasagi' にある列 'Material' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKasagi.MaterialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableKasagi.NameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitWeightNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.UnitWeightColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitWeightNull()
            Me(Me.tableKasagi.UnitWeightColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCrossSectionNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.CrossSectionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCrossSectionNull()
            Me(Me.tableKasagi.CrossSectionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModulaOfSectionZvNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.ModulaOfSectionZvColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModulaOfSectionZvNull()
            Me(Me.tableKasagi.ModulaOfSectionZvColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModulaOfSectionZyNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.ModulaOfSectionZyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModulaOfSectionZyNull()
            Me(Me.tableKasagi.ModulaOfSectionZyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsCompressiveStressSINull() As Boolean
            Return Me.IsNull(Me.tableKasagi.CompressiveStressSIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetCompressiveStressSINull()
            Me(Me.tableKasagi.CompressiveStressSIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsCompressiveStressCGSNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.CompressiveStressCGSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetCompressiveStressCGSNull()
            Me(Me.tableKasagi.CompressiveStressCGSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsShearStressSINull() As Boolean
            Return Me.IsNull(Me.tableKasagi.ShearStressSIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetShearStressSINull()
            Me(Me.tableKasagi.ShearStressSIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsShearStressCGSNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.ShearStressCGSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetShearStressCGSNull()
            Me(Me.tableKasagi.ShearStressCGSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasagiViewNameNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.KasagiViewNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasagiViewNameNull()
            Me(Me.tableKasagi.KasagiViewNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDanmen2RadiusIxNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.Danmen2RadiusIxColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDanmen2RadiusIxNull()
            Me(Me.tableKasagi.Danmen2RadiusIxColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDanmen2RadiusIyNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.Danmen2RadiusIyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDanmen2RadiusIyNull()
            Me(Me.tableKasagi.Danmen2RadiusIyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialNull() As Boolean
            Return Me.IsNull(Me.tableKasagi.MaterialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialNull()
            Me(Me.tableKasagi.MaterialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMaterialRows() As MaterialRow()
            If (Me.Table.ChildRelations("Kasagi_Material") Is Nothing) Then
                Return New MaterialRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Kasagi_Material")),MaterialRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
    Partial Public Class WireDataRow
        Inherits Global.System.Data.DataRow

        Private tableWireData As WireDataDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWireData = CType(Me.Table, WireDataDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Key() As Integer
            Get
                Return CType(Me(Me.tableWireData.KeyColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWireData.KeyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property 種別() As String
            Get
                Try
                    Return CType(Me(Me.tableWireData.種別Column), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 '種別' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWireData.種別Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property 線種() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWireData.線種Column), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 '線種' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWireData.線種Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property 径() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableWireData.径Column), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 '径' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableWireData.径Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property 上層素線径() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableWireData.上層素線径Column), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 '上層素線径' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableWireData.上層素線径Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property 計算断面積() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableWireData.計算断面積Column), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 '計算断面積' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableWireData.計算断面積Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property 切断荷重_SI() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableWireData.切断荷重_SIColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 '切断荷重_SI' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableWireData.切断荷重_SIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property 切断荷重_CGS() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableWireData.切断荷重_CGSColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 '切断荷重_CGS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableWireData.切断荷重_CGSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property 単位重量() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableWireData.単位重量Column), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 '単位重量' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableWireData.単位重量Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WireViewName() As String
            Get
                Try
                    Return CType(Me(Me.tableWireData.WireViewNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'WireData' にある列 'WireViewName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWireData.WireViewNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is種別Null() As Boolean
            Return Me.IsNull(Me.tableWireData.種別Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set種別Null()
            Me(Me.tableWireData.種別Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is線種Null() As Boolean
            Return Me.IsNull(Me.tableWireData.線種Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set線種Null()
            Me(Me.tableWireData.線種Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is径Null() As Boolean
            Return Me.IsNull(Me.tableWireData.径Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set径Null()
            Me(Me.tableWireData.径Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is上層素線径Null() As Boolean
            Return Me.IsNull(Me.tableWireData.上層素線径Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set上層素線径Null()
            Me(Me.tableWireData.上層素線径Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is計算断面積Null() As Boolean
            Return Me.IsNull(Me.tableWireData.計算断面積Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set計算断面積Null()
            Me(Me.tableWireData.計算断面積Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is切断荷重_SINull() As Boolean
            Return Me.IsNull(Me.tableWireData.切断荷重_SIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set切断荷重_SINull()
            Me(Me.tableWireData.切断荷重_SIColumn) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is切断荷重_CGSNull() As Boolean
            Return Me.IsNull(Me.tableWireData.切断荷重_CGSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set切断荷重_CGSNull()
            Me(Me.tableWireData.切断荷重_CGSColumn) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function Is単位重量Null() As Boolean
            Return Me.IsNull(Me.tableWireData.単位重量Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub Set単位重量Null()
            Me(Me.tableWireData.単位重量Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWireViewNameNull() As Boolean
            Return Me.IsNull(Me.tableWireData.WireViewNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWireViewNameNull()
            Me(Me.tableWireData.WireViewNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function GetKindsOfLineRows() As KindsOfLineRow()
            If (Me.Table.ChildRelations("WireData_KindsOfLine") Is Nothing) Then
                Return New KindsOfLineRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("WireData_KindsOfLine")), KindsOfLineRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
    Partial Public Class NTTowerRow
        Inherits Global.System.Data.DataRow

        Private tableNTTower As NTTowerDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNTTower = CType(Me.Table, NTTowerDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableNTTower.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableNTTower.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Property Name() As String
            Get
                Try
                    Return CType(Me(Me.tableNTTower.NameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNTTower.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShityuWidth() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.ShityuWidthColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'ShityuWidth' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.ShityuWidthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Syuzai() As String
            Get
                Try
                    Return CType(Me(Me.tableNTTower.SyuzaiColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'Syuzai' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNTTower.SyuzaiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hojyozai() As String
            Get
                Try
                    Return CType(Me(Me.tableNTTower.HojyozaiColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'Hojyozai' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNTTower.HojyozaiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HojyozaiSpan() As Short
            Get
                Try
                    Return CType(Me(Me.tableNTTower.HojyozaiSpanColumn), Short)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'HojyozaiSpan' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableNTTower.HojyozaiSpanColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HojyozaiSetAngle() As Short
            Get
                Try
                    Return CType(Me(Me.tableNTTower.HojyozaiSetAngleColumn), Short)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'HojyozaiSetAngle' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableNTTower.HojyozaiSetAngleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShityuWeight() As Integer
            Get
                Try
                    Return CType(Me(Me.tableNTTower.ShityuWeightColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'ShityuWeight' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableNTTower.ShityuWeightColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShityuPermitCompressOuryokuSI() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.ShityuPermitCompressOuryokuSIColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'ShityuPermitCompressOuryokuSI' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.ShityuPermitCompressOuryokuSIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShityuPermitCompressOuryokuCGS() As Integer
            Get
                Try
                    Return CType(Me(Me.tableNTTower.ShityuPermitCompressOuryokuCGSColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'ShityuPermitCompressOuryokuCGS' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableNTTower.ShityuPermitCompressOuryokuCGSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKDanmenseki() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.SKDanmensekiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'SKDanmenseki' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.SKDanmensekiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKJyuushinPosition() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.SKJyuushinPositionColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'SKJyuushinPosition' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.SKJyuushinPositionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKDanmen2Moment() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.SKDanmen2MomentColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'SKDanmen2Moment' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.SKDanmen2MomentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKDanmen2Radius() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.SKDanmen2RadiusColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'SKDanmen2Radius' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.SKDanmen2RadiusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NtTowerViewName() As String
            Get
                Try
                    Return CType(Me(Me.tableNTTower.NtTowerViewNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'NtTowerViewName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableNTTower.NtTowerViewNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HojyozaiDanmenseki() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.HojyozaiDanmensekiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'HojyozaiDanmenseki' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.HojyozaiDanmensekiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HojyozaiDanmen2Radius() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.HojyozaiDanmen2RadiusColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'HojyozaiDanmen2Radius' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.HojyozaiDanmen2RadiusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HojyozaiLength() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableNTTower.HojyozaiLengthColumn), Decimal)
                Catch e As System.InvalidCastException
                    Throw New StrongTypingException("テーブル 'NTTower' にある列 'HojyozaiLength' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableNTTower.HojyozaiLengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.NameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub SetNameNull()
            Me(Me.tableNTTower.NameColumn) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShityuWidthNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.ShityuWidthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShityuWidthNull()
            Me(Me.tableNTTower.ShityuWidthColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSyuzaiNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.SyuzaiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSyuzaiNull()
            Me(Me.tableNTTower.SyuzaiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHojyozaiNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.HojyozaiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHojyozaiNull()
            Me(Me.tableNTTower.HojyozaiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHojyozaiSpanNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.HojyozaiSpanColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHojyozaiSpanNull()
            Me(Me.tableNTTower.HojyozaiSpanColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHojyozaiSetAngleNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.HojyozaiSetAngleColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHojyozaiSetAngleNull()
            Me(Me.tableNTTower.HojyozaiSetAngleColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShityuWeightNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.ShityuWeightColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShityuWeightNull()
            Me(Me.tableNTTower.ShityuWeightColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShityuPermitCompressOuryokuSINull() As Boolean
            Return Me.IsNull(Me.tableNTTower.ShityuPermitCompressOuryokuSIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShityuPermitCompressOuryokuSINull()
            Me(Me.tableNTTower.ShityuPermitCompressOuryokuSIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShityuPermitCompressOuryokuCGSNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.ShityuPermitCompressOuryokuCGSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShityuPermitCompressOuryokuCGSNull()
            Me(Me.tableNTTower.ShityuPermitCompressOuryokuCGSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKDanmensekiNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.SKDanmensekiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKDanmensekiNull()
            Me(Me.tableNTTower.SKDanmensekiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKJyuushinPositionNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.SKJyuushinPositionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKJyuushinPositionNull()
            Me(Me.tableNTTower.SKJyuushinPositionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKDanmen2MomentNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.SKDanmen2MomentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKDanmen2MomentNull()
            Me(Me.tableNTTower.SKDanmen2MomentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKDanmen2RadiusNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.SKDanmen2RadiusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKDanmen2RadiusNull()
            Me(Me.tableNTTower.SKDanmen2RadiusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNtTowerViewNameNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.NtTowerViewNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNtTowerViewNameNull()
            Me(Me.tableNTTower.NtTowerViewNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHojyozaiDanmensekiNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.HojyozaiDanmensekiColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHojyozaiDanmensekiNull()
            Me(Me.tableNTTower.HojyozaiDanmensekiColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHojyozaiDanmen2RadiusNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.HojyozaiDanmen2RadiusColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHojyozaiDanmen2RadiusNull()
            Me(Me.tableNTTower.HojyozaiDanmen2RadiusColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHojyozaiLengthNull() As Boolean
            Return Me.IsNull(Me.tableNTTower.HojyozaiLengthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHojyozaiLengthNull()
            Me(Me.tableNTTower.HojyozaiLengthColumn) = Global.System.Convert.DBNull
        End Sub

    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MaterialRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaterial As MaterialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaterial = CType(Me.Table,MaterialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMaterial.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMaterial.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaterialName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaterial.MaterialNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Material' にある列 'MaterialName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableMaterial.MaterialNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasagiRow() As KasagiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Kasagi_Material")),KasagiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Kasagi_Material"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaterialNameNull() As Boolean
            Return Me.IsNull(Me.tableMaterial.MaterialNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaterialNameNull()
            Me(Me.tableMaterial.MaterialNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class KindsOfLineRow
        Inherits Global.System.Data.DataRow
        
        Private tableKindsOfLine As KindsOfLineDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKindsOfLine = CType(Me.Table,KindsOfLineDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKindsOfLine.NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KindsOfLine' にある列 'No' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKindsOfLine.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KindsOfLineName() As String
            Get
                Try 
                    Return CType(Me(Me.tableKindsOfLine.KindsOfLineNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'KindsOfLine' にある列 'KindsOfLineName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableKindsOfLine.KindsOfLineNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WireDataRow() As WireDataRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("WireData_KindsOfLine")),WireDataRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("WireData_KindsOfLine"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoNull() As Boolean
            Return Me.IsNull(Me.tableKindsOfLine.NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoNull()
            Me(Me.tableKindsOfLine.NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKindsOfLineNameNull() As Boolean
            Return Me.IsNull(Me.tableKindsOfLine.KindsOfLineNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKindsOfLineNameNull()
            Me(Me.tableKindsOfLine.KindsOfLineNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KasagiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KasagiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As KasagiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As KasagiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
    Public Class WireDataRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As WireDataRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New(ByVal row As WireDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Row() As WireDataRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>
    Public Class NTTowerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NTTowerRow

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Sub New(ByVal row As NTTowerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Row() As NTTowerRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MaterialRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MaterialRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MaterialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MaterialRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class KindsOfLineRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KindsOfLineRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As KindsOfLineRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As KindsOfLineRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
