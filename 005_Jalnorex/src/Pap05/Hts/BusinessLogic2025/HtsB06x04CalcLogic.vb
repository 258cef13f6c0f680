' Recomputes foreign tax credit figures for each detail row of M_HtsB06x04Meisai, then rolls them
' up into the master row of M_HtsB06x04. For each row, the paid and deemed tax amounts become
' net-of-deduction values and then a capped creditable amount. That amount is split into paid and
' deemed parts, compared with the entered ForeignIdo amounts to get shortfall and excess
' adjustments, and finally converted to yen. Each step reads fields written by earlier steps in
' the same row, so the order must stay as it is. A field guarded by a Kbn flag is recomputed only
' when that flag is not set and keeps its stored value otherwise.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Ui
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' HtsB06x04CalcLogicの処理を記述します 
    ''' </summary>
    <ClassVersionAttribute("10.1.1")>
    Public Class HtsB06x04CalcLogic
        Inherits BusinessLogicBase

#Region "Interface"

        ''' <summary>
        ''' 画面から呼ばれる公開メソッドです。DataSetの内容をもとに再計算を行います.
        ''' </summary>
        ''' <param name="userContext">ユーザコンテキスト</param>
        ''' <param name="ds">DataSet</param>
        ''' <returns>計算結果をセットした DataSet</returns>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            '計算処理
            ds = Calc(userContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' 別表から呼ばれる公開メソッドです。DataSetの内容を引数に渡されたオブジェクトに反映します.
        ''' </summary>
        ''' <param name="userContext">ユーザコンテキスト</param>
        ''' <param name="ds">データ</param>
        ''' <returns>処理後のデータセット</returns>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            '計算処理
            ds = Calc(userContext, ds)

            ' CalcBeppyo performs exactly the same calculation as CalcControl; the returned
            ' DataSet is the instance Calc changed in place.
            Return ds
        End Function

#End Region

#Region "Private"

        ''' <summary>
        ''' 計算処理を行います.
        ''' </summary>
        ''' <param name="userContext">ユーザコンテキスト</param>
        ''' <param name="ds">データ</param>
        ''' <returns>処理後のデータセット</returns>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            '法第 69 条第 17 項第２項により控除する所得税及び外国所得税の額に関する明細書
            Dim masterRow As DataRow = ds.Tables("M_HtsB06x04").Rows(0)

            '登録分メインテーブルレコード
            For Each meisaiRow As DataRow In ds.Tables("M_HtsB06x04Meisai").Rows

                '納付公租公課等（Ｂ／Ｓ）の金額（税率）
                If Not NullReplace.NBool(meisaiRow.Item("NofuForeignZeigakuKbn")) Then
                    '区分が"0"の時
                    meisaiRow.Item("NofuForeignZeigaku") = Math.RoundDown( _
                    NullReplace.NDec(meisaiRow.Item("NofuForeignKazeiHyojun")) _
                    * Math.Divide(NullReplace.NDec(meisaiRow.Item("NofuForeignZeiritsu")), 100, 10), 2)
                End If

                ' Net paid tax is the tax amount less its deduction. With NofuForeignZeigakuKbn
                ' not set, a base of 10,000 at rate 10 gives Divide(10, 100, 10) = 0.1 and a tax
                ' of 1,000.00, rounded down to two places. A deduction of 1,200 makes the net
                ' -200, which the next check lifts to 0.
                meisaiRow.Item("NofuForeignNofuZeigaku") = _
                    NullReplace.NDec(meisaiRow.Item("NofuForeignZeigaku")) _
                  - NullReplace.NDec(meisaiRow.Item("NofuForeignZeigakuKojo"))

                'マイナスの場合は"0"を設定
                If NullReplace.NDec(meisaiRow.Item("NofuForeignNofuZeigaku")) < 0 Then
                    meisaiRow.Item("NofuForeignNofuZeigaku") = 0
                End If

                '見なされる納付公租公課等（Ｂ／Ｓ以外）の金額（税率）
                If Not NullReplace.NBool(meisaiRow.Item("MinashiForeignZeigakuKbn")) Then
                    '区分が"0"の時
                    meisaiRow.Item("MinashiForeignZeigaku") = Math.RoundDown( _
                    NullReplace.NDec(meisaiRow.Item("MinashiForeignKaziHyojun")) _
                    * Math.Divide(NullReplace.NDec(meisaiRow.Item("MinashiForeignZeiritsu")), 100, 10), 2)
                End If

                ' This is the same net calculation for the deemed portion, using
                ' MinashiForeignKaziHyojun as the base; it also floors at 0 below.
                meisaiRow.Item("MinashiForeignNofuZeigaku") = _
                    NullReplace.NDec(meisaiRow.Item("MinashiForeignZeigaku")) _
                  - NullReplace.NDec(meisaiRow.Item("MinashiForeignZeigakuKojo"))

                'マイナスの場合は"0"を設定
                If NullReplace.NDec(meisaiRow.Item("MinashiForeignNofuZeigaku")) < 0 Then
                    meisaiRow.Item("MinashiForeignNofuZeigaku") = 0
                End If

                '見なされる納付外国法人税額
                meisaiRow.Item("MinashiForeignHojinZeigaku") = _
                    NullReplace.NDec(meisaiRow.Item("MinashiForeignNofuZeigaku")) _
                  - NullReplace.NDec(meisaiRow.Item("NofuForeignNofuZeigaku"))

                'マイナスの場合は"0"を設定
                If NullReplace.NDec(meisaiRow.Item("MinashiForeignHojinZeigaku")) < 0 Then
                    ' Only the excess of the deemed net over the paid net counts as deemed
                    ' corporate tax: a deemed net of 1,500 and a paid net of 1,000 give 500, while
                    ' a paid net above the deemed net ends at 0 here.
                    meisaiRow.Item("MinashiForeignHojinZeigaku") = 0
                End If

                '実際に納付すべき額と見なされる額の合計
                meisaiRow.Item("KojoTaishoForeignHojinZeigaku") = _
                    NullReplace.NDec(meisaiRow.Item("NofuForeignNofuZeigaku")) _
                  + NullReplace.NDec(meisaiRow.Item("MinashiForeignHojinZeigaku"))

                ' When KojoTaishoForeignKojoHojinzeiGakuKbn is set, the stored creditable amount
                ' is kept. Otherwise it is the smaller of the paid-plus-deemed total and 35% of a
                ' base, rounded down to two places. The paid base is used when the deemed base is
                ' zero or negative, so a total of 2,000 against a base of 5,000 gives min(2,000,
                ' 1,750.00) = 1,750.00.
                If Not NullReplace.NBool(meisaiRow.Item("KojoTaishoForeignKojoHojinzeiGakuKbn")) Then
                    If NullReplace.NDec(meisaiRow.Item("MinashiForeignKaziHyojun")) <= 0 Then
                        '控除所得税額の額の合計と(Ｂ)×35%を比較し、少い方の金額
                        meisaiRow.Item("KojoTaishoForeignKojoHojinzeiGaku") = _
                            System.Math.Min(NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignHojinZeigaku")), _
                                Math.RoundDown(NullReplace.NDec(meisaiRow.Item("NofuForeignKazeiHyojun")) _
                              * 0.35D, 2))
                    Else
                        meisaiRow.Item("KojoTaishoForeignKojoHojinzeiGaku") = _
                            System.Math.Min(NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignHojinZeigaku")), _
                                Math.RoundDown(NullReplace.NDec(meisaiRow.Item("MinashiForeignKaziHyojun")) _
                          * 0.35D, 2))
                    End If
                End If

                '控除対象外国法人税額（納付分）
                meisaiRow.Item("KojoTaishoForeignNofuDown") = _
                System.Math.Min(NullReplace.NDec(meisaiRow.Item("NofuForeignNofuZeigaku")), _
                         NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignKojoHojinzeiGaku")))

                '控除対象外国法人税額(みなし分)
                meisaiRow.Item("KojoTaishoForeignMinashiDown") = _
                    NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignKojoHojinzeiGaku")) _
                  - NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignNofuDown"))

                '【借方】外国源泉税等の額で益金の額に算入した金額
                'マイナスの場合は"0"を設定
                '変更後
                If Decimal.Zero < NullReplace.NDec(meisaiRow.Item("ForeignIdoNofuZogenKingaku")) Then
                    ' The creditable amount has just been split: the paid part is the smaller of
                    ' the paid net and the creditable amount, and the deemed part is the rest, so
                    ' 1,000 and 1,750 give 1,000 and 750. Here a positive
                    ' ForeignIdoNofuZogenKingaku that is not above the paid part gives the
                    ' shortfall: a paid part of 1,000 and an amount of 300 give Calc1Down 700.
                    If NullReplace.NDec(meisaiRow.Item("ForeignIdoNofuZogenKingaku")) <= _
                       NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignNofuDown")) Then
                        '計画の額 ー 変更の額
                        meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc1Down") = _
                            NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignNofuDown")) _
                          - NullReplace.NDec(meisaiRow.Item("ForeignIdoNofuZogenKingaku"))
                    Else
                        ' An amount above the paid part leaves Calc1Down at 0 and is handled as an
                        ' excess below.
                        meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc1Down") = Decimal.Zero
                    End If
                Else
                    ' A zero or negative amount produces no adjustment in either column.
                    meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc1Down") = Decimal.Zero
                End If
                '変更後－変更前計画の額
                ' マイナスの場合は"0"を設定
                If Decimal.Zero < NullReplace.NDec(meisaiRow.Item("ForeignIdoNofuZogenKingaku")) Then
                    If NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignNofuDown")) < _
                          NullReplace.NDec(meisaiRow.Item("ForeignIdoNofuZogenKingaku")) Then
                        ' In the excess case, a paid part of 1,000 and an amount of 1,300 give
                        ' Calc2Down 300; an amount exactly equal to the paid part gives 0 in both
                        ' columns.
                        meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc2Down") = _
                            NullReplace.NDec(meisaiRow.Item("ForeignIdoNofuZogenKingaku")) _
                            - NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignNofuDown"))
                    Else
                        meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc2Down") = Decimal.Zero
                    End If
                Else
                    meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc2Down") = Decimal.Zero
                End If

                '【貸方】外国源泉税否認額	
                'マイナスの場合は"0"を設定
                If Decimal.Zero < NullReplace.NDec(meisaiRow.Item("ForeignIdoMinashiZogenKingaku")) Then
                    ' These steps mirror the paid-side rules against the deemed part
                    ' KojoTaishoForeignMinashiDown: an amount not above it gives Calc1Down =
                    ' deemed part − amount, so 750 and 200 give 550.
                    If NullReplace.NDec(meisaiRow.Item("ForeignIdoMinashiZogenKingaku")) <= _
                       NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignMinashiDown")) Then
                        '計画の額 ー 変更の額
                        meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc1Down") = _
                            NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignMinashiDown")) _
                          - NullReplace.NDec(meisaiRow.Item("ForeignIdoMinashiZogenKingaku"))
                    Else
                        meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc1Down") = Decimal.Zero
                    End If
                Else
                    meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc1Down") = Decimal.Zero
                End If
                '変更後－変更前計画の額
                'マイナスの場合は"0"を設定
                If Decimal.Zero < NullReplace.NDec(meisaiRow.Item("ForeignIdoMinashiZogenKingaku")) Then
                    ' An amount above the deemed part gives the excess instead, so 750 and 900
                    ' give Calc2Down 150; at most one of the two columns is nonzero.
                    If NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignMinashiDown")) < _
                          NullReplace.NDec(meisaiRow.Item("ForeignIdoMinashiZogenKingaku")) Then
                        '変更額－計画の額
                        meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc2Down") = _
                            NullReplace.NDec(meisaiRow.Item("ForeignIdoMinashiZogenKingaku")) _
                            - NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignMinashiDown"))
                    Else
                        meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc2Down") = Decimal.Zero
                    End If
                Else
                    meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc2Down") = Decimal.Zero
                End If

                '「b.控除対象外国法人税額に係る申告調整額」の納付分の金額(円換算)
                If Not NullReplace.NBool(meisaiRow.Item("KojoTaishoForeignNofuUpKbn")) _
                    AndAlso NullReplace.NBool(masterRow.Item("YenExchangeRateKbn")) Then
                    ' Each Up field is converted only when its own Kbn flag is not set and the
                    ' master's YenExchangeRateKbn is set; otherwise it keeps its stored value.
                    ' Conversion multiplies by the row's YenExchangeRate and rounds down to 0
                    ' places, so 1,000.50 at 150.25 gives 150,325.125 and then 150,325.
                    meisaiRow.Item("KojoTaishoForeignNofuUp") = _
                    Math.RoundDown(NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignNofuDown")) _
                    * NullReplace.NDec(meisaiRow.Item("YenExchangeRate")), 0)
                End If

                '「b.控除対象外国法人税額に係る申告調整額」のみなし分の金額(円換算)
                If Not NullReplace.NBool(meisaiRow.Item("KojoTaishoForeignMinashiUpKbn")) _
                    AndAlso NullReplace.NBool(masterRow.Item("YenExchangeRateKbn")) Then
                    ' The deemed part of the creditable amount is converted the same way.
                    meisaiRow.Item("KojoTaishoForeignMinashiUp") = _
                    Math.RoundDown(NullReplace.NDec(meisaiRow.Item("KojoTaishoForeignMinashiDown")) _
                    * NullReplace.NDec(meisaiRow.Item("YenExchangeRate")), 0)
                End If

                '「イ 外国源泉税等の額で益金の額に算入されていた金額」のb.納付分の金額(円換算)
                If Not NullReplace.NBool(meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc1UpKbn")) _
                    AndAlso NullReplace.NBool(masterRow.Item("YenExchangeRateKbn")) Then
                    ' The adjustment columns follow the same flag and rounding rules; their Up
                    ' values feed the master totals after the loop.
                    meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc1Up") = _
                    Math.RoundDown(NullReplace.NDec(meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc1Down")) _
                    * NullReplace.NDec(meisaiRow.Item("YenExchangeRate")), 0)
                End If

                '「イ 外国源泉税等の額で益金の額に算入されていた金額」のc.納付分の金額(円換算)
                If Not NullReplace.NBool(meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc2UpKbn")) _
                    AndAlso NullReplace.NBool(masterRow.Item("YenExchangeRateKbn")) Then
                    ' The excess (Calc2) columns are converted the same way, and only their totals
                    ' feed the master's second row.
                    meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc2Up") = _
                    Math.RoundDown(NullReplace.NDec(meisaiRow.Item("ForeignIdoNofuZogenKingakuCalc2Down")) _
                    * NullReplace.NDec(meisaiRow.Item("YenExchangeRate")), 0)
                End If

                '「イ 外国源泉税等の額で益金の額に算入されていた金額」のb.みなし分の金額(円換算)
                If Not NullReplace.NBool(meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc1UpKbn")) _
                    AndAlso NullReplace.NBool(masterRow.Item("YenExchangeRateKbn")) Then
                    meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc1Up") = _
                    Math.RoundDown(NullReplace.NDec(meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc1Down")) _
                    * NullReplace.NDec(meisaiRow.Item("YenExchangeRate")), 0)
                End If

                '「イ 外国源泉税等の額で益金の額に算入されていた金額」のc.みなし分の金額(円換算)
                If Not NullReplace.NBool(meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc2UpKbn")) _
                    AndAlso NullReplace.NBool(masterRow.Item("YenExchangeRateKbn")) Then
                    meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc2Up") = _
                    Math.RoundDown(NullReplace.NDec(meisaiRow.Item("ForeignIdoMinashiZogenKingakuCalc2Down")) _
                    * NullReplace.NDec(meisaiRow.Item("YenExchangeRate")), 0)
                End If

            Next

            '帳票出力項目（１行）計算

            '１行目 納付分
            '「ａ 納付分の金額」の納付分の金額(円換算)
            Dim wForeignIdoNofuZogenKingakuCalc1UpTotal As Decimal
            '「ｂの納付分」の納付分の金額(円換算)
            Dim wKojoTaishoForeignNofuUpTotal As Decimal
            ' When NofuKojoForeignHojinZeigakuKbn is not set, the first paid total adds every
            ' row's Calc1Up to the NofuUp of rows whose Calc1Up is null or 0. Each row therefore
            ' contributes one figure or the other: rows (700, 1,000) and (0, 400) give 700 + 400 =
            ' 1,100.
            If Not NullReplace.NBool(masterRow.Item("NofuKojoForeignHojinZeigakuKbn")) Then
                'a +ｂ
                wForeignIdoNofuZogenKingakuCalc1UpTotal = _
                    NullReplace.NDec(ds.Tables("M_HtsB06x04Meisai").Compute("SUM(ForeignIdoNofuZogenKingakuCalc1Up)", ""))
                ' The ISNULL filter treats a missing Calc1Up as 0, so such rows still contribute
                ' their NofuUp.
                wKojoTaishoForeignNofuUpTotal = _
                    NullReplace.NDec(ds.Tables("M_HtsB06x04Meisai").Compute("SUM(KojoTaishoForeignNofuUp)" _
                                         , "ISNULL(ForeignIdoNofuZogenKingakuCalc1Up, 0) = 0"))
                masterRow.Item("NofuKojoForeignHojinZeigaku") = _
                      wForeignIdoNofuZogenKingakuCalc1UpTotal + _
                      wKojoTaishoForeignNofuUpTotal
            End If

            '１行目 見なし分
            '「ａ 納付分の金額」のみなし分の金額(円換算)
            Dim wForeignIdoMinashiZogenKingakuCalc1UpTotal As Decimal
            '「ｂのみなし分」のみなし分の金額(円換算)
            Dim wKojoTaishoForeignMinashiUpTotal As Decimal
            ' The deemed first-row total uses the same either-or rule with the Minashi columns,
            ' and it is kept as entered when MinashiKojoForeignHojinZeigakuKbn is set.
            If Not NullReplace.NBool(masterRow.Item("MinashiKojoForeignHojinZeigakuKbn")) Then
                'a +ｂ
                wForeignIdoMinashiZogenKingakuCalc1UpTotal = _
                    NullReplace.NDec(ds.Tables("M_HtsB06x04Meisai").Compute("SUM(ForeignIdoMinashiZogenKingakuCalc1Up)", ""))
                wKojoTaishoForeignMinashiUpTotal = _
                    NullReplace.NDec(ds.Tables("M_HtsB06x04Meisai").Compute("SUM(KojoTaishoForeignMinashiUp)", "ISNULL(ForeignIdoMinashiZogenKingakuCalc1Up, 0) = 0"))
                masterRow.Item("MinashiKojoForeignHojinZeigaku") = _
                      wForeignIdoMinashiZogenKingakuCalc1UpTotal + _
                      wKojoTaishoForeignMinashiUpTotal
            End If

            '２行目 納付分
            masterRow.Item("GengakuNofuKojoForeignHojinZeigaku") = _
                NullReplace.NDec(ds.Tables("M_HtsB06x04Meisai").Compute("SUM(ForeignIdoNofuZogenKingakuCalc2Up)", ""))

            '２行目 見なし分
            masterRow.Item("GengakuMinashiKojoForeignHojinZeigaku") = _
                    NullReplace.NDec(ds.Tables("M_HtsB06x04Meisai").Compute("SUM(ForeignIdoMinashiZogenKingakuCalc2Up)", ""))

            ' The second-row Gengaku totals above sum every row's Calc2Up with no flag check, so
            ' they are rewritten on each call, unlike the first-row totals; the DataSet returned
            ' is the one changed in place.
            Return ds

        End Function

#End Region

    End Class

End Namespace
