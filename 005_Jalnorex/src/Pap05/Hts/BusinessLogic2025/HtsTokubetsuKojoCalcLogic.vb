' Sets ShikenKenkyuhiChohyoKbn on the first M_HtsBasicInfo row of a DataSet. CalcControl and
' CalcBeppyo both just run Calc. Calc clears that field and ShikenKenkyuhiKakuteiGaku, then
' branches on the ChushoKigyoKbn flag in the first M_CmmKomonsakiInfo row. The flagged branch
' picks the value from ShikenKenkyuhiKbn or by comparing two SogakuTokiKojoGaku amounts; the other
' branch forces both ShikenKenkyuhiChohyoKbn and ShikenKenkyuhiKbn to "1". Rows are changed in
' place, so the DataSet returned is the one passed in.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
<Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Public Class HtsTokubetsuKojoCalcLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    Public Function CalcControl( _
        ByVal UserContext As Framework.Data.UserContextData, _
        ByVal ds As System.Data.DataSet) As System.Data.DataSet

        ds = Calc(UserContext, ds)

        Return ds

    End Function

    Public Function CalcBeppyo( _
        ByVal UserContext As Framework.Data.UserContextData, _
        ByVal ds As System.Data.DataSet) As System.Data.DataSet

        ds = Calc(UserContext, ds)

        Return ds

    End Function

    Public Function Calc( _
        ByVal UserContext As Framework.Data.UserContextData, _
        ByVal ds As System.Data.DataSet) As System.Data.DataSet

        ' Every table read in this class must have at least one row, or Rows(0) throws; only row 0
        ' is ever used.
        Dim r As System.Data.DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        '// 初期化
        r("ShikenKenkyuhiChohyoKbn") = DBNull.Value
        r("ShikenKenkyuhiKakuteiGaku") = DBNull.Value

        ' NBool turns the flag into the branch choice; ShikenKenkyuhiKakuteiGaku stays DBNull on
        ' both paths.
        If NullReplace.NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ChushoKigyoKbn")) Then
            '// 中小
            ds = ChushoNendoAfter(UserContext, ds)
        Else
            '// 中小以外
            ds = NotChushoAfter(ds)
        End If

        Return ds

    End Function

    Private Function ChushoNendoAfter( _
                        ByVal UserContext As Framework.Data.UserContextData, _
                        ByVal ds As System.Data.DataSet) As System.Data.DataSet

        Dim r As System.Data.DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)
        Dim rb96du As System.Data.DataRow = ds.Tables("M_HtsB06x09").Rows(0)
        Dim rb97du As System.Data.DataRow = ds.Tables("M_HtsB06x10").Rows(0)

        ' With "0", a SogakuTokiKojoGaku of 500 in M_HtsB06x10 and 800 in M_HtsB06x09 gives "1",
        ' while equal amounts give "2"; any other value leaves ShikenKenkyuhiChohyoKbn as the
        ' DBNull set by Calc.
        Select Case NullReplace.NStr(r("ShikenKenkyuhiKbn"))
            Case "0"
                '// B'96を超え、B'97の範囲を超える
                If NullReplace.NDec(rb97du("SogakuTokiKojoGaku")) < NullReplace.NDec(rb96du("SogakuTokiKojoGaku")) Then
                    '// B91イ
                    r("ShikenKenkyuhiChohyoKbn") = "1"
                Else
                    '// B91ロ
                    r("ShikenKenkyuhiChohyoKbn") = "2"
                End If
            Case "1"
                '// 150%
                r("ShikenKenkyuhiChohyoKbn") = "1"
            Case "2"
                '// 300%
                r("ShikenKenkyuhiChohyoKbn") = "2"

        End Select

        Return ds

    End Function

    Private Function NotChushoAfter( _
        ByVal ds As System.Data.DataSet) As System.Data.DataSet

        Dim r As System.Data.DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        '// B91イ
        r("ShikenKenkyuhiChohyoKbn") = "1"
        '// 標準額控除
        r("ShikenKenkyuhiKbn") = "1"

        Return ds

    End Function

End Class
End Namespace
