' Drives the full return calculation over one DataSet, assigning each step's returned DataSet back
' to ds so that the next step receives it. The other-information step runs first. Office and
' apportionment steps follow only when office rows exist. Then the corporate-tax chain runs,
' followed by the local-tax chain. Next come the payment amount lists and payment slips, then the
' reserve, loss carryforward, statement and special credit steps. The limit check runs last, so it
' receives every computed figure.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.Data2025

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
<ClassVersion("10.0.0")>
Public Class HtsAllCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' イベントメソッドから呼ばれる
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="ds"></param>
    ''' <returns>
    ''' 申告書
    ''' </returns>
    ''' <remarks>リストに再集計を行う処理は書かない</remarks>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' TyukanShihonkinCalc's return value is not assigned, so its effect reaches later steps
        ' only through the DataSet object it was handed; the same instance is reused for the
        ' reserve and loss steps near the end.
        Dim logicOther As HtsOtherCalcLogic
        Dim ChihoNoLimitCheckCalcLogic As HtsAllChihoNoLimitCheckCalcLogic
        Dim HojinNoLimitCheckCalcLogic As HtsAllHojinNoLimitCheckCalcLogic

        'その他情報テーブル作成
        logicOther = New HtsOtherCalcLogic()

        '中間納付資本金
        logicOther.TyukanShihonkinCalc(UserContext, ds)

        '事業所情報がある場合は事業所計算と分割計算を行う
        If ds.Tables("M_HtsJigyoshoInfo").Rows.Count <> 0 Then
            ' Reached only when M_HtsJigyoshoInfo has at least one row; that table must exist in
            ' ds, because Tables with an unknown name gives Nothing and reading Rows would then
            ' throw.
            Dim LogicHtsJigyoshoCalcLogic As New HtsJigyoshoCalcLogic
            ds = LogicHtsJigyoshoCalcLogic.CalcControl(UserContext, ds)
            Dim LogicHtsJigyoshoBunkatsuCalcLogic As New HtsJigyoshoBunkatsuCalcLogic
            ds = LogicHtsJigyoshoBunkatsuCalcLogic.KenBunkatsuCalc(UserContext, ds)
            ds = LogicHtsJigyoshoBunkatsuCalcLogic.ShiBunkatsuCalc(UserContext, ds)
        End If

        '<!-- ■リミットCHECK法人計算 -->
        HojinNoLimitCheckCalcLogic = New HtsAllHojinNoLimitCheckCalcLogic()
        ' The corporate chain runs before the local chain, so the local steps receive a DataSet
        ' that already holds the corporate results.
        ds = HojinNoLimitCheckCalcLogic.CalcControl(UserContext, ds)

        '<!-- ■リミットCHECK地方計算 -->
        ChihoNoLimitCheckCalcLogic = New HtsAllChihoNoLimitCheckCalcLogic()
        ds = ChihoNoLimitCheckCalcLogic.CalcControl(UserContext, ds)

        '計算（納付書）
        '！※以下の納付額に関する計算は全てのCALCの最後に行うこと。 (理由：合計金額を求めるので、他の入力部の計算結果を利用しているため) ！※

        Dim NofugakuCalcLogic As HtsNofugakuCalcLogic = New HtsNofugakuCalcLogic()
        ds = NofugakuCalcLogic.JigyoListCalc(UserContext, ds)

        'ver24追加
        ds = NofugakuCalcLogic.JigyoListCalcSono2(UserContext, ds)

        ' ShityoListCalc follows both JigyoList steps and precedes NofuListCalc, which therefore
        ' receives the results of all three list steps.
        ds = NofugakuCalcLogic.ShityoListCalc(UserContext, ds)
        '計算（納付額一覧）

        ds = NofugakuCalcLogic.NofuListCalc(UserContext, ds)

        Dim logicNofusho As HtsNofushoCalcLogic = New HtsNofushoCalcLogic()
        '計算（納付書）
        ds = logicNofusho.NofushoCalc(UserContext, ds)

        '計算（納付書　地方計算）
        ds = logicNofusho.NofushoChihoCalc(UserContext, ds)

        '計算（納付書　道府県民税)
        ds = logicNofusho.NofushoDofukenCalc(UserContext, ds)
        '計算（納付書　道府県民税その2）
        ds = logicNofusho.NofushoDofukenCalcSono2(UserContext, ds)
        '計算（納付書　市町村民税)
        ds = logicNofusho.NofushoShichosonCalc(UserContext, ds)

        '納税充当金
        ds = logicOther.NozeiJutoKuriireCalc1(UserContext, ds)
        ds = logicOther.NozeiJutoKuriireCalc2(UserContext, ds, False)
        '欠損金繰越及び欠損金の控除額
        ds = logicOther.KenzanCalc(UserContext, ds)

        '計算（納税事業納付税額）
        Dim logicNofuzei As New HtsNofuzeigakuCalcLogic
        ds = logicNofuzei.CalcBeppyo(UserContext, ds)

        '計算（申告書別表７（１）　特別税額控除）
        Dim logicTokubetsuKojo As New HtsTokubetsuKojoCalcLogic
        ds = logicTokubetsuKojo.Calc(UserContext, ds)

        '<!-- 計算　リミットチェック -->
        Dim LimitCheckLogic As New HtsLimitCheckLogic
        'リミットチェック
        ds = LimitCheckLogic.HtsAllLimitCheck(UserContext, ds)

        ' The returned reference is whatever the limit check returned, which need not be the
        ' object passed in, so callers should use this value.
        Return ds
    End Function

End Class
End Namespace
