Partial Public Class Dts_Config
    Inherits DataSet
    
    Partial Public Class MusiquesDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_IsJingleColumn() As DataColumn
            Get
                Return Me.columnMus_IsJingle
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_JingleHoverMusicColumn() As DataColumn
            Get
                Return Me.columnMus_JingleHoverMusic
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_DebutColumn() As DataColumn
            Get
                Return Me.columnMus_Debut
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_FinColumn() As DataColumn
            Get
                Return Me.columnMus_Fin
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_HookColumn() As DataColumn
            Get
                Return Me.columnMus_Hook
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_CatColumn() As DataColumn
            Get
                Return Me.columnMus_Cat
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_FichierColumn() As DataColumn
            Get
                Return Me.columnMus_Fichier
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_LastDiffColumn() As DataColumn
            Get
                Return Me.columnMus_LastDiff
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mus_LastOnPlaylistColumn() As DataColumn
            Get
                Return Me.columnMus_LastOnPlaylist
            End Get
        End Property
        
        <System.ComponentModel.Browsable(false),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MusiquesRow
            Get
                Return CType(Me.Rows(index),MusiquesRow)
            End Get
        End Property
        
        Public Event MusiquesRowChanging As MusiquesRowChangeEventHandler
        
        Public Event MusiquesRowChanged As MusiquesRowChangeEventHandler
        
        Public Event MusiquesRowDeleting As MusiquesRowChangeEventHandler
        
        Public Event MusiquesRowDeleted As MusiquesRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMusiquesRow(ByVal row As MusiquesRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMusiquesRow(ByVal Mus_Titre As String, ByVal Mus_Artiste As String, ByVal Mus_Album As String, ByVal Mus_Genre As String, ByVal Mus_Année As String, ByVal Mus_IsJingle As String, ByVal Mus_JingleHoverMusic As String, ByVal Mus_Debut As Decimal, ByVal Mus_Fin As Decimal, ByVal Mus_Hook As Decimal, ByVal Mus_Cat As String, ByVal Mus_Fichier As String, ByVal Mus_LastDiff As String, ByVal Mus_LastOnPlaylist As String) As MusiquesRow
            Dim rowMusiquesRow As MusiquesRow = CType(Me.NewRow,MusiquesRow)
            ' Values are assigned by position, so this array must follow the order in which
            ' InitClass adds the columns: fourteen values, title first and last-on-playlist last.
            ' Debut, Fin and Hook take Decimal values; all the others are strings.
            Dim columnValuesArray() As Object = New Object() {Mus_Titre, Mus_Artiste, Mus_Album, Mus_Genre, Mus_Année, Mus_IsJingle, Mus_JingleHoverMusic, Mus_Debut, Mus_Fin, Mus_Hook, Mus_Cat, Mus_Fichier, Mus_LastDiff, Mus_LastOnPlaylist}
            rowMusiquesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMusiquesRow)
            Return rowMusiquesRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As MusiquesDataTable = CType(MyBase.Clone,MusiquesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New MusiquesDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMus_Titre = MyBase.Columns("Mus_Titre")
            Me.columnMus_Artiste = MyBase.Columns("Mus_Artiste")
            Me.columnMus_Album = MyBase.Columns("Mus_Album")
            Me.columnMus_Genre = MyBase.Columns("Mus_Genre")
            Me.columnMus_Année = MyBase.Columns("Mus_Année")
            Me.columnMus_IsJingle = MyBase.Columns("Mus_IsJingle")
            Me.columnMus_JingleHoverMusic = MyBase.Columns("Mus_JingleHoverMusic")
            Me.columnMus_Debut = MyBase.Columns("Mus_Debut")
            Me.columnMus_Fin = MyBase.Columns("Mus_Fin")
            Me.columnMus_Hook = MyBase.Columns("Mus_Hook")
            Me.columnMus_Cat = MyBase.Columns("Mus_Cat")
            Me.columnMus_Fichier = MyBase.Columns("Mus_Fichier")
            Me.columnMus_LastDiff = MyBase.Columns("Mus_LastDiff")
            Me.columnMus_LastOnPlaylist = MyBase.Columns("Mus_LastOnPlaylist")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMus_Titre = New DataColumn("Mus_Titre", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Titre)
            Me.columnMus_Artiste = New DataColumn("Mus_Artiste", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Artiste)
            Me.columnMus_Album = New DataColumn("Mus_Album", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Album)
            Me.columnMus_Genre = New DataColumn("Mus_Genre", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Genre)
            Me.columnMus_Année = New DataColumn("Mus_Année", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Année)
            Me.columnMus_IsJingle = New DataColumn("Mus_IsJingle", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_IsJingle)
            Me.columnMus_JingleHoverMusic = New DataColumn("Mus_JingleHoverMusic", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_JingleHoverMusic)
            Me.columnMus_Debut = New DataColumn("Mus_Debut", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Debut)
            Me.columnMus_Fin = New DataColumn("Mus_Fin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Fin)
            Me.columnMus_Hook = New DataColumn("Mus_Hook", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Hook)
            Me.columnMus_Cat = New DataColumn("Mus_Cat", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Cat)
            Me.columnMus_Fichier = New DataColumn("Mus_Fichier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_Fichier)
            Me.columnMus_LastDiff = New DataColumn("Mus_LastDiff", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_LastDiff)
            Me.columnMus_LastOnPlaylist = New DataColumn("Mus_LastOnPlaylist", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMus_LastOnPlaylist)
            Me.columnMus_Album.Caption = "Mus_Artiste"
            Me.columnMus_Genre.Caption = "Mus_Artiste"
            Me.columnMus_Année.Caption = "Mus_Artiste"
            Me.columnMus_IsJingle.Caption = "Mus_Artiste"
            Me.columnMus_JingleHoverMusic.Caption = "Mus_Artiste"
            Me.columnMus_Debut.Caption = "Mus_Artiste"
            Me.columnMus_Fin.Caption = "Mus_Artiste"
            Me.columnMus_Hook.Caption = "Mus_Artiste"
            Me.columnMus_Fichier.Caption = "Mus_Artiste"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMusiquesRow() As MusiquesRow
            Return CType(Me.NewRow,MusiquesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New MusiquesRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(MusiquesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MusiquesRowChangedEvent) Is Nothing) Then
                RaiseEvent MusiquesRowChanged(Me, New MusiquesRowChangeEvent(CType(e.Row,MusiquesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MusiquesRowChangingEvent) Is Nothing) Then
                RaiseEvent MusiquesRowChanging(Me, New MusiquesRowChangeEvent(CType(e.Row,MusiquesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MusiquesRowDeletedEvent) Is Nothing) Then
                RaiseEvent MusiquesRowDeleted(Me, New MusiquesRowChangeEvent(CType(e.Row,MusiquesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MusiquesRowDeletingEvent) Is Nothing) Then
                RaiseEvent MusiquesRowDeleting(Me, New MusiquesRowChangeEvent(CType(e.Row,MusiquesRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMusiquesRow(ByVal row As MusiquesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized on its own. The type
        ''' is a sequence of any XSD elements followed by at least one diffgram element, with fixed
        ''' attributes naming the dataset namespace and this table type. It also makes sure the
        ''' dataset schema is present in the supplied set. The set must not be Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As Dts_Config = New Dts_Config
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MusiquesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EncodeursDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Encodeurs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table. No columns are created and no rows
        ''' are copied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServTypeColumn() As DataColumn
            Get
                Return Me.columnEnc_ServType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServAdresseColumn() As DataColumn
            Get
                Return Me.columnEnc_ServAdresse
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServPortColumn() As DataColumn
            Get
                Return Me.columnEnc_ServPort
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServPassColumn() As DataColumn
            Get
                Return Me.columnEnc_ServPass
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServNomColumn() As DataColumn
            Get
                Return Me.columnEnc_ServNom
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServGenreColumn() As DataColumn
            Get
                Return Me.columnEnc_ServGenre
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServWebColumn() As DataColumn
            Get
                Return Me.columnEnc_ServWeb
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServMountColumn() As DataColumn
            Get
                Return Me.columnEnc_ServMount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServIsPublicColumn() As DataColumn
            Get
                Return Me.columnEnc_ServIsPublic
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServIRCColumn() As DataColumn
            Get
                Return Me.columnEnc_ServIRC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServICQColumn() As DataColumn
            Get
                Return Me.columnEnc_ServICQ
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ServAIMColumn() As DataColumn
            Get
                Return Me.columnEnc_ServAIM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_FormatColumn() As DataColumn
            Get
                Return Me.columnEnc_Format
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_BitrateColumn() As DataColumn
            Get
                Return Me.columnEnc_Bitrate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_AutoReconnectColumn() As DataColumn
            Get
                Return Me.columnEnc_AutoReconnect
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_AutoReconnectDelayColumn() As DataColumn
            Get
                Return Me.columnEnc_AutoReconnectDelay
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_TitleFormat1Column() As DataColumn
            Get
                Return Me.columnEnc_TitleFormat1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_TitleFormat2Column() As DataColumn
            Get
                Return Me.columnEnc_TitleFormat2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_FreqColumn() As DataColumn
            Get
                Return Me.columnEnc_Freq
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Enc_ModeColumn() As DataColumn
            Get
                Return Me.columnEnc_Mode
            End Get
        End Property
        
        <System.ComponentModel.Browsable(false),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EncodeursRow
            Get
                Return CType(Me.Rows(index),EncodeursRow)
            End Get
        End Property
        
        Public Event EncodeursRowChanging As EncodeursRowChangeEventHandler
        
        Public Event EncodeursRowChanged As EncodeursRowChangeEventHandler
        
        Public Event EncodeursRowDeleting As EncodeursRowChangeEventHandler
        
        Public Event EncodeursRowDeleted As EncodeursRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEncodeursRow(ByVal row As EncodeursRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEncodeursRow(ByVal Enc_ServType As String, ByVal Enc_ServAdresse As String, ByVal Enc_ServPort As Integer, ByVal Enc_ServPass As String, ByVal Enc_ServNom As String, ByVal Enc_ServGenre As String, ByVal Enc_ServWeb As String, ByVal Enc_ServMount As String, ByVal Enc_ServIsPublic As Boolean, ByVal Enc_ServIRC As String, ByVal Enc_ServICQ As String, ByVal Enc_ServAIM As String, ByVal Enc_Format As String, ByVal Enc_Bitrate As String, ByVal Enc_AutoReconnect As Boolean, ByVal Enc_AutoReconnectDelay As Short, ByVal Enc_TitleFormat1 As String, ByVal Enc_TitleFormat2 As String, ByVal Enc_Freq As String, ByVal Enc_Mode As String) As EncodeursRow
            Dim rowEncodeursRow As EncodeursRow = CType(Me.NewRow,EncodeursRow)
            ' Values are assigned by position, so this array must follow the table's column order:
            ' twenty values, from server type to mode. The port is an Integer, the public flag and
            ' auto-reconnect are Booleans, and the reconnect delay is a Short.
            Dim columnValuesArray() As Object = New Object() {Enc_ServType, Enc_ServAdresse, Enc_ServPort, Enc_ServPass, Enc_ServNom, Enc_ServGenre, Enc_ServWeb, Enc_ServMount, Enc_ServIsPublic, Enc_ServIRC, Enc_ServICQ, Enc_ServAIM, Enc_Format, Enc_Bitrate, Enc_AutoReconnect, Enc_AutoReconnectDelay, Enc_TitleFormat1, Enc_TitleFormat2, Enc_Freq, Enc_Mode}
            rowEncodeursRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEncodeursRow)
            Return rowEncodeursRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As EncodeursDataTable = CType(MyBase.Clone,EncodeursDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New EncodeursDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEnc_ServType = MyBase.Columns("Enc_ServType")
            Me.columnEnc_ServAdresse = MyBase.Columns("Enc_ServAdresse")
            Me.columnEnc_ServPort = MyBase.Columns("Enc_ServPort")
            Me.columnEnc_ServPass = MyBase.Columns("Enc_ServPass")
            Me.columnEnc_ServNom = MyBase.Columns("Enc_ServNom")
            Me.columnEnc_ServGenre = MyBase.Columns("Enc_ServGenre")
            Me.columnEnc_ServWeb = MyBase.Columns("Enc_ServWeb")
            Me.columnEnc_ServMount = MyBase.Columns("Enc_ServMount")
            Me.columnEnc_ServIsPublic = MyBase.Columns("Enc_ServIsPublic")
            Me.columnEnc_ServIRC = MyBase.Columns("Enc_ServIRC")
            Me.columnEnc_ServICQ = MyBase.Columns("Enc_ServICQ")
            Me.columnEnc_ServAIM = MyBase.Columns("Enc_ServAIM")
            Me.columnEnc_Format = MyBase.Columns("Enc_Format")
            Me.columnEnc_Bitrate = MyBase.Columns("Enc_Bitrate")
            Me.columnEnc_AutoReconnect = MyBase.Columns("Enc_AutoReconnect")
            Me.columnEnc_AutoReconnectDelay = MyBase.Columns("Enc_AutoReconnectDelay")
            Me.columnEnc_TitleFormat1 = MyBase.Columns("Enc_TitleFormat1")
            Me.columnEnc_TitleFormat2 = MyBase.Columns("Enc_TitleFormat2")
            Me.columnEnc_Freq = MyBase.Columns("Enc_Freq")
            Me.columnEnc_Mode = MyBase.Columns("Enc_Mode")
        End Sub
        
    End Class
    
End Class
