Partial Public Class Dts_Config
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ConfigRow
        Inherits Global.System.Data.DataRow
        
        Private tableConfig As ConfigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig = CType(Me.Table,ConfigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aud_Loop() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Aud_LoopColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Aud_Loop' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Aud_LoopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aud_Mute() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Aud_MuteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Aud_Mute' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Aud_MuteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aud_Vol() As Short
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Aud_VolColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Aud_Vol' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Aud_VolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mic_Vol() As Short
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Mic_VolColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mic_Vol' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Mic_VolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mic_Gain() As Short
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Mic_GainColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mic_Gain' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Mic_GainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mic_Card() As Short
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Mic_CardColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mic_Card' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Mic_CardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAMP_Actived() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.DAMP_ActivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DAMP_Actived' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.DAMP_ActivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conf_Soundcard() As Short
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Conf_SoundcardColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conf_Soundcard' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Conf_SoundcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conf_FadeOut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Conf_FadeOutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conf_FadeOut' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Conf_FadeOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conf_FilesInPl() As Short
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Conf_FilesInPlColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conf_FilesInPl' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Conf_FilesInPlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Conf_Rule() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Conf_RuleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Conf_Rule' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Conf_RuleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_isActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Log_isActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Log_isActive' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Log_isActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Log_Directory() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Log_DirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Log_Directory' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Log_DirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_isActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Export_isActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Export_isActive' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Export_isActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_Directory() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Export_DirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Export_Directory' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Export_DirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_Tags() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Export_TagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Export_Tags' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Export_TagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Export_ToFTP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Export_ToFTPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Export_ToFTP' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Export_ToFTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTP_Serveur() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.FTP_ServeurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FTP_Serveur' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.FTP_ServeurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTP_User() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.FTP_UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FTP_User' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.FTP_UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTP_Pass() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.FTP_PassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FTP_Pass' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.FTP_PassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTP_Directory() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.FTP_DirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FTP_Directory' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.FTP_DirectoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cartouches_Liste() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig.Cartouches_ListeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Cartouches_Liste' dans la table 'Config' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig.Cartouches_ListeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAud_LoopNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Aud_LoopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAud_LoopNull()
            Me(Me.tableConfig.Aud_LoopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAud_MuteNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Aud_MuteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAud_MuteNull()
            Me(Me.tableConfig.Aud_MuteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAud_VolNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Aud_VolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAud_VolNull()
            Me(Me.tableConfig.Aud_VolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMic_VolNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Mic_VolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMic_VolNull()
            Me(Me.tableConfig.Mic_VolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMic_GainNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Mic_GainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMic_GainNull()
            Me(Me.tableConfig.Mic_GainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMic_CardNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Mic_CardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMic_CardNull()
            Me(Me.tableConfig.Mic_CardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAMP_ActivedNull() As Boolean
            Return Me.IsNull(Me.tableConfig.DAMP_ActivedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAMP_ActivedNull()
            Me(Me.tableConfig.DAMP_ActivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConf_SoundcardNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Conf_SoundcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConf_SoundcardNull()
            Me(Me.tableConfig.Conf_SoundcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConf_FadeOutNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Conf_FadeOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConf_FadeOutNull()
            Me(Me.tableConfig.Conf_FadeOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConf_FilesInPlNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Conf_FilesInPlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConf_FilesInPlNull()
            Me(Me.tableConfig.Conf_FilesInPlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConf_RuleNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Conf_RuleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConf_RuleNull()
            Me(Me.tableConfig.Conf_RuleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_isActiveNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Log_isActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_isActiveNull()
            Me(Me.tableConfig.Log_isActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLog_DirectoryNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Log_DirectoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLog_DirectoryNull()
            Me(Me.tableConfig.Log_DirectoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_isActiveNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Export_isActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_isActiveNull()
            Me(Me.tableConfig.Export_isActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_DirectoryNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Export_DirectoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_DirectoryNull()
            Me(Me.tableConfig.Export_DirectoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_TagsNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Export_TagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_TagsNull()
            Me(Me.tableConfig.Export_TagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExport_ToFTPNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Export_ToFTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExport_ToFTPNull()
            Me(Me.tableConfig.Export_ToFTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFTP_ServeurNull() As Boolean
            Return Me.IsNull(Me.tableConfig.FTP_ServeurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFTP_ServeurNull()
            Me(Me.tableConfig.FTP_ServeurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFTP_UserNull() As Boolean
            Return Me.IsNull(Me.tableConfig.FTP_UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFTP_UserNull()
            Me(Me.tableConfig.FTP_UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFTP_PassNull() As Boolean
            Return Me.IsNull(Me.tableConfig.FTP_PassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFTP_PassNull()
            Me(Me.tableConfig.FTP_PassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFTP_DirectoryNull() As Boolean
            Return Me.IsNull(Me.tableConfig.FTP_DirectoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFTP_DirectoryNull()
            Me(Me.tableConfig.FTP_DirectoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCartouches_ListeNull() As Boolean
            Return Me.IsNull(Me.tableConfig.Cartouches_ListeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCartouches_ListeNull()
            Me(Me.tableConfig.Cartouches_ListeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CategoriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCategories As CategoriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCategories = CType(Me.Table,CategoriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat_Nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCategories.Cat_NomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Cat_Nom' dans la table 'Categories' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCategories.Cat_NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cat_Fond() As String
            Get
                Try 
                    Return CType(Me(Me.tableCategories.Cat_FondColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Cat_Fond' dans la table 'Categories' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCategories.Cat_FondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCat_NomNull() As Boolean
            Return Me.IsNull(Me.tableCategories.Cat_NomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCat_NomNull()
            Me(Me.tableCategories.Cat_NomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCat_FondNull() As Boolean
            Return Me.IsNull(Me.tableCategories.Cat_FondColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCat_FondNull()
            Me(Me.tableCategories.Cat_FondColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MusiquesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMusiques As MusiquesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMusiques = CType(Me.Table,MusiquesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Titre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_TitreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Titre' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_TitreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Artiste() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_ArtisteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Artiste' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_ArtisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Album() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_AlbumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Album' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_AlbumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Genre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_GenreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Genre' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_GenreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Année() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_AnnéeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Année' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_AnnéeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_IsJingle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_IsJingleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_IsJingle' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_IsJingleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_JingleHoverMusic() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_JingleHoverMusicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_JingleHoverMusic' dans la table 'Musiques' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_JingleHoverMusicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Debut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_DebutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Debut' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_DebutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Fin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_FinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Fin' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Hook() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_HookColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Hook' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_HookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Cat() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_CatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Cat' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_Fichier() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_FichierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_Fichier' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_FichierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_LastDiff() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_LastDiffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_LastDiff' dans la table 'Musiques' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_LastDiffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mus_LastOnPlaylist() As String
            Get
                Try 
                    Return CType(Me(Me.tableMusiques.Mus_LastOnPlaylistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mus_LastOnPlaylist' dans la table 'Musiques' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMusiques.Mus_LastOnPlaylistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_TitreNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_TitreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_TitreNull()
            Me(Me.tableMusiques.Mus_TitreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_ArtisteNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_ArtisteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_ArtisteNull()
            Me(Me.tableMusiques.Mus_ArtisteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_AlbumNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_AlbumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_AlbumNull()
            Me(Me.tableMusiques.Mus_AlbumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_GenreNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_GenreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_GenreNull()
            Me(Me.tableMusiques.Mus_GenreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_AnnéeNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_AnnéeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_AnnéeNull()
            Me(Me.tableMusiques.Mus_AnnéeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_IsJingleNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_IsJingleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_IsJingleNull()
            Me(Me.tableMusiques.Mus_IsJingleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_JingleHoverMusicNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_JingleHoverMusicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_JingleHoverMusicNull()
            Me(Me.tableMusiques.Mus_JingleHoverMusicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_DebutNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_DebutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_DebutNull()
            Me(Me.tableMusiques.Mus_DebutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_FinNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_FinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_FinNull()
            Me(Me.tableMusiques.Mus_FinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_HookNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_HookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_HookNull()
            Me(Me.tableMusiques.Mus_HookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_CatNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_CatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_CatNull()
            Me(Me.tableMusiques.Mus_CatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_FichierNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_FichierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_FichierNull()
            Me(Me.tableMusiques.Mus_FichierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_LastDiffNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_LastDiffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_LastDiffNull()
            Me(Me.tableMusiques.Mus_LastDiffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMus_LastOnPlaylistNull() As Boolean
            Return Me.IsNull(Me.tableMusiques.Mus_LastOnPlaylistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMus_LastOnPlaylistNull()
            Me(Me.tableMusiques.Mus_LastOnPlaylistColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EncodeursRow
        Inherits Global.System.Data.DataRow
        
        Private tableEncodeurs As EncodeursDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEncodeurs = CType(Me.Table,EncodeursDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServType' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServAdresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServAdresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServAdresse' dans la table 'Encodeurs' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServAdresseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServPort' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServPass() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServPassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServPass' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServPassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServNom() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServNomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServNom' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServNomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServGenre() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServGenreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServGenre' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServGenreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServWeb' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServMount() As String
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServMountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServMount' dans la table 'Encodeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServMountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Enc_ServIsPublic() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEncodeurs.Enc_ServIsPublicColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Enc_ServIsPublic' dans la table 'Encodeurs' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableEncodeurs.Enc_ServIsPublicColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
