Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' The bits of M_HtsFukinitsuTaishoInfo.FukinitsuHouhou (how a municipality taxes unevenly).
    ''' No file of the product holds this type; written from its caller (HtsJigyoshoInfoClosingLogic).
    ''' </summary>
    <Flags()>
    Friend Enum FukinitsuCheckValue
        ''' <summary>不均一の理由を定型(単一)で扱う: the offices of such a municipality get no uneven-tax number</summary>
        Tanitsu = 1
    End Enum

End Namespace
