' Builds the special tax credit summary row (first row of M_HtsTokubetsuKojoMeisai) from the first
' rows of several schedule tables, then totals it and caps the credit against corporation tax.
' CalcBeppyo runs six schedule calculators in a fixed order, passing the DataSet along, and then
' runs Calc. CalcControl runs Calc alone, so it relies on whatever those tables already hold. All
' state is shared through the DataSet: every table Calc reads must exist and have at least one
' row, and only row 0 of each is used.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Data.Additionals
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' PB05000:別表計算処理クラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("11.4.0")>
    Public Class HtsB06x06CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 別表計算
        ''' </summary>
        ''' <param name="ds">DataSet</param>
        ''' <param name="UserContext">UserContextData</param>
        ''' <returns>ds</returns>
        ''' <remarks></remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            'DataSetに集計データをセット
            ds = Calc(UserContext, ds)

            ' Calc writes into the rows of the DataSet it was given and returns that same object,
            ' so this is the caller's instance, now updated.
            Return ds
        End Function

        ''' <summary>
        ''' 別表計算(付随する)
        ''' </summary>
        ''' <param name="ds">DataSet</param>
        ''' <param name="UserContext">UserContextData</param>
        ''' <returns>ds</returns>
        ''' <remarks></remarks>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Calc reads the first rows of M_HtsB06x09, x10, x12, x15, x23 and x24, so these
            ' calculators run before it. Each call's returned DataSet replaces ds, so every step
            ' works on what the previous step returned.
            Dim calcLogic As HtsB06x09CalcLogic = Nothing
            calcLogic = New HtsB06x09CalcLogic()
            ds = calcLogic.Calc(UserContext, ds)

            Dim chokaCalocLogic As HtsB06x10CalcLogic = Nothing
            chokaCalocLogic = New HtsB06x10CalcLogic()
            ds = chokaCalocLogic.Calc(UserContext, ds)

            Dim b06x12calcLogic As HtsB06x12CalcLogic = Nothing
            b06x12calcLogic = New HtsB06x12CalcLogic()
            ds = b06x12calcLogic.Calc(UserContext, ds)

            Dim b06x15calcLogic As HtsB06x15CalcLogic = Nothing
            b06x15calcLogic = New HtsB06x15CalcLogic()
            ds = b06x15calcLogic.Calc(UserContext, ds)

            Dim b06x23calcLogic As HtsB06x23CalcLogic = Nothing
            b06x23calcLogic = New HtsB06x23CalcLogic()
            ds = b06x23calcLogic.Calc(UserContext, ds)

            Dim b06x24calcLogic As HtsB06x24CalcLogic = Nothing
            b06x24calcLogic = New HtsB06x24CalcLogic()
            ds = b06x24calcLogic.Calc(UserContext, ds)

            'DataSetに集計データをセット
            ds = Calc(UserContext, ds)

            ' Calc runs last so that the summary is built from the values left by all six schedule
            ' calculations above.
            Return ds
        End Function

        ''' <summary>
        ''' PB05000別表特別控除計算処理
        ''' </summary>
        ''' <param name="userContext">UserContextData</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>DataSet</returns>
        ''' <remarks>PB05000画面読込時に呼び出されます</remarks>
        Public Function Calc(
            ByVal userContext As UserContextData,
            ByVal ds As DataSet
            ) As DataSet

            ' dr0 is the only row written; the others are read-only sources. Rows(0) throws if any
            ' of these tables is empty, so each must hold at least one row before Calc is called.
            Dim dr0 As DataRow = ds.Tables("M_HtsTokubetsuKojoMeisai").Rows(0)
            Dim drCkm As DataRow = ds.Tables("M_HtsChokaKoseigakuMeisai").Rows(0)
            Dim drB01 As DataRow = ds.Tables("M_HtsB01").Rows(0)
            Dim drB06x09 As DataRow = ds.Tables("M_HtsB06x09").Rows(0)
            Dim drB06x10 As DataRow = ds.Tables("M_HtsB06x10").Rows(0)
            Dim drB06x12 As DataRow = ds.Tables("M_HtsB06x12").Rows(0)
            Dim drB06x15 As DataRow = ds.Tables("M_HtsB06x15").Rows(0)
            Dim drB06x23 As DataRow = ds.Tables("M_HtsB06x23").Rows(0)
            Dim drB06x24 As DataRow = ds.Tables("M_HtsB06x24").Rows(0)


            ' DatFlg is True when the small-business schedule's total (x10) is below the general
            ' schedule's total (x09). For example, x10 = 800 and x09 = 1,000 gives True. When
            ' ShikenKenkyuhiKbn is "0", this picks the larger schedule: True fills the general
            ' research columns, and False (including a tie) fills the small-business ones.
            Dim DatFlg As Boolean = (
                 NDec(drB06x10("SogakuKojoKanogaku")) < NDec(drB06x09("SogakuKojoKanogaku"))
                )

            '試験研究費:中小企業者ヘッダによって表示制御を切り替えのため、当期生じた控除額の正の額は0(ゼロ)固定ではない
            If Not NBool(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("ChushoKigyoKbn")) OrElse
                NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShikenKenkyuhiKbn")).Equals("1") OrElse
                (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShikenKenkyuhiKbn")).Equals("0") AndAlso DatFlg) Then
                ' This branch runs when ChushoKigyoKbn is false, or ShikenKenkyuhiKbn is "1", or
                ' it is "0" and x09 is larger. The ChokaKoseigaku column is not written here, so
                ' its existing value is kept and is included in the totals below.
                dr0("ShikenkenkyuhiKanogakuToki") = NDec(drB06x09("SogakuKojoKanogaku"))
                dr0("ShikenkenkyuhiSpecialKojogakuToki") = NDec(drB06x09("SogakuTokiKojoGaku"))
            Else
                ' The excess/correction column is zeroed only on this path, along with the two
                ' columns that would otherwise be copied from x09.
                dr0("ShikenkenkyuhiKanogakuToki") = 0D
                dr0("ShikenkenkyuhiChokaKoseigakuToki") = 0D
                dr0("ShikenkenkyuhiSpecialKojogakuToki") = 0D
            End If

            ' This test does not check ChushoKigyoKbn. So when that flag is false and
            ' ShikenKenkyuhiKbn is "0" with DatFlg False, both the general and the small-business
            ' research columns get filled.
            If (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShikenKenkyuhiKbn")).Equals("2")) _
            OrElse (NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShikenKenkyuhiKbn")).Equals("0") AndAlso Not DatFlg) Then
                dr0("ChushoShikenkenkyuhiKojoKanogakuToki") = NDec(drB06x10("SogakuKojoKanogaku"))
                dr0("ChushoShikenkenkyuhiSpecialKojogakuToki") = NDec(drB06x10("SogakuTokiKojoGaku"))
            Else
                dr0("ChushoShikenkenkyuhiKojoKanogakuToki") = 0D
                dr0("ChushoShikenkenkyuhiChokaKoseigakuToki") = 0D
                dr0("ChushoShikenkenkyuhiSpecialKojogakuToki") = 0D
            End If

            ' Both special research columns are copied from x12 unconditionally, with no flag
            ' check.
            dr0("SpecialShikenkenkyuhiKojoKanogakuToki") = NDec(drB06x12("SpecialTokiKojoKanoGaku"))
            dr0("SpecialShikenkenkyuhiSpecialKojogakuToki") = NDec(drB06x12("HojinZeiGakuSpecialKojoGaku"))

            '中小企業者ヘッダ特別勘定金額　'
            dr0("ChushoKikaishutokuKojoKanogakuZenkiKei") = NDec(drCkm("ChushoKikaiShutokuKojoKanogakuZenkiKei"))
            ' Prior-period (ZenkiKei) available and excess amounts come from the excess/correction
            ' detail row. The prior-period special credit comes from the x15 schedule instead.
            dr0("ChushoKikaishutokuChokaKoseigakuZenkiKei") = NDec(drCkm("ChushoKikaiShutokuChokaKoseigakuZenkiKei"))
            dr0("ChushoKikaishutokuSpecialKojogakuZenkiKei") = NDec(drB06x15("ZenkiLimitChokaToukiKojoGaku"))
            dr0("ChushoKikaishutokuKojoKanogakuToki") = NDec(drB06x15("TokiZeiKojoKanoGaku"))
            dr0("ChushoKikaishutokuSpecialKojogakuToki") = NDec(drB06x15("ShutokuToukiSpecialKojoGaku"))

            '沖縄'
            dr0("OkinawaKikaishutokuKojoKanogakuZenkiKei") = NDec(drCkm("OkinawaKikaishutokuKojoKanogakuZenkiKei"))
            dr0("OkinawaKikaishutokuChokaKoseigakuZenkiKei") = NDec(drCkm("OkinawaKikaishutokuChokaKoseigakuZenkiKei"))

            dr0("ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei") = NDec(drCkm("ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei"))
            dr0("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei") = NDec(drCkm("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei"))
            dr0("ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei") = NDec(drB06x23("HojinZenkiSpecialKojogaku"))

            ' The Kbn flag acts as a switch: when it is true, the current-period available amount
            ' already in dr0 is kept as entered; when false, it is overwritten from x23.
            If Not NBool(dr0("ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn")) Then
                dr0("ChushoTokuteiKeieiKojoKojoKanogakuToki") = NDec(drB06x23("HojinTokizeiKojoKanogaku"))
            End If

            dr0("ChushoTokuteiKeieiKojoSpecialKojogakuToki") = NDec(drB06x23("HojinTokiSpecialKojogaku"))

            ' The wage-increase group follows the same pattern. Prior-period available and excess
            ' amounts come from the detail row, and both credit amounts and the current available
            ' amount come from x24.
            dr0("KyuyoUpKojoKanogakuZenkiKei") = NDec(drCkm("KyuyoUpKojoKanogakuZenkiKei"))
            dr0("KyuyoChokaKoseigakuZenkiKei") = NDec(drCkm("KyuyoChokaKoseigakuZenkiKei"))
            dr0("KyuyoSpecialKojogakuZenkiKei") = NDec(drB06x24("ZenkiTokiKurikoshiZeigakuKojoGaku"))

            dr0("KyuyoUpKojoKanogakuToki") = NDec(drB06x24("HojinTokizeiKojoKanogakuResult"))
            dr0("KyuyoSpecialKojogakuToki") = NDec(drB06x24("TokiZeigakuKojoGaku"))

            '産業競争力強化支援法'
            dr0("SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei") = NDec(drCkm("SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei"))
            dr0("SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei") = NDec(drCkm("SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei"))
            dr0("SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei") = NDec(drCkm("SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei"))
            dr0("SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei") = NDec(drCkm("SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei"))
            dr0("FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei") = NDec(drCkm("FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei"))
            dr0("FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei") = NDec(drCkm("FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei"))

            ' Static makes VB build this list once per instance and reuse it on later calls. The
            ' three lists run in parallel, in the same order with different column suffixes. Many
            ' listed columns are never set by Calc, so the totals also include values placed in
            ' dr0 elsewhere.
            Static SpecialKojogaku As New List(Of String) From {
                  "ShikenkenkyuhiKanogakuToki",
                  "ChushoShikenkenkyuhiKojoKanogakuToki",
                  "SpecialShikenkenkyuhiKojoKanogakuToki",
                  "ChushoKikaishutokuKojoKanogakuZenkiKei",
                  "ChushoKikaishutokuKojoKanogakuToki",
                  "OkinawaKikaishutokuKojoKanogakuZenkiKei",
                  "OkinawaKikaishutokuKojoKanogakuToki",
                  "KokkasenryakuKikaishutokuKojoKanogakuToki",
                  "KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki",
                  "ChiikiKeizaiKikaishutokuKojoKanogakuToki",
                  "ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki",
                  "ChiikiKatsuryokuKoyozokaKojoKanogakuToki",
                  "ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki",
                  "NinteiKokyoKifuKojoKanogakuToki",
                  "ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei",
                  "ChushoTokuteiKeieiKojoKojoKanogakuToki",
                  "KyuyoUpKojoKanogakuZenkiKei",
                  "KyuyoUpKojoKanogakuToki",
                  "NinteiKodoJohoSetsubiKojoKanogakuToki",
                  "JigyoTekioSetsubiKojoKanogakuJyohoToki",
                  "JigyoTekioSetsubiKojoKanogakuKurinobeToki",
                  "JigyoTekioSetsubiKojoKanogakuKoritsukaToki",
                  "SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei",
                  "SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei",
                  "SangyoKyosoryokuHandotaiKojoKanogakuToki",
                  "SangyoKyosoryokuTokuteiKojoKanogakuToki",
                  "FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei",
                  "FukkoSangyoKikaiShutokuKojoKanogakuToki",
                   "FukkoSangyoKoyoKojoKanogakuToki"}

            ' Adds every available-amount column in the list. For example, research 1,000,000 plus
            ' wage increase 200,000 with the rest at zero gives TotalKojoKanogaku = 1,200,000.
            Dim Sum_SpecialKojogaku As Decimal = 0
            For Each p In SpecialKojogaku
                Sum_SpecialKojogaku += NDec(dr0(p))
            Next
            dr0("TotalKojoKanogaku") = Sum_SpecialKojogaku

            ' These are the excess/correction columns in the same order as the list above; their
            ' sum goes to TotalChokaKoseigaku.
            Static KojogakuChokaKoseigaku As New List(Of String) From {
                   "ShikenkenkyuhiChokaKoseigakuToki",
                   "ChushoShikenkenkyuhiChokaKoseigakuToki",
                   "SpecialShikenkenkyuhiChokaKoseigakuToki",
                   "ChushoKikaishutokuChokaKoseigakuZenkiKei",
                   "ChushoKikaishutokuChokaKoseigakuToki",
                   "OkinawaKikaishutokuChokaKoseigakuZenkiKei",
                   "OkinawaKikaishutokuChokaKoseigakuToki",
                   "KokkasenryakuKikaishutokuChokaKoseigakuToki",
                   "KokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki",
                   "ChiikiKeizaiKikaishutokuChokaKoseigakuToki",
                   "ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki",
                   "ChiikiKatsuryokuKoyozokaChokaKoseigakuToki",
                   "ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki",
                   "NinteiKokyoKifuChokaKoseigakuToki",
                   "ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei",
                   "ChushoTokuteiKeieiKojoChokaKoseigakuToki",
                   "KyuyoChokaKoseigakuZenkiKei",
                   "KyuyoChokaKoseigakuToki",
                   "NinteiKodoJohoSetsubiChokaKoseigakuToki",
                   "JigyoTekioSetsubiChokaKoseigakuJyohoToki",
                   "JigyoTekioSetsubiChokaKoseigakuKurinobeToki",
                   "JigyoTekioSetsubiChokaKoseigakuKoritsukaToki",
                   "SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei",
                   "SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei",
                   "SangyoKyosoryokuHandotaiChokaKoseigakuToki",
                   "SangyoKyosoryokuTokuteiChokaKoseigakuToki",
                   "FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei",
                   "FukkoSangyoKikaiShutokuChokaKoseigakuToki",
                   "FukkoSangyoKoyoChokaKoseigakuToki"}

            Dim Sum_KojogakuChokaKoseigaku As Decimal = 0
            For Each p In KojogakuChokaKoseigaku
                Sum_KojogakuChokaKoseigaku += NDec(dr0(p))
            Next
            dr0("TotalChokaKoseigaku") = Sum_KojogakuChokaKoseigaku

            ' These are the special credit columns for each incentive in the same order; their sum
            ' goes to TotalSpecialKojogaku.
            Static SpecialKojogaku2 As New List(Of String) From {
                  "ShikenkenkyuhiSpecialKojogakuToki",
                  "ChushoShikenkenkyuhiSpecialKojogakuToki",
                  "SpecialShikenkenkyuhiSpecialKojogakuToki",
                  "ChushoKikaishutokuSpecialKojogakuZenkiKei",
                  "ChushoKikaishutokuSpecialKojogakuToki",
                  "OkinawaKikaishutokuSpecialKojogakuZenkiKei",
                  "OkinawaKikaishutokuSpecialKojogakuToki",
                  "KokkasenryakuKikaishutokuSpecialKojogakuToki",
                  "KokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki",
                  "ChiikiKeizaiKikaishutokuSpecialKojogakuToki",
                  "ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki",
                  "ChiikiKatsuryokuKoyozokaSpecialKojogakuToki",
                  "ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki",
                  "NinteiKokyoKifuSpecialKojogakuToki",
                  "ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei",
                  "ChushoTokuteiKeieiKojoSpecialKojogakuToki",
                  "KyuyoSpecialKojogakuZenkiKei",
                  "KyuyoSpecialKojogakuToki",
                  "NinteiKodoJohoSetsubiSpecialKojogakuToki",
                  "JigyoTekioSetsubiSpecialKojogakuJyohoToki",
                  "JigyoTekioSetsubiSpecialKojogakuKurinobeToki",
                  "JigyoTekioSetsubiSpecialKojogakuKoritsukaToki",
                  "SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei",
                  "SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei",
                  "SangyoKyosoryokuHandotaiSpecialKojogakuToki",
                  "SangyoKyosoryokuTokuteiSpecialKojogakuToki",
                  "FukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei",
                  "FukkoSangyoKikaiShutokuSpecialKojogakuToki",
                  "FukkoSangyoKoyoSpecialKojogakuToki"}

            Dim Sum_SpecialKojogaku2 As Decimal = 0
            For Each p In SpecialKojogaku2
                Sum_SpecialKojogaku2 += NDec(dr0(p))
            Next
            dr0("TotalSpecialKojogaku") = Sum_SpecialKojogaku2

            ' The current-period available amount used for the cap below is the total just
            ' computed, so edits to any listed column flow into the cap.
            dr0("TokiKojoKanogaku") = NDec(dr0("TotalKojoKanogaku"))

            ' Same switch pattern as above: a true TokiHojinzeigakuKbn keeps the tax amount
            ' already in dr0; otherwise corporation tax is taken from the M_HtsB01 row.
            If Not NBool(dr0("TokiHojinzeigakuKbn")) Then
                dr0("TokiHojinzeigaku") = NDec(drB01("HojinZei"))
            End If

            ' The base is 90% of (tax minus the separate research special credit), passed through
            ' RoundDown with zero digits. Example: tax 1,000,000 and separate credit 100,000 give
            ' 900,000 × 0.9 = 810,000.
            dr0("TokiZeigakuKijyunGaku") = RoundDown((NDec(dr0("TokiHojinzeigaku")) - NDec(dr0("ShikenKenkyuKobetsuHojinzeiSpecialKojogaku"))) * 0.9D, 0)

            ' The credit is the smaller of the available amount and the base, plus the separate
            ' research credit. Example: available 1,200,000 against base 810,000 gives 810,000 +
            ' 100,000 = 910,000. An equal pair takes the first branch with the same result.
            If NDec(dr0("TokiKojoKanogaku")) <= NDec(dr0("TokiZeigakuKijyunGaku")) Then
                dr0("TokubetsuKojogaku") = NDec(dr0("TokiKojoKanogaku")) + NDec(dr0("ShikenKenkyuKobetsuHojinzeiSpecialKojogaku"))
            Else
                dr0("TokubetsuKojogaku") = NDec(dr0("TokiZeigakuKijyunGaku")) + NDec(dr0("ShikenKenkyuKobetsuHojinzeiSpecialKojogaku"))
            End If

            '差引額
            dr0("HojinzeigakuChokagaku") = NDec(dr0("TokiKojoKanogaku")) - (NDec(dr0("TokubetsuKojogaku")) - NDec(dr0("ShikenKenkyuKobetsuHojinzeiSpecialKojogaku")))

            ' The line above subtracts the separate research credit back out, so the excess is the
            ' available amount minus the capped part. Example: 1,200,000 − (910,000 − 100,000) =
            ' 390,000. When the available amount is within the base, the excess is 0. This clamp
            ' keeps the stored excess at zero or above.
            If NDec(dr0("HojinzeigakuChokagaku")) < 0 Then
                dr0("HojinzeigakuChokagaku") = 0D
            End If

            ' Clearing these locals only drops the references. Every value written through dr0
            ' stays in the DataSet's tables.
            drB06x09 = Nothing
            drB06x10 = Nothing
            drB06x12 = Nothing
            drB06x15 = Nothing
            drB06x23 = Nothing
            drB06x24 = Nothing
            drCkm = Nothing

            dr0 = Nothing

            ' The same DataSet passed in is returned, with its summary row updated in place.
            Return ds

        End Function

    End Class
End Namespace
