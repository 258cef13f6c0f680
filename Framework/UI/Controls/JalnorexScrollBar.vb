Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' A horizontal scroll bar that moves a screen's sheet sideways. ScrollBarInfo holds its behaviour; NonAutoSize
    ''' is the size it takes when AutoSize is off.
    ''' </summary>
    Public Class JalnorexScrollBar
        Inherits HScrollBar
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>The designers bracket their settings with BeginInit/EndInit (as the InputMan controls take them); nothing waits for them here.</summary>
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>The behaviour settings of the bar.</summary>
        Public Class ScrollBarSettings
            Private ReadOnly m_Owner As JalnorexScrollBar

            Friend Sub New(ByVal owner As JalnorexScrollBar)
                m_Owner = owner
            End Sub

            Public Property Enabled As Boolean
                Get
                    Return m_Owner.Enabled
                End Get
                Set(ByVal value As Boolean)
                    m_Owner.Enabled = value
                End Set
            End Property

            Public Property LargeChange As Integer
                Get
                    Return m_Owner.LargeChange
                End Get
                Set(ByVal value As Integer)
                    m_Owner.LargeChange = value
                End Set
            End Property

            ''' <summary>A click on the bar takes the focus.</summary>
            Public Property SetFocusOnClick As Boolean
        End Class

        Private m_NonAutoSize As Size

        Public Sub New()
            Me.ScrollBarInfo = New ScrollBarSettings(Me)
        End Sub

        Public ReadOnly Property ScrollBarInfo As ScrollBarSettings

        Public Property NonAutoSize As Size
            Get
                Return m_NonAutoSize
            End Get
            Set(ByVal value As Size)
                m_NonAutoSize = value
                If Not Me.AutoSize Then Me.Size = value
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If Me.ScrollBarInfo.SetFocusOnClick Then Me.Focus()
            MyBase.OnMouseDown(e)
        End Sub

    End Class

End Namespace
