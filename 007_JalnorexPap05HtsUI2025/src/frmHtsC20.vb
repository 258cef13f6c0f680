Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 選択中の市町村が不均一課税の対象となっている行かどうか
    ''' </summary>
    ''' <param name="r">M_HtsFukinitsuTaishoInfo の行</param>
    Private Function IsFukinitsuTargetRow(ByVal r As DataRow) As Boolean
        ' Both codes pass through NullReplace.NStr, then String.Equals compares them ordinally and
        ' case-sensitively, so case or padding differences fail; AndAlso reads FukinitsuTaishoKbn
        ' only after the codes match.
        Return NullReplace.NStr(r("ShikuchosonCode")).Equals(NullReplace.NStr(SetShikuchosonCode())) _
            AndAlso NullReplace.NBool(r("FukinitsuTaishoKbn"))
    End Function

    ''' <summary>
    ''' 選択中の市町村そのものの税率の行かどうか
    ''' </summary>
    ''' <param name="r">M_CmmZeiritsuShiHojin の行</param>
    ''' <remarks>市町村の税率が登録されていなければ、標準の税率が使われる（frmHtsC20RitsuHyoji）。</remarks>
    Private Function IsSameShikuchosonRow(ByVal r As DataRow) As Boolean
        ' A row matches on the code comparison alone, with no flag check.
        Return NullReplace.NStr(r("ShikuchosonCode")).Equals(NullReplace.NStr(SetShikuchosonCode()))
    End Function

End Class
