' Stand-in for Syncfusion.Windows.Forms.Tools.ProgressBarAdv, a paid control that no registry here
' serves. It draws its Value, 0 to 100, as a bar filled from GradientStartColor to
' GradientEndColor over a BackGradientStartColor to BackGradientEndColor ground, with the value
' written in FontColor. It keeps only the properties that the game's designers and code set; those
' it does not draw with are stored as they are given.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Syncfusion.Windows.Forms.Tools

    Public Enum ProgressBarStyles
        Gradient = 3
    End Enum

    Public Class ProgressBarAdv
        Inherits Control
        Implements ISupportInitialize

        Private _value As Integer

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Value() As Integer
            Get
                Return _value
            End Get
            Set(ByVal value As Integer)
                _value = value
                Invalidate()
            End Set
        End Property

        Public Property GradientStartColor() As Color = Color.White
        Public Property GradientEndColor() As Color = Color.Blue
        Public Property BackGradientStartColor() As Color = Color.White
        Public Property BackGradientEndColor() As Color = Color.LightGray
        Public Property FontColor() As Color = Color.Black
        ''' <summary>
        ''' The stub stores ProgressStyle but always draws a gradient bar, whereas Syncfusion's
        ''' ProgressBarAdv draws other styles, such as a tube, according to this setting.
        ''' </summary>
        Public Property ProgressStyle() As ProgressBarStyles = ProgressBarStyles.Gradient
        Public Property BackMultipleColors() As Color()
        Public Property MultipleColors() As Color()
        Public Property BackSegments() As Boolean
        Public Property ForeSegments() As Boolean
        Public Property SegmentWidth() As Integer
        Public Property BackTubeStartColor() As Color
        Public Property BackTubeEndColor() As Color
        Public Property TubeStartColor() As Color
        Public Property TubeEndColor() As Color
        Public Property CustomText() As String
        Public Property CustomWaitingRender() As Boolean
        Public Property ForegroundImage() As Image
        Public Property ThemesEnabled() As Boolean
        Public Property WaitingGradientWidth() As Integer

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim Bounds As Rectangle = ClientRectangle
            If Bounds.Width < 1 Or Bounds.Height < 1 Then Exit Sub
            Using Ground As New LinearGradientBrush(Bounds, BackGradientStartColor, BackGradientEndColor, LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(Ground, Bounds)
            End Using
            ' Syncfusion's control has Minimum and Maximum, but this stub fixes the range at 0 to
            ' 100 and clamps Value only for drawing.
            Dim Filled As Integer = Bounds.Width * Math.Max(0, Math.Min(100, _value)) \ 100
            If Filled > 0 Then
                Using Bar As New LinearGradientBrush(Bounds, GradientStartColor, GradientEndColor, LinearGradientMode.Horizontal)
                    e.Graphics.FillRectangle(Bar, 0, 0, Filled, Bounds.Height)
                End Using
            End If
            TextRenderer.DrawText(e.Graphics, _value & " %", Font, Bounds, FontColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            ControlPaint.DrawBorder3D(e.Graphics, Bounds, Border3DStyle.SunkenOuter)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
