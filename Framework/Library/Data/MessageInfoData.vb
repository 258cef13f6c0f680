Namespace Pap05.Framework.Data

    ''' <summary>A message of the suite by its ID: its severity and its text with the parameters filled in.</summary>
    <Serializable()>
    Public Class MessageInfoData
        Public Property MessageLevel As MessageLevel
        Public Property MessageContents As String
    End Class

End Namespace
