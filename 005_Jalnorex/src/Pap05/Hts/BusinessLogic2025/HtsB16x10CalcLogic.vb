' Computes TokiKurikoshiShohizeigaku on the M_HtsB16x10 header row, then works through each row of
' M_HtsB16x10Meisai to get a period limit and the shortfall, excess, allowed and next-year amounts
' that follow from it. CalcControl and CalcBeppyo both delegate to Calc, which changes the DataSet
' in place and returns it. The header amount has to be computed first, because the detail row with
' MeisaiID "0" copies it before its own limit is worked out. Each detail column has a Kbn flag
' that, when true, skips the step, and later steps then use the stored value.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' 民事再生法等（再生手続開始）の場合の税額計算特例の適用を受ける場合の課税標準とすべき所得金額の計算に関する明細書（別表１６）関係の算定ロジッククラスです。
    ''' </summary>
    ''' <remarks>クラス仕様書に応じてください。</remarks>
    ''' <history>
    '''   日付     担当   変更内容
    ''' </history>
    <ClassVersion("11.1.0")>
    Public Class HtsB16x10CalcLogic
        Inherits BusinessLogicBase

        '----------------------------------------------------------------------
        ' 技術部 連続算定
        '----------------------------------------------------------------------
#Region "連続算定"

        ''' <summary>
        ''' 連続算定を行います。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキストデータ</param>
        ''' <param name="ds">算定対象のデータセット</param>
        ''' <returns>算定後のデータセット</returns>
        ''' <remarks></remarks>
        Public Function CalcControl(ByVal userContext As UserContextData, _
                ByVal ds As DataSet) As DataSet

            ' 算定処理を呼び出し
            ds = Calc(userContext, ds)

            ' The same DataSet that Calc received is returned.
            Return ds

        End Function

#End Region


        '----------------------------------------------------------------------
        ' 技術部 単票算定
        '----------------------------------------------------------------------
#Region "単票算定"

        ''' <summary>
        ''' 単票算定を行います。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキストデータ</param>
        ''' <param name="ds">算定対象のデータセット</param>
        ''' <returns>算定後のデータセット</returns>
        ''' <remarks></remarks>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, _
                ByVal ds As DataSet) As DataSet

            ' 算定処理を呼び出し
            ds = Calc(userContext, ds)

            ' Same work as CalcControl, since both go through Calc.
            Return ds

        End Function

#End Region


        '----------------------------------------------------------------------
        ' 技術部 算定処理
        '----------------------------------------------------------------------
#Region "算定処理"

        ''' <summary>
        ''' 算定処理を行います。
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキストデータ</param>
        ''' <param name="ds">算定対象のデータセット</param>
        ''' <returns>算定後のデータセット</returns>
        ''' <remarks></remarks>
        Public Function Calc(ByVal userContext As UserContextData, _
                ByVal ds As DataSet) As DataSet

            ' Detail index; header row 0 is fetched once and shared by every detail row.
            Dim iRow As Integer
            ' B16x10ヘッダー
            Dim drHead As DataRow
            ' B16x10明細
            Dim dt As DataTable

            ' データの取得
            drHead = ds.Tables("M_HtsB16x10").Rows(0)
            dt = ds.Tables("M_HtsB16x10Meisai")


            '画面制御情報.対象事業年度終了日（ToJigyoNendo）を基に
            '2015/09/30以前の場合
            If userContext.Komonsaki.ToJigyoNendo < DateValue("2015/10/01") Then
                ' Target years ending before 2015/10/01 zero this deduction, so it drops out of
                ' the subtraction below.
                drHead("DojyoSpecialKazeishireKojoTaishogai") = 0D
            End If

            '当期末に繰り越される金額の計算
            If 0 < NDec(drHead("Dojyo80perIjyoKojoTaishogai")) Then
                ' A positive Dojyo80perIjyoKojoTaishogai replaces the other three deductions
                ' entirely, e.g. 1,000,000 − 300,000 = 700,000.
                drHead("TokiKurikoshiShohizeigaku") = NDec(drHead("DojyoShisanKingaku")) - NDec(drHead("Dojyo80perIjyoKojoTaishogai"))
            Else
                ' Otherwise all three deductions are subtracted, e.g. 1,000,000 − 100,000 − 0 −
                ' 50,000 = 850,000.
                drHead("TokiKurikoshiShohizeigaku") = NDec(drHead("DojyoShisanKingaku")) - NDec(drHead("DojyoTanaoroshiKojoTaishogai")) - NDec(drHead("DojyoSpecialKazeishireKojoTaishogai")) - NDec(drHead("Dojyo20perMimanKojoTaishogai"))
            End If

            ' Negative results are clamped to zero, so no detail row inherits a negative base.
            If (NDec(drHead("TokiKurikoshiShohizeigaku")) < 0) Then
                drHead("TokiKurikoshiShohizeigaku") = 0D
            End If
            ' 明細(iRow) 
            For iRow = 0 To dt.Rows.Count - 1
                With dt.Rows(iRow)
                    ' MeisaiID is compared as text, so only the exact string "0" receives the
                    ' header amount, and no Kbn flag guards this copy; other rows keep their own
                    ' KurinobeShohizegaku.
                    If NStr(dt.Rows(iRow)("MeisaiID")).Equals("0") Then
                        dt.Rows(iRow)("KurinobeShohizegaku") = NDec(drHead("TokiKurikoshiShohizeigaku"))
                    End If


                    '当期の限度額
                    If NBool(.Item("TokiSonkinSanyuGendogakuKbn")) = False Then
                        ' Row "0" takes half of the months/60 share, rounded down, e.g. 850,000 ×
                        ' 12 / 60 = 170,000, then × 0.5 = 85,000.
                        If NStr(dt.Rows(iRow)("MeisaiID")).Equals("0") Then
                            '端数処理区分
                            'KurinobeShohizegaku　＊　会社基本の事業年度の月数RoundUp／60　＊　0.5(小数点以下は切り捨て)
                            .Item("TokiSonkinSanyuGendogaku") = Math.RoundDown(Math.Divide(NDec(.Item("KurinobeShohizegaku")) * NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 60, 10) * 0.5D, 0)

                        Else
                            Dim tempLimit As Decimal '//小さい方の金額
                            Dim tempLimit1 As Decimal '//KurinobeShohizegaku＊事業年度の月数／60
                            Dim tempLimit2 As Decimal '//KurinobeShohizegaku－ZenkiSonkinSanyuGaku

                            ' Months/60 share, rounded down, e.g. 600,000 × 12 / 60 = 120,000.
                            tempLimit1 = Math.RoundDown(NDec(.Item("KurinobeShohizegaku")) * Math.Divide(NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 60, 10), 0)

                            ' What remains after earlier years, e.g. 600,000 − 520,000 = 80,000.
                            tempLimit2 = NDec(.Item("KurinobeShohizegaku")) - NDec(.Item("ZenkiSonkinSanyuGaku"))

                            ' The smaller amount becomes the limit, 80,000 here; on a tie both
                            ' give the same value.
                            If tempLimit1 <= tempLimit2 Then
                                tempLimit = tempLimit1
                            Else
                                tempLimit = tempLimit2
                            End If

                            .Item("TokiSonkinSanyuGendogaku") = tempLimit

                        End If

                    End If

                    ' Shortfall is the limit minus the booked amount, floored at zero, e.g. 85,000
                    ' − 60,000 = 25,000.
                    If NBool(.Item("SashihikiSonkinSanyuFusokugakuKbn")) = False Then
                        ' 差引人件費増加減額限度額不足額
                        .Item("SashihikiSonkinSanyuFusokugaku") = NDec(.Item("TokiSonkinSanyuGendogaku")) - NDec(.Item("TokiSonkinKeirigaku"))
                        If (NDec(.Item("SashihikiSonkinSanyuFusokugaku")) < 0) Then
                            .Item("SashihikiSonkinSanyuFusokugaku") = 0D
                        End If
                    End If

                    ' Excess is the booked amount minus the limit, floored at zero; with the
                    ' figures above it is 0, so at most one of the pair is positive.
                    If NBool(.Item("SashihikiSonkinSanyuChokagakuKbn")) = False Then
                        ' 差引人件費増加減額限度超過額
                        .Item("SashihikiSonkinSanyuChokagaku") = NDec(.Item("TokiSonkinKeirigaku")) - NDec(.Item("TokiSonkinSanyuGendogaku"))
                        If (NDec(.Item("SashihikiSonkinSanyuChokagaku")) < 0) Then
                            .Item("SashihikiSonkinSanyuChokagaku") = 0D
                        End If
                    End If

                    If NBool(.Item("SonkinChokaNinyogakuKbn")) = False Then
                        ' The allowed amount is the smaller of the shortfall and the prior
                        ' carry-forward, e.g. 25,000 and 10,000 give 10,000.
                        If (NDec(.Item("SashihikiSonkinSanyuFusokugaku")) <= NDec(.Item("SonkinChokaZenkiKurikoshigaku"))) Then
                            .Item("SonkinChokaNinyogaku") = NDec(.Item("SashihikiSonkinSanyuFusokugaku"))
                        Else
                            .Item("SonkinChokaNinyogaku") = NDec(.Item("SonkinChokaZenkiKurikoshigaku"))
                        End If
                    End If

                    If NBool(.Item("SonkinChokaYokukiKurikoshigakuKbn")) = False Then
                        ' Next-year amount = excess + prior carry-forward − allowed, e.g. 0 +
                        ' 10,000 − 10,000 = 0, floored at zero; it must come after the three steps
                        ' above because it reads their results.
                        .Item("SonkinChokaYokukiKurikoshigaku") = NDec(.Item("SashihikiSonkinSanyuChokagaku")) + NDec(.Item("SonkinChokaZenkiKurikoshigaku")) - NDec(.Item("SonkinChokaNinyogaku"))
                        If (NDec(.Item("SonkinChokaYokukiKurikoshigaku")) < 0) Then
                            .Item("SonkinChokaYokukiKurikoshigaku") = 0D
                        End If
                    End If
                End With
            Next

            ' Header and details have been updated in place in the returned DataSet.
            Return ds

        End Function

#End Region

    End Class
End Namespace
