'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Dts_Config"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Dts_Config
    Inherits Global.System.Data.DataSet
    
    Private tableConfig As ConfigDataTable
    
    Private tableCategories As CategoriesDataTable
    
    Private tableMusiques As MusiquesDataTable
    
    Private tableEncodeurs As EncodeursDataTable
    
    Private tableEvenements As EvenementsDataTable
    
    Private tableFilesDecro As FilesDecroDataTable
    
    Private tableFilesSpots As FilesSpotsDataTable
    
    Private tableFilesRaccro As FilesRaccroDataTable
    
    Private tablePlagesPub As PlagesPubDataTable
    
    Private tablePlaylist As PlaylistDataTable
    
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
            If (Not (ds.Tables("Config")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            End If
            If (Not (ds.Tables("Categories")) Is Nothing) Then
                MyBase.Tables.Add(New CategoriesDataTable(ds.Tables("Categories")))
            End If
            If (Not (ds.Tables("Musiques")) Is Nothing) Then
                MyBase.Tables.Add(New MusiquesDataTable(ds.Tables("Musiques")))
            End If
            If (Not (ds.Tables("Encodeurs")) Is Nothing) Then
                MyBase.Tables.Add(New EncodeursDataTable(ds.Tables("Encodeurs")))
            End If
            If (Not (ds.Tables("Evenements")) Is Nothing) Then
                MyBase.Tables.Add(New EvenementsDataTable(ds.Tables("Evenements")))
            End If
            If (Not (ds.Tables("FilesDecro")) Is Nothing) Then
                MyBase.Tables.Add(New FilesDecroDataTable(ds.Tables("FilesDecro")))
            End If
            If (Not (ds.Tables("FilesSpots")) Is Nothing) Then
                MyBase.Tables.Add(New FilesSpotsDataTable(ds.Tables("FilesSpots")))
            End If
            If (Not (ds.Tables("FilesRaccro")) Is Nothing) Then
                MyBase.Tables.Add(New FilesRaccroDataTable(ds.Tables("FilesRaccro")))
            End If
            If (Not (ds.Tables("PlagesPub")) Is Nothing) Then
                MyBase.Tables.Add(New PlagesPubDataTable(ds.Tables("PlagesPub")))
            End If
            If (Not (ds.Tables("Playlist")) Is Nothing) Then
                MyBase.Tables.Add(New PlaylistDataTable(ds.Tables("Playlist")))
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
    Public ReadOnly Property Config() As ConfigDataTable
        Get
            Return Me.tableConfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Categories() As CategoriesDataTable
        Get
            Return Me.tableCategories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Musiques() As MusiquesDataTable
        Get
            Return Me.tableMusiques
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Encodeurs() As EncodeursDataTable
        Get
            Return Me.tableEncodeurs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Evenements() As EvenementsDataTable
        Get
            Return Me.tableEvenements
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FilesDecro() As FilesDecroDataTable
        Get
            Return Me.tableFilesDecro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FilesSpots() As FilesSpotsDataTable
        Get
            Return Me.tableFilesSpots
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FilesRaccro() As FilesRaccroDataTable
        Get
            Return Me.tableFilesRaccro
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlagesPub() As PlagesPubDataTable
        Get
            Return Me.tablePlagesPub
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Playlist() As PlaylistDataTable
        Get
            Return Me.tablePlaylist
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
        Dim cln As Dts_Config = CType(MyBase.Clone,Dts_Config)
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
            If (Not (ds.Tables("Config")) Is Nothing) Then
                MyBase.Tables.Add(New ConfigDataTable(ds.Tables("Config")))
            End If
            If (Not (ds.Tables("Categories")) Is Nothing) Then
                MyBase.Tables.Add(New CategoriesDataTable(ds.Tables("Categories")))
            End If
            If (Not (ds.Tables("Musiques")) Is Nothing) Then
                MyBase.Tables.Add(New MusiquesDataTable(ds.Tables("Musiques")))
            End If
            If (Not (ds.Tables("Encodeurs")) Is Nothing) Then
                MyBase.Tables.Add(New EncodeursDataTable(ds.Tables("Encodeurs")))
            End If
            If (Not (ds.Tables("Evenements")) Is Nothing) Then
                MyBase.Tables.Add(New EvenementsDataTable(ds.Tables("Evenements")))
            End If
            If (Not (ds.Tables("FilesDecro")) Is Nothing) Then
                MyBase.Tables.Add(New FilesDecroDataTable(ds.Tables("FilesDecro")))
            End If
            If (Not (ds.Tables("FilesSpots")) Is Nothing) Then
                MyBase.Tables.Add(New FilesSpotsDataTable(ds.Tables("FilesSpots")))
            End If
            If (Not (ds.Tables("FilesRaccro")) Is Nothing) Then
                MyBase.Tables.Add(New FilesRaccroDataTable(ds.Tables("FilesRaccro")))
            End If
            If (Not (ds.Tables("PlagesPub")) Is Nothing) Then
                MyBase.Tables.Add(New PlagesPubDataTable(ds.Tables("PlagesPub")))
            End If
            If (Not (ds.Tables("Playlist")) Is Nothing) Then
                MyBase.Tables.Add(New PlaylistDataTable(ds.Tables("Playlist")))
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
        Me.tableConfig = CType(MyBase.Tables("Config"),ConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig) Is Nothing) Then
                Me.tableConfig.InitVars
            End If
        End If
        Me.tableCategories = CType(MyBase.Tables("Categories"),CategoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategories) Is Nothing) Then
                Me.tableCategories.InitVars
            End If
        End If
        Me.tableMusiques = CType(MyBase.Tables("Musiques"),MusiquesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMusiques) Is Nothing) Then
                Me.tableMusiques.InitVars
            End If
        End If
        Me.tableEncodeurs = CType(MyBase.Tables("Encodeurs"),EncodeursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEncodeurs) Is Nothing) Then
                Me.tableEncodeurs.InitVars
            End If
        End If
        Me.tableEvenements = CType(MyBase.Tables("Evenements"),EvenementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEvenements) Is Nothing) Then
                Me.tableEvenements.InitVars
            End If
        End If
        Me.tableFilesDecro = CType(MyBase.Tables("FilesDecro"),FilesDecroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilesDecro) Is Nothing) Then
                Me.tableFilesDecro.InitVars
            End If
        End If
        Me.tableFilesSpots = CType(MyBase.Tables("FilesSpots"),FilesSpotsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilesSpots) Is Nothing) Then
                Me.tableFilesSpots.InitVars
            End If
        End If
        Me.tableFilesRaccro = CType(MyBase.Tables("FilesRaccro"),FilesRaccroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFilesRaccro) Is Nothing) Then
                Me.tableFilesRaccro.InitVars
            End If
        End If
        Me.tablePlagesPub = CType(MyBase.Tables("PlagesPub"),PlagesPubDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlagesPub) Is Nothing) Then
                Me.tablePlagesPub.InitVars
            End If
        End If
        Me.tablePlaylist = CType(MyBase.Tables("Playlist"),PlaylistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlaylist) Is Nothing) Then
                Me.tablePlaylist.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Dts_Config"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Dts_Config.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig = New ConfigDataTable()
        MyBase.Tables.Add(Me.tableConfig)
        Me.tableCategories = New CategoriesDataTable()
        MyBase.Tables.Add(Me.tableCategories)
        Me.tableMusiques = New MusiquesDataTable()
        MyBase.Tables.Add(Me.tableMusiques)
        Me.tableEncodeurs = New EncodeursDataTable()
        MyBase.Tables.Add(Me.tableEncodeurs)
        Me.tableEvenements = New EvenementsDataTable()
        MyBase.Tables.Add(Me.tableEvenements)
        Me.tableFilesDecro = New FilesDecroDataTable()
        MyBase.Tables.Add(Me.tableFilesDecro)
        Me.tableFilesSpots = New FilesSpotsDataTable()
        MyBase.Tables.Add(Me.tableFilesSpots)
        Me.tableFilesRaccro = New FilesRaccroDataTable()
        MyBase.Tables.Add(Me.tableFilesRaccro)
        Me.tablePlagesPub = New PlagesPubDataTable()
        MyBase.Tables.Add(Me.tablePlagesPub)
        Me.tablePlaylist = New PlaylistDataTable()
        MyBase.Tables.Add(Me.tablePlaylist)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCategories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMusiques() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEncodeurs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEvenements() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFilesDecro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFilesSpots() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFilesRaccro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePlagesPub() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePlaylist() As Boolean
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
        Dim ds As Dts_Config = New Dts_Config()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAud_Loop As Global.System.Data.DataColumn
        
        Private columnAud_Mute As Global.System.Data.DataColumn
        
        Private columnAud_Vol As Global.System.Data.DataColumn
        
        Private columnMic_Vol As Global.System.Data.DataColumn
        
        Private columnMic_Gain As Global.System.Data.DataColumn
        
        Private columnMic_Card As Global.System.Data.DataColumn
        
        Private columnDAMP_Actived As Global.System.Data.DataColumn
        
        Private columnConf_Soundcard As Global.System.Data.DataColumn
        
        Private columnConf_FadeOut As Global.System.Data.DataColumn
        
        Private columnConf_FilesInPl As Global.System.Data.DataColumn
        
        Private columnConf_Rule As Global.System.Data.DataColumn
        
        Private columnLog_isActive As Global.System.Data.DataColumn
        
        Private columnLog_Directory As Global.System.Data.DataColumn
        
        Private columnExport_isActive As Global.System.Data.DataColumn
        
        Private columnExport_Directory As Global.System.Data.DataColumn
        
        Private columnExport_Tags As Global.System.Data.DataColumn
        
        Private columnExport_ToFTP As Global.System.Data.DataColumn
        
        Private columnFTP_Serveur As Global.System.Data.DataColumn
        
        Private columnFTP_User As Global.System.Data.DataColumn
        
        Private columnFTP_Pass As Global.System.Data.DataColumn
        
        Private columnFTP_Directory As Global.System.Data.DataColumn
        
        Private columnCartouches_Liste As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Config"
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
        Public ReadOnly Property Aud_LoopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAud_Loop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aud_MuteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAud_Mute
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aud_VolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAud_Vol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mic_VolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMic_Vol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mic_GainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMic_Gain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mic_CardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMic_Card
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAMP_ActivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAMP_Actived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Conf_SoundcardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConf_Soundcard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Conf_FadeOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConf_FadeOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Conf_FilesInPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConf_FilesInPl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Conf_RuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConf_Rule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_isActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_isActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Log_DirectoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLog_Directory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_isActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_isActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_DirectoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_Directory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_TagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_Tags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Export_ToFTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExport_ToFTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FTP_ServeurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_Serveur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FTP_UserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_User
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FTP_PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_Pass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FTP_DirectoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTP_Directory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cartouches_ListeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCartouches_Liste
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As ConfigRow
            Get
                Return CType(Me.Rows(index),ConfigRow)
            End Get
        End Property
        
        Public Event ConfigRowChanging As ConfigRowChangeEventHandler
        
        Public Event ConfigRowChanged As ConfigRowChangeEventHandler
        
        Public Event ConfigRowDeleting As ConfigRowChangeEventHandler
        
        Public Event ConfigRowDeleted As ConfigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddConfigRow(ByVal row As ConfigRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
