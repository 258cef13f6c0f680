' Adds a type-name constant and an empty partial table class to this dataset class.
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Class HtsB11x01MeisaiData
    ''' <summary>
    ''' Value matches the enclosing class's own name.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB11x01MeisaiData"

    'M_HtsB11x01Meisai テーブルの定義
    Partial Class M_HtsB11x01MeisaiDataTable
    End Class
End Class
End Namespace
