' Computes the totals of a disaster-loss form held in a DataSet. Calc sums the three loss amounts
' of each detail row in M_HtsSaigaiSonshitsuMeisai and writes that row total back into the row. It
' then fills the total columns of the header row, adding the two special-account amounts to them,
' one of which comes from M_HtsSaigaiSonkin. CalcControl and CalcBeppyo both run Calc. The DataSet
' passed in is changed in place and the same instance is returned.
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.BusinessLogic2025
    Public Class HtsSaigaiSonshitsuCalcLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase


        ''' <summary>
        ''' CalcControl and CalcBeppyo have the same body: each passes the DataSet to Calc and
        ''' returns Calc's result, so they differ only in the entry point a caller uses.
        ''' </summary>
        Public Function CalcControl(UserContext As UserContextData, ds As DataSet) As DataSet

            '計算処理
            ds = Calc(UserContext, ds)

            Return ds
        End Function

        Public Function CalcBeppyo(UserContext As UserContextData, ds As DataSet) As DataSet

            '計算処理
            ds = Calc(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' Only Rows(0) of M_HtsSaigaiSonshitsu and of M_HtsSaigaiSonkin is used, so both tables
        ''' must exist and hold at least one row or the lookups throw. The detail table may be
        ''' empty; the accumulators then stay zero and the header totals reduce to the
        ''' special-account amounts alone.
        ''' </summary>
        Public Function Calc(UserContext As UserContextData, ds As DataSet) As DataSet

            '行取得
            Dim drSaigaiSonshitsu As DataRow = ds.Tables("M_HtsSaigaiSonshitsu").Rows(0)
            Dim dtSaigaiSonshitsuMeisai As DataTable = ds.Tables("M_HtsSaigaiSonshitsuMeisai")
            Dim drSonkin As DataRow = ds.Tables("M_HtsSaigaiSonkin").Rows(0)

            '計算処理------------------------------------------------------------------------

            ' 年間の各種金額累計
            Dim ShisanMesshitsuGaku As Decimal = 0
            Dim HigaiKaifukuHiyouGaku As Decimal = 0
            Dim HigaiBoshiGaku As Decimal = 0

            Dim SonshitsuGakuTotal As Decimal = 0
            Dim HokenKinOrSongaiBaishoKinGaku As Decimal = 0

            'round1
            Dim drSaigaiSonshitsuMeisai As DataRow

            ' Each detail row's SonshitsuGakuTotal is written first and then read back into the
            ' running sum, so the write must stay ahead of the accumulation. For example, a row
            ' with 100, 20 and 5 gets a total of 125 and adds 125 to SonshitsuGakuTotal.
            For Each drSaigaiSonshitsuMeisai In dtSaigaiSonshitsuMeisai.Rows

                '■■資産滅失金額等内訳■■
                '損失額（内訳）（資産滅失金額）
                '損失額（内訳）（現状回復費用）
                '損失額（内訳）（災害等の発生防止費用）

                ' 後の計算に使用する 各欄の合計額
                drSaigaiSonshitsuMeisai("SonshitsuGakuTotal") = NDec(drSaigaiSonshitsuMeisai("ShisanMesshitsuGaku")) + NDec(drSaigaiSonshitsuMeisai("HigaiKaifukuHiyouGaku")) + NDec(drSaigaiSonshitsuMeisai("HigaiBoshiGaku"))

                '(3)の合計欄
                ShisanMesshitsuGaku += NDec(drSaigaiSonshitsuMeisai("ShisanMesshitsuGaku"))
                HigaiKaifukuHiyouGaku += NDec(drSaigaiSonshitsuMeisai("HigaiKaifukuHiyouGaku"))
                HigaiBoshiGaku += NDec(drSaigaiSonshitsuMeisai("HigaiBoshiGaku"))

                ' 計算に使用する金額の累計
                SonshitsuGakuTotal += NDec(drSaigaiSonshitsuMeisai("SonshitsuGakuTotal"))
                HokenKinOrSongaiBaishoKinGaku += NDec(drSaigaiSonshitsuMeisai("HokenKinOrSongaiBaishoKinGaku"))


            Next

            'round2
            drSaigaiSonshitsu("HigaiKaifukuGakuTokubetsuKanjoGedan") = NDec(drSonkin("KimatsuSaigaiSonshitsuZandaka"))

            'round3
            drSaigaiSonshitsu("TokubetsuKanjoTotalJodan") = NDec(drSaigaiSonshitsu("HigaiKaifukuGakuTokubetsuKanjoJodan"))
            ' Round 3 reads HigaiKaifukuGakuTokubetsuKanjoGedan after round 2 has overwritten it
            ' from the closing balance in M_HtsSaigaiSonkin, so swapping the two rounds would copy
            ' a stale value. Jodan is copied as it stands on the header row.
            drSaigaiSonshitsu("TokubetsuKanjoTotalGedan") = NDec(drSaigaiSonshitsu("HigaiKaifukuGakuTokubetsuKanjoGedan"))

            'round4
            drSaigaiSonshitsu("ShisanMesshitsuGakuTotal") = ShisanMesshitsuGaku
            ' Both special-account amounts are added on top of the detail sum. For example, detail
            ' amounts of 20 and 30 with Jodan 10 and Gedan 5 give 65.
            drSaigaiSonshitsu("HigaiKaifukuHiyouGakuTotal") = HigaiKaifukuHiyouGaku + NDec(drSaigaiSonshitsu("HigaiKaifukuGakuTokubetsuKanjoJodan")) + NDec(drSaigaiSonshitsu("HigaiKaifukuGakuTokubetsuKanjoGedan"))
            drSaigaiSonshitsu("HigaiBoshiGakuTotal") = HigaiBoshiGaku

            'round5
            drSaigaiSonshitsu("SonshitsuGakuTotal") = SonshitsuGakuTotal + NDec(drSaigaiSonshitsu("TokubetsuKanjoTotalJodan")) + NDec(drSaigaiSonshitsu("TokubetsuKanjoTotalGedan"))
            ' The header loss total above adds the same Jodan and Gedan amounts to the detail
            ' totals, so it equals ShisanMesshitsuGakuTotal plus HigaiKaifukuHiyouGakuTotal plus
            ' HigaiBoshiGakuTotal. The insurance or compensation total, by contrast, comes from
            ' the detail rows only.
            drSaigaiSonshitsu("HokenKinOrSongaiBaishoKinTotal") = HokenKinOrSongaiBaishoKinGaku

            ' The caller gets back the same DataSet it passed in, with the detail rows and header
            ' row now updated.
            Return ds
        End Function
    End Class
End Namespace
