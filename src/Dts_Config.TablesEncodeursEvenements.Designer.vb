Option Strict Off
Option Explicit On

Partial Public Class Dts_Config
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EncodeursDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnEnc_ServType As Global.System.Data.DataColumn
        
        Private columnEnc_ServAdresse As Global.System.Data.DataColumn
        
        Private columnEnc_ServPort As Global.System.Data.DataColumn
        
        Private columnEnc_ServPass As Global.System.Data.DataColumn
        
        Private columnEnc_ServNom As Global.System.Data.DataColumn
        
        Private columnEnc_ServGenre As Global.System.Data.DataColumn
        
        Private columnEnc_ServWeb As Global.System.Data.DataColumn
        
        Private columnEnc_ServMount As Global.System.Data.DataColumn
        
        Private columnEnc_ServIsPublic As Global.System.Data.DataColumn
        
        Private columnEnc_ServIRC As Global.System.Data.DataColumn
        
        Private columnEnc_ServICQ As Global.System.Data.DataColumn
        
        Private columnEnc_ServAIM As Global.System.Data.DataColumn
        
        Private columnEnc_Format As Global.System.Data.DataColumn
        
        Private columnEnc_Bitrate As Global.System.Data.DataColumn
        
        Private columnEnc_AutoReconnect As Global.System.Data.DataColumn
        
        Private columnEnc_AutoReconnectDelay As Global.System.Data.DataColumn
        
        Private columnEnc_TitleFormat1 As Global.System.Data.DataColumn
        
        Private columnEnc_TitleFormat2 As Global.System.Data.DataColumn
        
        Private columnEnc_Freq As Global.System.Data.DataColumn
        
        Private columnEnc_Mode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEnc_ServType = New Global.System.Data.DataColumn("Enc_ServType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServType)
            Me.columnEnc_ServAdresse = New Global.System.Data.DataColumn("Enc_ServAdresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServAdresse)
            Me.columnEnc_ServPort = New Global.System.Data.DataColumn("Enc_ServPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServPort)
            Me.columnEnc_ServPass = New Global.System.Data.DataColumn("Enc_ServPass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServPass)
            Me.columnEnc_ServNom = New Global.System.Data.DataColumn("Enc_ServNom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServNom)
            Me.columnEnc_ServGenre = New Global.System.Data.DataColumn("Enc_ServGenre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServGenre)
            Me.columnEnc_ServWeb = New Global.System.Data.DataColumn("Enc_ServWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServWeb)
            Me.columnEnc_ServMount = New Global.System.Data.DataColumn("Enc_ServMount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServMount)
            Me.columnEnc_ServIsPublic = New Global.System.Data.DataColumn("Enc_ServIsPublic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServIsPublic)
            Me.columnEnc_ServIRC = New Global.System.Data.DataColumn("Enc_ServIRC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServIRC)
            Me.columnEnc_ServICQ = New Global.System.Data.DataColumn("Enc_ServICQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServICQ)
            Me.columnEnc_ServAIM = New Global.System.Data.DataColumn("Enc_ServAIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_ServAIM)
            Me.columnEnc_Format = New Global.System.Data.DataColumn("Enc_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_Format)
            Me.columnEnc_Bitrate = New Global.System.Data.DataColumn("Enc_Bitrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_Bitrate)
            Me.columnEnc_AutoReconnect = New Global.System.Data.DataColumn("Enc_AutoReconnect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_AutoReconnect)
            Me.columnEnc_AutoReconnectDelay = New Global.System.Data.DataColumn("Enc_AutoReconnectDelay", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_AutoReconnectDelay)
            Me.columnEnc_TitleFormat1 = New Global.System.Data.DataColumn("Enc_TitleFormat1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_TitleFormat1)
            Me.columnEnc_TitleFormat2 = New Global.System.Data.DataColumn("Enc_TitleFormat2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_TitleFormat2)
            Me.columnEnc_Freq = New Global.System.Data.DataColumn("Enc_Freq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_Freq)
            Me.columnEnc_Mode = New Global.System.Data.DataColumn("Enc_Mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnc_Mode)
            Me.columnEnc_ServGenre.Caption = "Enc_ServNom"
            Me.columnEnc_ServWeb.Caption = "Enc_ServNom"
            Me.columnEnc_ServIRC.Caption = "Enc_ServIsPublic"
            Me.columnEnc_ServICQ.Caption = "Enc_ServIsPublic"
            Me.columnEnc_ServAIM.Caption = "Enc_ServIsPublic"
            Me.columnEnc_Format.Caption = "Enc_Bitrate"
            Me.columnEnc_AutoReconnect.Caption = "Enc_Bitrate"
            Me.columnEnc_AutoReconnectDelay.Caption = "Enc_Bitrate"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEncodeursRow() As EncodeursRow
            Return CType(Me.NewRow,EncodeursRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EncodeursRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EncodeursRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EncodeursRowChangedEvent) Is Nothing) Then
                RaiseEvent EncodeursRowChanged(Me, New EncodeursRowChangeEvent(CType(e.Row,EncodeursRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EncodeursRowChangingEvent) Is Nothing) Then
                RaiseEvent EncodeursRowChanging(Me, New EncodeursRowChangeEvent(CType(e.Row,EncodeursRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EncodeursRowDeletedEvent) Is Nothing) Then
                RaiseEvent EncodeursRowDeleted(Me, New EncodeursRowChangeEvent(CType(e.Row,EncodeursRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EncodeursRowDeletingEvent) Is Nothing) Then
                RaiseEvent EncodeursRowDeleting(Me, New EncodeursRowChangeEvent(CType(e.Row,EncodeursRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEncodeursRow(ByVal row As EncodeursRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Dts_Config = New Dts_Config()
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
            attribute2.FixedValue = "EncodeursDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EvenementsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEvt_Nom As Global.System.Data.DataColumn
        
        Private columnEvt_Jours As Global.System.Data.DataColumn
        
        Private columnEvt_Heure As Global.System.Data.DataColumn
        
        Private columnEvt_ClearPl As Global.System.Data.DataColumn
        
        Private columnEvt_FirstPlaying As Global.System.Data.DataColumn
        
        Private columnEvt_TopPlaylist As Global.System.Data.DataColumn
        
        Private columnEvt_Type As Global.System.Data.DataColumn
        
        Private columnEvt_Param As Global.System.Data.DataColumn
        
        Private columnEvt_Checked As Global.System.Data.DataColumn
        
        Private columnEvt_InWait As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Evenements"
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
        Public ReadOnly Property Evt_NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_Nom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_JoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_Jours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_HeureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_Heure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_ClearPlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_ClearPl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_FirstPlayingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_FirstPlaying
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_TopPlaylistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_TopPlaylist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_ParamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_Param
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_CheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_Checked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Evt_InWaitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvt_InWait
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EvenementsRow
            Get
                Return CType(Me.Rows(index),EvenementsRow)
            End Get
        End Property
        
        Public Event EvenementsRowChanging As EvenementsRowChangeEventHandler
        
        Public Event EvenementsRowChanged As EvenementsRowChangeEventHandler
        
        Public Event EvenementsRowDeleting As EvenementsRowChangeEventHandler
        
        Public Event EvenementsRowDeleted As EvenementsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEvenementsRow(ByVal row As EvenementsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEvenementsRow(ByVal Evt_Nom As String, ByVal Evt_Jours As String, ByVal Evt_Heure As String, ByVal Evt_ClearPl As Boolean, ByVal Evt_FirstPlaying As Boolean, ByVal Evt_TopPlaylist As Boolean, ByVal Evt_Type As Short, ByVal Evt_Param As String, ByVal Evt_Checked As String, ByVal Evt_InWait As Boolean) As EvenementsRow
            Dim rowEvenementsRow As EvenementsRow = CType(Me.NewRow,EvenementsRow)
            Dim columnValuesArray() As Object = New Object() {Evt_Nom, Evt_Jours, Evt_Heure, Evt_ClearPl, Evt_FirstPlaying, Evt_TopPlaylist, Evt_Type, Evt_Param, Evt_Checked, Evt_InWait}
            rowEvenementsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEvenementsRow)
            Return rowEvenementsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EvenementsDataTable = CType(MyBase.Clone,EvenementsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EvenementsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEvt_Nom = MyBase.Columns("Evt_Nom")
            Me.columnEvt_Jours = MyBase.Columns("Evt_Jours")
            Me.columnEvt_Heure = MyBase.Columns("Evt_Heure")
            Me.columnEvt_ClearPl = MyBase.Columns("Evt_ClearPl")
            Me.columnEvt_FirstPlaying = MyBase.Columns("Evt_FirstPlaying")
            Me.columnEvt_TopPlaylist = MyBase.Columns("Evt_TopPlaylist")
            Me.columnEvt_Type = MyBase.Columns("Evt_Type")
            Me.columnEvt_Param = MyBase.Columns("Evt_Param")
            Me.columnEvt_Checked = MyBase.Columns("Evt_Checked")
            Me.columnEvt_InWait = MyBase.Columns("Evt_InWait")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEvt_Nom = New Global.System.Data.DataColumn("Evt_Nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_Nom)
            Me.columnEvt_Jours = New Global.System.Data.DataColumn("Evt_Jours", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_Jours)
            Me.columnEvt_Heure = New Global.System.Data.DataColumn("Evt_Heure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_Heure)
            Me.columnEvt_ClearPl = New Global.System.Data.DataColumn("Evt_ClearPl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_ClearPl)
            Me.columnEvt_FirstPlaying = New Global.System.Data.DataColumn("Evt_FirstPlaying", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_FirstPlaying)
            Me.columnEvt_TopPlaylist = New Global.System.Data.DataColumn("Evt_TopPlaylist", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_TopPlaylist)
            Me.columnEvt_Type = New Global.System.Data.DataColumn("Evt_Type", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_Type)
            Me.columnEvt_Param = New Global.System.Data.DataColumn("Evt_Param", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_Param)
            Me.columnEvt_Checked = New Global.System.Data.DataColumn("Evt_Checked", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_Checked)
            Me.columnEvt_InWait = New Global.System.Data.DataColumn("Evt_InWait", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvt_InWait)
            Me.columnEvt_TopPlaylist.Caption = "Evt_FirstPlaying"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEvenementsRow() As EvenementsRow
            Return CType(Me.NewRow,EvenementsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EvenementsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EvenementsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EvenementsRowChangedEvent) Is Nothing) Then
                RaiseEvent EvenementsRowChanged(Me, New EvenementsRowChangeEvent(CType(e.Row,EvenementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EvenementsRowChangingEvent) Is Nothing) Then
                RaiseEvent EvenementsRowChanging(Me, New EvenementsRowChangeEvent(CType(e.Row,EvenementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EvenementsRowDeletedEvent) Is Nothing) Then
                RaiseEvent EvenementsRowDeleted(Me, New EvenementsRowChangeEvent(CType(e.Row,EvenementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EvenementsRowDeletingEvent) Is Nothing) Then
                RaiseEvent EvenementsRowDeleting(Me, New EvenementsRowChangeEvent(CType(e.Row,EvenementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEvenementsRow(ByVal row As EvenementsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Dts_Config = New Dts_Config()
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
            attribute2.FixedValue = "EvenementsDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FilesDecroDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FilesDecro"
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
        Public ReadOnly Property Decro_FichierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecro_Fichier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
