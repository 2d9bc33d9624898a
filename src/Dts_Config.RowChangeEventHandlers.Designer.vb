Option Strict Off
Option Explicit On

Partial Public Class Dts_Config
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub MusiquesRowChangeEventHandler(ByVal sender As Object, ByVal e As MusiquesRowChangeEvent)
    
    Public Delegate Sub ConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigRowChangeEvent)
    
    Public Delegate Sub PlaylistRowChangeEventHandler(ByVal sender As Object, ByVal e As PlaylistRowChangeEvent)
    
    Public Delegate Sub CategoriesRowChangeEventHandler(ByVal sender As Object, ByVal e As CategoriesRowChangeEvent)
    
    Public Delegate Sub FilesSpotsRowChangeEventHandler(ByVal sender As Object, ByVal e As FilesSpotsRowChangeEvent)
    
    Public Delegate Sub PlagesPubRowChangeEventHandler(ByVal sender As Object, ByVal e As PlagesPubRowChangeEvent)
    
    Public Delegate Sub FilesRaccroRowChangeEventHandler(ByVal sender As Object, ByVal e As FilesRaccroRowChangeEvent)
    
    Public Delegate Sub EvenementsRowChangeEventHandler(ByVal sender As Object, ByVal e As EvenementsRowChangeEvent)
    
    Public Delegate Sub EncodeursRowChangeEventHandler(ByVal sender As Object, ByVal e As EncodeursRowChangeEvent)
    
    Public Delegate Sub FilesDecroRowChangeEventHandler(ByVal sender As Object, ByVal e As FilesDecroRowChangeEvent)
    
    Partial Public Class PlagesPubRowChangeEvent
        Inherits Global.System.EventArgs
        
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
    Public Class PlaylistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PlaylistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PlaylistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PlaylistRow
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
