' Stand-in for the GrapeCity ElTabelle sheet library (GrapeCity.Win.ElTabelle.Editors): the cell types of a sheet.

Namespace GrapeCity.Win.ElTabelle.Editors

    ''' <summary>Cell type: turns a cell value into the text shown and the typed text back into a value.</summary>
    <Serializable()>
    Public Class Editor
        Public Property [ReadOnly] As Boolean
        Public Property MaxLength As Integer
        Public Property ImeMode As ImeMode = ImeMode.NoControl

        ''' <summary>The edit box while the cell is being edited, else Nothing.</summary>
        <NonSerialized()> Friend EditBox As TextBox

        ''' <summary>Text in the edit box while the cell is being edited.</summary>
        Public Property Text As String
            Get
                Return If(EditBox Is Nothing, "", EditBox.Text)
            End Get
            Set(value As String)
                If EditBox IsNot Nothing Then EditBox.Text = value
            End Set
        End Property

        Public Property CursorPosition As Integer
            Get
                Return If(EditBox Is Nothing, 0, EditBox.SelectionStart)
            End Get
            Set(value As Integer)
                If EditBox IsNot Nothing Then EditBox.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return If(EditBox Is Nothing, 0, EditBox.SelectionLength)
            End Get
            Set(value As Integer)
                If EditBox IsNot Nothing Then EditBox.SelectionLength = value
            End Set
        End Property

        ''' <summary>A cell type of the same settings, for another cell (a layout gives each cell its own).</summary>
        Friend Function CopyOf() As Editor
            Dim e = DirectCast(MemberwiseClone(), Editor)
            e.EditBox = Nothing
            Return e
        End Function

        Public Overridable Function DisplayText(value As Object) As String
            Return If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
        End Function

        Public Overridable Function EditText(value As Object) As String
            Return DisplayText(value)
        End Function

        ''' <summary>The value of the typed text; False when it can't be one.</summary>
        Public Overridable Function TryParse(text As String, ByRef value As Object) As Boolean
            If MaxLength > 0 AndAlso text.Length > MaxLength Then text = text.Substring(0, MaxLength)
            value = If(text = "", Nothing, text)
            Return True
        End Function

        Public Overridable ReadOnly Property IsRightAligned As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    <Serializable()>
    Public Class TextEditor
        Inherits Editor
    End Class

    ''' <summary>Number pattern of a number cell; same parts as the input boxes' number pattern.</summary>
    <Serializable()>
    Public Class NumberFormat
        Inherits GrapeCity.Win.Input.NumberFormat
        Public Sub New(digit As String, positivePrefix As String, positiveSuffix As String, negativePrefix As String,
                       negativeSuffix As String, zero As String, null As String)
            MyBase.New(digit, positivePrefix, positiveSuffix, negativePrefix, negativeSuffix, zero, null)
        End Sub
    End Class

    ''' <summary>Number cell: a Decimal shown in DisplayFormat (or Format), typed as a plain number within MinValue and MaxValue.</summary>
    <Serializable()>
    Public Class NumberEditor
        Inherits Editor

        Public Property Format As NumberFormat = New NumberFormat("#########0", "", "", "-", "", "", "")
        Private _displayFormat As NumberFormat
        ''' <summary>The format shown; the edit Format where none is given, as the control's own is never Nothing (pages read its Digit).</summary>
        Public Property DisplayFormat As NumberFormat
            Get
                Return If(_displayFormat, Format)
            End Get
            Set(value As NumberFormat)
                _displayFormat = value
            End Set
        End Property
        Public Property MaxValue As Decimal = 999999999999D
        Public Property MinValue As Decimal = -999999999999D

        Public Overrides Function DisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) OrElse TypeOf value Is String AndAlso CStr(value) = "" Then Return If(DisplayFormat, Format).Format(Nothing)
            Return If(DisplayFormat, Format).Format(Convert.ToDecimal(value, CultureInfo.InvariantCulture))
        End Function

        Public Overrides Function EditText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) OrElse TypeOf value Is String AndAlso CStr(value) = "" Then Return ""
            Return Convert.ToDecimal(value, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function TryParse(text As String, ByRef value As Object) As Boolean
            Dim t = text.Replace(",", "").Trim()
            If t = "" Then
                value = Nothing
                Return True
            End If
            Dim d As Decimal
            If Not Decimal.TryParse(t, NumberStyles.Number, CultureInfo.InvariantCulture, d) Then Return False
            value = Math.Round(Math.Max(MinValue, Math.Min(MaxValue, d)), Format.DecimalDigits, MidpointRounding.AwayFromZero)
            Return True
        End Function

        Public Overrides ReadOnly Property IsRightAligned As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>Mask cell; the value is the text typed. Format (from the layout) is the text with a "_" at each place to type:
    ''' an empty cell shows it, typed text fills its places in order and keeps its other characters. A value a page sets
    ''' with only the places' characters (a zip code "1234567" in "___-____") shows in the places, as typed text does.</summary>
    <Serializable()>
    Public Class MaskEditor
        Inherits Editor

        Public Property Format As String = ""

        Public Overrides Function DisplayText(value As Object) As String
            Dim s = MyBase.DisplayText(value)
            Dim placed As Object = Nothing
            If s <> "" AndAlso s.Length < Format.Length AndAlso TryParse(s, placed) AndAlso placed IsNot Nothing Then Return CStr(placed)
            Return If(s = "", Format, s)
        End Function

        Public Overrides Function TryParse(text As String, ByRef value As Object) As Boolean
            If Format = "" Then Return MyBase.TryParse(text, value)
            If text = "" OrElse text = Format Then
                value = Nothing
                Return True
            End If
            Dim places = Format.Count(Function(ch) ch = "_"c)
            Dim typed As String
            If text.Length = Format.Length AndAlso Enumerable.Range(0, text.Length).All(Function(i) Format(i) = "_"c OrElse Format(i) = text(i)) Then
                typed = New String(Enumerable.Range(0, text.Length).Where(Function(i) Format(i) = "_"c).Select(Function(i) text(i)).ToArray())
            ElseIf text.Length <= places Then
                typed = text.PadRight(places, "_"c)
            Else
                Return False
            End If
            Dim sb As New System.Text.StringBuilder()
            Dim k = 0
            For Each ch In Format
                If ch = "_"c Then
                    sb.Append(typed(k))
                    k += 1
                Else
                    sb.Append(ch)
                End If
            Next
            value = If(sb.ToString() = Format, Nothing, sb.ToString())
            Return True
        End Function
    End Class

    ''' <summary>Date cell: the value is a Date, shown in Format (a date pattern, "yyyy/MM/dd" unless the layout gives
    ''' another); typed text is a date in that pattern, its eight digits alone ("20240401") or a date as the culture writes it.</summary>
    <Serializable()>
    Public Class DateEditor
        Inherits Editor

        Public Property Format As String = "yyyy/MM/dd"

        Public Overrides Function DisplayText(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString(Format, CultureInfo.InvariantCulture)
            Return MyBase.DisplayText(value)
        End Function

        Public Overrides Function TryParse(text As String, ByRef value As Object) As Boolean
            Dim t = text.Trim()
            If t = "" Then
                value = Nothing
                Return True
            End If
            Dim d As Date
            If Not Date.TryParseExact(t, {Format, "yyyyMMdd"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) AndAlso
               Not Date.TryParse(t, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return False
            value = d.Date
            Return True
        End Function
    End Class

    ''' <summary>Check box cell: the value is True or False, toggled by Space.</summary>
    <Serializable()>
    Public Class CheckBoxEditor
        Inherits Editor

        Public Overrides Function DisplayText(value As Object) As String
            Return If(value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value), "☑", "☐")
        End Function
    End Class

    ''' <summary>Item of a combo cell: the text shown and the value behind it.</summary>
    <Serializable()>
    Public Class ComboItem
        Public Property Text As String
        Public Property Value As Object
        Public Property Description As String

        Public Sub New(imageIndex As Integer, image As Object, text As String, description As String, value As Object)
            Me.Text = text
            Me.Description = description
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Combo cell: typed text picks the item of that text; the cell value is the item's value.</summary>
    <Serializable()>
    Public Class ComboBoxEditor
        Inherits Editor

        Public ReadOnly Property Items As New List(Of ComboItem)
        Public Property Editable As Boolean

        Public Overrides Function DisplayText(value As Object) As String
            Dim item = Items.FirstOrDefault(Function(i) Object.Equals(i.Value, value))
            Return If(item IsNot Nothing, item.Text, MyBase.DisplayText(value))
        End Function

        Public Overrides Function TryParse(text As String, ByRef value As Object) As Boolean
            Dim item = Items.FirstOrDefault(Function(i) i.Text = text)
            If item IsNot Nothing Then
                value = item.Value
                Return True
            End If
            If Not Editable AndAlso text <> "" Then Return False
            Return MyBase.TryParse(text, value)
        End Function
    End Class

    <Serializable()>
    Public Class SuperiorComboEditor
        Inherits ComboBoxEditor

        Public Property DropDownItemsStyle As DropDownItemsStyle
        Public Property ItemHeight As Integer
        Public Property ImageWidth As Integer
        Public Property DescriptionWidth As Integer
    End Class

    ''' <summary>Cell that only shows its value.</summary>
    <Serializable()>
    Public Class LabelEditor
        Inherits Editor
        Public Sub New()
            [ReadOnly] = True
        End Sub
    End Class

    ''' <summary>Cell of option buttons; its value is the chosen one.</summary>
    <Serializable()>
    Public Class RadioGroupEditor
        Inherits Editor
    End Class

    Public Class DropOpenEventArgs
        Inherits System.ComponentModel.CancelEventArgs
    End Class

End Namespace
