' Remplacement du contrôle ProgBar.ProgressBar (bibliothèque tierce non disponible ici),
' écrit pour ce projet : une barre qui dessine sa valeur, avec les membres que les
' concepteurs des fenêtres renseignent.
Imports System.Drawing.Drawing2D

Namespace ProgBar

    Public Class ProgressBar
        Inherits Control

        Public Enum EDisposition
            Horizontal
            Vertical
        End Enum

        Public Enum EMode
            Normal
            Fixe
        End Enum

        Private _Min As Integer = 0
        Private _Max As Integer = 100
        Private _Value As Integer = 0
        Private _FillColor As Color = Color.DarkGreen
        Private _BorderStyle As BorderStyle = BorderStyle.None

        Public Property CouleurDépart As Color = Color.Red
        Public Property CouleurFin As Color = Color.Yellow
        Public Property Dégradé As LinearGradientMode = LinearGradientMode.Horizontal
        Public Property Disposition As EDisposition = EDisposition.Horizontal
        Public Property Mode As EMode = EMode.Normal
        Public Property Pas As Integer = 1
        Public Property VoirPourcentage As Boolean = False

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Min As Integer
            Get
                Return _Min
            End Get
            Set(ByVal value As Integer)
                _Min = value
                Invalidate()
            End Set
        End Property

        Public Property Max As Integer
            Get
                Return _Max
            End Get
            Set(ByVal value As Integer)
                _Max = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' La valeur est ramenée entre Min et Max.
        ''' </summary>
        Public Property Value As Integer
            Get
                Return _Value
            End Get
            Set(ByVal value As Integer)
                value = Math.Max(_Min, Math.Min(_Max, value))
                If value <> _Value Then
                    _Value = value
                    Invalidate()
                End If
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _FillColor
            End Get
            Set(ByVal value As Color)
                _FillColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderStyle As BorderStyle
            Get
                Return _BorderStyle
            End Get
            Set(ByVal value As BorderStyle)
                _BorderStyle = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim part As Double = If(_Max > _Min, (_Value - _Min) / (_Max - _Min), 0)
            Dim zone As Rectangle
            If Disposition = EDisposition.Horizontal Then
                zone = New Rectangle(0, 0, CInt(Width * part), Height)
            Else
                Dim h As Integer = CInt(Height * part)
                zone = New Rectangle(0, Height - h, Width, h)
            End If
            If zone.Width > 0 AndAlso zone.Height > 0 Then
                If Mode = EMode.Fixe Then
                    Using pinceau As New LinearGradientBrush(ClientRectangle, CouleurFin, CouleurDépart, Dégradé)
                        e.Graphics.FillRectangle(pinceau, zone)
                    End Using
                Else
                    Using pinceau As New SolidBrush(_FillColor)
                        e.Graphics.FillRectangle(pinceau, zone)
                    End Using
                End If
            End If
            If VoirPourcentage Then
                TextRenderer.DrawText(e.Graphics, CInt(part * 100) & " %", Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
            If _BorderStyle <> BorderStyle.None Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.Gray, ButtonBorderStyle.Solid)
            End If
        End Sub

    End Class

End Namespace
