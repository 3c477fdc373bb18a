' Stand-in for Syncfusion.Windows.Forms.Tools.GradientPanel, a paid control that no registry here
' serves. It is a Panel that draws its border in Border3DStyle, or in BorderSingle when its
' BorderStyle is FixedSingle.
Imports System.ComponentModel

Namespace Syncfusion.Windows.Forms.Tools

    Public Class GradientPanel
        Inherits Panel
        Implements ISupportInitialize

        Private _border3DStyle As Border3DStyle = Border3DStyle.Sunken
        Private _borderSingle As ButtonBorderStyle = ButtonBorderStyle.Solid

        Public Property Border3DStyle() As Border3DStyle
            Get
                Return _border3DStyle
            End Get
            Set(ByVal value As Border3DStyle)
                _border3DStyle = value
                Invalidate()
            End Set
        End Property

        Public Property BorderSingle() As ButtonBorderStyle
            Get
                Return _borderSingle
            End Get
            Set(ByVal value As ButtonBorderStyle)
                _borderSingle = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Syncfusion's GradientPanel can paint a gradient ground through its BrushInfo
        ''' BackgroundColor. This stub paints only the plain Panel ground and a border.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If BorderStyle = BorderStyle.FixedSingle Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, ForeColor, _borderSingle)
            Else
                ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, _border3DStyle)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
