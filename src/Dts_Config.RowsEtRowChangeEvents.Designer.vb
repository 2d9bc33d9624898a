Option Strict Off
Option Explicit On

Partial Public Class Dts_Config
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilesSpotsRow
        Inherits Global.System.Data.DataRow
        
        Private tableFilesSpots As FilesSpotsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFilesSpots = CType(Me.Table,FilesSpotsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spot_Fichier() As String
            Get
                Try 
                    Return CType(Me(Me.tableFilesSpots.Spot_FichierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Spot_Fichier' dans la table 'FilesSpots' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFilesSpots.Spot_FichierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpot_FichierNull() As Boolean
            Return Me.IsNull(Me.tableFilesSpots.Spot_FichierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpot_FichierNull()
            Me(Me.tableFilesSpots.Spot_FichierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FilesRaccroRow
        Inherits Global.System.Data.DataRow
        
        Private tableFilesRaccro As FilesRaccroDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFilesRaccro = CType(Me.Table,FilesRaccroDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Raccro_Fichier() As String
            Get
                Try 
                    Return CType(Me(Me.tableFilesRaccro.Raccro_FichierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Raccro_Fichier' dans la table 'FilesRaccro' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFilesRaccro.Raccro_FichierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRaccro_FichierNull() As Boolean
            Return Me.IsNull(Me.tableFilesRaccro.Raccro_FichierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRaccro_FichierNull()
            Me(Me.tableFilesRaccro.Raccro_FichierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PlagesPubRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlagesPub As PlagesPubDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlagesPub = CType(Me.Table,PlagesPubDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pub_Heure() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePlagesPub.Pub_HeureColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pub_Heure' dans la table 'PlagesPub' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlagesPub.Pub_HeureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pub_Minute() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePlagesPub.Pub_MinuteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pub_Minute' dans la table 'PlagesPub' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlagesPub.Pub_MinuteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pub_Seconde() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePlagesPub.Pub_SecondeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pub_Seconde' dans la table 'PlagesPub' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlagesPub.Pub_SecondeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pub_NbrFiles() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePlagesPub.Pub_NbrFilesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pub_NbrFiles' dans la table 'PlagesPub' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlagesPub.Pub_NbrFilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pub_Checked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlagesPub.Pub_CheckedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pub_Checked' dans la table 'PlagesPub' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlagesPub.Pub_CheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPub_HeureNull() As Boolean
            Return Me.IsNull(Me.tablePlagesPub.Pub_HeureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPub_HeureNull()
            Me(Me.tablePlagesPub.Pub_HeureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPub_MinuteNull() As Boolean
            Return Me.IsNull(Me.tablePlagesPub.Pub_MinuteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPub_MinuteNull()
            Me(Me.tablePlagesPub.Pub_MinuteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPub_SecondeNull() As Boolean
            Return Me.IsNull(Me.tablePlagesPub.Pub_SecondeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPub_SecondeNull()
            Me(Me.tablePlagesPub.Pub_SecondeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPub_NbrFilesNull() As Boolean
            Return Me.IsNull(Me.tablePlagesPub.Pub_NbrFilesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPub_NbrFilesNull()
            Me(Me.tablePlagesPub.Pub_NbrFilesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPub_CheckedNull() As Boolean
            Return Me.IsNull(Me.tablePlagesPub.Pub_CheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPub_CheckedNull()
            Me(Me.tablePlagesPub.Pub_CheckedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PlaylistRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlaylist As PlaylistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlaylist = CType(Me.Table,PlaylistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Titre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_TitreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Titre' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_TitreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Artiste() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_ArtisteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Artiste' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_ArtisteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Album() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_AlbumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Album' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_AlbumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Genre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_GenreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Genre' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_GenreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Année() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_AnnéeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Année' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_AnnéeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_IsJingle() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_IsJingleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_IsJingle' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_IsJingleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_JingleHoverMusic() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_JingleHoverMusicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_JingleHoverMusic' dans la table 'Playlist' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_JingleHoverMusicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Debut() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_DebutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Debut' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_DebutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Fin() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_FinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Fin' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Hook() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_HookColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Hook' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_HookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Cat() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_CatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Cat' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pl_Fichier() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlaylist.Pl_FichierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pl_Fichier' dans la table 'Playlist' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlaylist.Pl_FichierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_TitreNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_TitreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_TitreNull()
            Me(Me.tablePlaylist.Pl_TitreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_ArtisteNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_ArtisteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_ArtisteNull()
            Me(Me.tablePlaylist.Pl_ArtisteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_AlbumNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_AlbumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_AlbumNull()
            Me(Me.tablePlaylist.Pl_AlbumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_GenreNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_GenreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_GenreNull()
            Me(Me.tablePlaylist.Pl_GenreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_AnnéeNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_AnnéeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_AnnéeNull()
            Me(Me.tablePlaylist.Pl_AnnéeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_IsJingleNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_IsJingleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_IsJingleNull()
            Me(Me.tablePlaylist.Pl_IsJingleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_JingleHoverMusicNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_JingleHoverMusicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_JingleHoverMusicNull()
            Me(Me.tablePlaylist.Pl_JingleHoverMusicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_DebutNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_DebutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_DebutNull()
            Me(Me.tablePlaylist.Pl_DebutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_FinNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_FinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_FinNull()
            Me(Me.tablePlaylist.Pl_FinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_HookNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_HookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_HookNull()
            Me(Me.tablePlaylist.Pl_HookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_CatNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_CatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_CatNull()
            Me(Me.tablePlaylist.Pl_CatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPl_FichierNull() As Boolean
            Return Me.IsNull(Me.tablePlaylist.Pl_FichierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPl_FichierNull()
            Me(Me.tablePlaylist.Pl_FichierColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ConfigRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ConfigRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ConfigRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ConfigRow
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
    Public Class CategoriesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CategoriesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CategoriesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CategoriesRow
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
    Public Class MusiquesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MusiquesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MusiquesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MusiquesRow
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
    Public Class EncodeursRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EncodeursRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EncodeursRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EncodeursRow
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
    Public Class EvenementsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EvenementsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EvenementsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EvenementsRow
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
    Public Class FilesDecroRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FilesDecroRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FilesDecroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FilesDecroRow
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
    Public Class FilesSpotsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FilesSpotsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FilesSpotsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FilesSpotsRow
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
    Public Class FilesRaccroRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FilesRaccroRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FilesRaccroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FilesRaccroRow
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
    Partial Public Class PlagesPubRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PlagesPubRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PlagesPubRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PlagesPubRow
            Get
                Return Me.eventRow
            End Get
        End Property
    End Class
    
End Class
