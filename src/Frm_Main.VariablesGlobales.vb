' Holds the main form's shared state: handles and grid rows for two playback channels, playback
' and microphone flags, timers, a rule list, a broadcast list, cartridge slots and encoder tables.
' It also holds the constructor, disposal and one click handler. Other parts of the form read and
' write these fields. thr_rules is created here but not started.
Imports System.Threading
Imports Un4seen.Bass
Imports Un4seen.Bass.Misc
Imports System.Security.Cryptography
Imports System.runtime.InteropServices

Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

#Region "Déclaration des variables globales"
    ''' <summary>
    ''' Upper bound 1 gives two slots, indexes 0 and 1, matching the two entries of currentRow.
    ''' </summary>
    Public Channels(1) As Integer
    Public currentRow(1) As DataGridViewRow
    Public currentChannel As Integer = 1
    Public Data As New Dts_Config
    Public micIsActive As Boolean = False
    Public isPlaying As Boolean = False
    Public NumToDay(6) As String
    Public NumToMonth(12) As String
    Private isLoading As Boolean = True
    Private isStopped As Boolean = True
    Public extensions As String = ""
    Public extensions_playlist As String = "*.m3u;*.pls"
    Dim next_ver As String = "1.x.x.x"
    Dim mustStop As Boolean = False
    Private WithEvents TimerFree As New System.Windows.Forms.Timer
    Private WithEvents TimerSecurity As New System.Windows.Forms.Timer
    ''' <summary>
    ''' Bound -1 makes an empty array, so rules starts with zero elements.
    ''' </summary>
    Public rules(-1) As String
    Public rule As Integer = 0
    Dim thr_rules As New Thread(AddressOf Get_Rule)

    Public broadcast(-1) As BroadCast

    Enum DIFFUSION_STATE
        DIFFUSION_TITLE_1
        DIFFUSION_TITLE_2
        DIFFUSION_INFINITE
    End Enum
    Dim TitleState As DIFFUSION_STATE = DIFFUSION_STATE.DIFFUSION_TITLE_1

    ''' <summary>
    ''' Bound 11 gives twelve slots, indexes 0 to 11, as in CartFiles.
    ''' </summary>
    Public Cartouches(11) As Integer
    Public CartFiles(11) As String

    Dim encodeurs() As String = {"lame.exe", "enc_aacPlus.exe", "enc_aacplus.dll", "nscrt.dll", "oggenc2.exe"}
    ''' <summary>
    ''' The integer literals become strings, and each value pairs by index with encodeurs and
    ''' encodeurs_liste, five entries each.
    ''' </summary>
    Dim values_encodeurs_loading() As String = {20, 40, 60, 80, 90}
    Dim encodeurs_liste() As String = {"mp3", "aac", "aac (plugin 1)", "aac (plugin 2)", "ogg"}
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not when called with disposing False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    'Diffusion sur Internet
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click, DiffusionSurInternetToolStripMenuItem.Click, DiffusionSurInternetToolStripMenuItem1.Click
        Show_Diffusion()
    End Sub

End Class
