'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MiniOffice_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class MiniOffice_DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCodiciFiscali As CodiciFiscaliDataTable
    
    Private tableCodiciCatastali As CodiciCatastaliDataTable
    
    Private tableCodiciPostali As CodiciPostaliDataTable
    
    Private tablePrefissiTelefoniciInternazionali As PrefissiTelefoniciInternazionaliDataTable
    
    Private tablePrefissiTelefoniciNazionali As PrefissiTelefoniciNazionaliDataTable
    
    Private tableBanche As BancheDataTable
    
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
            If (Not (ds.Tables("CodiciFiscali")) Is Nothing) Then
                MyBase.Tables.Add(New CodiciFiscaliDataTable(ds.Tables("CodiciFiscali")))
            End If
            If (Not (ds.Tables("CodiciCatastali")) Is Nothing) Then
                MyBase.Tables.Add(New CodiciCatastaliDataTable(ds.Tables("CodiciCatastali")))
            End If
            If (Not (ds.Tables("CodiciPostali")) Is Nothing) Then
                MyBase.Tables.Add(New CodiciPostaliDataTable(ds.Tables("CodiciPostali")))
            End If
            If (Not (ds.Tables("PrefissiTelefoniciInternazionali")) Is Nothing) Then
                MyBase.Tables.Add(New PrefissiTelefoniciInternazionaliDataTable(ds.Tables("PrefissiTelefoniciInternazionali")))
            End If
            If (Not (ds.Tables("PrefissiTelefoniciNazionali")) Is Nothing) Then
                MyBase.Tables.Add(New PrefissiTelefoniciNazionaliDataTable(ds.Tables("PrefissiTelefoniciNazionali")))
            End If
            If (Not (ds.Tables("Banche")) Is Nothing) Then
                MyBase.Tables.Add(New BancheDataTable(ds.Tables("Banche")))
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
    Public ReadOnly Property CodiciFiscali() As CodiciFiscaliDataTable
        Get
            Return Me.tableCodiciFiscali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodiciCatastali() As CodiciCatastaliDataTable
        Get
            Return Me.tableCodiciCatastali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodiciPostali() As CodiciPostaliDataTable
        Get
            Return Me.tableCodiciPostali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrefissiTelefoniciInternazionali() As PrefissiTelefoniciInternazionaliDataTable
        Get
            Return Me.tablePrefissiTelefoniciInternazionali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrefissiTelefoniciNazionali() As PrefissiTelefoniciNazionaliDataTable
        Get
            Return Me.tablePrefissiTelefoniciNazionali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Banche() As BancheDataTable
        Get
            Return Me.tableBanche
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
        Dim cln As MiniOffice_DataSet = CType(MyBase.Clone,MiniOffice_DataSet)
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
            If (Not (ds.Tables("CodiciFiscali")) Is Nothing) Then
                MyBase.Tables.Add(New CodiciFiscaliDataTable(ds.Tables("CodiciFiscali")))
            End If
            If (Not (ds.Tables("CodiciCatastali")) Is Nothing) Then
                MyBase.Tables.Add(New CodiciCatastaliDataTable(ds.Tables("CodiciCatastali")))
            End If
            If (Not (ds.Tables("CodiciPostali")) Is Nothing) Then
                MyBase.Tables.Add(New CodiciPostaliDataTable(ds.Tables("CodiciPostali")))
            End If
            If (Not (ds.Tables("PrefissiTelefoniciInternazionali")) Is Nothing) Then
                MyBase.Tables.Add(New PrefissiTelefoniciInternazionaliDataTable(ds.Tables("PrefissiTelefoniciInternazionali")))
            End If
            If (Not (ds.Tables("PrefissiTelefoniciNazionali")) Is Nothing) Then
                MyBase.Tables.Add(New PrefissiTelefoniciNazionaliDataTable(ds.Tables("PrefissiTelefoniciNazionali")))
            End If
            If (Not (ds.Tables("Banche")) Is Nothing) Then
                MyBase.Tables.Add(New BancheDataTable(ds.Tables("Banche")))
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
        Me.tableCodiciFiscali = CType(MyBase.Tables("CodiciFiscali"),CodiciFiscaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodiciFiscali) Is Nothing) Then
                Me.tableCodiciFiscali.InitVars
            End If
        End If
        Me.tableCodiciCatastali = CType(MyBase.Tables("CodiciCatastali"),CodiciCatastaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodiciCatastali) Is Nothing) Then
                Me.tableCodiciCatastali.InitVars
            End If
        End If
        Me.tableCodiciPostali = CType(MyBase.Tables("CodiciPostali"),CodiciPostaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodiciPostali) Is Nothing) Then
                Me.tableCodiciPostali.InitVars
            End If
        End If
        Me.tablePrefissiTelefoniciInternazionali = CType(MyBase.Tables("PrefissiTelefoniciInternazionali"),PrefissiTelefoniciInternazionaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrefissiTelefoniciInternazionali) Is Nothing) Then
                Me.tablePrefissiTelefoniciInternazionali.InitVars
            End If
        End If
        Me.tablePrefissiTelefoniciNazionali = CType(MyBase.Tables("PrefissiTelefoniciNazionali"),PrefissiTelefoniciNazionaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrefissiTelefoniciNazionali) Is Nothing) Then
                Me.tablePrefissiTelefoniciNazionali.InitVars
            End If
        End If
        Me.tableBanche = CType(MyBase.Tables("Banche"),BancheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanche) Is Nothing) Then
                Me.tableBanche.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MiniOffice_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCodiciFiscali = New CodiciFiscaliDataTable
        MyBase.Tables.Add(Me.tableCodiciFiscali)
        Me.tableCodiciCatastali = New CodiciCatastaliDataTable
        MyBase.Tables.Add(Me.tableCodiciCatastali)
        Me.tableCodiciPostali = New CodiciPostaliDataTable
        MyBase.Tables.Add(Me.tableCodiciPostali)
        Me.tablePrefissiTelefoniciInternazionali = New PrefissiTelefoniciInternazionaliDataTable
        MyBase.Tables.Add(Me.tablePrefissiTelefoniciInternazionali)
        Me.tablePrefissiTelefoniciNazionali = New PrefissiTelefoniciNazionaliDataTable
        MyBase.Tables.Add(Me.tablePrefissiTelefoniciNazionali)
        Me.tableBanche = New BancheDataTable
        MyBase.Tables.Add(Me.tableBanche)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCodiciFiscali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCodiciCatastali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCodiciPostali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrefissiTelefoniciInternazionali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrefissiTelefoniciNazionali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBanche() As Boolean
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
        Dim ds As MiniOffice_DataSet = New MiniOffice_DataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CodiciFiscaliRowChangeEventHandler(ByVal sender As Object, ByVal e As CodiciFiscaliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CodiciCatastaliRowChangeEventHandler(ByVal sender As Object, ByVal e As CodiciCatastaliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CodiciPostaliRowChangeEventHandler(ByVal sender As Object, ByVal e As CodiciPostaliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PrefissiTelefoniciInternazionaliRowChangeEventHandler(ByVal sender As Object, ByVal e As PrefissiTelefoniciInternazionaliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PrefissiTelefoniciNazionaliRowChangeEventHandler(ByVal sender As Object, ByVal e As PrefissiTelefoniciNazionaliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub BancheRowChangeEventHandler(ByVal sender As Object, ByVal e As BancheRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CodiciFiscaliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columncomune As Global.System.Data.DataColumn
        
        Private columnprovincia As Global.System.Data.DataColumn
        
        Private columncodicecomune As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CodiciFiscali"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codicecomuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodicecomune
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CodiciFiscaliRow
            Get
                Return CType(Me.Rows(index),CodiciFiscaliRow)
            End Get
        End Property
        
        Public Event CodiciFiscaliRowChanging As CodiciFiscaliRowChangeEventHandler
        
        Public Event CodiciFiscaliRowChanged As CodiciFiscaliRowChangeEventHandler
        
        Public Event CodiciFiscaliRowDeleting As CodiciFiscaliRowChangeEventHandler
        
        Public Event CodiciFiscaliRowDeleted As CodiciFiscaliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCodiciFiscaliRow(ByVal row As CodiciFiscaliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCodiciFiscaliRow(ByVal id As Long, ByVal comune As String, ByVal provincia As String, ByVal codicecomune As String) As CodiciFiscaliRow
            Dim rowCodiciFiscaliRow As CodiciFiscaliRow = CType(Me.NewRow,CodiciFiscaliRow)
            Dim columnValuesArray() As Object = New Object() {id, comune, provincia, codicecomune}
            rowCodiciFiscaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCodiciFiscaliRow)
            Return rowCodiciFiscaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CodiciFiscaliDataTable = CType(MyBase.Clone,CodiciFiscaliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodiciFiscaliDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columncomune = MyBase.Columns("comune")
            Me.columnprovincia = MyBase.Columns("provincia")
            Me.columncodicecomune = MyBase.Columns("codicecomune")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncomune = New Global.System.Data.DataColumn("comune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomune)
            Me.columnprovincia = New Global.System.Data.DataColumn("provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovincia)
            Me.columncodicecomune = New Global.System.Data.DataColumn("codicecomune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodicecomune)
            Me.columnid.AllowDBNull = false
            Me.columncomune.AllowDBNull = false
            Me.columnprovincia.AllowDBNull = false
            Me.columncodicecomune.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCodiciFiscaliRow() As CodiciFiscaliRow
            Return CType(Me.NewRow,CodiciFiscaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodiciFiscaliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodiciFiscaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CodiciFiscaliRowChangedEvent) Is Nothing) Then
                RaiseEvent CodiciFiscaliRowChanged(Me, New CodiciFiscaliRowChangeEvent(CType(e.Row,CodiciFiscaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CodiciFiscaliRowChangingEvent) Is Nothing) Then
                RaiseEvent CodiciFiscaliRowChanging(Me, New CodiciFiscaliRowChangeEvent(CType(e.Row,CodiciFiscaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CodiciFiscaliRowDeletedEvent) Is Nothing) Then
                RaiseEvent CodiciFiscaliRowDeleted(Me, New CodiciFiscaliRowChangeEvent(CType(e.Row,CodiciFiscaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CodiciFiscaliRowDeletingEvent) Is Nothing) Then
                RaiseEvent CodiciFiscaliRowDeleting(Me, New CodiciFiscaliRowChangeEvent(CType(e.Row,CodiciFiscaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCodiciFiscaliRow(ByVal row As CodiciFiscaliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MiniOffice_DataSet = New MiniOffice_DataSet
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "CodiciFiscaliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CodiciCatastaliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columncomune As Global.System.Data.DataColumn
        
        Private columnterritoriale As Global.System.Data.DataColumn
        
        Private columnurbano As Global.System.Data.DataColumn
        
        Private columnprovincia As Global.System.Data.DataColumn
        
        Private columnprovinciaestesa As Global.System.Data.DataColumn
        
        Private columnlocalita As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CodiciCatastali"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property territorialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnterritoriale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property urbanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnurbano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinciaestesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovinciaestesa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalita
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CodiciCatastaliRow
            Get
                Return CType(Me.Rows(index),CodiciCatastaliRow)
            End Get
        End Property
        
        Public Event CodiciCatastaliRowChanging As CodiciCatastaliRowChangeEventHandler
        
        Public Event CodiciCatastaliRowChanged As CodiciCatastaliRowChangeEventHandler
        
        Public Event CodiciCatastaliRowDeleting As CodiciCatastaliRowChangeEventHandler
        
        Public Event CodiciCatastaliRowDeleted As CodiciCatastaliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCodiciCatastaliRow(ByVal row As CodiciCatastaliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCodiciCatastaliRow(ByVal id As Long, ByVal comune As String, ByVal territoriale As String, ByVal urbano As String, ByVal provincia As String, ByVal provinciaestesa As String, ByVal localita As String) As CodiciCatastaliRow
            Dim rowCodiciCatastaliRow As CodiciCatastaliRow = CType(Me.NewRow,CodiciCatastaliRow)
            Dim columnValuesArray() As Object = New Object() {id, comune, territoriale, urbano, provincia, provinciaestesa, localita}
            rowCodiciCatastaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCodiciCatastaliRow)
            Return rowCodiciCatastaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CodiciCatastaliDataTable = CType(MyBase.Clone,CodiciCatastaliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodiciCatastaliDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columncomune = MyBase.Columns("comune")
            Me.columnterritoriale = MyBase.Columns("territoriale")
            Me.columnurbano = MyBase.Columns("urbano")
            Me.columnprovincia = MyBase.Columns("provincia")
            Me.columnprovinciaestesa = MyBase.Columns("provinciaestesa")
            Me.columnlocalita = MyBase.Columns("localita")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncomune = New Global.System.Data.DataColumn("comune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomune)
            Me.columnterritoriale = New Global.System.Data.DataColumn("territoriale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterritoriale)
            Me.columnurbano = New Global.System.Data.DataColumn("urbano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnurbano)
            Me.columnprovincia = New Global.System.Data.DataColumn("provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovincia)
            Me.columnprovinciaestesa = New Global.System.Data.DataColumn("provinciaestesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovinciaestesa)
            Me.columnlocalita = New Global.System.Data.DataColumn("localita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalita)
            Me.columnid.AllowDBNull = false
            Me.columncomune.AllowDBNull = false
            Me.columnterritoriale.AllowDBNull = false
            Me.columnurbano.AllowDBNull = false
            Me.columnprovincia.AllowDBNull = false
            Me.columnprovinciaestesa.AllowDBNull = false
            Me.columnlocalita.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCodiciCatastaliRow() As CodiciCatastaliRow
            Return CType(Me.NewRow,CodiciCatastaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodiciCatastaliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodiciCatastaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CodiciCatastaliRowChangedEvent) Is Nothing) Then
                RaiseEvent CodiciCatastaliRowChanged(Me, New CodiciCatastaliRowChangeEvent(CType(e.Row,CodiciCatastaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CodiciCatastaliRowChangingEvent) Is Nothing) Then
                RaiseEvent CodiciCatastaliRowChanging(Me, New CodiciCatastaliRowChangeEvent(CType(e.Row,CodiciCatastaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CodiciCatastaliRowDeletedEvent) Is Nothing) Then
                RaiseEvent CodiciCatastaliRowDeleted(Me, New CodiciCatastaliRowChangeEvent(CType(e.Row,CodiciCatastaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CodiciCatastaliRowDeletingEvent) Is Nothing) Then
                RaiseEvent CodiciCatastaliRowDeleting(Me, New CodiciCatastaliRowChangeEvent(CType(e.Row,CodiciCatastaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCodiciCatastaliRow(ByVal row As CodiciCatastaliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MiniOffice_DataSet = New MiniOffice_DataSet
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "CodiciCatastaliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CodiciPostaliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columncomune As Global.System.Data.DataColumn
        
        Private columncap As Global.System.Data.DataColumn
        
        Private columnprovincia As Global.System.Data.DataColumn
        
        Private columnprovinciaSigla As Global.System.Data.DataColumn
        
        Private columnprovinciaRegione As Global.System.Data.DataColumn
        
        Private columnlocalita As Global.System.Data.DataColumn
        
        Private columnlocalitaCap As Global.System.Data.DataColumn
        
        Private columntoponimoDenominazione As Global.System.Data.DataColumn
        
        Private columntoponimoCap As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CodiciPostali"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property capColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinciaSiglaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovinciaSigla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinciaRegioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovinciaRegione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localitaCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalitaCap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toponimoDenominazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoponimoDenominazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property toponimoCapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoponimoCap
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CodiciPostaliRow
            Get
                Return CType(Me.Rows(index),CodiciPostaliRow)
            End Get
        End Property
        
        Public Event CodiciPostaliRowChanging As CodiciPostaliRowChangeEventHandler
        
        Public Event CodiciPostaliRowChanged As CodiciPostaliRowChangeEventHandler
        
        Public Event CodiciPostaliRowDeleting As CodiciPostaliRowChangeEventHandler
        
        Public Event CodiciPostaliRowDeleted As CodiciPostaliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCodiciPostaliRow(ByVal row As CodiciPostaliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCodiciPostaliRow(ByVal id As Long, ByVal comune As String, ByVal cap As String, ByVal provincia As String, ByVal provinciaSigla As String, ByVal provinciaRegione As String, ByVal localita As String, ByVal localitaCap As String, ByVal toponimoDenominazione As String, ByVal toponimoCap As String) As CodiciPostaliRow
            Dim rowCodiciPostaliRow As CodiciPostaliRow = CType(Me.NewRow,CodiciPostaliRow)
            Dim columnValuesArray() As Object = New Object() {id, comune, cap, provincia, provinciaSigla, provinciaRegione, localita, localitaCap, toponimoDenominazione, toponimoCap}
            rowCodiciPostaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCodiciPostaliRow)
            Return rowCodiciPostaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CodiciPostaliDataTable = CType(MyBase.Clone,CodiciPostaliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodiciPostaliDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columncomune = MyBase.Columns("comune")
            Me.columncap = MyBase.Columns("cap")
            Me.columnprovincia = MyBase.Columns("provincia")
            Me.columnprovinciaSigla = MyBase.Columns("provinciaSigla")
            Me.columnprovinciaRegione = MyBase.Columns("provinciaRegione")
            Me.columnlocalita = MyBase.Columns("localita")
            Me.columnlocalitaCap = MyBase.Columns("localitaCap")
            Me.columntoponimoDenominazione = MyBase.Columns("toponimoDenominazione")
            Me.columntoponimoCap = MyBase.Columns("toponimoCap")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columncomune = New Global.System.Data.DataColumn("comune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomune)
            Me.columncap = New Global.System.Data.DataColumn("cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncap)
            Me.columnprovincia = New Global.System.Data.DataColumn("provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovincia)
            Me.columnprovinciaSigla = New Global.System.Data.DataColumn("provinciaSigla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovinciaSigla)
            Me.columnprovinciaRegione = New Global.System.Data.DataColumn("provinciaRegione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovinciaRegione)
            Me.columnlocalita = New Global.System.Data.DataColumn("localita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalita)
            Me.columnlocalitaCap = New Global.System.Data.DataColumn("localitaCap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalitaCap)
            Me.columntoponimoDenominazione = New Global.System.Data.DataColumn("toponimoDenominazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoponimoDenominazione)
            Me.columntoponimoCap = New Global.System.Data.DataColumn("toponimoCap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoponimoCap)
            Me.columnid.AllowDBNull = false
            Me.columncomune.AllowDBNull = false
            Me.columncap.AllowDBNull = false
            Me.columnprovincia.AllowDBNull = false
            Me.columnprovinciaSigla.AllowDBNull = false
            Me.columnprovinciaRegione.AllowDBNull = false
            Me.columnlocalita.AllowDBNull = false
            Me.columnlocalitaCap.AllowDBNull = false
            Me.columntoponimoDenominazione.AllowDBNull = false
            Me.columntoponimoCap.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCodiciPostaliRow() As CodiciPostaliRow
            Return CType(Me.NewRow,CodiciPostaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodiciPostaliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodiciPostaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CodiciPostaliRowChangedEvent) Is Nothing) Then
                RaiseEvent CodiciPostaliRowChanged(Me, New CodiciPostaliRowChangeEvent(CType(e.Row,CodiciPostaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CodiciPostaliRowChangingEvent) Is Nothing) Then
                RaiseEvent CodiciPostaliRowChanging(Me, New CodiciPostaliRowChangeEvent(CType(e.Row,CodiciPostaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CodiciPostaliRowDeletedEvent) Is Nothing) Then
                RaiseEvent CodiciPostaliRowDeleted(Me, New CodiciPostaliRowChangeEvent(CType(e.Row,CodiciPostaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CodiciPostaliRowDeletingEvent) Is Nothing) Then
                RaiseEvent CodiciPostaliRowDeleting(Me, New CodiciPostaliRowChangeEvent(CType(e.Row,CodiciPostaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCodiciPostaliRow(ByVal row As CodiciPostaliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MiniOffice_DataSet = New MiniOffice_DataSet
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "CodiciPostaliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PrefissiTelefoniciInternazionaliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnpaese As Global.System.Data.DataColumn
        
        Private columnprefisso As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PrefissiTelefoniciInternazionali"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property paeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpaese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prefissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprefisso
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrefissiTelefoniciInternazionaliRow
            Get
                Return CType(Me.Rows(index),PrefissiTelefoniciInternazionaliRow)
            End Get
        End Property
        
        Public Event PrefissiTelefoniciInternazionaliRowChanging As PrefissiTelefoniciInternazionaliRowChangeEventHandler
        
        Public Event PrefissiTelefoniciInternazionaliRowChanged As PrefissiTelefoniciInternazionaliRowChangeEventHandler
        
        Public Event PrefissiTelefoniciInternazionaliRowDeleting As PrefissiTelefoniciInternazionaliRowChangeEventHandler
        
        Public Event PrefissiTelefoniciInternazionaliRowDeleted As PrefissiTelefoniciInternazionaliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPrefissiTelefoniciInternazionaliRow(ByVal row As PrefissiTelefoniciInternazionaliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPrefissiTelefoniciInternazionaliRow(ByVal id As Long, ByVal paese As String, ByVal prefisso As String) As PrefissiTelefoniciInternazionaliRow
            Dim rowPrefissiTelefoniciInternazionaliRow As PrefissiTelefoniciInternazionaliRow = CType(Me.NewRow,PrefissiTelefoniciInternazionaliRow)
            Dim columnValuesArray() As Object = New Object() {id, paese, prefisso}
            rowPrefissiTelefoniciInternazionaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrefissiTelefoniciInternazionaliRow)
            Return rowPrefissiTelefoniciInternazionaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrefissiTelefoniciInternazionaliDataTable = CType(MyBase.Clone,PrefissiTelefoniciInternazionaliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrefissiTelefoniciInternazionaliDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnpaese = MyBase.Columns("paese")
            Me.columnprefisso = MyBase.Columns("prefisso")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnpaese = New Global.System.Data.DataColumn("paese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaese)
            Me.columnprefisso = New Global.System.Data.DataColumn("prefisso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprefisso)
            Me.columnid.AllowDBNull = false
            Me.columnpaese.AllowDBNull = false
            Me.columnprefisso.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPrefissiTelefoniciInternazionaliRow() As PrefissiTelefoniciInternazionaliRow
            Return CType(Me.NewRow,PrefissiTelefoniciInternazionaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrefissiTelefoniciInternazionaliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrefissiTelefoniciInternazionaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrefissiTelefoniciInternazionaliRowChangedEvent) Is Nothing) Then
                RaiseEvent PrefissiTelefoniciInternazionaliRowChanged(Me, New PrefissiTelefoniciInternazionaliRowChangeEvent(CType(e.Row,PrefissiTelefoniciInternazionaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrefissiTelefoniciInternazionaliRowChangingEvent) Is Nothing) Then
                RaiseEvent PrefissiTelefoniciInternazionaliRowChanging(Me, New PrefissiTelefoniciInternazionaliRowChangeEvent(CType(e.Row,PrefissiTelefoniciInternazionaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrefissiTelefoniciInternazionaliRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrefissiTelefoniciInternazionaliRowDeleted(Me, New PrefissiTelefoniciInternazionaliRowChangeEvent(CType(e.Row,PrefissiTelefoniciInternazionaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrefissiTelefoniciInternazionaliRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrefissiTelefoniciInternazionaliRowDeleting(Me, New PrefissiTelefoniciInternazionaliRowChangeEvent(CType(e.Row,PrefissiTelefoniciInternazionaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePrefissiTelefoniciInternazionaliRow(ByVal row As PrefissiTelefoniciInternazionaliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MiniOffice_DataSet = New MiniOffice_DataSet
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "PrefissiTelefoniciInternazionaliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PrefissiTelefoniciNazionaliDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columndistrettoTelefonico As Global.System.Data.DataColumn
        
        Private columnprovincia As Global.System.Data.DataColumn
        
        Private columnprefisso As Global.System.Data.DataColumn
        
        Private columnregione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PrefissiTelefoniciNazionali"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property distrettoTelefonicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndistrettoTelefonico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prefissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprefisso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregione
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PrefissiTelefoniciNazionaliRow
            Get
                Return CType(Me.Rows(index),PrefissiTelefoniciNazionaliRow)
            End Get
        End Property
        
        Public Event PrefissiTelefoniciNazionaliRowChanging As PrefissiTelefoniciNazionaliRowChangeEventHandler
        
        Public Event PrefissiTelefoniciNazionaliRowChanged As PrefissiTelefoniciNazionaliRowChangeEventHandler
        
        Public Event PrefissiTelefoniciNazionaliRowDeleting As PrefissiTelefoniciNazionaliRowChangeEventHandler
        
        Public Event PrefissiTelefoniciNazionaliRowDeleted As PrefissiTelefoniciNazionaliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPrefissiTelefoniciNazionaliRow(ByVal row As PrefissiTelefoniciNazionaliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPrefissiTelefoniciNazionaliRow(ByVal id As Long, ByVal distrettoTelefonico As String, ByVal provincia As String, ByVal prefisso As String, ByVal regione As String) As PrefissiTelefoniciNazionaliRow
            Dim rowPrefissiTelefoniciNazionaliRow As PrefissiTelefoniciNazionaliRow = CType(Me.NewRow,PrefissiTelefoniciNazionaliRow)
            Dim columnValuesArray() As Object = New Object() {id, distrettoTelefonico, provincia, prefisso, regione}
            rowPrefissiTelefoniciNazionaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPrefissiTelefoniciNazionaliRow)
            Return rowPrefissiTelefoniciNazionaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PrefissiTelefoniciNazionaliDataTable = CType(MyBase.Clone,PrefissiTelefoniciNazionaliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PrefissiTelefoniciNazionaliDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columndistrettoTelefonico = MyBase.Columns("distrettoTelefonico")
            Me.columnprovincia = MyBase.Columns("provincia")
            Me.columnprefisso = MyBase.Columns("prefisso")
            Me.columnregione = MyBase.Columns("regione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columndistrettoTelefonico = New Global.System.Data.DataColumn("distrettoTelefonico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndistrettoTelefonico)
            Me.columnprovincia = New Global.System.Data.DataColumn("provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovincia)
            Me.columnprefisso = New Global.System.Data.DataColumn("prefisso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprefisso)
            Me.columnregione = New Global.System.Data.DataColumn("regione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregione)
            Me.columnid.AllowDBNull = false
            Me.columndistrettoTelefonico.AllowDBNull = false
            Me.columnprovincia.AllowDBNull = false
            Me.columnprefisso.AllowDBNull = false
            Me.columnregione.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPrefissiTelefoniciNazionaliRow() As PrefissiTelefoniciNazionaliRow
            Return CType(Me.NewRow,PrefissiTelefoniciNazionaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PrefissiTelefoniciNazionaliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PrefissiTelefoniciNazionaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PrefissiTelefoniciNazionaliRowChangedEvent) Is Nothing) Then
                RaiseEvent PrefissiTelefoniciNazionaliRowChanged(Me, New PrefissiTelefoniciNazionaliRowChangeEvent(CType(e.Row,PrefissiTelefoniciNazionaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PrefissiTelefoniciNazionaliRowChangingEvent) Is Nothing) Then
                RaiseEvent PrefissiTelefoniciNazionaliRowChanging(Me, New PrefissiTelefoniciNazionaliRowChangeEvent(CType(e.Row,PrefissiTelefoniciNazionaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PrefissiTelefoniciNazionaliRowDeletedEvent) Is Nothing) Then
                RaiseEvent PrefissiTelefoniciNazionaliRowDeleted(Me, New PrefissiTelefoniciNazionaliRowChangeEvent(CType(e.Row,PrefissiTelefoniciNazionaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PrefissiTelefoniciNazionaliRowDeletingEvent) Is Nothing) Then
                RaiseEvent PrefissiTelefoniciNazionaliRowDeleting(Me, New PrefissiTelefoniciNazionaliRowChangeEvent(CType(e.Row,PrefissiTelefoniciNazionaliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePrefissiTelefoniciNazionaliRow(ByVal row As PrefissiTelefoniciNazionaliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MiniOffice_DataSet = New MiniOffice_DataSet
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "PrefissiTelefoniciNazionaliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class BancheDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnabi As Global.System.Data.DataColumn
        
        Private columncab As Global.System.Data.DataColumn
        
        Private columncinAbi As Global.System.Data.DataColumn
        
        Private columnistituto As Global.System.Data.DataColumn
        
        Private columnfiliale As Global.System.Data.DataColumn
        
        Private columnindirizzo As Global.System.Data.DataColumn
        
        Private columncitta As Global.System.Data.DataColumn
        
        Private columnlocalita As Global.System.Data.DataColumn
        
        Private columnprovincia As Global.System.Data.DataColumn
        
        Private columncap As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Banche"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property abiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cinAbiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncinAbi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property istitutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnistituto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property filialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiliale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property indirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindirizzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncitta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property provinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprovincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property capColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncap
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BancheRow
            Get
                Return CType(Me.Rows(index),BancheRow)
            End Get
        End Property
        
        Public Event BancheRowChanging As BancheRowChangeEventHandler
        
        Public Event BancheRowChanged As BancheRowChangeEventHandler
        
        Public Event BancheRowDeleting As BancheRowChangeEventHandler
        
        Public Event BancheRowDeleted As BancheRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBancheRow(ByVal row As BancheRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBancheRow(ByVal id As Long, ByVal abi As String, ByVal cab As String, ByVal cinAbi As String, ByVal istituto As String, ByVal filiale As String, ByVal indirizzo As String, ByVal citta As String, ByVal localita As String, ByVal provincia As String, ByVal cap As String) As BancheRow
            Dim rowBancheRow As BancheRow = CType(Me.NewRow,BancheRow)
            Dim columnValuesArray() As Object = New Object() {id, abi, cab, cinAbi, istituto, filiale, indirizzo, citta, localita, provincia, cap}
            rowBancheRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBancheRow)
            Return rowBancheRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BancheDataTable = CType(MyBase.Clone,BancheDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BancheDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnabi = MyBase.Columns("abi")
            Me.columncab = MyBase.Columns("cab")
            Me.columncinAbi = MyBase.Columns("cinAbi")
            Me.columnistituto = MyBase.Columns("istituto")
            Me.columnfiliale = MyBase.Columns("filiale")
            Me.columnindirizzo = MyBase.Columns("indirizzo")
            Me.columncitta = MyBase.Columns("citta")
            Me.columnlocalita = MyBase.Columns("localita")
            Me.columnprovincia = MyBase.Columns("provincia")
            Me.columncap = MyBase.Columns("cap")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnabi = New Global.System.Data.DataColumn("abi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabi)
            Me.columncab = New Global.System.Data.DataColumn("cab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncab)
            Me.columncinAbi = New Global.System.Data.DataColumn("cinAbi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncinAbi)
            Me.columnistituto = New Global.System.Data.DataColumn("istituto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnistituto)
            Me.columnfiliale = New Global.System.Data.DataColumn("filiale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfiliale)
            Me.columnindirizzo = New Global.System.Data.DataColumn("indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindirizzo)
            Me.columncitta = New Global.System.Data.DataColumn("citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncitta)
            Me.columnlocalita = New Global.System.Data.DataColumn("localita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalita)
            Me.columnprovincia = New Global.System.Data.DataColumn("provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovincia)
            Me.columncap = New Global.System.Data.DataColumn("cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncap)
            Me.columnid.AllowDBNull = false
            Me.columnabi.AllowDBNull = false
            Me.columncab.AllowDBNull = false
            Me.columncinAbi.AllowDBNull = false
            Me.columnistituto.AllowDBNull = false
            Me.columnfiliale.AllowDBNull = false
            Me.columnindirizzo.AllowDBNull = false
            Me.columncitta.AllowDBNull = false
            Me.columnlocalita.AllowDBNull = false
            Me.columnprovincia.AllowDBNull = false
            Me.columncap.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBancheRow() As BancheRow
            Return CType(Me.NewRow,BancheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BancheRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BancheRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BancheRowChangedEvent) Is Nothing) Then
                RaiseEvent BancheRowChanged(Me, New BancheRowChangeEvent(CType(e.Row,BancheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BancheRowChangingEvent) Is Nothing) Then
                RaiseEvent BancheRowChanging(Me, New BancheRowChangeEvent(CType(e.Row,BancheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BancheRowDeletedEvent) Is Nothing) Then
                RaiseEvent BancheRowDeleted(Me, New BancheRowChangeEvent(CType(e.Row,BancheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BancheRowDeletingEvent) Is Nothing) Then
                RaiseEvent BancheRowDeleting(Me, New BancheRowChangeEvent(CType(e.Row,BancheRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBancheRow(ByVal row As BancheRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MiniOffice_DataSet = New MiniOffice_DataSet
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "BancheDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CodiciFiscaliRow
        Inherits Global.System.Data.DataRow
        
        Private tableCodiciFiscali As CodiciFiscaliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodiciFiscali = CType(Me.Table,CodiciFiscaliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableCodiciFiscali.idColumn),Long)
            End Get
            Set
                Me(Me.tableCodiciFiscali.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comune() As String
            Get
                Return CType(Me(Me.tableCodiciFiscali.comuneColumn),String)
            End Get
            Set
                Me(Me.tableCodiciFiscali.comuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provincia() As String
            Get
                Return CType(Me(Me.tableCodiciFiscali.provinciaColumn),String)
            End Get
            Set
                Me(Me.tableCodiciFiscali.provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codicecomune() As String
            Get
                Return CType(Me(Me.tableCodiciFiscali.codicecomuneColumn),String)
            End Get
            Set
                Me(Me.tableCodiciFiscali.codicecomuneColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CodiciCatastaliRow
        Inherits Global.System.Data.DataRow
        
        Private tableCodiciCatastali As CodiciCatastaliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodiciCatastali = CType(Me.Table,CodiciCatastaliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableCodiciCatastali.idColumn),Long)
            End Get
            Set
                Me(Me.tableCodiciCatastali.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comune() As String
            Get
                Return CType(Me(Me.tableCodiciCatastali.comuneColumn),String)
            End Get
            Set
                Me(Me.tableCodiciCatastali.comuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property territoriale() As String
            Get
                Return CType(Me(Me.tableCodiciCatastali.territorialeColumn),String)
            End Get
            Set
                Me(Me.tableCodiciCatastali.territorialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property urbano() As String
            Get
                Return CType(Me(Me.tableCodiciCatastali.urbanoColumn),String)
            End Get
            Set
                Me(Me.tableCodiciCatastali.urbanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provincia() As String
            Get
                Return CType(Me(Me.tableCodiciCatastali.provinciaColumn),String)
            End Get
            Set
                Me(Me.tableCodiciCatastali.provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provinciaestesa() As String
            Get
                Return CType(Me(Me.tableCodiciCatastali.provinciaestesaColumn),String)
            End Get
            Set
                Me(Me.tableCodiciCatastali.provinciaestesaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localita() As String
            Get
                Return CType(Me(Me.tableCodiciCatastali.localitaColumn),String)
            End Get
            Set
                Me(Me.tableCodiciCatastali.localitaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CodiciPostaliRow
        Inherits Global.System.Data.DataRow
        
        Private tableCodiciPostali As CodiciPostaliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodiciPostali = CType(Me.Table,CodiciPostaliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableCodiciPostali.idColumn),Long)
            End Get
            Set
                Me(Me.tableCodiciPostali.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comune() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.comuneColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.comuneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cap() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.capColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.capColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provincia() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.provinciaColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provinciaSigla() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.provinciaSiglaColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.provinciaSiglaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provinciaRegione() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.provinciaRegioneColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.provinciaRegioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localita() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.localitaColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.localitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localitaCap() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.localitaCapColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.localitaCapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toponimoDenominazione() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.toponimoDenominazioneColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.toponimoDenominazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property toponimoCap() As String
            Get
                Return CType(Me(Me.tableCodiciPostali.toponimoCapColumn),String)
            End Get
            Set
                Me(Me.tableCodiciPostali.toponimoCapColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PrefissiTelefoniciInternazionaliRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrefissiTelefoniciInternazionali As PrefissiTelefoniciInternazionaliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrefissiTelefoniciInternazionali = CType(Me.Table,PrefissiTelefoniciInternazionaliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablePrefissiTelefoniciInternazionali.idColumn),Long)
            End Get
            Set
                Me(Me.tablePrefissiTelefoniciInternazionali.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paese() As String
            Get
                Return CType(Me(Me.tablePrefissiTelefoniciInternazionali.paeseColumn),String)
            End Get
            Set
                Me(Me.tablePrefissiTelefoniciInternazionali.paeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prefisso() As String
            Get
                Return CType(Me(Me.tablePrefissiTelefoniciInternazionali.prefissoColumn),String)
            End Get
            Set
                Me(Me.tablePrefissiTelefoniciInternazionali.prefissoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PrefissiTelefoniciNazionaliRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrefissiTelefoniciNazionali As PrefissiTelefoniciNazionaliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrefissiTelefoniciNazionali = CType(Me.Table,PrefissiTelefoniciNazionaliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tablePrefissiTelefoniciNazionali.idColumn),Long)
            End Get
            Set
                Me(Me.tablePrefissiTelefoniciNazionali.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property distrettoTelefonico() As String
            Get
                Return CType(Me(Me.tablePrefissiTelefoniciNazionali.distrettoTelefonicoColumn),String)
            End Get
            Set
                Me(Me.tablePrefissiTelefoniciNazionali.distrettoTelefonicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provincia() As String
            Get
                Return CType(Me(Me.tablePrefissiTelefoniciNazionali.provinciaColumn),String)
            End Get
            Set
                Me(Me.tablePrefissiTelefoniciNazionali.provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prefisso() As String
            Get
                Return CType(Me(Me.tablePrefissiTelefoniciNazionali.prefissoColumn),String)
            End Get
            Set
                Me(Me.tablePrefissiTelefoniciNazionali.prefissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regione() As String
            Get
                Return CType(Me(Me.tablePrefissiTelefoniciNazionali.regioneColumn),String)
            End Get
            Set
                Me(Me.tablePrefissiTelefoniciNazionali.regioneColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BancheRow
        Inherits Global.System.Data.DataRow
        
        Private tableBanche As BancheDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBanche = CType(Me.Table,BancheDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Long
            Get
                Return CType(Me(Me.tableBanche.idColumn),Long)
            End Get
            Set
                Me(Me.tableBanche.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property abi() As String
            Get
                Return CType(Me(Me.tableBanche.abiColumn),String)
            End Get
            Set
                Me(Me.tableBanche.abiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cab() As String
            Get
                Return CType(Me(Me.tableBanche.cabColumn),String)
            End Get
            Set
                Me(Me.tableBanche.cabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cinAbi() As String
            Get
                Return CType(Me(Me.tableBanche.cinAbiColumn),String)
            End Get
            Set
                Me(Me.tableBanche.cinAbiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property istituto() As String
            Get
                Return CType(Me(Me.tableBanche.istitutoColumn),String)
            End Get
            Set
                Me(Me.tableBanche.istitutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property filiale() As String
            Get
                Return CType(Me(Me.tableBanche.filialeColumn),String)
            End Get
            Set
                Me(Me.tableBanche.filialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indirizzo() As String
            Get
                Return CType(Me(Me.tableBanche.indirizzoColumn),String)
            End Get
            Set
                Me(Me.tableBanche.indirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property citta() As String
            Get
                Return CType(Me(Me.tableBanche.cittaColumn),String)
            End Get
            Set
                Me(Me.tableBanche.cittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localita() As String
            Get
                Return CType(Me(Me.tableBanche.localitaColumn),String)
            End Get
            Set
                Me(Me.tableBanche.localitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provincia() As String
            Get
                Return CType(Me(Me.tableBanche.provinciaColumn),String)
            End Get
            Set
                Me(Me.tableBanche.provinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cap() As String
            Get
                Return CType(Me(Me.tableBanche.capColumn),String)
            End Get
            Set
                Me(Me.tableBanche.capColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CodiciFiscaliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CodiciFiscaliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CodiciFiscaliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CodiciFiscaliRow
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
    Public Class CodiciCatastaliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CodiciCatastaliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CodiciCatastaliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CodiciCatastaliRow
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
    Public Class CodiciPostaliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CodiciPostaliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CodiciPostaliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CodiciPostaliRow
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
    Public Class PrefissiTelefoniciInternazionaliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PrefissiTelefoniciInternazionaliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PrefissiTelefoniciInternazionaliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PrefissiTelefoniciInternazionaliRow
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
    Public Class PrefissiTelefoniciNazionaliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PrefissiTelefoniciNazionaliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PrefissiTelefoniciNazionaliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PrefissiTelefoniciNazionaliRow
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
    Public Class BancheRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BancheRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BancheRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BancheRow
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
