Namespace Pap05.Framework.Library

    ''' <summary>A date in the Japanese calendar: era (number, name, abbreviation), year of the era, month and day.</summary>
    Partial Public Class JapaneseEra
        ''' <summary>1 明治, 2 大正, 3 昭和, 4 平成, 5 令和</summary>
        Public Property EraNumber As Integer
        Public Property Era As String
        Public Property Abbreviation As String
        Public Property Year As Integer
        Public Property Month As Integer
        Public Property Day As Integer
    End Class

End Namespace
