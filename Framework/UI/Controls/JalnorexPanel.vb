Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>The panel the screens lay their controls on.</summary>
    Public Class JalnorexPanel
        Inherits Panel

        ''' <summary>
        ''' A scrolling panel lays its anchored children out in its visible area (moved by the scroll position), where the
        ''' designers measured their distances; laid out in the whole scrolled area, a child anchored top and bottom that is
        ''' taller than the panel grew by the panel's content on each layout.
        ''' </summary>
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim area As Rectangle = MyBase.DisplayRectangle
                If Not Me.AutoScroll Then Return area
                Return New Rectangle(area.Location, Me.ClientSize)
            End Get
        End Property

        ''' <summary>X11 draws on no window over 32767 pixels high or wide (a sheet drawn that tall): such a panel leaves its background to its children, as a failed paint would be asked for again and again.</summary>
        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            If Me.Width > Short.MaxValue OrElse Me.Height > Short.MaxValue Then Return
            MyBase.OnPaintBackground(e)
        End Sub
    End Class

End Namespace
