'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WebMail2ContactDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class WebMail2ContactDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableFieldMappings As FieldMappingsDataTable
    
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
            If (Not (ds.Tables("FieldMappings")) Is Nothing) Then
                MyBase.Tables.Add(New FieldMappingsDataTable(ds.Tables("FieldMappings")))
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
    Public ReadOnly Property FieldMappings() As FieldMappingsDataTable
        Get
            Return Me.tableFieldMappings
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
        Dim cln As WebMail2ContactDataSet = CType(MyBase.Clone,WebMail2ContactDataSet)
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
            If (Not (ds.Tables("FieldMappings")) Is Nothing) Then
                MyBase.Tables.Add(New FieldMappingsDataTable(ds.Tables("FieldMappings")))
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
        Me.tableFieldMappings = CType(MyBase.Tables("FieldMappings"),FieldMappingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFieldMappings) Is Nothing) Then
                Me.tableFieldMappings.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "WebMail2ContactDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WebMail2ContactDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFieldMappings = New FieldMappingsDataTable
        MyBase.Tables.Add(Me.tableFieldMappings)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFieldMappings() As Boolean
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
        Dim ds As WebMail2ContactDataSet = New WebMail2ContactDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub FieldMappingsRowChangeEventHandler(ByVal sender As Object, ByVal e As FieldMappingsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FieldMappingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProfileName As Global.System.Data.DataColumn
        
        Private columnSubject As Global.System.Data.DataColumn
        
        Private columnSubjectAttrib As Global.System.Data.DataColumn
        
        Private columnToEmail As Global.System.Data.DataColumn
        
        Private columnToEmailAttrib As Global.System.Data.DataColumn
        
        Private columnToEmailName As Global.System.Data.DataColumn
        
        Private columnToEmailNameAttrib As Global.System.Data.DataColumn
        
        Private columnFromEmail As Global.System.Data.DataColumn
        
        Private columnFromEmailAttrib As Global.System.Data.DataColumn
        
        Private columnFromEmailName As Global.System.Data.DataColumn
        
        Private columnFromEmailNameAttrib As Global.System.Data.DataColumn
        
        Private columnFilterBody As Global.System.Data.DataColumn
        
        Private columnFilterBodyAttrib As Global.System.Data.DataColumn
        
        Private columnContactFolderName As Global.System.Data.DataColumn
        
        Private columnContactFolderEntryID As Global.System.Data.DataColumn
        
        Private columnContactFolderStoreID As Global.System.Data.DataColumn
        
        Private columneMailFolderName As Global.System.Data.DataColumn
        
        Private columneMailFolderEntryID As Global.System.Data.DataColumn
        
        Private columneMailFolderStoreID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnNameAttrib As Global.System.Data.DataColumn
        
        Private columneMail As Global.System.Data.DataColumn
        
        Private columneMailAttrib As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress1Attrib As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnAddress2Attrib As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnCityAttrib As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnStateAttrib As Global.System.Data.DataColumn
        
        Private columnZip As Global.System.Data.DataColumn
        
        Private columnZipAttrib As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnPhoneAttrib As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnCommentsAttrib As Global.System.Data.DataColumn
        
        Private columnUserFieldName1 As Global.System.Data.DataColumn
        
        Private columnUserFieldName2 As Global.System.Data.DataColumn
        
        Private columnUserFieldName3 As Global.System.Data.DataColumn
        
        Private columnUserFieldName4 As Global.System.Data.DataColumn
        
        Private columnUserFieldName5 As Global.System.Data.DataColumn
        
        Private columnUserFieldName6 As Global.System.Data.DataColumn
        
        Private columnUserFieldName7 As Global.System.Data.DataColumn
        
        Private columnUserFieldName8 As Global.System.Data.DataColumn
        
        Private columnUserFieldName9 As Global.System.Data.DataColumn
        
        Private columnUserFieldName0 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap1 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap1Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap2 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap2Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap3 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap3Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap4 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap4Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap5 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap5Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap6 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap6Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap7 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap7Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap8 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap8Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap9 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap9Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap0 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap0Attrib As Global.System.Data.DataColumn
        
        Private columnUseSenderEmail As Global.System.Data.DataColumn
        
        Private columnNameEOSText As Global.System.Data.DataColumn
        
        Private columneMailAttribEOSText As Global.System.Data.DataColumn
        
        Private columnAddress1EOSText As Global.System.Data.DataColumn
        
        Private columnAddress2EOSText As Global.System.Data.DataColumn
        
        Private columnCityEOSText As Global.System.Data.DataColumn
        
        Private columnStateEOSText As Global.System.Data.DataColumn
        
        Private columnZipEOSText As Global.System.Data.DataColumn
        
        Private columnPhoneEOSText As Global.System.Data.DataColumn
        
        Private columnCommentsEOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap1EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap2EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap3EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap4EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap5EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap6EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap7EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap8EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap9EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap0EOSText As Global.System.Data.DataColumn
        
        Private columnSubjectMappedTo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FieldMappings"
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
        Public ReadOnly Property ProfileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubjectAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubjectAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToEmailAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToEmailAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToEmailNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToEmailName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToEmailNameAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToEmailNameAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FromEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FromEmailAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmailAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FromEmailNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmailName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FromEmailNameAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmailNameAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FilterBodyAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterBodyAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactFolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFolderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactFolderEntryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFolderEntryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactFolderStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFolderStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eMailFolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailFolderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eMailFolderEntryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailFolderEntryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eMailFolderStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailFolderStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eMailAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommentsAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldName0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap1AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap1Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap2AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap2Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap3AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap3Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap4AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap4Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap5AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap5Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap6AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap6Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap7AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap7Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap8AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap8Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap9AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap9Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap0AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap0Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UseSenderEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseSenderEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eMailAttribEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailAttribEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address2EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommentsEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap1EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap1EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap2EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap2EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap3EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap3EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap4EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap4EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap5EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap5EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap6EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap6EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap7EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap7EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap8EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap8EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap9EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap9EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserFieldOutlookMap0EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap0EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubjectMappedToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubjectMappedTo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FieldMappingsRow
            Get
                Return CType(Me.Rows(index),FieldMappingsRow)
            End Get
        End Property
        
        Public Event FieldMappingsRowChanging As FieldMappingsRowChangeEventHandler
        
        Public Event FieldMappingsRowChanged As FieldMappingsRowChangeEventHandler
        
        Public Event FieldMappingsRowDeleting As FieldMappingsRowChangeEventHandler
        
        Public Event FieldMappingsRowDeleted As FieldMappingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFieldMappingsRow(ByVal row As FieldMappingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFieldMappingsRow( _
                    ByVal ProfileName As String,  _
                    ByVal Subject As String,  _
                    ByVal SubjectAttrib As String,  _
                    ByVal ToEmail As String,  _
                    ByVal ToEmailAttrib As String,  _
                    ByVal ToEmailName As String,  _
                    ByVal ToEmailNameAttrib As String,  _
                    ByVal FromEmail As String,  _
                    ByVal FromEmailAttrib As String,  _
                    ByVal FromEmailName As String,  _
                    ByVal FromEmailNameAttrib As String,  _
                    ByVal FilterBody As String,  _
                    ByVal FilterBodyAttrib As String,  _
                    ByVal ContactFolderName As String,  _
                    ByVal ContactFolderEntryID As String,  _
                    ByVal ContactFolderStoreID As String,  _
                    ByVal eMailFolderName As String,  _
                    ByVal eMailFolderEntryID As String,  _
                    ByVal eMailFolderStoreID As String,  _
                    ByVal Name As String,  _
                    ByVal NameAttrib As String,  _
                    ByVal eMail As String,  _
                    ByVal eMailAttrib As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address1Attrib As String,  _
                    ByVal Address2 As String,  _
                    ByVal Address2Attrib As String,  _
                    ByVal City As String,  _
                    ByVal CityAttrib As String,  _
                    ByVal State As String,  _
                    ByVal StateAttrib As String,  _
                    ByVal Zip As String,  _
                    ByVal ZipAttrib As String,  _
                    ByVal Phone As String,  _
                    ByVal PhoneAttrib As String,  _
                    ByVal Comments As String,  _
                    ByVal CommentsAttrib As String,  _
                    ByVal UserFieldName1 As String,  _
                    ByVal UserFieldName2 As String,  _
                    ByVal UserFieldName3 As String,  _
                    ByVal UserFieldName4 As String,  _
                    ByVal UserFieldName5 As String,  _
                    ByVal UserFieldName6 As String,  _
                    ByVal UserFieldName7 As String,  _
                    ByVal UserFieldName8 As String,  _
                    ByVal UserFieldName9 As String,  _
                    ByVal UserFieldName0 As String,  _
                    ByVal UserFieldOutlookMap1 As String,  _
                    ByVal UserFieldOutlookMap1Attrib As String,  _
                    ByVal UserFieldOutlookMap2 As String,  _
                    ByVal UserFieldOutlookMap2Attrib As String,  _
                    ByVal UserFieldOutlookMap3 As String,  _
                    ByVal UserFieldOutlookMap3Attrib As String,  _
                    ByVal UserFieldOutlookMap4 As String,  _
                    ByVal UserFieldOutlookMap4Attrib As String,  _
                    ByVal UserFieldOutlookMap5 As String,  _
                    ByVal UserFieldOutlookMap5Attrib As String,  _
                    ByVal UserFieldOutlookMap6 As String,  _
                    ByVal UserFieldOutlookMap6Attrib As String,  _
                    ByVal UserFieldOutlookMap7 As String,  _
                    ByVal UserFieldOutlookMap7Attrib As String,  _
                    ByVal UserFieldOutlookMap8 As String,  _
                    ByVal UserFieldOutlookMap8Attrib As String,  _
                    ByVal UserFieldOutlookMap9 As String,  _
                    ByVal UserFieldOutlookMap9Attrib As String,  _
                    ByVal UserFieldOutlookMap0 As String,  _
                    ByVal UserFieldOutlookMap0Attrib As String,  _
                    ByVal UseSenderEmail As Boolean,  _
                    ByVal NameEOSText As String,  _
                    ByVal eMailAttribEOSText As String,  _
                    ByVal Address1EOSText As String,  _
                    ByVal Address2EOSText As String,  _
                    ByVal CityEOSText As String,  _
                    ByVal StateEOSText As String,  _
                    ByVal ZipEOSText As String,  _
                    ByVal PhoneEOSText As String,  _
                    ByVal CommentsEOSText As String,  _
                    ByVal UserFieldOutlookMap1EOSText As String,  _
                    ByVal UserFieldOutlookMap2EOSText As String,  _
                    ByVal UserFieldOutlookMap3EOSText As String,  _
                    ByVal UserFieldOutlookMap4EOSText As String,  _
                    ByVal UserFieldOutlookMap5EOSText As String,  _
                    ByVal UserFieldOutlookMap6EOSText As String,  _
                    ByVal UserFieldOutlookMap7EOSText As String,  _
                    ByVal UserFieldOutlookMap8EOSText As String,  _
                    ByVal UserFieldOutlookMap9EOSText As String,  _
                    ByVal UserFieldOutlookMap0EOSText As String,  _
                    ByVal SubjectMappedTo As String) As FieldMappingsRow
            Dim rowFieldMappingsRow As FieldMappingsRow = CType(Me.NewRow,FieldMappingsRow)
            Dim columnValuesArray() As Object = New Object() {ProfileName, Subject, SubjectAttrib, ToEmail, ToEmailAttrib, ToEmailName, ToEmailNameAttrib, FromEmail, FromEmailAttrib, FromEmailName, FromEmailNameAttrib, FilterBody, FilterBodyAttrib, ContactFolderName, ContactFolderEntryID, ContactFolderStoreID, eMailFolderName, eMailFolderEntryID, eMailFolderStoreID, Name, NameAttrib, eMail, eMailAttrib, Address1, Address1Attrib, Address2, Address2Attrib, City, CityAttrib, State, StateAttrib, Zip, ZipAttrib, Phone, PhoneAttrib, Comments, CommentsAttrib, UserFieldName1, UserFieldName2, UserFieldName3, UserFieldName4, UserFieldName5, UserFieldName6, UserFieldName7, UserFieldName8, UserFieldName9, UserFieldName0, UserFieldOutlookMap1, UserFieldOutlookMap1Attrib, UserFieldOutlookMap2, UserFieldOutlookMap2Attrib, UserFieldOutlookMap3, UserFieldOutlookMap3Attrib, UserFieldOutlookMap4, UserFieldOutlookMap4Attrib, UserFieldOutlookMap5, UserFieldOutlookMap5Attrib, UserFieldOutlookMap6, UserFieldOutlookMap6Attrib, UserFieldOutlookMap7, UserFieldOutlookMap7Attrib, UserFieldOutlookMap8, UserFieldOutlookMap8Attrib, UserFieldOutlookMap9, UserFieldOutlookMap9Attrib, UserFieldOutlookMap0, UserFieldOutlookMap0Attrib, UseSenderEmail, NameEOSText, eMailAttribEOSText, Address1EOSText, Address2EOSText, CityEOSText, StateEOSText, ZipEOSText, PhoneEOSText, CommentsEOSText, UserFieldOutlookMap1EOSText, UserFieldOutlookMap2EOSText, UserFieldOutlookMap3EOSText, UserFieldOutlookMap4EOSText, UserFieldOutlookMap5EOSText, UserFieldOutlookMap6EOSText, UserFieldOutlookMap7EOSText, UserFieldOutlookMap8EOSText, UserFieldOutlookMap9EOSText, UserFieldOutlookMap0EOSText, SubjectMappedTo}
            rowFieldMappingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFieldMappingsRow)
            Return rowFieldMappingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProfileName(ByVal ProfileName As String) As FieldMappingsRow
            Return CType(Me.Rows.Find(New Object() {ProfileName}),FieldMappingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FieldMappingsDataTable = CType(MyBase.Clone,FieldMappingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FieldMappingsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProfileName = MyBase.Columns("ProfileName")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnSubjectAttrib = MyBase.Columns("SubjectAttrib")
            Me.columnToEmail = MyBase.Columns("ToEmail")
            Me.columnToEmailAttrib = MyBase.Columns("ToEmailAttrib")
            Me.columnToEmailName = MyBase.Columns("ToEmailName")
            Me.columnToEmailNameAttrib = MyBase.Columns("ToEmailNameAttrib")
            Me.columnFromEmail = MyBase.Columns("FromEmail")
            Me.columnFromEmailAttrib = MyBase.Columns("FromEmailAttrib")
            Me.columnFromEmailName = MyBase.Columns("FromEmailName")
            Me.columnFromEmailNameAttrib = MyBase.Columns("FromEmailNameAttrib")
            Me.columnFilterBody = MyBase.Columns("FilterBody")
            Me.columnFilterBodyAttrib = MyBase.Columns("FilterBodyAttrib")
            Me.columnContactFolderName = MyBase.Columns("ContactFolderName")
            Me.columnContactFolderEntryID = MyBase.Columns("ContactFolderEntryID")
            Me.columnContactFolderStoreID = MyBase.Columns("ContactFolderStoreID")
            Me.columneMailFolderName = MyBase.Columns("eMailFolderName")
            Me.columneMailFolderEntryID = MyBase.Columns("eMailFolderEntryID")
            Me.columneMailFolderStoreID = MyBase.Columns("eMailFolderStoreID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnNameAttrib = MyBase.Columns("NameAttrib")
            Me.columneMail = MyBase.Columns("eMail")
            Me.columneMailAttrib = MyBase.Columns("eMailAttrib")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress1Attrib = MyBase.Columns("Address1Attrib")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddress2Attrib = MyBase.Columns("Address2Attrib")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCityAttrib = MyBase.Columns("CityAttrib")
            Me.columnState = MyBase.Columns("State")
            Me.columnStateAttrib = MyBase.Columns("StateAttrib")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnZipAttrib = MyBase.Columns("ZipAttrib")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnPhoneAttrib = MyBase.Columns("PhoneAttrib")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnCommentsAttrib = MyBase.Columns("CommentsAttrib")
            Me.columnUserFieldName1 = MyBase.Columns("UserFieldName1")
            Me.columnUserFieldName2 = MyBase.Columns("UserFieldName2")
            Me.columnUserFieldName3 = MyBase.Columns("UserFieldName3")
            Me.columnUserFieldName4 = MyBase.Columns("UserFieldName4")
            Me.columnUserFieldName5 = MyBase.Columns("UserFieldName5")
            Me.columnUserFieldName6 = MyBase.Columns("UserFieldName6")
            Me.columnUserFieldName7 = MyBase.Columns("UserFieldName7")
            Me.columnUserFieldName8 = MyBase.Columns("UserFieldName8")
            Me.columnUserFieldName9 = MyBase.Columns("UserFieldName9")
            Me.columnUserFieldName0 = MyBase.Columns("UserFieldName0")
            Me.columnUserFieldOutlookMap1 = MyBase.Columns("UserFieldOutlookMap1")
            Me.columnUserFieldOutlookMap1Attrib = MyBase.Columns("UserFieldOutlookMap1Attrib")
            Me.columnUserFieldOutlookMap2 = MyBase.Columns("UserFieldOutlookMap2")
            Me.columnUserFieldOutlookMap2Attrib = MyBase.Columns("UserFieldOutlookMap2Attrib")
            Me.columnUserFieldOutlookMap3 = MyBase.Columns("UserFieldOutlookMap3")
            Me.columnUserFieldOutlookMap3Attrib = MyBase.Columns("UserFieldOutlookMap3Attrib")
            Me.columnUserFieldOutlookMap4 = MyBase.Columns("UserFieldOutlookMap4")
            Me.columnUserFieldOutlookMap4Attrib = MyBase.Columns("UserFieldOutlookMap4Attrib")
            Me.columnUserFieldOutlookMap5 = MyBase.Columns("UserFieldOutlookMap5")
            Me.columnUserFieldOutlookMap5Attrib = MyBase.Columns("UserFieldOutlookMap5Attrib")
            Me.columnUserFieldOutlookMap6 = MyBase.Columns("UserFieldOutlookMap6")
            Me.columnUserFieldOutlookMap6Attrib = MyBase.Columns("UserFieldOutlookMap6Attrib")
            Me.columnUserFieldOutlookMap7 = MyBase.Columns("UserFieldOutlookMap7")
            Me.columnUserFieldOutlookMap7Attrib = MyBase.Columns("UserFieldOutlookMap7Attrib")
            Me.columnUserFieldOutlookMap8 = MyBase.Columns("UserFieldOutlookMap8")
            Me.columnUserFieldOutlookMap8Attrib = MyBase.Columns("UserFieldOutlookMap8Attrib")
            Me.columnUserFieldOutlookMap9 = MyBase.Columns("UserFieldOutlookMap9")
            Me.columnUserFieldOutlookMap9Attrib = MyBase.Columns("UserFieldOutlookMap9Attrib")
            Me.columnUserFieldOutlookMap0 = MyBase.Columns("UserFieldOutlookMap0")
            Me.columnUserFieldOutlookMap0Attrib = MyBase.Columns("UserFieldOutlookMap0Attrib")
            Me.columnUseSenderEmail = MyBase.Columns("UseSenderEmail")
            Me.columnNameEOSText = MyBase.Columns("NameEOSText")
            Me.columneMailAttribEOSText = MyBase.Columns("eMailAttribEOSText")
            Me.columnAddress1EOSText = MyBase.Columns("Address1EOSText")
            Me.columnAddress2EOSText = MyBase.Columns("Address2EOSText")
            Me.columnCityEOSText = MyBase.Columns("CityEOSText")
            Me.columnStateEOSText = MyBase.Columns("StateEOSText")
            Me.columnZipEOSText = MyBase.Columns("ZipEOSText")
            Me.columnPhoneEOSText = MyBase.Columns("PhoneEOSText")
            Me.columnCommentsEOSText = MyBase.Columns("CommentsEOSText")
            Me.columnUserFieldOutlookMap1EOSText = MyBase.Columns("UserFieldOutlookMap1EOSText")
            Me.columnUserFieldOutlookMap2EOSText = MyBase.Columns("UserFieldOutlookMap2EOSText")
            Me.columnUserFieldOutlookMap3EOSText = MyBase.Columns("UserFieldOutlookMap3EOSText")
            Me.columnUserFieldOutlookMap4EOSText = MyBase.Columns("UserFieldOutlookMap4EOSText")
            Me.columnUserFieldOutlookMap5EOSText = MyBase.Columns("UserFieldOutlookMap5EOSText")
            Me.columnUserFieldOutlookMap6EOSText = MyBase.Columns("UserFieldOutlookMap6EOSText")
            Me.columnUserFieldOutlookMap7EOSText = MyBase.Columns("UserFieldOutlookMap7EOSText")
            Me.columnUserFieldOutlookMap8EOSText = MyBase.Columns("UserFieldOutlookMap8EOSText")
            Me.columnUserFieldOutlookMap9EOSText = MyBase.Columns("UserFieldOutlookMap9EOSText")
            Me.columnUserFieldOutlookMap0EOSText = MyBase.Columns("UserFieldOutlookMap0EOSText")
            Me.columnSubjectMappedTo = MyBase.Columns("SubjectMappedTo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProfileName = New Global.System.Data.DataColumn("ProfileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfileName)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnSubjectAttrib = New Global.System.Data.DataColumn("SubjectAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubjectAttrib)
            Me.columnToEmail = New Global.System.Data.DataColumn("ToEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToEmail)
            Me.columnToEmailAttrib = New Global.System.Data.DataColumn("ToEmailAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToEmailAttrib)
            Me.columnToEmailName = New Global.System.Data.DataColumn("ToEmailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToEmailName)
            Me.columnToEmailNameAttrib = New Global.System.Data.DataColumn("ToEmailNameAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToEmailNameAttrib)
            Me.columnFromEmail = New Global.System.Data.DataColumn("FromEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmail)
            Me.columnFromEmailAttrib = New Global.System.Data.DataColumn("FromEmailAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailAttrib)
            Me.columnFromEmailName = New Global.System.Data.DataColumn("FromEmailName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailName)
            Me.columnFromEmailNameAttrib = New Global.System.Data.DataColumn("FromEmailNameAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromEmailNameAttrib)
            Me.columnFilterBody = New Global.System.Data.DataColumn("FilterBody", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterBody)
            Me.columnFilterBodyAttrib = New Global.System.Data.DataColumn("FilterBodyAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFilterBodyAttrib)
            Me.columnContactFolderName = New Global.System.Data.DataColumn("ContactFolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFolderName)
            Me.columnContactFolderEntryID = New Global.System.Data.DataColumn("ContactFolderEntryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFolderEntryID)
            Me.columnContactFolderStoreID = New Global.System.Data.DataColumn("ContactFolderStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactFolderStoreID)
            Me.columneMailFolderName = New Global.System.Data.DataColumn("eMailFolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailFolderName)
            Me.columneMailFolderEntryID = New Global.System.Data.DataColumn("eMailFolderEntryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailFolderEntryID)
            Me.columneMailFolderStoreID = New Global.System.Data.DataColumn("eMailFolderStoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailFolderStoreID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnNameAttrib = New Global.System.Data.DataColumn("NameAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameAttrib)
            Me.columneMail = New Global.System.Data.DataColumn("eMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMail)
            Me.columneMailAttrib = New Global.System.Data.DataColumn("eMailAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailAttrib)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress1Attrib = New Global.System.Data.DataColumn("Address1Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1Attrib)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnAddress2Attrib = New Global.System.Data.DataColumn("Address2Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2Attrib)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCityAttrib = New Global.System.Data.DataColumn("CityAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityAttrib)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnStateAttrib = New Global.System.Data.DataColumn("StateAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateAttrib)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnZipAttrib = New Global.System.Data.DataColumn("ZipAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipAttrib)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnPhoneAttrib = New Global.System.Data.DataColumn("PhoneAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneAttrib)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnCommentsAttrib = New Global.System.Data.DataColumn("CommentsAttrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommentsAttrib)
            Me.columnUserFieldName1 = New Global.System.Data.DataColumn("UserFieldName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName1)
            Me.columnUserFieldName2 = New Global.System.Data.DataColumn("UserFieldName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName2)
            Me.columnUserFieldName3 = New Global.System.Data.DataColumn("UserFieldName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName3)
            Me.columnUserFieldName4 = New Global.System.Data.DataColumn("UserFieldName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName4)
            Me.columnUserFieldName5 = New Global.System.Data.DataColumn("UserFieldName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName5)
            Me.columnUserFieldName6 = New Global.System.Data.DataColumn("UserFieldName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName6)
            Me.columnUserFieldName7 = New Global.System.Data.DataColumn("UserFieldName7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName7)
            Me.columnUserFieldName8 = New Global.System.Data.DataColumn("UserFieldName8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName8)
            Me.columnUserFieldName9 = New Global.System.Data.DataColumn("UserFieldName9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName9)
            Me.columnUserFieldName0 = New Global.System.Data.DataColumn("UserFieldName0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldName0)
            Me.columnUserFieldOutlookMap1 = New Global.System.Data.DataColumn("UserFieldOutlookMap1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap1)
            Me.columnUserFieldOutlookMap1Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap1Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap1Attrib)
            Me.columnUserFieldOutlookMap2 = New Global.System.Data.DataColumn("UserFieldOutlookMap2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap2)
            Me.columnUserFieldOutlookMap2Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap2Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap2Attrib)
            Me.columnUserFieldOutlookMap3 = New Global.System.Data.DataColumn("UserFieldOutlookMap3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap3)
            Me.columnUserFieldOutlookMap3Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap3Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap3Attrib)
            Me.columnUserFieldOutlookMap4 = New Global.System.Data.DataColumn("UserFieldOutlookMap4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap4)
            Me.columnUserFieldOutlookMap4Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap4Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap4Attrib)
            Me.columnUserFieldOutlookMap5 = New Global.System.Data.DataColumn("UserFieldOutlookMap5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap5)
            Me.columnUserFieldOutlookMap5Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap5Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap5Attrib)
            Me.columnUserFieldOutlookMap6 = New Global.System.Data.DataColumn("UserFieldOutlookMap6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap6)
            Me.columnUserFieldOutlookMap6Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap6Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap6Attrib)
            Me.columnUserFieldOutlookMap7 = New Global.System.Data.DataColumn("UserFieldOutlookMap7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap7)
            Me.columnUserFieldOutlookMap7Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap7Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap7Attrib)
            Me.columnUserFieldOutlookMap8 = New Global.System.Data.DataColumn("UserFieldOutlookMap8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap8)
            Me.columnUserFieldOutlookMap8Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap8Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap8Attrib)
            Me.columnUserFieldOutlookMap9 = New Global.System.Data.DataColumn("UserFieldOutlookMap9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap9)
            Me.columnUserFieldOutlookMap9Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap9Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap9Attrib)
            Me.columnUserFieldOutlookMap0 = New Global.System.Data.DataColumn("UserFieldOutlookMap0", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap0)
            Me.columnUserFieldOutlookMap0Attrib = New Global.System.Data.DataColumn("UserFieldOutlookMap0Attrib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap0Attrib)
            Me.columnUseSenderEmail = New Global.System.Data.DataColumn("UseSenderEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseSenderEmail)
            Me.columnNameEOSText = New Global.System.Data.DataColumn("NameEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameEOSText)
            Me.columneMailAttribEOSText = New Global.System.Data.DataColumn("eMailAttribEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailAttribEOSText)
            Me.columnAddress1EOSText = New Global.System.Data.DataColumn("Address1EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1EOSText)
            Me.columnAddress2EOSText = New Global.System.Data.DataColumn("Address2EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2EOSText)
            Me.columnCityEOSText = New Global.System.Data.DataColumn("CityEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityEOSText)
            Me.columnStateEOSText = New Global.System.Data.DataColumn("StateEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateEOSText)
            Me.columnZipEOSText = New Global.System.Data.DataColumn("ZipEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipEOSText)
            Me.columnPhoneEOSText = New Global.System.Data.DataColumn("PhoneEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneEOSText)
            Me.columnCommentsEOSText = New Global.System.Data.DataColumn("CommentsEOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommentsEOSText)
            Me.columnUserFieldOutlookMap1EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap1EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap1EOSText)
            Me.columnUserFieldOutlookMap2EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap2EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap2EOSText)
            Me.columnUserFieldOutlookMap3EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap3EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap3EOSText)
            Me.columnUserFieldOutlookMap4EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap4EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap4EOSText)
            Me.columnUserFieldOutlookMap5EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap5EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap5EOSText)
            Me.columnUserFieldOutlookMap6EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap6EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap6EOSText)
            Me.columnUserFieldOutlookMap7EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap7EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap7EOSText)
            Me.columnUserFieldOutlookMap8EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap8EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap8EOSText)
            Me.columnUserFieldOutlookMap9EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap9EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap9EOSText)
            Me.columnUserFieldOutlookMap0EOSText = New Global.System.Data.DataColumn("UserFieldOutlookMap0EOSText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserFieldOutlookMap0EOSText)
            Me.columnSubjectMappedTo = New Global.System.Data.DataColumn("SubjectMappedTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubjectMappedTo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProfileName}, true))
            Me.columnProfileName.AllowDBNull = false
            Me.columnProfileName.Unique = true
            Me.columnProfileName.MaxLength = 150
            Me.columnSubject.MaxLength = 150
            Me.columnSubjectAttrib.MaxLength = 150
            Me.columnToEmail.MaxLength = 150
            Me.columnToEmailAttrib.MaxLength = 150
            Me.columnToEmailName.MaxLength = 150
            Me.columnToEmailNameAttrib.MaxLength = 150
            Me.columnFromEmail.MaxLength = 150
            Me.columnFromEmailAttrib.MaxLength = 150
            Me.columnFromEmailName.MaxLength = 150
            Me.columnFromEmailNameAttrib.MaxLength = 150
            Me.columnFilterBody.MaxLength = 150
            Me.columnFilterBodyAttrib.MaxLength = 150
            Me.columnContactFolderName.MaxLength = 150
            Me.columnContactFolderEntryID.MaxLength = 150
            Me.columnContactFolderStoreID.MaxLength = 536870910
            Me.columneMailFolderName.MaxLength = 150
            Me.columneMailFolderEntryID.MaxLength = 150
            Me.columneMailFolderStoreID.MaxLength = 536870910
            Me.columnName.MaxLength = 150
            Me.columnNameAttrib.MaxLength = 150
            Me.columneMail.MaxLength = 150
            Me.columneMailAttrib.MaxLength = 150
            Me.columnAddress1.MaxLength = 150
            Me.columnAddress1Attrib.MaxLength = 150
            Me.columnAddress2.MaxLength = 150
            Me.columnAddress2Attrib.MaxLength = 150
            Me.columnCity.MaxLength = 150
            Me.columnCityAttrib.MaxLength = 150
            Me.columnState.MaxLength = 150
            Me.columnStateAttrib.MaxLength = 150
            Me.columnZip.MaxLength = 150
            Me.columnZipAttrib.MaxLength = 150
            Me.columnPhone.MaxLength = 150
            Me.columnPhoneAttrib.MaxLength = 150
            Me.columnComments.MaxLength = 150
            Me.columnCommentsAttrib.MaxLength = 150
            Me.columnUserFieldName1.MaxLength = 150
            Me.columnUserFieldName2.MaxLength = 150
            Me.columnUserFieldName3.MaxLength = 150
            Me.columnUserFieldName4.MaxLength = 150
            Me.columnUserFieldName5.MaxLength = 150
            Me.columnUserFieldName6.MaxLength = 150
            Me.columnUserFieldName7.MaxLength = 150
            Me.columnUserFieldName8.MaxLength = 150
            Me.columnUserFieldName9.MaxLength = 150
            Me.columnUserFieldName0.MaxLength = 150
            Me.columnUserFieldOutlookMap1.MaxLength = 150
            Me.columnUserFieldOutlookMap1Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap2.MaxLength = 150
            Me.columnUserFieldOutlookMap2Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap3.MaxLength = 150
            Me.columnUserFieldOutlookMap3Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap4.MaxLength = 150
            Me.columnUserFieldOutlookMap4Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap5.MaxLength = 150
            Me.columnUserFieldOutlookMap5Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap6.MaxLength = 150
            Me.columnUserFieldOutlookMap6Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap7.MaxLength = 150
            Me.columnUserFieldOutlookMap7Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap8.MaxLength = 150
            Me.columnUserFieldOutlookMap8Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap9.MaxLength = 150
            Me.columnUserFieldOutlookMap9Attrib.MaxLength = 150
            Me.columnUserFieldOutlookMap0.MaxLength = 150
            Me.columnUserFieldOutlookMap0Attrib.MaxLength = 150
            Me.columnNameEOSText.MaxLength = 150
            Me.columneMailAttribEOSText.MaxLength = 150
            Me.columnAddress1EOSText.MaxLength = 150
            Me.columnAddress2EOSText.MaxLength = 150
            Me.columnCityEOSText.MaxLength = 150
            Me.columnStateEOSText.MaxLength = 150
            Me.columnZipEOSText.MaxLength = 150
            Me.columnPhoneEOSText.MaxLength = 150
            Me.columnCommentsEOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap1EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap2EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap3EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap4EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap5EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap6EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap7EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap8EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap9EOSText.MaxLength = 150
            Me.columnUserFieldOutlookMap0EOSText.MaxLength = 150
            Me.columnSubjectMappedTo.MaxLength = 150
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFieldMappingsRow() As FieldMappingsRow
            Return CType(Me.NewRow,FieldMappingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FieldMappingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FieldMappingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FieldMappingsRowChanged(Me, New FieldMappingsRowChangeEvent(CType(e.Row,FieldMappingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FieldMappingsRowChanging(Me, New FieldMappingsRowChangeEvent(CType(e.Row,FieldMappingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FieldMappingsRowDeleted(Me, New FieldMappingsRowChangeEvent(CType(e.Row,FieldMappingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FieldMappingsRowDeleting(Me, New FieldMappingsRowChangeEvent(CType(e.Row,FieldMappingsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFieldMappingsRow(ByVal row As FieldMappingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As WebMail2ContactDataSet = New WebMail2ContactDataSet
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
            attribute2.FixedValue = "FieldMappingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FieldMappingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableFieldMappings As FieldMappingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFieldMappings = CType(Me.Table,FieldMappingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProfileName() As String
            Get
                Return CType(Me(Me.tableFieldMappings.ProfileNameColumn),String)
            End Get
            Set
                Me(Me.tableFieldMappings.ProfileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subject() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.SubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subject' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.SubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubjectAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.SubjectAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubjectAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.SubjectAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ToEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToEmail' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ToEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToEmailAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ToEmailAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToEmailAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ToEmailAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToEmailName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ToEmailNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToEmailName' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ToEmailNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToEmailNameAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ToEmailNameAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToEmailNameAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ToEmailNameAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FromEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.FromEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromEmail' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.FromEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FromEmailAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.FromEmailAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromEmailAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.FromEmailAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FromEmailName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.FromEmailNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromEmailName' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.FromEmailNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FromEmailNameAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.FromEmailNameAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromEmailNameAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.FromEmailNameAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilterBody() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.FilterBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilterBody' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.FilterBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilterBodyAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.FilterBodyAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FilterBodyAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.FilterBodyAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFolderName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ContactFolderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFolderName' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ContactFolderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFolderEntryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ContactFolderEntryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFolderEntryID' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ContactFolderEntryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFolderStoreID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ContactFolderStoreIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFolderStoreID' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ContactFolderStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eMailFolderName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.eMailFolderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailFolderName' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.eMailFolderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eMailFolderEntryID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.eMailFolderEntryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailFolderEntryID' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.eMailFolderEntryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eMailFolderStoreID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.eMailFolderStoreIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailFolderStoreID' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.eMailFolderStoreIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.NameAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.NameAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.eMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMail' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.eMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eMailAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.eMailAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.eMailAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.Address1AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1Attrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.Address1AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.Address2AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2Attrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.Address2AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CityAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CityAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.StateAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.StateAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZipAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ZipAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ZipAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.PhoneAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.PhoneAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommentsAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CommentsAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommentsAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CommentsAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName1' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName2' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName3' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName4' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName5' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName6' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName7' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName8' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName9' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldName0() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName0' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap1' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap1Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap1AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap1Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap1AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap2' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap2Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap2AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap2Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap2AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap3' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap3Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap3AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap3Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap3AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap4' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap4Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap4AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap4Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap4AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap5' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap5Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap5AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap5Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap5AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap6' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap6Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap6AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap6Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap6AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap7' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap7Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap7AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap7Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap7AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap8' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap8Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap8AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap8Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap8AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap9' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap9Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap9AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap9Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap9AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap0() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap0' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap0Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap0AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap0Attrib' in table 'FieldMappings' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap0AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UseSenderEmail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UseSenderEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseSenderEmail' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UseSenderEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NameEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.NameEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.NameEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eMailAttribEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.eMailAttribEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailAttribEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.eMailAttribEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.Address1EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1EOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.Address1EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.Address2EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2EOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.Address2EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CityEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CityEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.StateEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.StateEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZipEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ZipEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ZipEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.PhoneEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.PhoneEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommentsEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CommentsEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommentsEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CommentsEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap1EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap1EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap1EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap1EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap2EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap2EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap2EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap2EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap3EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap3EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap3EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap3EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap4EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap4EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap4EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap4EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap5EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap5EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap5EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap5EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap6EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap6EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap6EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap6EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap7EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap7EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap7EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap7EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap8EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap8EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap8EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap8EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap9EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap9EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap9EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap9EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserFieldOutlookMap0EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap0EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap0EOSText' in table 'FieldMappings' is DBNu" & _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap0EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubjectMappedTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.SubjectMappedToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubjectMappedTo' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.SubjectMappedToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectNull()
            Me(Me.tableFieldMappings.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.SubjectAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectAttribNull()
            Me(Me.tableFieldMappings.SubjectAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToEmailNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ToEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToEmailNull()
            Me(Me.tableFieldMappings.ToEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToEmailAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ToEmailAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToEmailAttribNull()
            Me(Me.tableFieldMappings.ToEmailAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToEmailNameNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ToEmailNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToEmailNameNull()
            Me(Me.tableFieldMappings.ToEmailNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToEmailNameAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ToEmailNameAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToEmailNameAttribNull()
            Me(Me.tableFieldMappings.ToEmailNameAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFromEmailNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.FromEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFromEmailNull()
            Me(Me.tableFieldMappings.FromEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFromEmailAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.FromEmailAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFromEmailAttribNull()
            Me(Me.tableFieldMappings.FromEmailAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFromEmailNameNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.FromEmailNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFromEmailNameNull()
            Me(Me.tableFieldMappings.FromEmailNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFromEmailNameAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.FromEmailNameAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFromEmailNameAttribNull()
            Me(Me.tableFieldMappings.FromEmailNameAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFilterBodyNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.FilterBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFilterBodyNull()
            Me(Me.tableFieldMappings.FilterBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFilterBodyAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.FilterBodyAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFilterBodyAttribNull()
            Me(Me.tableFieldMappings.FilterBodyAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFolderNameNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ContactFolderNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFolderNameNull()
            Me(Me.tableFieldMappings.ContactFolderNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFolderEntryIDNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ContactFolderEntryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFolderEntryIDNull()
            Me(Me.tableFieldMappings.ContactFolderEntryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFolderStoreIDNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ContactFolderStoreIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFolderStoreIDNull()
            Me(Me.tableFieldMappings.ContactFolderStoreIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseMailFolderNameNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.eMailFolderNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteMailFolderNameNull()
            Me(Me.tableFieldMappings.eMailFolderNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseMailFolderEntryIDNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.eMailFolderEntryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteMailFolderEntryIDNull()
            Me(Me.tableFieldMappings.eMailFolderEntryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseMailFolderStoreIDNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.eMailFolderStoreIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteMailFolderStoreIDNull()
            Me(Me.tableFieldMappings.eMailFolderStoreIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableFieldMappings.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.NameAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameAttribNull()
            Me(Me.tableFieldMappings.NameAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseMailNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.eMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteMailNull()
            Me(Me.tableFieldMappings.eMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseMailAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.eMailAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteMailAttribNull()
            Me(Me.tableFieldMappings.eMailAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableFieldMappings.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.Address1AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1AttribNull()
            Me(Me.tableFieldMappings.Address1AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableFieldMappings.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.Address2AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2AttribNull()
            Me(Me.tableFieldMappings.Address2AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableFieldMappings.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.CityAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityAttribNull()
            Me(Me.tableFieldMappings.CityAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableFieldMappings.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.StateAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateAttribNull()
            Me(Me.tableFieldMappings.StateAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipNull()
            Me(Me.tableFieldMappings.ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ZipAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipAttribNull()
            Me(Me.tableFieldMappings.ZipAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableFieldMappings.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.PhoneAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneAttribNull()
            Me(Me.tableFieldMappings.PhoneAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableFieldMappings.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.CommentsAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsAttribNull()
            Me(Me.tableFieldMappings.CommentsAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName1Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName1Null()
            Me(Me.tableFieldMappings.UserFieldName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName2Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName2Null()
            Me(Me.tableFieldMappings.UserFieldName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName3Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName3Null()
            Me(Me.tableFieldMappings.UserFieldName3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName4Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName4Null()
            Me(Me.tableFieldMappings.UserFieldName4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName5Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName5Null()
            Me(Me.tableFieldMappings.UserFieldName5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName6Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName6Null()
            Me(Me.tableFieldMappings.UserFieldName6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName7Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName7Null()
            Me(Me.tableFieldMappings.UserFieldName7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName8Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName8Null()
            Me(Me.tableFieldMappings.UserFieldName8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName9Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName9Null()
            Me(Me.tableFieldMappings.UserFieldName9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldName0Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldName0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldName0Null()
            Me(Me.tableFieldMappings.UserFieldName0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap1Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap1Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap1AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap1AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap1AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap1AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap2Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap2Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap2AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap2AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap2AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap2AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap3Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap3Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap3AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap3AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap3AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap3AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap4Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap4Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap4AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap4AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap4AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap4AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap5Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap5Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap5AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap5AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap5AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap5AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap6Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap6Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap6AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap6AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap6AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap6AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap7Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap7Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap7AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap7AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap7AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap7AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap8Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap8Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap8AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap8AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap8AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap8AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap9Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap9Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap9AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap9AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap9AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap9AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap0Null() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap0Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap0Null()
            Me(Me.tableFieldMappings.UserFieldOutlookMap0Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap0AttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap0AttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap0AttribNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap0AttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUseSenderEmailNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UseSenderEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUseSenderEmailNull()
            Me(Me.tableFieldMappings.UseSenderEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameEOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.NameEOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameEOSTextNull()
            Me(Me.tableFieldMappings.NameEOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseMailAttribEOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.eMailAttribEOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteMailAttribEOSTextNull()
            Me(Me.tableFieldMappings.eMailAttribEOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.Address1EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1EOSTextNull()
            Me(Me.tableFieldMappings.Address1EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.Address2EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2EOSTextNull()
            Me(Me.tableFieldMappings.Address2EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityEOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.CityEOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityEOSTextNull()
            Me(Me.tableFieldMappings.CityEOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateEOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.StateEOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateEOSTextNull()
            Me(Me.tableFieldMappings.StateEOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipEOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ZipEOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipEOSTextNull()
            Me(Me.tableFieldMappings.ZipEOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneEOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.PhoneEOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneEOSTextNull()
            Me(Me.tableFieldMappings.PhoneEOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsEOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.CommentsEOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsEOSTextNull()
            Me(Me.tableFieldMappings.CommentsEOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap1EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap1EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap1EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap1EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap2EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap2EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap2EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap2EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap3EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap3EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap3EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap3EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap4EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap4EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap4EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap4EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap5EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap5EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap5EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap5EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap6EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap6EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap6EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap6EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap7EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap7EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap7EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap7EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap8EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap8EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap8EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap8EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap9EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap9EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap9EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap9EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserFieldOutlookMap0EOSTextNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.UserFieldOutlookMap0EOSTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserFieldOutlookMap0EOSTextNull()
            Me(Me.tableFieldMappings.UserFieldOutlookMap0EOSTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectMappedToNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.SubjectMappedToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectMappedToNull()
            Me(Me.tableFieldMappings.SubjectMappedToColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FieldMappingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FieldMappingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FieldMappingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FieldMappingsRow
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
