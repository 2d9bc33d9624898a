Partial Public Class Dts_Config
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EncodeursRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServIRC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServIRCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServIRC' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServIRCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServICQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServICQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServICQ' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServICQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServAIM() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServAIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServAIM' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServAIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_Format() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_FormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_Format' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_FormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_Bitrate() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_BitrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_Bitrate' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_BitrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_AutoReconnect() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_AutoReconnectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_AutoReconnect' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_AutoReconnectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_AutoReconnectDelay() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_AutoReconnectDelayColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_AutoReconnectDelay' dans la table 'Encodeurs' est DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_AutoReconnectDelayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_TitleFormat1() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_TitleFormat1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_TitleFormat1' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_TitleFormat1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_TitleFormat2() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_TitleFormat2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_TitleFormat2' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_TitleFormat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_Freq() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_FreqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_Freq' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_FreqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_Mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_Mode' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServTypeNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServTypeNull()
            Me(Me.tableEncodeurs.Enc_ServTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServAdresseNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServAdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServAdresseNull()
            Me(Me.tableEncodeurs.Enc_ServAdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServPortNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServPortNull()
            Me(Me.tableEncodeurs.Enc_ServPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServPassNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServPassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServPassNull()
            Me(Me.tableEncodeurs.Enc_ServPassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServNomNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServNomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServNomNull()
            Me(Me.tableEncodeurs.Enc_ServNomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServGenreNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServGenreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServGenreNull()
            Me(Me.tableEncodeurs.Enc_ServGenreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServWebNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServWebNull()
            Me(Me.tableEncodeurs.Enc_ServWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServMountNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServMountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServMountNull()
            Me(Me.tableEncodeurs.Enc_ServMountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServIsPublicNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServIsPublicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServIsPublicNull()
            Me(Me.tableEncodeurs.Enc_ServIsPublicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServIRCNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServIRCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServIRCNull()
            Me(Me.tableEncodeurs.Enc_ServIRCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServICQNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServICQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServICQNull()
            Me(Me.tableEncodeurs.Enc_ServICQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ServAIMNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ServAIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ServAIMNull()
            Me(Me.tableEncodeurs.Enc_ServAIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_FormatNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_FormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_FormatNull()
            Me(Me.tableEncodeurs.Enc_FormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_BitrateNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_BitrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_BitrateNull()
            Me(Me.tableEncodeurs.Enc_BitrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_AutoReconnectNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_AutoReconnectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_AutoReconnectNull()
            Me(Me.tableEncodeurs.Enc_AutoReconnectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_AutoReconnectDelayNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_AutoReconnectDelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_AutoReconnectDelayNull()
            Me(Me.tableEncodeurs.Enc_AutoReconnectDelayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_TitleFormat1Null() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_TitleFormat1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_TitleFormat1Null()
            Me(Me.tableEncodeurs.Enc_TitleFormat1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_TitleFormat2Null() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_TitleFormat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_TitleFormat2Null()
            Me(Me.tableEncodeurs.Enc_TitleFormat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_FreqNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_FreqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_FreqNull()
            Me(Me.tableEncodeurs.Enc_FreqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnc_ModeNull() As Boolean
            Return Me.IsNull(Me.tableEncodeurs.Enc_ModeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnc_ModeNull()
            Me(Me.tableEncodeurs.Enc_ModeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EvenementsRow
        Inherits Global.System.Data.DataRow
        
        Private tableEvenements As EvenementsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEvenements = CType(Me.Table,EvenementsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_Nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_NomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_Nom' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_Jours() As String
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_JoursColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_Jours' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_JoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_Heure() As String
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_HeureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_Heure' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_HeureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_ClearPl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_ClearPlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_ClearPl' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_ClearPlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_FirstPlaying() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_FirstPlayingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_FirstPlaying' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_FirstPlayingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_TopPlaylist() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_TopPlaylistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_TopPlaylist' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_TopPlaylistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_Type() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_TypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_Type' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_Param() As String
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_ParamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_Param' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_ParamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_Checked() As String
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_CheckedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_Checked' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_CheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evt_InWait() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEvenements.Evt_InWaitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Evt_InWait' dans la table 'Evenements' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEvenements.Evt_InWaitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_NomNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_NomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_NomNull()
            Me(Me.tableEvenements.Evt_NomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_JoursNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_JoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_JoursNull()
            Me(Me.tableEvenements.Evt_JoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_HeureNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_HeureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_HeureNull()
            Me(Me.tableEvenements.Evt_HeureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_ClearPlNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_ClearPlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_ClearPlNull()
            Me(Me.tableEvenements.Evt_ClearPlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_FirstPlayingNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_FirstPlayingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_FirstPlayingNull()
            Me(Me.tableEvenements.Evt_FirstPlayingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_TopPlaylistNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_TopPlaylistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_TopPlaylistNull()
            Me(Me.tableEvenements.Evt_TopPlaylistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_TypeNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_TypeNull()
            Me(Me.tableEvenements.Evt_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_ParamNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_ParamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_ParamNull()
            Me(Me.tableEvenements.Evt_ParamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_CheckedNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_CheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_CheckedNull()
            Me(Me.tableEvenements.Evt_CheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvt_InWaitNull() As Boolean
            Return Me.IsNull(Me.tableEvenements.Evt_InWaitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvt_InWaitNull()
            Me(Me.tableEvenements.Evt_InWaitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilesDecroRow
        Inherits Global.System.Data.DataRow
        
        Private tableFilesDecro As FilesDecroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFilesDecro = CType(Me.Table,FilesDecroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Decro_Fichier() As String
            Get
                Try 
                    Return CType(Me(Me.tableFilesDecro.Decro_FichierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Decro_Fichier' dans la table 'FilesDecro' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFilesDecro.Decro_FichierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDecro_FichierNull() As Boolean
            Return Me.IsNull(Me.tableFilesDecro.Decro_FichierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDecro_FichierNull()
            Me(Me.tableFilesDecro.Decro_FichierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
