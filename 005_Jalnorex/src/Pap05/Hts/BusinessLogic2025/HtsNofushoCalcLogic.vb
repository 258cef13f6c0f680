' Fills the payment-slip amounts of a filing DataSet. Each public entry point reads flag and
' source columns from named tables, writes computed amounts back into those same rows, and returns
' the same DataSet instance it received. CalcControl runs the two summary-sheet calculations on
' row 0 of M_HtsB010Common. The prefectural entry points choose one of four private workers by
' JigyoYoshikiKbn and NofuShinkokuKbn on M_HtsBasicInfo row 0, and the municipal entry point
' chooses one of two workers by NofuShinkokuKbn. Every worker makes two passes: the first computes
' per-office amounts row by row and floors negatives at zero, and the second totals those rows
' into row 0 of M_HtsChihoBasicInfo.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common.Data

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' [機能名]のBusinessLogic
    ''' </summary>
    ''' <remarks>
    ''' [機能名]の計算を集約する
    ''' </remarks>
    <ClassVersion("11.1.0")> _
    Public Class HtsNofushoCalcLogic
        Inherits BusinessLogicBase


#Region "総括票ブロック"

        ''' <summary>
        ''' 計算処理全体
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' 納付書ブロック　納付書計算
            ds = NofushoCalc(userContext, ds)
            ' 納付書抄本計算
            ds = NofushoChihoCalc(userContext, ds)

            ' NofushoCalc writes only the Nofusho* columns and NofushoChihoCalc only the
            ' ChihoNofusho* columns of the same row, and both merely read M_HtsNoufuListMeisai, so
            ' swapping their order gives the same result. The prefectural and municipal
            ' calculations further down are not started from here.
            Return ds
        End Function

        ''' <summary>
        ''' []総括票納税額計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Function NofushoCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Only the first row of M_HtsB010Common is read and written, so the table must hold at
            ' least one row or Rows(0) throws. dataDs refers to that live row, so every assignment
            ' through it changes the caller's DataSet directly.
            Dim dataDs As DataRow = ds.Tables("M_HtsB010Common").Rows(0)

            'B7納付額（本税）免除なし
            If False = NullReplace.NBool(dataDs("NofushoHonzeiKingakuKbn")) Then
                ' Runs only when NofushoHonzeiKingakuKbn reads False. When it is True, the
                ' principal amount already stored is kept and still flows into the total below.
                ' The source is SashihikiNofuDown of the first M_HtsNoufuListMeisai row whose
                ' MeisaiID is '01'. Select returns an array, and the (0) index needs at least one
                ' match, so an exception is raised when no such row exists.
                dataDs("NofushoHonzeiKingaku") = NullReplace.NDec(ds.Tables("M_HtsNoufuListMeisai").Select("MeisaiID='01'")(0)("SashihikiNofuDown"))
            End If

            'B10納付額（合計）
            Dim total As Decimal = NullReplace.NDec(dataDs("NofushoHonzeiKingaku")) _
                                 + NullReplace.NDec(dataDs("NofushoJukazeiKingaku")) _
                                 + NullReplace.NDec(dataDs("NofushoKasanzeiZeigaku")) _
                                 + NullReplace.NDec(dataDs("NofushoRishigaku")) _
                                 + NullReplace.NDec(dataDs("NofushoEntaigaku"))
            ' The total is a plain five-part sum with no floor at zero, unlike the per-office
            ' totals later in this class. Example: NofushoHonzeiKingaku 100000,
            ' NofushoJukazeiKingaku 0, NofushoKasanzeiZeigaku 5000, NofushoRishigaku 0 and
            ' NofushoEntaikin 2000 give NofushoGokeigaku 107000. The sum must come after the step
            ' above because the principal may just have been overwritten there.
            dataDs("NofushoGokeigaku") = total

            ' Returns the same instance that was passed in, with row 0 already updated in place.
            Return ds
        End Function

        ''' <summary>
        ''' []総括票抄本用納税額計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Function NofushoChihoCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Mirrors NofushoCalc on the Chiho-prefixed columns of the same row 0, so the two
            ' methods never overwrite each other's outputs.
            Dim dataDs As DataRow = ds.Tables("M_HtsB010Common").Rows(0)

            'B7納付額（本税）免除なし
            If False = NullReplace.NBool(dataDs("ChihoNofushoHonzeiKingakuKbn")) Then
                ' Same rule as the principal amount in NofushoCalc, but the source is the detail
                ' row whose MeisaiID is '19'. That row must exist, or the (0) index on the empty
                ' Select result throws. When ChihoNofushoHonzeiKingakuKbn is True, the stored
                ' amount is kept.
                dataDs("ChihoNofushoHonzeiKingaku") = NullReplace.NDec(ds.Tables("M_HtsNoufuListMeisai").Select("MeisaiID='19'")(0)("SashihikiNofuDown"))
            End If

            'B10納付額（合計）
            dataDs("ChihoNofushoGokeigaku") = NullReplace.NDec(dataDs("ChihoNofushoHonzeiKingaku")) _
                                            + NullReplace.NDec(dataDs("ChihoNofushoJukazeiKingaku")) _
                                            + NullReplace.NDec(dataDs("ChihoNofushoKasanzeiZeigaku")) _
                                            + NullReplace.NDec(dataDs("ChihoNofushoRishigaku")) _
                                            + NullReplace.NDec(dataDs("ChihoNofushoEntaigaku"))
            ' ChihoNofushoGokeigaku was assigned straight from the five-part sum with no floor.
            ' For example, principal 80000, additional tax 4000 and delinquency 1000, with the
            ' other parts 0, give 85000.
            Return ds
        End Function

#End Region

#Region "道府県民税・事業税"

        ''' <summary>
        ''' 道府県民税　計算
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Function NofushoDofukenCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' JigyoYoshikiKbn on row 0 of M_HtsBasicInfo selects the layout. Only "0" triggers
            ' work here; "1" is handled by NofushoDofukenCalcSono2. For any other value both entry
            ' points return the DataSet unchanged.
            Dim dataDs As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            '事業様式区分 = 「0」の場合
            If NullReplace.NStr(dataDs("JigyoYoshikiKbn")) = "0" Then '納付書用の計算

                '申告区分 = 「予定申告」の場合
                If NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) = 1 Then
                    ' NofuShinkokuKbn is compared numerically with 1. A value of 1 goes to the
                    ' worker over M_HtsYoteiDofuken, which fills the Yotei* summary columns. Any
                    ' other value goes to the worker over M_HtsC06, which fills the Nofu* summary
                    ' columns. Both write row 0 of M_HtsChihoBasicInfo, so that table needs a row.
                    ds = NofushoDofukenCalcYoteiShinkoku(UserContext, ds)
                Else
                    '上記以外（納付月による）の場合で処理が変わるものは、以下のメソッド内で分岐する。
                    ds = NofushoDofukenCalcNotYoteiShinkoku(UserContext, ds)
                End If
            End If

            ' The worker's returned DataSet is the same instance that came in.
            Return ds
        End Function

        ''' <summary>
        ''' 道府県民税　計算　その2
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Function NofushoDofukenCalcSono2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Same dispatch as NofushoDofukenCalc, but keyed on JigyoYoshikiKbn "1" and routed to
            ' the Sono2 workers, whose detail tables carry paired D1/D3 source columns. Because
            ' the two entry points test different values of one field, at most one of them changes
            ' anything for a given dataset.
            Dim dataDs As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

            '事業様式区分 = 「1」の場合
            If NullReplace.NStr(dataDs("JigyoYoshikiKbn")) = "1" Then '納付書用の計算

                '申告区分 = 「予定申告」の場合
                If NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) = 1 Then
                    ' Interim returns use M_HtsYoteiDofukenSono2 and every other filing kind uses
                    ' M_HtsC06Sono2. Both write the same summary columns as their non-Sono2
                    ' counterparts.
                    ds = NofushoDofukenCalcSono2YoteiShinkoku(UserContext, ds)
                Else
                    '上記以外（納付月による）の場合で処理が変わるものは、以下のメソッド内で分岐する。
                    ds = NofushoDofukenCalcSono2NotYoteiShinkoku(UserContext, ds)
                End If
            End If

            ' When JigyoYoshikiKbn is not "1", the DataSet comes back untouched.
            Return ds
        End Function

        ''' <summary>
        '''   道府県民税　計算（道府県民税目が「予定申告」の計算）
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Private Function NofushoDofukenCalcYoteiShinkoku(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Row index for the first pass. For an empty table the bound Rows.Count - 1 is -1, so
            ' the loop body never runs.
            Dim intListCount As Integer
            ' Visual Basic initialises these Decimal accumulators to zero. An empty detail table
            ' therefore still writes zeros into every Yotei* summary column instead of leaving
            ' earlier values in place.
            Dim total_HojinzeiZeiwariGaku As Decimal
            Dim total_KintowariNofuGaku As Decimal
            Dim total_EntaikinGaku As Decimal
            Dim total_NofuTotal As Decimal
            Dim totalShotokuwari As Decimal
            Dim totalFukakatiwari As Decimal
            Dim totalShihonwari As Decimal
            Dim totalShunyuwari As Decimal
            Dim total_NofuJigyoEntaikin As Decimal
            Dim total_NofuJigyoKashoShinkokuKasan As Decimal
            Dim total_NofuJigyoFushinkokuKasan As Decimal
            Dim total_NofuJigyoJukasan As Decimal
            Dim total_NofuJigyoTotal As Decimal
            Dim total_Total As Decimal
            ' The R group keeps two totals: the floored special-tax part alone, and the five-part
            ' business-tax subtotal it belongs to.
            Dim total_NofuJigyoChihohojintokubetsuTotal As Decimal
            Dim total_NofuJigyoChihohojintokubetsu As Decimal

            ' One row per office. Each row is both input (the computed source bases and the
            ' per-tax exemption flags ending in Kbn) and output (the Nofu* amounts and totals
            ' written back into it).
            Dim dt As DataTable = ds.Tables("M_HtsYoteiDofuken")

            ' 道府県民税　計算
            For intListCount = 0 To dt.Rows.Count - 1
                '法人税割額
                '法人税割新 非課税チェックされていない場合
                If NullReplace.NBool(dt.Rows(intListCount)("NofudofuHojinzeiKbn")) Then
                Else
                    '計算結果．調定時法人税割額を設定する
                    dt.Rows(intListCount)("NofudofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("TominzeiNoufuHojinzei"))
                End If
                '法人税割額がマイナスの場合、0を設定する
                If NullReplace.NDec(dt.Rows(intListCount)("NofudofuHojinzei")) < 0 Then
                    ' The floor runs whether or not the amount was just copied, so a negative
                    ' value stored for an exempt office is also replaced with zero.
                    dt.Rows(intListCount)("NofudofuHojinzei") = 0D
                End If

                '均等割額
                '均等割額 非課税チェックされていない場合
                If NullReplace.NBool(dt.Rows(intListCount)("NofudofuKintowariKbn")) Then
                Else
                    '計算結果．調定時均等割金額を設定する
                    dt.Rows(intListCount)("NofudofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("TominzeiKintowariKingaku"))
                End If
                '均等割額がマイナスの場合、0を設定する
                If NullReplace.NDec(dt.Rows(intListCount)("NofudofuKintowari")) < 0 Then
                    ' Same keep-or-copy-then-floor rule as the corporate-tax part, with
                    ' TominzeiKintowariKingaku as the source. Both floors run before NofudofuTotal
                    ' is built, so that sum never contains a negative corporate-tax or per-capita
                    ' part, although NofudofuEntaikin is added as stored.
                    dt.Rows(intListCount)("NofudofuKintowari") = 0
                End If

                'Ｑ．計（納付書．道府県民税額、計（事業場用）） = ３税目分の納付額合計
                dt.Rows(intListCount)("NofudofuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofudofuHojinzei")) _
                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofudofuKintowari")) _
                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofudofuEntaikin"))

                '所得割額
                '事業税所得割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShotokuwariKbn")) Then
                    '計算結果．課税標準額（所得）のほかを設定する
                    dt.Rows(intListCount)("NofuJigyoShotokuwari") = NullReplace.NDec(dt.Rows(intListCount)("ShotokuWarigaku")) _
                                                                  - NullReplace.NDec(dt.Rows(intListCount)("ShuseiJigyozeigaku"))
                End If

                '付加価値割額
                '事業税付加価値割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoFukakatiwariKbn")) Then
                    '所得割額 < 0　の場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) < 0 Then
                        '付加価値割額   = 計算結果．課税標準額（付加価値割）＋所得割額　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = NullReplace.NDec(dt.Rows(intListCount)("FukakachiWarigaku")) _
                                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari"))
                    Else
                        '所得割額 ＞ 0　の場合（付加価値割額 ＞０の場合）
                        '   付加価値割額 = 計算結果．課税標準額（付加価値割）　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = NullReplace.NDec(dt.Rows(intListCount)("FukakachiWarigaku"))
                    End If
                End If

                '資本割額
                '事業税資本割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShihonwariKbn")) Then
                    '付加価値割額 < 0　の場合（資本割額 ＞ 0の場合）
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) < 0 Then
                        '   資本割額   = 計算結果．課税標準額（資本割） ＋ 付加価値割額  　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = NullReplace.NDec(dt.Rows(intListCount)("ShihonWarigaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari"))
                    Else
                        '　付加価値割額 ＞ 0の場合（資本割額 ＞０、マイナスの場合）
                        '    資本割額   = 計算結果．課税標準額（資本割）    　　　　　　　　　　　　

                        dt.Rows(intListCount)("NofuJigyoShihonwari") = NullReplace.NDec(dt.Rows(intListCount)("ShihonWarigaku"))
                    End If
                End If

                '収入割額
                '事業税収入割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShunyuwariKbn")) Then
                    '資本割額 < 0　の場合（収入割額 ＞ 0の場合）
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) < 0 Then
                        '    収入割額   = 計算結果．課税標準額（収入割） ＋ 資本割額  　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = NullReplace.NDec(dt.Rows(intListCount)("ShunyuWarigaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari"))
                    Else
                        '　資本割額 ＞ 0の場合（収入割額 ＞０、マイナスの場合）
                        '    収入割額   = 計算結果．課税標準額（収入割額）　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = NullReplace.NDec(dt.Rows(intListCount)("ShunyuWarigaku"))
                    End If
                End If

                '地方法人特別税／譲渡割額
                '事業税地方税法人特別税　非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuKbn")) Then
                    '収入割額 < 0　の場合（地方法人特別税 ＞0の場合）
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) < 0 Then
                        '地方法人特別税   = 計算結果．地方法人特別税額 ＋ 収入割額  　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = NullReplace.NDec(dt.Rows(intListCount)("ChihoHojinzeiTokubetsuzeigaku")) _
                                                                              + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari"))
                    Else
                        '　収入割額 ＞ 0の場合（地方法人特別税 ＞0、マイナスの場合）
                        '    地方法人特別税   = 計算結果．地方法人特別税額　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = NullReplace.NDec(dt.Rows(intListCount)("ChihoHojinzeiTokubetsuzeigaku"))
                    End If
                End If

                'マイナスの場合「0」をセット
                '所得割額 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) < 0 Then
                    ' These five floors run only after the whole carry chain above. Each step
                    ' reads its predecessor's possibly negative value to pass a shortfall forward,
                    ' so flooring earlier would drop the carry. Example with no exemptions:
                    ' ShotokuWarigaku 100 minus ShuseiJigyozeigaku 300 gives income -200.
                    ' FukakachiWarigaku 150 then gives 150 - 200 = -50, and ShihonWarigaku 80
                    ' gives 80 - 50 = 30. Because 30 is not negative, the revenue part is plain
                    ' ShunyuWarigaku. Only now does the income -200 become 0 here.
                    dt.Rows(intListCount)("NofuJigyoShotokuwari") = 0
                End If
                '付加価値割額 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) < 0 Then
                    ' An exempt component is not recomputed in the chain, so the next component
                    ' checks its stored value. A negative stored value still hands its shortfall
                    ' on before it is floored here.
                    dt.Rows(intListCount)("NofuJigyoFukakatiwari") = 0
                End If
                '資本割額 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) < 0 Then
                    ' A shortfall larger than the later bases is absorbed as far as possible and
                    ' the rest is discarded. With income -500 and value-added, capital, revenue
                    ' and special bases of 100 each, the carries are -400, -300, -200 and -100,
                    ' and every part ends at 0.
                    dt.Rows(intListCount)("NofuJigyoShihonwari") = 0
                End If
                '収入割額 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) < 0 Then
                    ' The revenue part is floored on its own, after its negative value has already
                    ' been added into the special-tax component.
                    dt.Rows(intListCount)("NofuJigyoShunyuwari") = 0
                End If
                '地方法人特別税 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu")) < 0 Then
                    ' The special-tax component ends the chain. A negative value here is the
                    ' shortfall no other base could absorb, and this floor discards it.
                    dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = 0
                End If

                'Ｒ．計（納付書．事業税額、Ｄ．計（事業場用）） 
                dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu"))

                'マイナスの場合　「０」をセット
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal")) < 0 Then
                    ' NofuJigyoChihohojintokubetsuTotal covers only the five floored tax parts.
                    ' The delinquency and the additional amounts are added afterwards in
                    ' NofuJigyoTotal, which has no floor of its own.
                    dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal") = 0D
                End If

                '事業税計
                dt.Rows(intListCount)("NofuJigyoTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoEntaikin")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoKashoshinkokuKasan")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFushinkokuKasan")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoJukasan"))
                '計
                dt.Rows(intListCount)("Total") = NullReplace.NDec(dt.Rows(intListCount)("NofudofuTotal")) + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoTotal"))
            Next

            ' The second pass starts only after every row's values are final. It adds each column
            ' into its running total without filtering, so rows whose amounts were all floored to
            ' zero still count. Example: two offices with NofudofuTotal 30000 and 12000 give
            ' YoteidofuTotal 42000.
            For Each row As DataRow In dt.Rows
                ' Ｓ．計紐付く：法人税割額 = A.計（道府県） Ｂ.均等割額 + E.計（事業税額 ) F.均等割額 + Q.計（納付書送付情報．道府県民税額 、計（事業場用） ） 
                'S.法人税割額
                total_HojinzeiZeiwariGaku += NullReplace.NDec(row("NofudofuHojinzei"))
                'S.均等割額
                total_KintowariNofuGaku += NullReplace.NDec(row("NofudofuKintowari"))
                'S.延滞金
                total_EntaikinGaku += NullReplace.NDec(row("NofudofuEntaikin"))
                'S.計
                total_NofuTotal += NullReplace.NDec(row("NofudofuTotal"))

                'T.課税標準額(所得)
                totalShotokuwari += NullReplace.NDec(row("NofuJigyoShotokuwari"))
                'T.課税標準額(付加価値)
                totalFukakatiwari += NullReplace.NDec(row("NofuJigyoFukakatiwari"))
                'T.課税標準額(資本)
                totalShihonwari += NullReplace.NDec(row("NofuJigyoShihonwari"))
                'T.課税標準額(収入)
                totalShunyuwari += NullReplace.NDec(row("NofuJigyoShunyuwari"))
                'T.延滞金
                total_NofuJigyoEntaikin += NullReplace.NDec(row("NofuJigyoEntaikin"))
                'T.加算金額(虚偽過少申告)
                total_NofuJigyoKashoShinkokuKasan += NullReplace.NDec(row("NofuJigyoKashoshinkokuKasan"))
                'T.加算金額(無申告)
                total_NofuJigyoFushinkokuKasan += NullReplace.NDec(row("NofuJigyoFushinkokuKasan"))
                'T.宥恕
                total_NofuJigyoJukasan += NullReplace.NDec(row("NofuJigyoJukasan"))
                'T.計
                total_NofuJigyoTotal += NullReplace.NDec(row("NofuJigyoTotal"))

                'U.計
                total_Total += NullReplace.NDec(row("Total"))

                'R. 内訳項目：地方法人特別税等に関する税額
                total_NofuJigyoChihohojintokubetsu += NullReplace.NDec(row("NofuJigyoChihohojintokubetsu"))

                'R. 計
                total_NofuJigyoChihohojintokubetsuTotal += NullReplace.NDec(row("NofuJigyoChihohojintokubetsuTotal"))

            Next row

            'S.法人税割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteidofuHojinzei") = total_HojinzeiZeiwariGaku
            'S.均等割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteidofuKintowari") = total_KintowariNofuGaku
            'S.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteidofuEntaikin") = total_EntaikinGaku
            'S.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteidofuTotal") = total_NofuTotal

            'T.課税標準額(所得)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoShotokuwari") = totalShotokuwari
            'T.課税標準額(付加価値)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoFukakatiwari") = totalFukakatiwari
            'T.課税標準額(資本)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoShihonwari") = totalShihonwari
            'T.課税標準額(収入)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoShunyuwari") = totalShunyuwari
            'T.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoEntaikin") = total_NofuJigyoEntaikin
            'T.加算金額(虚偽過少申告)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoKashoshinkokuKasan") = total_NofuJigyoKashoShinkokuKasan
            'T.加算金額(無申告)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoFushinkokuKasan") = total_NofuJigyoFushinkokuKasan
            'T.宥恕
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoJukasan") = total_NofuJigyoJukasan
            'T.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoTotal") = total_NofuJigyoTotal

            'U.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoSumTotal") = total_Total

            'R. 内訳項目：地方法人特別税等に関する税額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoChihohojintokubetsu") = total_NofuJigyoChihohojintokubetsu

            'R. 計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoChihohojintokubetsuTotal") = total_NofuJigyoChihohojintokubetsuTotal

            ' Only the Yotei* columns of M_HtsChihoBasicInfo row 0 received totals. The Nofu*
            ' summary columns filled by the non-interim workers are left as they were.
            Return ds

        End Function

        ''' <summary>
        '''   道府県民税　計算（道府県民税目が「予定申告」の計算）
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Private Function NofushoDofukenCalcSono2YoteiShinkoku(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
            ' Same accumulators and two-pass layout as NofushoDofukenCalcYoteiShinkoku. The
            ' differences are the detail table and the D1/D3 source pairs; the accumulators again
            ' start at zero.
            Dim intListCount As Integer
            Dim total_HojinzeiZeiwariGaku As Decimal
            Dim total_KintowariNofuGaku As Decimal
            Dim total_EntaikinGaku As Decimal
            Dim total_NofuTotal As Decimal
            Dim totalShotokuwari As Decimal
            Dim totalFukakatiwari As Decimal
            Dim totalShihonwari As Decimal
            Dim totalShunyuwari As Decimal
            Dim total_NofuJigyoEntaikin As Decimal
            Dim total_NofuJigyoKashoShinkokuKasan As Decimal
            Dim total_NofuJigyoFushinkokuKasan As Decimal
            Dim total_NofuJigyoJukasan As Decimal
            Dim total_NofuJigyoTotal As Decimal
            Dim total_Total As Decimal
            Dim total_NofuJigyoChihohojintokubetsuTotal As Decimal
            Dim total_NofuJigyoChihohojintokubetsu As Decimal

            ' In the Sono2 table each business-tax base comes as a D1 and a D3 column, and every
            ' rule below adds the pair before using it. For example, D1ShihonWarigaku 400 and
            ' D3ShihonWarigaku 250 act as one capital base of 650. The special-tax source here is
            ' Tokubetsuzeigaku rather than ChihoHojinzeiTokubetsuzeigaku.
            Dim dt As DataTable = ds.Tables("M_HtsYoteiDofukenSono2")

            ' 道府県民税　計算
            For intListCount = 0 To dt.Rows.Count - 1
                '法人税割額
                '法人税割新 非課税チェックされていない場合
                If NullReplace.NBool(dt.Rows(intListCount)("NofudofuHojinzeiKbn")) Then
                Else
                    '計算結果．調定時法人税割額を設定する
                    dt.Rows(intListCount)("NofudofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("TominzeiNoufuHojinzei"))
                End If
                '法人税割額がマイナスの場合、0を設定する
                If NullReplace.NDec(dt.Rows(intListCount)("NofudofuHojinzei")) < 0 Then
                    ' The floor covers both the copied amount and an exempt row's stored amount,
                    ' exactly as in the non-Sono2 interim worker.
                    dt.Rows(intListCount)("NofudofuHojinzei") = 0D
                End If

                '均等割額
                '均等割額 非課税チェックされていない場合
                If NullReplace.NBool(dt.Rows(intListCount)("NofudofuKintowariKbn")) Then
                Else
                    '計算結果．調定時均等割金額を設定する
                    dt.Rows(intListCount)("NofudofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("TominzeiKintowariKingaku"))
                End If
                '均等割額がマイナスの場合、0を設定する
                If NullReplace.NDec(dt.Rows(intListCount)("NofudofuKintowari")) < 0 Then
                    ' The per-capita source is the single TominzeiKintowariKingaku column, not a
                    ' D1/D3 pair, so this residential-tax part matches the non-Sono2 worker line
                    ' for line.
                    dt.Rows(intListCount)("NofudofuKintowari") = 0
                End If

                'Ｑ．計（納付書．道府県民税額、計（事業場用）） = ３税目分の納付額合計
                dt.Rows(intListCount)("NofudofuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofudofuHojinzei")) _
                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofudofuKintowari")) _
                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofudofuEntaikin"))

                '所得割額
                '事業税所得割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShotokuwariKbn")) Then
                    '計算結果．課税標準額（所得）のほかを設定する
                    dt.Rows(intListCount)("NofuJigyoShotokuwari") = NullReplace.NDec(dt.Rows(intListCount)("D1ShotokuWarigaku")) _
                                                                  + NullReplace.NDec(dt.Rows(intListCount)("D3ShotokuWarigaku")) _
                                                                  - NullReplace.NDec(dt.Rows(intListCount)("ShuseiJigyozeigaku"))
                End If

                '付加価値割額
                '事業税付加価値割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoFukakatiwariKbn")) Then
                    '所得割額 < 0　の場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) < 0 Then
                        '付加価値割額   = 計算結果．課税標準額（付加価値割）＋所得割額　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = NullReplace.NDec(dt.Rows(intListCount)("D1FukakachiWarigaku")) _
                                                                       + NullReplace.NDec(dt.Rows(intListCount)("D3FukakachiWarigaku")) _
                                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari"))
                    Else
                        '所得割額 ＞ 0　の場合（付加価値割額 ＞０の場合）
                        '   付加価値割額 = 計算結果．課税標準額（付加価値割）　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = NullReplace.NDec(dt.Rows(intListCount)("D1FukakachiWarigaku")) _
                                                                       + NullReplace.NDec(dt.Rows(intListCount)("D3FukakachiWarigaku"))
                    End If
                End If

                '資本割額
                '事業税資本割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShihonwariKbn")) Then
                    '付加価値割額 < 0　の場合（資本割額 ＞ 0の場合）
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) < 0 Then
                        '   資本割額   = 計算結果．課税標準額（資本割） ＋ 付加価値割額  　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = NullReplace.NDec(dt.Rows(intListCount)("D1ShihonWarigaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("D3ShihonWarigaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari"))
                    Else
                        '　付加価値割額 ＞ 0の場合（資本割額 ＞０、マイナスの場合）
                        '    資本割額   = 計算結果．課税標準額（資本割）    　　　　　　　　　　　　

                        dt.Rows(intListCount)("NofuJigyoShihonwari") = NullReplace.NDec(dt.Rows(intListCount)("D1ShihonWarigaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("D3ShihonWarigaku"))
                    End If
                End If

                '収入割額
                '事業税収入割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShunyuwariKbn")) Then
                    '資本割額 < 0　の場合（収入割額 ＞ 0の場合）
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) < 0 Then
                        '    収入割額   = 計算結果．課税標準額（収入割） ＋ 資本割額  　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = NullReplace.NDec(dt.Rows(intListCount)("D1ShunyuWarigaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("D3ShunyuWarigaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari"))
                    Else
                        '　資本割額 ＞ 0の場合（収入割額 ＞０、マイナスの場合）
                        '    収入割額   = 計算結果．課税標準額（収入割額）　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = NullReplace.NDec(dt.Rows(intListCount)("D1ShunyuWarigaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("D3ShunyuWarigaku"))
                    End If
                End If

                '地方法人特別税／譲渡割額
                '事業税地方税法人特別税　非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuKbn")) Then
                    '収入割額 < 0　の場合（地方法人特別税 ＞0の場合）
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) < 0 Then
                        '地方法人特別税   = 計算結果．地方法人特別税額 ＋ 収入割額  　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = NullReplace.NDec(dt.Rows(intListCount)("Tokubetsuzeigaku")) _
                                                                              + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari"))
                    Else
                        '　収入割額 ＞ 0の場合（地方法人特別税 ＞0、マイナスの場合）
                        '    地方法人特別税   = 計算結果．地方法人特別税額　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = NullReplace.NDec(dt.Rows(intListCount)("Tokubetsuzeigaku"))
                    End If
                End If

                'マイナスの場合「0」をセット
                '所得割額 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) < 0 Then
                    ' The floors are again deferred until after the carry chain. Example:
                    ' D1ShotokuWarigaku 300 plus D3ShotokuWarigaku 100, minus ShuseiJigyozeigaku
                    ' 600, gives income -200. The value-added pair 120 + 30 then gives 150 - 200 =
                    ' -50. The capital pair 50 + 50 gives 100 - 50 = 50, so the revenue pair is
                    ' used unchanged. Here both -200 and -50 end as 0.
                    dt.Rows(intListCount)("NofuJigyoShotokuwari") = 0
                End If
                '付加価値割額 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) < 0 Then
                    ' The value-added part is floored after its shortfall has already been carried
                    ' into the capital part.
                    dt.Rows(intListCount)("NofuJigyoFukakatiwari") = 0
                End If
                '資本割額 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) < 0 Then
                    ' The capital part is floored after any negative value was passed on to the
                    ' revenue part.
                    dt.Rows(intListCount)("NofuJigyoShihonwari") = 0
                End If
                '収入割額 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) < 0 Then
                    ' The revenue part is floored after any negative value was passed on to the
                    ' Tokubetsuzeigaku-based special-tax part.
                    dt.Rows(intListCount)("NofuJigyoShunyuwari") = 0
                End If
                '地方法人特別税 < 0の場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu")) < 0 Then
                    ' This is the last link of the chain; whatever shortfall is still left here is
                    ' discarded.
                    dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = 0
                End If

                'Ｒ．計（納付書．事業税額、Ｄ．計（事業場用）） 
                dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu"))

                'マイナスの場合　「０」をセット
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal")) < 0 Then
                    ' This is the sum of the five floored parts. NofuJigyoTotal then adds the
                    ' delinquency, the two additional amounts and NofuJigyoJukasan as stored, with
                    ' no floor.
                    dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal") = 0D
                End If

                '事業税計
                dt.Rows(intListCount)("NofuJigyoTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoEntaikin")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoKashoshinkokuKasan")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFushinkokuKasan")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoJukasan"))
                '計
                dt.Rows(intListCount)("Total") = NullReplace.NDec(dt.Rows(intListCount)("NofudofuTotal")) + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoTotal"))
            Next

            ' Totals every row of M_HtsYoteiDofukenSono2, including zeroed ones, into the same
            ' Yotei* columns the non-Sono2 interim worker uses.
            For Each row As DataRow In dt.Rows
                ' Ｓ．計紐付く：法人税割額 = A.計（道府県） Ｂ.均等割額 + E.計（事業税額 ) F.均等割額 + Q.計（納付書送付情報．道府県民税額 、計（事業場用） ） 
                'S.法人税割額
                total_HojinzeiZeiwariGaku += NullReplace.NDec(row("NofudofuHojinzei"))
                'S.均等割額
                total_KintowariNofuGaku += NullReplace.NDec(row("NofudofuKintowari"))
                'S.延滞金
                total_EntaikinGaku += NullReplace.NDec(row("NofudofuEntaikin"))
                'S.計
                total_NofuTotal += NullReplace.NDec(row("NofudofuTotal"))

                'T.課税標準額(所得)
                totalShotokuwari += NullReplace.NDec(row("NofuJigyoShotokuwari"))
                'T.課税標準額(付加価値)
                totalFukakatiwari += NullReplace.NDec(row("NofuJigyoFukakatiwari"))
                'T.課税標準額(資本)
                totalShihonwari += NullReplace.NDec(row("NofuJigyoShihonwari"))
                'T.課税標準額(収入)
                totalShunyuwari += NullReplace.NDec(row("NofuJigyoShunyuwari"))
                'T.延滞金
                total_NofuJigyoEntaikin += NullReplace.NDec(row("NofuJigyoEntaikin"))
                'T.加算金額(虚偽過少申告)
                total_NofuJigyoKashoShinkokuKasan += NullReplace.NDec(row("NofuJigyoKashoshinkokuKasan"))
                'T.加算金額(無申告)
                total_NofuJigyoFushinkokuKasan += NullReplace.NDec(row("NofuJigyoFushinkokuKasan"))
                'T.宥恕
                total_NofuJigyoJukasan += NullReplace.NDec(row("NofuJigyoJukasan"))
                'T.計
                total_NofuJigyoTotal += NullReplace.NDec(row("NofuJigyoTotal"))

                'U.計
                total_Total += NullReplace.NDec(row("Total"))

                'R. 内訳項目：地方法人特別税等に関する税額
                total_NofuJigyoChihohojintokubetsu += NullReplace.NDec(row("NofuJigyoChihohojintokubetsu"))

                'R. 計
                total_NofuJigyoChihohojintokubetsuTotal += NullReplace.NDec(row("NofuJigyoChihohojintokubetsuTotal"))

            Next row

            'S.法人税割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteidofuHojinzei") = total_HojinzeiZeiwariGaku
            'S.均等割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteidofuKintowari") = total_KintowariNofuGaku
            'S.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteidofuEntaikin") = total_EntaikinGaku
            'S.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteidofuTotal") = total_NofuTotal

            'T.課税標準額(所得)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoShotokuwari") = totalShotokuwari
            'T.課税標準額(付加価値)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoFukakatiwari") = totalFukakatiwari
            'T.課税標準額(資本)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoShihonwari") = totalShihonwari
            'T.課税標準額(収入)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoShunyuwari") = totalShunyuwari
            'T.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoEntaikin") = total_NofuJigyoEntaikin
            'T.加算金額(虚偽過少申告)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoKashoshinkokuKasan") = total_NofuJigyoKashoShinkokuKasan
            'T.加算金額(無申告)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoFushinkokuKasan") = total_NofuJigyoFushinkokuKasan
            'T.宥恕
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoJukasan") = total_NofuJigyoJukasan
            'T.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoTotal") = total_NofuJigyoTotal

            'U.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoSumTotal") = total_Total

            'R. 内訳項目：地方法人特別税等に関する税額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoChihohojintokubetsu") = total_NofuJigyoChihohojintokubetsu

            'R. 計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiJigyoChihohojintokubetsuTotal") = total_NofuJigyoChihohojintokubetsuTotal

            ' Only the Yotei* columns of M_HtsChihoBasicInfo row 0 were written. They replace
            ' whatever an earlier run of either interim worker stored there.
            Return ds

        End Function

        ''' <summary>
        '''   道府県民税　計算（道府県民税目が「予定申告」以外の計算）
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Private Function NofushoDofukenCalcNotYoteiShinkoku(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Row index. With an empty M_HtsC06, both passes are skipped and zeros go into every
            ' Nofu* summary column.
            Dim intListCount As Integer
            Dim total_NofuJigyoChihohojintokubetsu As Decimal
            Dim total_HojinzeiZeiwariGaku As Decimal
            Dim total_KintowariNofuGaku As Decimal
            Dim total_EntaikinGaku As Decimal
            Dim total_NofuTotal As Decimal
            Dim totalShotokuwari As Decimal
            Dim totalFukakatiwari As Decimal
            Dim totalShihonwari As Decimal
            Dim totalShunyuwari As Decimal
            Dim total_NofuJigyoEntaikin As Decimal
            Dim total_NofuJigyoKashoShinkokuKasan As Decimal
            Dim total_NofuJigyoFushinkokuKasan As Decimal
            Dim total_NofuJigyoJukasan As Decimal
            Dim total_NofuJigyoTotal As Decimal
            Dim total_Total As Decimal
            Dim total_NofuJigyoChihohojintokubetsuTotal As Decimal
            ' Per-row scratch value: MikomiNofuZei minus KintowariNofuKintowariGaku. It is set and
            ' read only inside the non-exempt corporate-tax branch of the current row.
            Dim nofudofuHojinzei As Decimal

            ' Non-interim detail table with one row per office. NofuShinkokuKbn on M_HtsBasicInfo
            ' row 0 is read again for each row and chooses between the deficit rules (value 6) and
            ' the ordinary rules.
            Dim dt As DataTable = ds.Tables("M_HtsC06")

            ' 道府県民税　計算
            For intListCount = 0 To dt.Rows.Count - 1
                '法人税割額
                '法人税割額 掛け目を掛ける前の課税標準額
                '納付書．最終課税標準額 - 均等割調定時法人税割額を超過した額
                '申告区分 = 「１．予定申告」以外の場合
                '法人税割計算
                '法人税割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofudofuHojinzeiKbn")) Then
                    '事業場用．道府県民税．所得割額に対する法人税割額
                    nofudofuHojinzei = NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuZei")) _
                                     - NullReplace.NDec(dt.Rows(intListCount)("KintowariNofuKintowariGaku"))
                    '申告区分 = 「６赤字」法人の場合
                    If NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) = 6 Then
                        ' Deficit filing: the corporate-tax part is only the amount by which
                        ' MikomiNofuZei exceeds the per-capita amount. Example: MikomiNofuZei
                        ' 50000 against KintowariNofuKintowariGaku 70000 gives -20000, so 0 is
                        ' stored. With MikomiNofuZei 90000 the stored part is 20000.
                        If nofudofuHojinzei < 0 Then
                            dt.Rows(intListCount)("NofudofuHojinzei") = 0
                        Else
                            dt.Rows(intListCount)("NofudofuHojinzei") = nofudofuHojinzei
                        End If
                    Else
                        ' Ordinary filing: a negative difference keeps the full
                        ' NofuHojinZeiwariGaku; otherwise the difference is subtracted from it.
                        ' Example: NofuHojinZeiwariGaku 50000 with MikomiNofuZei 30000 and
                        ' KintowariNofuKintowariGaku 20000 gives a difference of 10000 and stores
                        ' 40000. With MikomiNofuZei 15000 the difference is -5000 and 50000 is
                        ' stored.
                        If nofudofuHojinzei < 0 Then
                            '事業場用．法人税割額
                            dt.Rows(intListCount)("NofudofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("NofuHojinZeiwariGaku"))
                        Else
                            '事業場用．法人税割額 - 事業場用．道府県民税．所得割額に対する法人税割額
                            dt.Rows(intListCount)("NofudofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("NofuHojinZeiwariGaku")) - nofudofuHojinzei
                        End If
                    End If
                End If
                'マイナスの場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofudofuHojinzei")) < 0 Then
                    '０をセットする
                    dt.Rows(intListCount)("NofudofuHojinzei") = 0D
                End If

                '均等割額
                '均等割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofudofuKintowariKbn")) Then
                    '申告区分 = 「６赤字」法人の場合
                    If NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) = 6 Then
                        '事業場用．調定時均等割額　＞　事業場用．道府県民税．所得割額に対する均等割額
                        If NullReplace.NDec(dt.Rows(intListCount)("KintowariNofuKintowariGaku")) > _
                           NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuZei")) Then
                            ' In the deficit case the per-capita part is the smaller of the two
                            ' amounts: 70000 against a MikomiNofuZei of 50000 stores 50000, and
                            ' 40000 against 50000 stores 40000. When neither part is exempt and
                            ' both inputs are non-negative, the two deficit parts add up to
                            ' MikomiNofuZei. In the ordinary case below, the per-capita part is
                            ' KintowariNofuKintowariGaku minus MikomiNofuZei; for example, 20000 -
                            ' 30000 = -10000, which is then floored to 0.
                            dt.Rows(intListCount)("NofudofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuZei"))
                        Else
                            '事業場用．調定時均等割額
                            dt.Rows(intListCount)("NofudofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("KintowariNofuKintowariGaku"))
                        End If
                    Else
                        '計算結果．調定時均等割金額 - 事業場用．道府県民税．所得割額に対する法人税割額
                        dt.Rows(intListCount)("NofudofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("KintowariNofuKintowariGaku")) _
                                                                   - NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuZei"))
                    End If
                End If
                'マイナスの場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofudofuKintowari")) < 0 Then
                    '０をセットする
                    dt.Rows(intListCount)("NofudofuKintowari") = 0
                End If

                '合計金額
                dt.Rows(intListCount)("NofudofuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofudofuHojinzei")) _
                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofudofuKintowari")) _
                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofudofuEntaikin"))

                '事業税所得割額
                '申告区分が「６赤字」以外の場合
                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) <> "6" Then
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShotokuwariKbn")) Then
                        '事業場用．所得税割額
                        dt.Rows(intListCount)("NofuJigyoShotokuwari") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoZeiShotokuwariGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShotokuwari") = 0D
                    End If

                    '事業税付加価値割額
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoFukakatiwariKbn")) Then
                        '事業場用．付加価値割額
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoZeiFukakachiGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = 0D
                    End If

                    '事業税資本割額
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShihonwariKbn")) Then
                        '事業場用．資本割額
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoZeiShihonGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = 0D
                    End If

                    '事業税収入割額
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShunyuwariKbn")) Then
                        '事業場用．収入割額
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoZeiShunyuGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = 0D
                    End If

                    '事業税地方法人特別税
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuKbn")) Then
                        '事業場用．差し引き額
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = NullReplace.NDec(dt.Rows(intListCount)("Sashihiki"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = 0D
                    End If
                Else
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShotokuwariKbn")) Then
                        '事業場用．未納付額
                        dt.Rows(intListCount)("NofuJigyoShotokuwari") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoZeiMikomiGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShotokuwari") = 0D
                    End If
                    ' This Else branch runs when the text of NofuShinkokuKbn is "6". Income takes
                    ' NofuJigyoZeiMikomiGaku and the special-tax part takes MikomiNofuGaku. The
                    ' value-added, capital and revenue parts are set to 0 unless exempt, in which
                    ' case their stored values are kept and only floored.
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoFukakatiwariKbn")) Then
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = 0D
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = 0D
                    End If
                    ' The capital part follows the same zero-unless-exempt rule as the value-added
                    ' part.
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShihonwariKbn")) Then
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = 0D
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = 0D
                    End If
                    ' The revenue part follows the same zero-unless-exempt rule, so in this branch
                    ' only income and the special-tax part can be non-zero for a non-exempt row.
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShunyuwariKbn")) Then
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = 0D
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = 0D
                    End If
                    ' The deficit-case special-tax part comes from MikomiNofuGaku, a different
                    ' column from the MikomiNofuZei used for the residential tax above.
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuKbn")) Then
                        '事業場用．未納付額
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = 0D
                    End If
                End If

                '事業税合計
                dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu"))

                'マイナスの場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal")) < 0 Then
                    ' Every part was already floored inside its own branch, and there is no carry
                    ' between components as in the interim workers, so this subtotal is a plain
                    ' sum of non-negative values. For example, income 0, value-added 30000,
                    ' capital 10000, revenue 0 and special tax 5000 give 45000.
                    dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal") = 0D
                End If

                '事業税計
                dt.Rows(intListCount)("NofuJigyoTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoEntaikin")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoKashoshinkokuKasan")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFushinkokuKasan")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoJukasan"))
                '計
                dt.Rows(intListCount)("Total") = NullReplace.NDec(dt.Rows(intListCount)("NofudofuTotal")) + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoTotal"))
            Next

            ' The second pass totals the finished rows into the Nofu* columns of
            ' M_HtsChihoBasicInfo row 0, which mostly reuse the detail column names; the grand
            ' total goes to NofuJigyoSumTotal. The Yotei* columns stay as they were.
            For Each row As DataRow In dt.Rows
                'M34　　B.法人税割額 計（道府県） 
                'C.均等割額 計（道府県）           
                'D.延滞金   計（道府県）                
                'E.計 計（道府県）     

                'M42　  G．課税標準額（所得） 計（事業税額 )
                'G．課税標準額（付加価値）   
                'G．課税標準額（資本）     
                'G．課税標準額（収入割額） 
                'G. 延滞金    
                'G. 加算金額（虚偽過小申告） 
                'G. 加算金額（無申告）   
                'G.宥恕              
                'G.計             
                'Ｈ．計
                total_HojinzeiZeiwariGaku += NullReplace.NDec(row("NofudofuHojinzei"))
                ' Because each row's NofudofuTotal is the plain sum of these three parts, the
                ' total of subtotals equals the sum of the three component totals.
                total_KintowariNofuGaku += NullReplace.NDec(row("NofudofuKintowari"))
                total_EntaikinGaku += NullReplace.NDec(row("NofudofuEntaikin"))
                total_NofuTotal += NullReplace.NDec(row("NofudofuTotal"))

                ' The four base totals hold per-row values already floored at zero, so they cannot
                ' be negative. The delinquency and additional-amount totals are summed as stored.
                totalShotokuwari += NullReplace.NDec(row("NofuJigyoShotokuwari"))
                totalFukakatiwari += NullReplace.NDec(row("NofuJigyoFukakatiwari"))
                totalShihonwari += NullReplace.NDec(row("NofuJigyoShihonwari"))
                totalShunyuwari += NullReplace.NDec(row("NofuJigyoShunyuwari"))
                total_NofuJigyoEntaikin += NullReplace.NDec(row("NofuJigyoEntaikin"))
                total_NofuJigyoKashoShinkokuKasan += NullReplace.NDec(row("NofuJigyoKashoshinkokuKasan"))
                total_NofuJigyoFushinkokuKasan += NullReplace.NDec(row("NofuJigyoFushinkokuKasan"))
                total_NofuJigyoJukasan += NullReplace.NDec(row("NofuJigyoJukasan"))
                ' Each row's NofuJigyoTotal is its floored subtotal plus the four penalty-type
                ' amounts, so this total equals the subtotal total plus those four totals.
                total_NofuJigyoTotal += NullReplace.NDec(row("NofuJigyoTotal"))

                'Ｑ．計
                total_Total += NullReplace.NDec(row("Total"))

                '事業税：地方法人特別税等に関する税額
                total_NofuJigyoChihohojintokubetsu += NullReplace.NDec(row("NofuJigyoChihohojintokubetsu"))

                'Ｒ．計
                total_NofuJigyoChihohojintokubetsuTotal += NullReplace.NDec(row("NofuJigyoChihohojintokubetsuTotal"))

            Next

            'B.法人税割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofudofuHojinzei") = total_HojinzeiZeiwariGaku
            'C.均等割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofudofuKintowari") = total_KintowariNofuGaku
            'D.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofudofuEntaikin") = total_EntaikinGaku
            'E.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofudofuTotal") = total_NofuTotal

            'G.課税標準額（所得)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoShotokuwari") = totalShotokuwari
            'G.課税標準額（付加価値）
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoFukakatiwari") = totalFukakatiwari
            'G.課税標準額（資本） 
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoShihonwari") = totalShihonwari
            'G.課税標準額（収入）  
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoShunyuwari") = totalShunyuwari
            'G.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoEntaikin") = total_NofuJigyoEntaikin
            'G.加算金額(虚偽過少申告)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoKashoshinkokuKasan") = total_NofuJigyoKashoShinkokuKasan
            'G.加算金額(無申告)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoFushinkokuKasan") = total_NofuJigyoFushinkokuKasan
            'G.宥恕
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoJukasan") = total_NofuJigyoJukasan
            'G.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoTotal") = total_NofuJigyoTotal

            'Ｈ.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoSumTotal") = total_Total        'Ｈ

            '地方法人特別税等に係る計算結果に対する項目
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoChihohojintokubetsu") = total_NofuJigyoChihohojintokubetsu

            'Ｉ.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoChihohojintokubetsuTotal") = total_NofuJigyoChihohojintokubetsuTotal


            ' Besides these Nofu* summary columns, the M_HtsC06 detail rows keep the per-office
            ' values written in the first pass.
            Return ds
        End Function

        ''' <summary>
        '''   道府県民税　計算（道府県民税目が「予定申告」以外の計算）
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Private Function NofushoDofukenCalcSono2NotYoteiShinkoku(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Same layout as NofushoDofukenCalcNotYoteiShinkoku. Only the detail table and the
            ' D1/D3 pairs used by the ordinary-case business-tax parts differ.
            Dim intListCount As Integer
            Dim total_NofuJigyoChihohojintokubetsu As Decimal
            Dim total_HojinzeiZeiwariGaku As Decimal
            Dim total_KintowariNofuGaku As Decimal
            Dim total_EntaikinGaku As Decimal
            Dim total_NofuTotal As Decimal
            Dim totalShotokuwari As Decimal
            Dim totalFukakatiwari As Decimal
            Dim totalShihonwari As Decimal
            Dim totalShunyuwari As Decimal
            Dim total_NofuJigyoEntaikin As Decimal
            Dim total_NofuJigyoKashoShinkokuKasan As Decimal
            Dim total_NofuJigyoFushinkokuKasan As Decimal
            Dim total_NofuJigyoJukasan As Decimal
            Dim total_NofuJigyoTotal As Decimal
            Dim total_Total As Decimal
            Dim total_NofuJigyoChihohojintokubetsuTotal As Decimal
            Dim nofudofuHojinzei As Decimal

            ' The residential-tax rules below use single columns, exactly as in the M_HtsC06
            ' worker. Only the ordinary-case business-tax parts read D1/D3 pairs; the deficit case
            ' still reads NofuJigyoZeiMikomiGaku and MikomiNofuGaku.
            Dim dt As DataTable = ds.Tables("M_HtsC06Sono2")

            ' 道府県民税　計算
            For intListCount = 0 To dt.Rows.Count - 1
                '法人税割額
                '法人税割額 掛け目を掛ける前の課税標準額
                '納付書．最終課税標準額 - 均等割調定時法人税割額を超過した額
                '申告区分 = 「１．予定申告」以外の場合
                '法人税割計算
                '法人税割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofudofuHojinzeiKbn")) Then
                    '事業場用．道府県民税．所得割額に対する法人税割額
                    nofudofuHojinzei = NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuZei")) _
                                     - NullReplace.NDec(dt.Rows(intListCount)("KintowariNofuKintowariGaku"))
                    '申告区分 = 「６赤字」法人の場合
                    If NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) = 6 Then
                        ' Same deficit rule as the M_HtsC06 worker: MikomiNofuZei 60000 against a
                        ' per-capita amount of 25000 stores 35000, and against 80000 stores 0.
                        If nofudofuHojinzei < 0 Then
                            dt.Rows(intListCount)("NofudofuHojinzei") = 0
                        Else
                            dt.Rows(intListCount)("NofudofuHojinzei") = nofudofuHojinzei
                        End If
                    Else
                        ' Ordinary filing: NofuHojinZeiwariGaku 70000 with a difference of 35000
                        ' stores 35000. With a negative difference the full 70000 is kept.
                        If nofudofuHojinzei < 0 Then
                            '事業場用．法人税割額
                            dt.Rows(intListCount)("NofudofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("NofuHojinZeiwariGaku"))
                        Else
                            '事業場用．法人税割額 - 事業場用．道府県民税．所得割額に対する法人税割額
                            dt.Rows(intListCount)("NofudofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("NofuHojinZeiwariGaku")) - nofudofuHojinzei
                        End If
                    End If
                End If
                'マイナスの場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofudofuHojinzei")) < 0 Then
                    '０をセットする
                    dt.Rows(intListCount)("NofudofuHojinzei") = 0D
                End If

                '均等割額
                '均等割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofudofuKintowariKbn")) Then
                    '申告区分 = 「６赤字」法人の場合
                    If NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) = 6 Then
                        '事業場用．調定時均等割額　＞　事業場用．道府県民税．所得割額に対する均等割額
                        If NullReplace.NDec(dt.Rows(intListCount)("KintowariNofuKintowariGaku")) > _
                           NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuZei")) Then
                            ' The deficit per-capita part is the smaller of
                            ' KintowariNofuKintowariGaku and MikomiNofuZei; for example, 25000
                            ' against 60000 stores 25000. In the ordinary case it is their
                            ' difference, floored at zero.
                            dt.Rows(intListCount)("NofudofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuZei"))
                        Else
                            '事業場用．調定時均等割額
                            dt.Rows(intListCount)("NofudofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("KintowariNofuKintowariGaku"))
                        End If
                    Else
                        '計算結果．調定時均等割金額 - 事業場用．道府県民税．所得割額に対する法人税割額
                        dt.Rows(intListCount)("NofudofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("KintowariNofuKintowariGaku")) _
                                                                   - NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuZei"))
                    End If
                End If
                'マイナスの場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofudofuKintowari")) < 0 Then
                    '０をセットする
                    dt.Rows(intListCount)("NofudofuKintowari") = 0
                End If

                '合計金額
                dt.Rows(intListCount)("NofudofuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofudofuHojinzei")) _
                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofudofuKintowari")) _
                                                       + NullReplace.NDec(dt.Rows(intListCount)("NofudofuEntaikin"))

                '事業税所得割額
                '申告区分が「６赤字」以外の場合
                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) <> "6" Then
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShotokuwariKbn")) Then
                        '事業場用．所得税割額
                        dt.Rows(intListCount)("NofuJigyoShotokuwari") = NullReplace.NDec(dt.Rows(intListCount)("D1NofuJigyoZeiShotokuwariGaku")) _
                                                                      + NullReplace.NDec(dt.Rows(intListCount)("D3NofuJigyoZeiShotokuwariGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShotokuwari") = 0D
                    End If

                    '事業税付加価値割額
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoFukakatiwariKbn")) Then
                        '事業場用．付加価値割額
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = NullReplace.NDec(dt.Rows(intListCount)("D1NofuJigyoZeiFukakachiGaku")) _
                                                                       + NullReplace.NDec(dt.Rows(intListCount)("D3NofuJigyoZeiFukakachiGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = 0D
                    End If

                    '事業税資本割額
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShihonwariKbn")) Then
                        '事業場用．資本割額
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = NullReplace.NDec(dt.Rows(intListCount)("D1NofuJigyoZeiShihonGaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("D3NofuJigyoZeiShihonGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = 0D
                    End If

                    '事業税収入割額
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShunyuwariKbn")) Then
                        '事業場用．収入割額
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = NullReplace.NDec(dt.Rows(intListCount)("D1NofuJigyoZeiShunyuGaku")) _
                                                                     + NullReplace.NDec(dt.Rows(intListCount)("D3NofuJigyoZeiShunyuGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = 0D
                    End If

                    '事業税地方法人特別税
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuKbn")) Then
                        '事業場用．差し引き額
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = NullReplace.NDec(dt.Rows(intListCount)("Sashihiki"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = 0D
                    End If
                Else
                    '非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShotokuwariKbn")) Then
                        '事業場用．未納付額
                        dt.Rows(intListCount)("NofuJigyoShotokuwari") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoZeiMikomiGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShotokuwari") = 0D
                    End If
                    ' This deficit branch matches the M_HtsC06 worker and uses single columns
                    ' only. By contrast, the ordinary branch above floors each D1 + D3 sum only
                    ' after adding, so D1 500 with D3 -700 gives -200, which is stored as 0 rather
                    ' than 500.
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoFukakatiwariKbn")) Then
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = 0D
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoFukakatiwari") = 0D
                    End If
                    ' The capital part follows the same zero-unless-exempt rule as the value-added
                    ' part.
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShihonwariKbn")) Then
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = 0D
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShihonwari") = 0D
                    End If
                    ' The revenue part follows the same zero-unless-exempt rule.
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoShunyuwariKbn")) Then
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = 0D
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoShunyuwari") = 0D
                    End If
                    ' The special-tax part comes from MikomiNofuGaku and is floored below; exempt
                    ' rows keep their stored value.
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuKbn")) Then
                        '事業場用．未納付額
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = NullReplace.NDec(dt.Rows(intListCount)("MikomiNofuGaku"))
                    End If
                    'マイナスの場合
                    If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu")) < 0 Then
                        '０をセットする
                        dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu") = 0D
                    End If
                End If

                '事業税合計
                dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShotokuwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFukakatiwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShihonwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoShunyuwari")) _
                                                                           + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsu"))

                'マイナスの場合
                If NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal")) < 0 Then
                    ' This is a plain sum of parts already floored inside their branches; the
                    ' non-interim workers have no carry between components.
                    dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal") = 0D
                End If

                '事業税計
                dt.Rows(intListCount)("NofuJigyoTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoChihohojintokubetsuTotal")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoEntaikin")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoKashoshinkokuKasan")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoFushinkokuKasan")) _
                                                        + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoJukasan"))
                '計
                dt.Rows(intListCount)("Total") = NullReplace.NDec(dt.Rows(intListCount)("NofudofuTotal")) + NullReplace.NDec(dt.Rows(intListCount)("NofuJigyoTotal"))
            Next

            ' Totals all rows of M_HtsC06Sono2 into the same Nofu* summary columns the M_HtsC06
            ' worker writes, so whichever worker ran last decides the stored totals.
            For Each row As DataRow In dt.Rows
                'M34　　B.法人税割額 計（道府県） 
                'C.均等割額 計（道府県）           
                'D.延滞金   計（道府県）                
                'E.計 計（道府県）     

                'M42　  G．課税標準額（所得） 計（事業税額 )
                'G．課税標準額（付加価値）   
                'G．課税標準額（資本）     
                'G．課税標準額（収入割額） 
                'G. 延滞金    
                'G. 加算金額（虚偽過小申告） 
                'G. 加算金額（無申告）   
                'G.宥恕              
                'G.計             
                'Ｈ．計
                total_HojinzeiZeiwariGaku += NullReplace.NDec(row("NofudofuHojinzei"))
                ' The subtotal total equals the sum of these residential-tax component totals,
                ' because each row's subtotal is their plain sum.
                total_KintowariNofuGaku += NullReplace.NDec(row("NofudofuKintowari"))
                total_EntaikinGaku += NullReplace.NDec(row("NofudofuEntaikin"))
                total_NofuTotal += NullReplace.NDec(row("NofudofuTotal"))

                ' The four base components were floored per row; the delinquency and additional
                ' amounts are summed as stored.
                totalShotokuwari += NullReplace.NDec(row("NofuJigyoShotokuwari"))
                totalFukakatiwari += NullReplace.NDec(row("NofuJigyoFukakatiwari"))
                totalShihonwari += NullReplace.NDec(row("NofuJigyoShihonwari"))
                totalShunyuwari += NullReplace.NDec(row("NofuJigyoShunyuwari"))
                total_NofuJigyoEntaikin += NullReplace.NDec(row("NofuJigyoEntaikin"))
                total_NofuJigyoKashoShinkokuKasan += NullReplace.NDec(row("NofuJigyoKashoshinkokuKasan"))
                total_NofuJigyoFushinkokuKasan += NullReplace.NDec(row("NofuJigyoFushinkokuKasan"))
                total_NofuJigyoJukasan += NullReplace.NDec(row("NofuJigyoJukasan"))
                total_NofuJigyoTotal += NullReplace.NDec(row("NofuJigyoTotal"))

                'Ｑ．計
                total_Total += NullReplace.NDec(row("Total"))

                '事業税：地方法人特別税等に関する税額
                total_NofuJigyoChihohojintokubetsu += NullReplace.NDec(row("NofuJigyoChihohojintokubetsu"))

                'Ｒ．計
                total_NofuJigyoChihohojintokubetsuTotal += NullReplace.NDec(row("NofuJigyoChihohojintokubetsuTotal"))

            Next

            'B.法人税割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofudofuHojinzei") = total_HojinzeiZeiwariGaku
            'C.均等割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofudofuKintowari") = total_KintowariNofuGaku
            'D.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofudofuEntaikin") = total_EntaikinGaku
            'E.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofudofuTotal") = total_NofuTotal

            'G.課税標準額（所得)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoShotokuwari") = totalShotokuwari
            'G.課税標準額（付加価値）
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoFukakatiwari") = totalFukakatiwari
            'G.課税標準額（資本） 
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoShihonwari") = totalShihonwari
            'G.課税標準額（収入）  
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoShunyuwari") = totalShunyuwari
            'G.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoEntaikin") = total_NofuJigyoEntaikin
            'G.加算金額(虚偽過少申告)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoKashoshinkokuKasan") = total_NofuJigyoKashoShinkokuKasan
            'G.加算金額(無申告)
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoFushinkokuKasan") = total_NofuJigyoFushinkokuKasan
            'G.宥恕
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoJukasan") = total_NofuJigyoJukasan
            'G.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoTotal") = total_NofuJigyoTotal

            'Ｈ.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoSumTotal") = total_Total        'Ｈ

            '地方法人特別税等に係る計算結果に対する項目
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoChihohojintokubetsu") = total_NofuJigyoChihohojintokubetsu

            'Ｉ.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuJigyoChihohojintokubetsuTotal") = total_NofuJigyoChihohojintokubetsuTotal


            ' Writes went only to the M_HtsC06Sono2 rows and the Nofu* columns of
            ' M_HtsChihoBasicInfo row 0.
            Return ds
        End Function

#End Region

#Region "市町村民税"

        ''' <summary>
        ''' 計算処理全体
        ''' </summary>
        ''' <param name="UserContext">ユーザコンテキスト情報</param>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Function NofushoShichosonCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            '申告区分 = 「予定申告」の場合
            If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) = "1" Then
                ' Here NofuShinkokuKbn is compared as text with "1", while the prefectural entry
                ' points compare its numeric value. The interim worker reads M_HtsC20x03 and fills
                ' Yotei* columns; the other reads M_HtsC20Meisai and fills Nofu* columns. There is
                ' no JigyoYoshikiKbn test, so one of the two always runs.
                ds = NofushoShichosonCalcYoteiShinkoku(ds)

            Else
                '上記以外（納付月による）の場合で処理が変わるものは、以下のメソッド内で分岐する。
                ds = NofushoShichosonCalcNotYoteiShinkoku(ds)
            End If

            ' Returns the same DataSet instance, now updated by the selected worker.
            Return ds
        End Function

        ''' <summary>
        '''   市町村民税計
        ''' </summary>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Private Function NofushoShichosonCalcYoteiShinkoku(ByVal ds As DataSet) As DataSet

            ' Row index for M_HtsC20x03. An empty table skips both passes, and zero totals are
            ' written.
            Dim intListCount As Integer
            ' These accumulators start at zero. totalShichosonGaku collects NofuKingaku, a stored
            ' amount this worker never computes.
            Dim totalHojinzeiZeiwariGaku As Decimal
            Dim totalKintowariNofuGaku As Decimal
            Dim totalEntaikin As Decimal
            Dim totalShichosonGaku As Decimal
            Dim total_NofuTotal As Decimal

            ' Municipal interim detail table. NofuChienkin and NofuKingaku are read as stored;
            ' only the corporate-tax and per-capita parts are computed.
            Dim dt As DataTable = ds.Tables("M_HtsC20x03")

            ' Per row, a non-exempt row copies HojinzeiGaku and KintoWarigakuKingakuTekiyou, while
            ' an exempt row keeps its entered values. Both parts are then floored at zero.
            For intListCount = 0 To dt.Rows.Count - 1
                '法人税割額
                '非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuHojinzeiKbn")) Then
                    '市町村民税．法人税割額
                    dt.Rows(intListCount)("NofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("HojinzeiGaku"))
                End If
                '法人税割額がマイナスの場合、0を設定する
                If NullReplace.NDec(dt.Rows(intListCount)("NofuHojinzei")) < 0 Then
                    ' The floor also covers an exempt row's entered amount.
                    dt.Rows(intListCount)("NofuHojinzei") = 0D
                End If

                '均等割額
                '均等割額 非課税チェックされていない場合
                If Not NullReplace.NBool(dt.Rows(intListCount)("NofuKintowariKbn")) Then
                    '計算結果．均等割金額のほかを設定する
                    dt.Rows(intListCount)("NofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("KintoWarigakuKingakuTekiyou"))
                End If
                '均等割額がマイナスの場合、0を設定する
                If NullReplace.NDec(dt.Rows(intListCount)("NofuKintowari")) < 0 Then
                    ' After this floor, NofuTotal adds four parts, two of them unfloored. For
                    ' example, corporate 12000, per-capita 50000, delinquency 0 and NofuKingaku
                    ' 3000 give 65000.
                    dt.Rows(intListCount)("NofuKintowari") = 0
                End If

                '合計金額
                '金額を計算
                dt.Rows(intListCount)("NofuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuHojinzei")) _
                                                   + NullReplace.NDec(dt.Rows(intListCount)("NofuKintowari")) _
                                                   + NullReplace.NDec(dt.Rows(intListCount)("NofuChienkin")) _
                                                   + NullReplace.NDec(dt.Rows(intListCount)("NofuKingaku"))
            Next

            '合計行に計算された値を設定する
            '法人税割額
            '均等割額
            '延滞金
            '事業場用での市町村民税の合計額
            '計
            For Each row As DataRow In dt.Rows

                ' S.計項目は　市町村民税（法人税割＋均等割＋延滞金）＋事業税額（所得割＋付加価値割＋資本割＋収入割＋延滞金）＋
                '            納付書送付情報．延滞金額（道府県民税額）に紐つく
                'S.法人税割額
                totalHojinzeiZeiwariGaku += NullReplace.NDec(row("NofuHojinzei"))
                'S.均等割額
                totalKintowariNofuGaku += NullReplace.NDec(row("NofuKintowari"))
                'S.延滞金
                totalEntaikin += NullReplace.NDec(row("NofuChienkin"))
                'S.計
                totalShichosonGaku += NullReplace.NDec(row("NofuKingaku"))

                'S.計
                total_NofuTotal += NullReplace.NDec(row("NofuTotal"))

            Next row

            'S.法人税割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiShichosonHojinzei") = totalHojinzeiZeiwariGaku
            'S.均等割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiShichosonKintowari") = totalKintowariNofuGaku
            'S.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiShichosonEntaikin") = totalEntaikin

            'T.市町村民税額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiShichosonKingaku") = totalShichosonGaku
            'T.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YoteiShichosonTotal") = total_NofuTotal


            ' Only the Yotei* municipal columns of M_HtsChihoBasicInfo row 0 were written.
            Return ds

        End Function

        ''' <summary>
        '''   市町村民税計
        ''' </summary>
        ''' <param name="ds">処理対象データセット</param>
        ''' <returns>計算後dataset</returns>
        ''' <remarks>
        ''' </remarks>
        Private Function NofushoShichosonCalcNotYoteiShinkoku(ByVal ds As DataSet) As DataSet

            ' Row index for M_HtsC20Meisai. With no rows, zeros go into every Nofu* municipal
            ' summary column.
            Dim intListCount As Integer
            Dim totalHojinzeiZeiwariGaku As Decimal
            Dim totalKintowariNofuGaku As Decimal
            Dim totalEntaikin As Decimal
            Dim totalShichosonGaku As Decimal
            Dim total_NofuTotal As Decimal
            ' Recomputed at the top of each row before any branch, so it never carries over
            ' between offices. Both the deficit and the ordinary corporate-tax rules read it.
            Dim srcval_03 As Decimal        '市町村民税 （納付書項目：納付書．未納付額 - 均等割．調定時法人税割額の内未納付額に対する額）

            ' Municipal non-interim detail table. NofuShinkokuKbn on M_HtsBasicInfo row 0 is read
            ' numerically for each row to choose the deficit (6) or ordinary rules.
            Dim dt As DataTable = ds.Tables("M_HtsC20Meisai")

            ' The rules match the prefectural non-interim workers, with NofuShichosonMikomiZei and
            ' KintoNofuHojinZeiwariGaku in place of MikomiNofuZei and KintowariNofuKintowariGaku.
            ' Ordinary example: NofuHojinZeiwariGaku 40000, NofuShichosonMikomiZei 25000 and
            ' KintoNofuHojinZeiwariGaku 20000 give srcval_03 5000 and a corporate part of 35000.
            ' The per-capita part is 20000 - 25000 = -5000, which is floored to 0.
            For intListCount = 0 To dt.Rows.Count - 1

                '計算用一時変数を作成　納付査定画面　市町村民税　(納付書項目：納付書．未納付額 - 均等割．調定時法人税割額の内未納付額に対する額)
                srcval_03 = NullReplace.NDec(dt.Rows(intListCount)("NofuShichosonMikomiZei")) _
                           - NullReplace.NDec(dt.Rows(intListCount)("KintoNofuHojinZeiwariGaku"))      '未納付額

                '納付書．申告区分　が　６：赤字　の 納付額　計算をする
                If (NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("NofuShinkokuKbn")) = 6) Then

                    '法人税割額　非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuHojinzeiKbn")) Then
                        '計算領域1：法人税割額の計算
                        '計算用一時変数 < 0　の場合
                        If srcval_03 < 0 Then
                            '市町村民税．法人税割額　に　０を設定する
                            dt.Rows(intListCount)("NofuHojinzei") = 0
                        Else
                            '計算用一時変数 >= 0　の場合
                            '   市町村民税．法人税割額 = 計算．未納付額 - 均等割．調定時法人税割額の内未納付額に対する額　　　　　　　　　　　　
                            dt.Rows(intListCount)("NofuHojinzei") = srcval_03
                        End If
                    End If

                    '均等割額　非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuKintowariKbn")) Then
                        '計算領域2：均等割額の計算
                        '「納付額査定画面」．均等割．調定時法人税割額の内未納付額に対する額 - 未納付額 > 0　の場合
                        If NullReplace.NDec(dt.Rows(intListCount)("KintoNofuHojinZeiwariGaku")) > _
                           NullReplace.NDec(dt.Rows(intListCount)("NofuShichosonMikomiZei")) Then
                            '   市町村民税．均等割額   = 計算．未納付額　　　　　　　　　　　　
                            dt.Rows(intListCount)("NofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("NofuShichosonMikomiZei"))
                        Else
                            '   市町村民税．均等割額   = 「納付額査定画面」．均等割．調定時法人税割額の内未納付額に対する額　　　　　　　　　　　　
                            dt.Rows(intListCount)("NofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("KintoNofuHojinZeiwariGaku"))
                        End If
                    End If
                Else
                    '計算領域1：法人税割額の計算
                    '法人税割額　非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuHojinzeiKbn")) Then
                        '未納付額 - 計算結果．調定時法人税割額の内未納付額に対する額　＜　０　の場合
                        If srcval_03 < 0 Then
                            '   市町村民税．法人税割額   = 計算結果．法人税割額　　　　　　　　　　　　
                            dt.Rows(intListCount)("NofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("NofuHojinZeiwariGaku"))
                        Else
                            '   市町村民税．法人税割額   = 計算結果．法人税割額 - （未納付額 - 計算結果．調定時法人税割額の内未納付額に対する額）　　　　　　　　　　　　
                            dt.Rows(intListCount)("NofuHojinzei") = NullReplace.NDec(dt.Rows(intListCount)("NofuHojinZeiwariGaku")) - srcval_03
                        End If
                    End If

                    '計算領域2：均等割額の計算
                    '均等割額　非課税チェックされていない場合
                    If Not NullReplace.NBool(dt.Rows(intListCount)("NofuKintowariKbn")) Then
                        '   市町村民税．均等割額   = 計算結果．調定時法人税割額の内未納付額に対する額　－　未納付額　　　　　　　　　　　　
                        dt.Rows(intListCount)("NofuKintowari") = NullReplace.NDec(dt.Rows(intListCount)("KintoNofuHojinZeiwariGaku")) _
                                                               - NullReplace.NDec(dt.Rows(intListCount)("NofuShichosonMikomiZei"))
                    End If
                End If

                '法人税割額
                'マイナスの場合「0」をセット
                If NullReplace.NDec(dt.Rows(intListCount)("NofuHojinzei")) < 0 Then
                    ' Deficit-case values are floored here too. For example,
                    ' NofuShichosonMikomiZei -3000 with a per-capita amount of 5000 makes
                    ' srcval_03 -8000 and the corporate part 0. The per-capita part becomes -3000
                    ' and is set to 0 below.
                    dt.Rows(intListCount)("NofuHojinzei") = 0
                End If

                '均等割額
                'マイナスの場合「0」をセット
                If NullReplace.NDec(dt.Rows(intListCount)("NofuKintowari")) < 0 Then
                    ' Per-capita floor. The ordinary rule above gives a negative value whenever
                    ' NofuShichosonMikomiZei exceeds KintoNofuHojinZeiwariGaku.
                    dt.Rows(intListCount)("NofuKintowari") = 0
                End If

                '合計金額を計算
                dt.Rows(intListCount)("NofuTotal") = NullReplace.NDec(dt.Rows(intListCount)("NofuHojinzei")) _
                                                 + NullReplace.NDec(dt.Rows(intListCount)("NofuKintowari")) _
                                                 + NullReplace.NDec(dt.Rows(intListCount)("NofuChienkin")) _
                                                 + NullReplace.NDec(dt.Rows(intListCount)("NofuKingaku"))
            Next


            '計行に計算された値を設定する
            '法人税割額
            '均等割額
            '延滞金
            '計
            For Each row As DataRow In dt.Rows
                'S.計項目は 市町村民税（法人税割額＋均等割額＋延滞金）に紐つく
                'S.法人税割額
                totalHojinzeiZeiwariGaku += NullReplace.NDec(row("NofuHojinzei"))
                'S.均等割額
                totalKintowariNofuGaku += NullReplace.NDec(row("NofuKintowari"))
                'S.延滞金
                totalEntaikin += NullReplace.NDec(row("NofuChienkin"))
                'S.金額
                totalShichosonGaku += NullReplace.NDec(row("NofuKingaku"))

                'S.計
                total_NofuTotal += NullReplace.NDec(row("NofuTotal"))

            Next row

            'S.法人税割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuShichosonHojinzei") = totalHojinzeiZeiwariGaku
            'S.均等割額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuShichosonKintowari") = totalKintowariNofuGaku
            'S.延滞金
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuShichosonEntaikin") = totalEntaikin
            'S.金額
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuShichosonKingaku") = totalShichosonGaku
            'S.計
            ds.Tables("M_HtsChihoBasicInfo").Rows(0)("NofuShichosonTotal") = total_NofuTotal

            ' Only the Nofu* municipal columns of M_HtsChihoBasicInfo row 0 were written; the
            ' Yotei* ones set by the interim worker remain as they were.
            Return ds
        End Function

#End Region

    End Class

End Namespace
