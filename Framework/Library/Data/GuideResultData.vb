Namespace Pap05.Framework.Data

    ''' <summary>The rows a guide (pick list) shows and whether the user picked a name from it.</summary>
    <Serializable()>
    Public Class GuideResultData
        Inherits ResultData

        Public Property GuideView As DataSet
        Public Property NameSelected As Boolean
    End Class

End Namespace
