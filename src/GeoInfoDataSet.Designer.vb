Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("GeoInfoDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class GeoInfoDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableqryRefGeoInfo As qryRefGeoInfoDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("qryRefGeoInfo")) Is Nothing) Then
                MyBase.Tables.Add(New qryRefGeoInfoDataTable(ds.Tables("qryRefGeoInfo")))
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
    Public ReadOnly Property qryRefGeoInfo() As qryRefGeoInfoDataTable
        Get
            Return Me.tableqryRefGeoInfo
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
        Dim cln As GeoInfoDataSet = CType(MyBase.Clone,GeoInfoDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("qryRefGeoInfo")) Is Nothing) Then
                MyBase.Tables.Add(New qryRefGeoInfoDataTable(ds.Tables("qryRefGeoInfo")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableqryRefGeoInfo = CType(MyBase.Tables("qryRefGeoInfo"),qryRefGeoInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryRefGeoInfo) Is Nothing) Then
                Me.tableqryRefGeoInfo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "GeoInfoDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/GeoInfoDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableqryRefGeoInfo = New qryRefGeoInfoDataTable()
        MyBase.Tables.Add(Me.tableqryRefGeoInfo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryRefGeoInfo() As Boolean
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
        Dim ds As GeoInfoDataSet = New GeoInfoDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub qryRefGeoInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As qryRefGeoInfoRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class qryRefGeoInfoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnReference_ID_code As Global.System.Data.DataColumn
        
        Private columnFirst_author As Global.System.Data.DataColumn
        
        Private columnHectant As Global.System.Data.DataColumn
        
        Private columnOther_authors As Global.System.Data.DataColumn
        
        Private columnPublication_date As Global.System.Data.DataColumn
        
        Private columnPublication_title As Global.System.Data.DataColumn
        
        Private columnFirst_editor As Global.System.Data.DataColumn
        
        Private columnLarger_work_citation As Global.System.Data.DataColumn
        
        Private columnPublication_place As Global.System.Data.DataColumn
        
        Private columnOriginator As Global.System.Data.DataColumn
        
        Private columnSeries_name As Global.System.Data.DataColumn
        
        Private columnIssue_identification As Global.System.Data.DataColumn
        
        Private columnMap_identifier As Global.System.Data.DataColumn
        
        Private columnGeospatial_format As Global.System.Data.DataColumn
        
        Private columnMAPINFO_ID As Global.System.Data.DataColumn
        
        Private columnProcessing_method As Global.System.Data.DataColumn
        
        Private columnProcessing_scale As Global.System.Data.DataColumn
        
        Private columnProcessing_date As Global.System.Data.DataColumn
        
        Private columnReference_map_scale As Global.System.Data.DataColumn
        
        Private columnReference_map_media As Global.System.Data.DataColumn
        
        Private columnReference_map_projection As Global.System.Data.DataColumn
        
        Private columnBase_map_name As Global.System.Data.DataColumn
        
        Private columnBase_map_scale As Global.System.Data.DataColumn
        
        Private columnBase_map_date As Global.System.Data.DataColumn
        
        Private columnBase_map_media As Global.System.Data.DataColumn
        
        Private columnNorth_bounding_coordinate As Global.System.Data.DataColumn
        
        Private columnSouth_bounding_coordinate As Global.System.Data.DataColumn
        
        Private columnEast_bounding_coordinate As Global.System.Data.DataColumn
        
        Private columnWest_bounding_coordinate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryRefGeoInfo"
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
        Public ReadOnly Property Reference_ID_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_ID_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property First_authorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirst_author
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HectantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHectant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Other_authorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther_authors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Publication_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublication_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Publication_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublication_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property First_editorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirst_editor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Larger_work_citationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLarger_work_citation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Publication_placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPublication_place
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OriginatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Series_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeries_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Issue_identificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssue_identification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Map_identifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMap_identifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Geospatial_formatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeospatial_format
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAPINFO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAPINFO_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Processing_methodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessing_method
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Processing_scaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessing_scale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Processing_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessing_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reference_map_scaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_map_scale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reference_map_mediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_map_media
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reference_map_projectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference_map_projection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Base_map_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_map_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Base_map_scaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_map_scale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Base_map_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_map_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Base_map_mediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_map_media
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property North_bounding_coordinateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNorth_bounding_coordinate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property South_bounding_coordinateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSouth_bounding_coordinate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property East_bounding_coordinateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEast_bounding_coordinate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property West_bounding_coordinateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWest_bounding_coordinate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryRefGeoInfoRow
            Get
                Return CType(Me.Rows(index),qryRefGeoInfoRow)
            End Get
        End Property
        
        Public Event qryRefGeoInfoRowChanging As qryRefGeoInfoRowChangeEventHandler
        
        Public Event qryRefGeoInfoRowChanged As qryRefGeoInfoRowChangeEventHandler
        
        Public Event qryRefGeoInfoRowDeleting As qryRefGeoInfoRowChangeEventHandler
        
        Public Event qryRefGeoInfoRowDeleted As qryRefGeoInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryRefGeoInfoRow(ByVal row As qryRefGeoInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryRefGeoInfoRow(ByVal Reference_ID_code As String, ByVal First_author As String, ByVal Hectant As String, ByVal Other_authors As String, ByVal Publication_date As String, ByVal Publication_title As String, ByVal First_editor As String, ByVal Larger_work_citation As String, ByVal Publication_place As String, ByVal Originator As String, ByVal Series_name As String, ByVal Issue_identification As String, ByVal Map_identifier As String, ByVal Geospatial_format As String, ByVal Processing_method As String, ByVal Processing_scale As Integer, ByVal Processing_date As Date, ByVal Reference_map_scale As String, ByVal Reference_map_media As String, ByVal Reference_map_projection As String, ByVal Base_map_name As String, ByVal Base_map_scale As String, ByVal Base_map_date As String, ByVal Base_map_media As String, ByVal North_bounding_coordinate As Double, ByVal South_bounding_coordinate As Double, ByVal East_bounding_coordinate As Double, ByVal West_bounding_coordinate As Double) As qryRefGeoInfoRow
            Dim rowqryRefGeoInfoRow As qryRefGeoInfoRow = CType(Me.NewRow,qryRefGeoInfoRow)
            Dim columnValuesArray() As Object = New Object() {Reference_ID_code, First_author, Hectant, Other_authors, Publication_date, Publication_title, First_editor, Larger_work_citation, Publication_place, Originator, Series_name, Issue_identification, Map_identifier, Geospatial_format, Nothing, Processing_method, Processing_scale, Processing_date, Reference_map_scale, Reference_map_media, Reference_map_projection, Base_map_name, Base_map_scale, Base_map_date, Base_map_media, North_bounding_coordinate, South_bounding_coordinate, East_bounding_coordinate, West_bounding_coordinate}
            rowqryRefGeoInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryRefGeoInfoRow)
            Return rowqryRefGeoInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryRefGeoInfoDataTable = CType(MyBase.Clone,qryRefGeoInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryRefGeoInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnReference_ID_code = MyBase.Columns("Reference ID code")
            Me.columnFirst_author = MyBase.Columns("First author")
            Me.columnHectant = MyBase.Columns("Hectant")
            Me.columnOther_authors = MyBase.Columns("Other authors")
            Me.columnPublication_date = MyBase.Columns("Publication date")
            Me.columnPublication_title = MyBase.Columns("Publication title")
            Me.columnFirst_editor = MyBase.Columns("First editor")
            Me.columnLarger_work_citation = MyBase.Columns("Larger work citation")
            Me.columnPublication_place = MyBase.Columns("Publication place")
            Me.columnOriginator = MyBase.Columns("Originator")
            Me.columnSeries_name = MyBase.Columns("Series name")
            Me.columnIssue_identification = MyBase.Columns("Issue identification")
            Me.columnMap_identifier = MyBase.Columns("Map identifier")
            Me.columnGeospatial_format = MyBase.Columns("Geospatial format")
            Me.columnMAPINFO_ID = MyBase.Columns("MAPINFO_ID")
            Me.columnProcessing_method = MyBase.Columns("Processing method")
            Me.columnProcessing_scale = MyBase.Columns("Processing scale")
            Me.columnProcessing_date = MyBase.Columns("Processing date")
            Me.columnReference_map_scale = MyBase.Columns("Reference map scale")
            Me.columnReference_map_media = MyBase.Columns("Reference map media")
            Me.columnReference_map_projection = MyBase.Columns("Reference map projection")
            Me.columnBase_map_name = MyBase.Columns("Base map name")
            Me.columnBase_map_scale = MyBase.Columns("Base map scale")
            Me.columnBase_map_date = MyBase.Columns("Base map date")
            Me.columnBase_map_media = MyBase.Columns("Base map media")
            Me.columnNorth_bounding_coordinate = MyBase.Columns("North bounding coordinate")
            Me.columnSouth_bounding_coordinate = MyBase.Columns("South bounding coordinate")
            Me.columnEast_bounding_coordinate = MyBase.Columns("East bounding coordinate")
            Me.columnWest_bounding_coordinate = MyBase.Columns("West bounding coordinate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnReference_ID_code = New Global.System.Data.DataColumn("Reference ID code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_ID_code)
            Me.columnFirst_author = New Global.System.Data.DataColumn("First author", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirst_author)
            Me.columnHectant = New Global.System.Data.DataColumn("Hectant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHectant)
            Me.columnOther_authors = New Global.System.Data.DataColumn("Other authors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther_authors)
            Me.columnPublication_date = New Global.System.Data.DataColumn("Publication date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublication_date)
            Me.columnPublication_title = New Global.System.Data.DataColumn("Publication title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublication_title)
            Me.columnFirst_editor = New Global.System.Data.DataColumn("First editor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirst_editor)
            Me.columnLarger_work_citation = New Global.System.Data.DataColumn("Larger work citation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLarger_work_citation)
            Me.columnPublication_place = New Global.System.Data.DataColumn("Publication place", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPublication_place)
            Me.columnOriginator = New Global.System.Data.DataColumn("Originator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginator)
            Me.columnSeries_name = New Global.System.Data.DataColumn("Series name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeries_name)
            Me.columnIssue_identification = New Global.System.Data.DataColumn("Issue identification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssue_identification)
            Me.columnMap_identifier = New Global.System.Data.DataColumn("Map identifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMap_identifier)
            Me.columnGeospatial_format = New Global.System.Data.DataColumn("Geospatial format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeospatial_format)
            Me.columnMAPINFO_ID = New Global.System.Data.DataColumn("MAPINFO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAPINFO_ID)
            Me.columnProcessing_method = New Global.System.Data.DataColumn("Processing method", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessing_method)
            Me.columnProcessing_scale = New Global.System.Data.DataColumn("Processing scale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessing_scale)
            Me.columnProcessing_date = New Global.System.Data.DataColumn("Processing date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessing_date)
            Me.columnReference_map_scale = New Global.System.Data.DataColumn("Reference map scale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_map_scale)
            Me.columnReference_map_media = New Global.System.Data.DataColumn("Reference map media", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_map_media)
            Me.columnReference_map_projection = New Global.System.Data.DataColumn("Reference map projection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference_map_projection)
            Me.columnBase_map_name = New Global.System.Data.DataColumn("Base map name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_map_name)
            Me.columnBase_map_scale = New Global.System.Data.DataColumn("Base map scale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_map_scale)
            Me.columnBase_map_date = New Global.System.Data.DataColumn("Base map date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_map_date)
            Me.columnBase_map_media = New Global.System.Data.DataColumn("Base map media", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase_map_media)
            Me.columnNorth_bounding_coordinate = New Global.System.Data.DataColumn("North bounding coordinate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNorth_bounding_coordinate)
            Me.columnSouth_bounding_coordinate = New Global.System.Data.DataColumn("South bounding coordinate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSouth_bounding_coordinate)
            Me.columnEast_bounding_coordinate = New Global.System.Data.DataColumn("East bounding coordinate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEast_bounding_coordinate)
            Me.columnWest_bounding_coordinate = New Global.System.Data.DataColumn("West bounding coordinate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWest_bounding_coordinate)
            Me.columnReference_ID_code.MaxLength = 25
            Me.columnFirst_author.MaxLength = 25
            Me.columnHectant.MaxLength = 10
            Me.columnOther_authors.MaxLength = 150
            Me.columnPublication_date.MaxLength = 50
            Me.columnPublication_title.MaxLength = 200
            Me.columnFirst_editor.MaxLength = 50
            Me.columnLarger_work_citation.MaxLength = 200
            Me.columnPublication_place.MaxLength = 50
            Me.columnOriginator.MaxLength = 50
            Me.columnSeries_name.MaxLength = 50
            Me.columnIssue_identification.MaxLength = 50
            Me.columnMap_identifier.MaxLength = 50
            Me.columnGeospatial_format.MaxLength = 50
            Me.columnMAPINFO_ID.AutoIncrement = true
            Me.columnProcessing_method.MaxLength = 50
            Me.columnReference_map_scale.MaxLength = 15
            Me.columnReference_map_media.MaxLength = 50
            Me.columnReference_map_projection.MaxLength = 50
            Me.columnBase_map_name.MaxLength = 50
            Me.columnBase_map_scale.MaxLength = 15
            Me.columnBase_map_date.MaxLength = 50
            Me.columnBase_map_media.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryRefGeoInfoRow() As qryRefGeoInfoRow
            Return CType(Me.NewRow,qryRefGeoInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryRefGeoInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryRefGeoInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryRefGeoInfoRowChanged(Me, New qryRefGeoInfoRowChangeEvent(CType(e.Row,qryRefGeoInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryRefGeoInfoRowChanging(Me, New qryRefGeoInfoRowChangeEvent(CType(e.Row,qryRefGeoInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryRefGeoInfoRowDeleted(Me, New qryRefGeoInfoRowChangeEvent(CType(e.Row,qryRefGeoInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryRefGeoInfoRowDeleting(Me, New qryRefGeoInfoRowChangeEvent(CType(e.Row,qryRefGeoInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryRefGeoInfoRow(ByVal row As qryRefGeoInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GeoInfoDataSet = New GeoInfoDataSet()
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
            attribute2.FixedValue = "qryRefGeoInfoDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryRefGeoInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryRefGeoInfo As qryRefGeoInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryRefGeoInfo = CType(Me.Table,qryRefGeoInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference_ID_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Reference_ID_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference ID code' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Reference_ID_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property First_author() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.First_authorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'First author' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.First_authorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hectant() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.HectantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hectant' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.HectantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other_authors() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Other_authorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other authors' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Other_authorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Publication_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Publication_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Publication date' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Publication_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Publication_title() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Publication_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Publication title' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Publication_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property First_editor() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.First_editorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'First editor' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.First_editorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Larger_work_citation() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Larger_work_citationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Larger work citation' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Larger_work_citationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Publication_place() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Publication_placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Publication place' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Publication_placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Originator() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.OriginatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Originator' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.OriginatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Series_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Series_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Series name' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Series_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Issue_identification() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Issue_identificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Issue identification' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Issue_identificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Map_identifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Map_identifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Map identifier' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Map_identifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Geospatial_format() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Geospatial_formatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Geospatial format' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Geospatial_formatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAPINFO_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.MAPINFO_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAPINFO_ID' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.MAPINFO_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Processing_method() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Processing_methodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Processing method' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Processing_methodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Processing_scale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Processing_scaleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Processing scale' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Processing_scaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Processing_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Processing_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Processing date' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Processing_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference_map_scale() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Reference_map_scaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference map scale' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Reference_map_scaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference_map_media() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Reference_map_mediaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference map media' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Reference_map_mediaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference_map_projection() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Reference_map_projectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference map projection' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Reference_map_projectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Base_map_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Base_map_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base map name' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Base_map_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Base_map_scale() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Base_map_scaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base map scale' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Base_map_scaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Base_map_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Base_map_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base map date' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Base_map_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Base_map_media() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.Base_map_mediaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base map media' in table 'qryRefGeoInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.Base_map_mediaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property North_bounding_coordinate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.North_bounding_coordinateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'North bounding coordinate' in table 'qryRefGeoInfo' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.North_bounding_coordinateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property South_bounding_coordinate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.South_bounding_coordinateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'South bounding coordinate' in table 'qryRefGeoInfo' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.South_bounding_coordinateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property East_bounding_coordinate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.East_bounding_coordinateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'East bounding coordinate' in table 'qryRefGeoInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.East_bounding_coordinateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property West_bounding_coordinate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryRefGeoInfo.West_bounding_coordinateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'West bounding coordinate' in table 'qryRefGeoInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRefGeoInfo.West_bounding_coordinateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReference_ID_codeNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Reference_ID_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReference_ID_codeNull()
            Me(Me.tableqryRefGeoInfo.Reference_ID_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_authorNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.First_authorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_authorNull()
            Me(Me.tableqryRefGeoInfo.First_authorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHectantNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.HectantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHectantNull()
            Me(Me.tableqryRefGeoInfo.HectantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOther_authorsNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Other_authorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOther_authorsNull()
            Me(Me.tableqryRefGeoInfo.Other_authorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPublication_dateNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Publication_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPublication_dateNull()
            Me(Me.tableqryRefGeoInfo.Publication_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPublication_titleNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Publication_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPublication_titleNull()
            Me(Me.tableqryRefGeoInfo.Publication_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_editorNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.First_editorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_editorNull()
            Me(Me.tableqryRefGeoInfo.First_editorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLarger_work_citationNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Larger_work_citationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLarger_work_citationNull()
            Me(Me.tableqryRefGeoInfo.Larger_work_citationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPublication_placeNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Publication_placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPublication_placeNull()
            Me(Me.tableqryRefGeoInfo.Publication_placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginatorNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.OriginatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginatorNull()
            Me(Me.tableqryRefGeoInfo.OriginatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeries_nameNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Series_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeries_nameNull()
            Me(Me.tableqryRefGeoInfo.Series_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIssue_identificationNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Issue_identificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIssue_identificationNull()
            Me(Me.tableqryRefGeoInfo.Issue_identificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMap_identifierNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Map_identifierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMap_identifierNull()
            Me(Me.tableqryRefGeoInfo.Map_identifierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeospatial_formatNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Geospatial_formatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeospatial_formatNull()
            Me(Me.tableqryRefGeoInfo.Geospatial_formatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAPINFO_IDNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.MAPINFO_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAPINFO_IDNull()
            Me(Me.tableqryRefGeoInfo.MAPINFO_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessing_methodNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Processing_methodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessing_methodNull()
            Me(Me.tableqryRefGeoInfo.Processing_methodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessing_scaleNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Processing_scaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessing_scaleNull()
            Me(Me.tableqryRefGeoInfo.Processing_scaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessing_dateNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Processing_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessing_dateNull()
            Me(Me.tableqryRefGeoInfo.Processing_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReference_map_scaleNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Reference_map_scaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReference_map_scaleNull()
            Me(Me.tableqryRefGeoInfo.Reference_map_scaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReference_map_mediaNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Reference_map_mediaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReference_map_mediaNull()
            Me(Me.tableqryRefGeoInfo.Reference_map_mediaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReference_map_projectionNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Reference_map_projectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReference_map_projectionNull()
            Me(Me.tableqryRefGeoInfo.Reference_map_projectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBase_map_nameNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Base_map_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBase_map_nameNull()
            Me(Me.tableqryRefGeoInfo.Base_map_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBase_map_scaleNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Base_map_scaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBase_map_scaleNull()
            Me(Me.tableqryRefGeoInfo.Base_map_scaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBase_map_dateNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Base_map_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBase_map_dateNull()
            Me(Me.tableqryRefGeoInfo.Base_map_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBase_map_mediaNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.Base_map_mediaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBase_map_mediaNull()
            Me(Me.tableqryRefGeoInfo.Base_map_mediaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNorth_bounding_coordinateNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.North_bounding_coordinateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNorth_bounding_coordinateNull()
            Me(Me.tableqryRefGeoInfo.North_bounding_coordinateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSouth_bounding_coordinateNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.South_bounding_coordinateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSouth_bounding_coordinateNull()
            Me(Me.tableqryRefGeoInfo.South_bounding_coordinateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEast_bounding_coordinateNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.East_bounding_coordinateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEast_bounding_coordinateNull()
            Me(Me.tableqryRefGeoInfo.East_bounding_coordinateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWest_bounding_coordinateNull() As Boolean
            Return Me.IsNull(Me.tableqryRefGeoInfo.West_bounding_coordinateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWest_bounding_coordinateNull()
            Me(Me.tableqryRefGeoInfo.West_bounding_coordinateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryRefGeoInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryRefGeoInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qryRefGeoInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qryRefGeoInfoRow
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
