Imports GrapeCity.Win.Input

Namespace Pap05.Framework.UI

    ''' <summary>The patterned field of the screens (postal codes and the like).</summary>
    Public Class JalnorexMaskedEdit
        Inherits Mask
        Implements IErrorField

        ''' <summary>
        ''' Each field has its own ErrorMark, and both SetError and ClearError pass this control to
        ''' it, so a mark set on one field never touches another.
        ''' </summary>
        Private ReadOnly m_Error As New ErrorMark()

        Public Sub SetError() Implements IErrorField.SetError
            m_Error.SetError(Me)
        End Sub

        Public Sub ClearError() Implements IErrorField.ClearError
            m_Error.ClearError(Me)
        End Sub

    End Class

    ''' <summary>A patterned field that shows a taken-over value, which the user may overwrite.</summary>
    Public Class JalnorexResultMaskedEdit
        Inherits JalnorexMaskedEdit
        Implements JalnorexControlBase

        ''' <summary>
        ''' ReadOnly and set only in the constructor, so one OverWriteState serves the field for its
        ''' whole life.
        ''' </summary>
        Private ReadOnly m_OverWrite As OverWriteState

        Public Event OverWriteCheckedChanged()

        Public Sub New()
            ' The first callback turns the editable flag into ReadOnly the other way round, and
            ' the second raises OverWriteCheckedChanged; Show is called only once the state
            ' exists, right after it is created.
            m_OverWrite = New OverWriteState(Me, Sub(editable) Me.ReadOnly = Not editable, Sub() RaiseEvent OverWriteCheckedChanged())
            m_OverWrite.Show()
        End Sub

        ''' <summary>
        ''' This property and UseOverWriteLiteralColor keep no state of their own and only forward
        ''' to m_OverWrite.
        ''' </summary>
        Public Property IsOverWrite As Boolean Implements JalnorexControlBase.IsOverWrite
            Get
                Return m_OverWrite.IsOverWrite
            End Get
            Set(ByVal value As Boolean)
                m_OverWrite.IsOverWrite = value
            End Set
        End Property

        Public Property UseOverWriteLiteralColor As System.Drawing.Color
            Get
                Return m_OverWrite.LiteralColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                m_OverWrite.LiteralColor = value
            End Set
        End Property

    End Class

End Namespace
