Namespace Pap05.Hts.Data2025.XSD

    ' The names of the DataSet tables and columns that HtsB05x01CalcLogic and HtsB05x01fCalcLogic
    ' read and write (M_HtsB05x01Meisai.TableName, M_HtsB05x01Meisai.KbnName, ...). No file of the
    ' product holds these classes; written from those two callers, the only ones.

    Friend NotInheritable Class M_HtsBasicInfo
        ''' <summary>
        ''' Only the table name is declared for this table, so none of its columns can be reached
        ''' through these constants.
        ''' </summary>
        Public Const TableName As String = "M_HtsBasicInfo"
    End Class

    ''' <summary>
    ''' HtsB04CalcLogic looks this table up with the literal string "M_HtsBeppyoRelation" rather
    ''' than this constant, so this value and that literal must stay identical.
    ''' </summary>
    Friend NotInheritable Class M_HtsBeppyoRelation
        Public Const TableName As String = "M_HtsBeppyoRelation"
    End Class

    Friend NotInheritable Class M_HtsBeppyoAutoTenki
        Public Const TableName As String = "M_HtsBeppyoAutoTenki"
    End Class

    ''' <summary>
    ''' HtsB04CalcLogic also reads "M_HtsB05x02" through a literal string, so a change to this value
    ''' does not reach those lookups.
    ''' </summary>
    Friend NotInheritable Class M_HtsB05x02
        Public Const TableName As String = "M_HtsB05x02"
    End Class

    ''' <summary>
    ''' The value of each constant matches its own name. As Const members, the values are compiled
    ''' into every place that uses them.
    ''' </summary>
    Friend NotInheritable Class M_HtsB05x01Meisai
        Public Const TableName As String = "M_HtsB05x01Meisai"
        Public Const JimushoID As String = "JimushoID"
        Public Const NaibuID As String = "NaibuID"
        Public Const MeisaiID As String = "MeisaiID"
        Public Const KbnName As String = "KbnName"
        Public Const KishuTsumitate As String = "KishuTsumitate"
        Public Const KichuGensho As String = "KichuGensho"
        Public Const KichuZoka As String = "KichuZoka"
        Public Const SashihikiTsumitate As String = "SashihikiTsumitate"
    End Class

    ''' <summary>
    ''' The header table's amount columns carry the suffix Total, while the matching detail columns
    ''' below drop it.
    ''' </summary>
    Friend NotInheritable Class M_HtsB05x01f
        Public Const TableName As String = "M_HtsB05x01f"
        Public Const KishuShihonTotal As String = "KishuShihonTotal"
        Public Const TokiGenshoTotal As String = "TokiGenshoTotal"
        Public Const TokiZokaTotal As String = "TokiZokaTotal"
        Public Const SashihikiShihonTotal As String = "SashihikiShihonTotal"
    End Class

    Friend NotInheritable Class M_HtsB05x01fMeisai
        Public Const TableName As String = "M_HtsB05x01fMeisai"
        Public Const KishuShihon As String = "KishuShihon"
        Public Const TokiGensho As String = "TokiGensho"
        Public Const TokiZoka As String = "TokiZoka"
        Public Const SashihikiShihon As String = "SashihikiShihon"
    End Class

End Namespace
