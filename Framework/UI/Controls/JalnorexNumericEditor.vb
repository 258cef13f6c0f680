Imports GrapeCity.Win.Input

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The number field of the screens. DBValue is its value as a database column holds it (DBNull for none);
    ''' CalculateValue is the figure calculations use (0 for none). SetNumProperty / SetNumPropertyWide give an
    ''' amount field its usual settings (12 or 15 digits with separators, right-aligned, Enter to the next item).
    ''' </summary>
    Public Class JalnorexNumericEditor
        Inherits Number
        Implements IErrorField

        Private ReadOnly m_Error As New ErrorMark()

        Public Property DBValue As Object
            Get
                Return If(Me.Value, DBNull.Value)
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Me.Value = Nothing
                Else
                    Me.Value = CDec(value)
                End If
            End Set
        End Property

        Public Property CalculateValue As Decimal
            Get
                Return If(Me.Value, 0D)
            End Get
            Set(ByVal value As Decimal)
                Me.Value = value
            End Set
        End Property

        ''' <summary>The text and the field that a calculator entry refers to, and its place in the calculation order.</summary>
        Public Property CalculateText As String
        Public Property CalculateTarget As Object
        Public Property CalcOrder As Short

        ''' <summary>The right-click menu of the field.</summary>
        Public Property MenuRightEnabled As Boolean
            Get
                Return Me.ContextMenu Is Nothing
            End Get
            Set(ByVal value As Boolean)
                ' An empty menu keeps the text box's own menu from showing.
                Me.ContextMenu = If(value, Nothing, New System.Windows.Forms.ContextMenu())
            End Set
        End Property

        ''' <summary>Menus on the left and middle buttons: this program shows none.</summary>
        Public Property MenuLeftEnabled As Boolean
        Public Property MenuCenterEnabled As Boolean

        ''' <summary>An amount of intlen integer digits (separated by thousands) and parsen decimals, with header before it; plusOnly refuses negative figures.</summary>
        Public Sub SetNumProperty(Optional ByVal header As String = Nothing, Optional ByVal parsen As Integer = 0, Optional ByVal intlen As Integer = 12, Optional ByVal plusOnly As Boolean = False)
            Dim integerPart As String = New String("#"c, System.Math.Max(0, intlen - 1)) & "0"
            ' Thousands separators every three digits from the right.
            For i As Integer = integerPart.Length - 3 To 1 Step -3
                integerPart = integerPart.Insert(i, ",")
            Next
            Dim pattern As String = integerPart & If(parsen > 0, "." & New String("0"c, parsen), String.Empty)
            Dim limit As Decimal = CDec(System.Math.Pow(10, intlen)) - CDec(System.Math.Pow(10, -parsen))
            Me.Format = New NumberFormat(pattern, If(header, ""), "", "-", "", "", "")
            Me.DisplayFormat = New NumberDisplayFormat(pattern, If(header, ""), "", "-", "", "", "")
            Me.MaxValue = limit
            Me.MinValue = If(plusOnly, 0D, -limit)
            Me.TextHAlign = AlignHorizontal.Right
            Me.Shortcuts = New ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New KeyActions() {KeyActions.NextControl, KeyActions.PreviousControl})
        End Sub

        Public Sub SetNumPropertyWide()
            SetNumProperty(intlen:=15)
        End Sub

        Public Sub SetError() Implements IErrorField.SetError
            m_Error.SetError(Me)
        End Sub

        Public Sub ClearError() Implements IErrorField.ClearError
            m_Error.ClearError(Me)
        End Sub

    End Class

    ''' <summary>A number field that shows a calculated result, which the user may overwrite.</summary>
    Public Class JalnorexResultNumericEditor
        Inherits JalnorexNumericEditor
        Implements JalnorexControlBase

        Private ReadOnly m_OverWrite As OverWriteState

        Public Event OverWriteCheckedChanged()

        Public Sub New()
            m_OverWrite = New OverWriteState(Me, Sub(editable) Me.ReadOnly = Not editable, Sub() RaiseEvent OverWriteCheckedChanged())
            m_OverWrite.Show()
        End Sub

        Public Property IsOverWrite As Boolean Implements JalnorexControlBase.IsOverWrite
            Get
                Return m_OverWrite.IsOverWrite
            End Get
            Set(ByVal value As Boolean)
                m_OverWrite.IsOverWrite = value
            End Set
        End Property

        Public Property UseOverWrite As Boolean
            Get
                Return m_OverWrite.UseOverWrite
            End Get
            Set(ByVal value As Boolean)
                m_OverWrite.UseOverWrite = value
            End Set
        End Property

    End Class

End Namespace
