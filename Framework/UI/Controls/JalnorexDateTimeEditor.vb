Imports GrapeCity.Win.Input

Namespace Pap05.Framework.UI

    ''' <summary>The date field of the screens (era dates). DBValue is its date as a database column holds it (DBNull for none).</summary>
    Public Class JalnorexDateTimeEditor
        Inherits DateEdit
        Implements IErrorField

        Private ReadOnly m_Error As New ErrorMark()

        Public Property DBValue As Object
            Get
                Return If(Me.Value Is Nothing, CObj(DBNull.Value), Me.Value.Value)
            End Get
            Set(ByVal value As Object)
                Me.Value = If(value Is Nothing OrElse IsDBNull(value), Nothing, New DateTimeEx(CDate(value)))
            End Set
        End Property

        Public Sub SetError() Implements IErrorField.SetError
            m_Error.SetError(Me)
        End Sub

        Public Sub ClearError() Implements IErrorField.ClearError
            m_Error.ClearError(Me)
        End Sub

    End Class

End Namespace
