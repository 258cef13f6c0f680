' Partial class section that only declares a public dataset-type identifier constant.
Option Strict On
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Class HtsB16x04MeisaiData

    ''' <summary>
    ''' The value is the class name, written as a fixed literal.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB16x04MeisaiData"

End Class
End Namespace
