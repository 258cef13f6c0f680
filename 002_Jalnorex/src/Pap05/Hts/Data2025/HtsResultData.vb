' Declares a subclass of Framework.Data.ResultData that adds no members of its own.
Namespace Pap05.Hts.Data2025
Public Class HtsResultData
    Inherits Framework.Data.ResultData

#Region "Constructors"
    Public Sub New()
        MyBase.New()
    End Sub

#End Region

End Class
End Namespace
