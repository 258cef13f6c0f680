Namespace Pap05.Framework.Data

    ''' <summary>
    ''' Who works on which client: the office (JimushoID), the signed-in user, the client (Komonsaki)
    ''' with its fiscal year, and the sub system with its data version.
    ''' </summary>
    <Serializable()>
    Partial Public Class UserContextData
        Public Property JimushoID As String
        Public Property User As UserData = New UserData()
        Public Property Komonsaki As KomonsakiSelectData = New KomonsakiSelectData()
        Public Property SubSystemID As String
        Public Property SubSystemVersion As Integer
        Public Property IsEtax As Boolean
        Public Property IsKanendo As Boolean
    End Class

    ''' <summary>The signed-in user.</summary>
    <Serializable()>
    Partial Public Class UserData
        Public Property UserID As String
        Public Property Password As String
        Public Property IsKomonsakiUser As Boolean
    End Class

    ''' <summary>The selected client and its fiscal year.</summary>
    <Serializable()>
    Partial Public Class KomonsakiSelectData
        Public Property NaibuID As Integer
        Public Property KomonsakiID As String
        Public Property Name As String
        Public Property FromJigyoNendo As Date
        Public Property ToJigyoNendo As Date
        Public Property FromBasicJigyoNendo As Date
        Public Property ToBasicJigyoNendo As Date
        Public Property ShimebiDay As Integer
        Public Property ShimebiMonth As Integer
        Public Property BusinessKbn As Integer
        Public Property GroupNumber As Integer
        Public Property IsKomonsakiChange As Boolean
        Public Property Kubun As Integer
        Public Property MultiSelect As Boolean
    End Class

End Namespace
