Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsGskInyo
    Inherits FormBase

    ''' <summary>
    ''' 別表十六(六)の様式の適用開始日を持つ項目ガイドの行（項目ガイド番号 2、ガイド番号 4）かどうか
    ''' </summary>
    ''' <param name="r">M_HtsKomokuGuide の行</param>
    ''' <remarks>frmHtsShinkokushoInput が frmHtsB16x06 と frmHtsB16x06_2 を選ぶのと同じ行。</remarks>
    Private Shared Function IsKomokuAndGuideNumberMatch(ByVal r As DataRow) As Boolean
        Return NullReplace.NInt(r("KomokuGuideNumber")) = 2 AndAlso NullReplace.NInt(r("GuideNumber")) = 4
    End Function

End Class
