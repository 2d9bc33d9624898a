Imports Un4seen.Bass
Imports Un4seen.Bass.Misc
Imports ProgBar
Imports System.Data.OleDb
Imports System.IO
Imports System.Math
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Main
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents a_suivre As System.Windows.Forms.Label
    Friend WithEvents en_diff As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelTSSMAJ As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer_MAJ As System.Windows.Forms.Timer
    Friend WithEvents Timer_BDDSecurity As System.Windows.Forms.Timer
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblEndPlay As System.Windows.Forms.Label
    Friend WithEvents lbl_damp_curamp As System.Windows.Forms.Label

    'Variables généraux--------------------
    '--------------------------------------------------------------------------------------------------
    '------------------------------------------------PLMs et gains-----------------------------------
    '--------------------------------------------------------------------------------------------------
    Public _gainAud As DSP_Gain  'Gain Automatique
    Public _gainMic As DSP_Gain  'Gain Micro
    '--------------------------------------------------------------------------------------------------
    '-------------------------------------------------------Autres-------------------------------------
    '--------------------------------------------------------------------------------------------------
    Dim ofd As OpenFileDialog 'Fenêtre d'ajout de sources de fichiers audio
    Dim fbd As FolderBrowserDialog 'Fenêtre d'ajout de dossiers
    Dim tags As MRM_Tags
    '--------------------------------------------------------------------------------------------------
    '-------------------------------------------------------Variables Globales-------------------------
    '--------------------------------------------------------------------------------------------------
    Dim chanTemp As Integer 'Channel actuellement en cours de lecture dans la BASS
    Dim valeursLigne() As Object 'Variable de collecte des valeurs SQL
    Dim i11, i12, numEncodeurCompte, nbrEncodeursActifs, numEncodeurEnvoi, i51, tempsPlaylist, nbrFlux, i81, indexSpot, i101, numCart As Single
    Dim stateInfoDiff As Integer 'Variable de test sur les temps de diffusion de la radio en ligne
    Dim tempChannel As Integer
    Dim longueurCanal, positionCanal As ULong
    Dim tempsEcoule, tempsFin, tempsFondu As Single
    Dim fichiersDeposes(), partiesNom(), fichiersCartDeposes() As String

    Dim str11, titreEncodeur, extensionFiltre, lignePlaylist, heureFin As String
    Dim reader As StreamReader
    Dim strReader As StringReader
    Dim ligneDeplacee As DataGridViewRow
    Dim playlistNonVide As Boolean
    Dim listeSpots As ListView
    Dim ftpup As FtpUpload
    Dim tempLength As Long
    Dim level As Integer
    Dim tempDampS As Single
    '--------------------------------------------------
    Dim fichlog As String 'Fichier journal du jour des titres diffusés
End Class
