Option Strict On
Imports System.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' The class keeps no fields. Both entry points end in Calc, so each call reads and writes only the
''' DataSet it is handed, and nothing carries over between calls.
''' </summary>
<ClassVersionAttribute("1.0.2")> _
Public Class HtsB16x06CalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' CalcControl adds no logic of its own. It passes both arguments to Calc and returns Calc's
    ''' result, which is the same DataSet instance it was given.
    ''' </summary>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Calc(UserContext, ds)
    End Function


    ''' <summary>
    ''' CalcBeppyo is the same pass-through as CalcControl, so both give identical results for the
    ''' same input. A change meant for only one entry point has to be made here, not in Calc.
    ''' </summary>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        Return Calc(UserContext, ds)
    End Function


    ''' <summary>
    ''' Recomputes derived fields on each detail row in place, then writes column totals to the
    ''' first header row. The same DataSet is returned, so callers see the updated rows.
    ''' </summary>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Totals go only to the first header row. If that table is missing or empty, this line
        ' throws before any detail row is touched. UserContext is not read anywhere in Calc.
        Dim row As DataRow = ds.Tables("M_HtsB16x06").Rows(0)
        ' Both detail tables must exist, but either may hold zero rows. An empty table skips its
        ' loop, and its header totals are written as 0.
        Dim dtKinto As DataTable = ds.Tables("M_HtsB16x06KintoMeisai")
        Dim dtIchiji As DataTable = ds.Tables("M_HtsB16x06IchijiMeisai")
        Dim i As Integer

        '均等償却明細の行計
        Dim dShishutsu As Decimal = 0   '支出額
        ' Each accumulator starts at 0 and gains one row's value per pass. Every cell is read
        ' through NDec, so the sums stay Decimal throughout.
        Dim dTokiShokyakuLimit As Decimal = 0 '当期償却限度額
        Dim SpecialShokyakuLimitGakuSoto As Decimal = 0 '特別償却限度額・別表十六記載分
        Dim SpecialShokyakuLimitGaku As Decimal = 0  '特別償却限度額
        Dim dZenkiKurikoshiFusokuGaku As Decimal = 0 '前期繰越不足額の合計
        Dim TokiShokyakuLimitGakuTotal As Decimal = 0  '当期償却限度額計
        Dim TokiShokyakuGaku As Decimal = 0  '当期償却額
        Dim ShokyakuFusokuGaku As Decimal = 0  '償却不足額
        Dim ShokyakuChokaGaku As Decimal = 0  '償却超過額
        Dim ZenkiKurikoshiGakuSoto As Decimal = 0    '前期繰越益金算入の償却超過額・別表十六（六）に記載する分
        Dim ZenkiKurikoshiGaku As Decimal = 0 '前期繰越額
        Dim dTokiKurikoshiGaku As Decimal = 0  '当期繰越額
        Dim dYokukiKurikoshiGaku As Decimal = 0  '翌期繰越額
        Dim dYokukiKurikoshiFusokuGaku As Decimal = 0 '翌期繰越不足額計
        Dim dTokiKirisuteFusokuGaku As Decimal = 0 '当期切捨不足額
        Dim dSashihikiYokukiKurikoshiGaku As Decimal = 0 '差引翌期繰越交際費等の金額
        Dim dYokukiKurikoshiFusokuGakuZenki As Decimal = 0  '★(59の②)のうち前期以前から繰り越された分
        Dim dYokukiKurikoshiFusokuGakuToki As Decimal = 0 '★(59の②)のうち当期発生分
        Dim dGappeiShokyakuFusokuGaku As Decimal = 0 '合併等事業年度の償却不足額

        '一時償却明細の行計
        Dim IchijiShishutsuTotal As Decimal = 0     '支出 
        ' These five sums cover the lump-sum table only and are never mixed with the
        ' equal-amortization sums above.
        Dim IchijiZenkiShokyakuTotalSoto As Decimal = 0    '(6)前期繰越益金算入の償却超過額
        Dim IchijiZenkiShokyakuTotal As Decimal = 0    '(7)前期以前からの繰越額
        Dim IchijiTokiShokyakuTotal As Decimal = 0    '当期損金経理額
        Dim IchijiKimatsuChoboTotal As Decimal = 0    '期末帳簿価額

        ' Each row's derived fields are written back before they are summed, so the totals use the
        ' clamped and rounded values.
        For i = 0 To dtKinto.Rows.Count - 1

            '当期償却率が入力制限で計算の場合
            If NBool(dtKinto.Rows(i)("InputMethodKbn")) = False Then
                '制限なし計算
                If NBool(dtKinto.Rows(i)("TokiShokyakuLimitKbn")) = False Then
                    ' If this period's months and the earlier months together reach the full
                    ' period, the limit is the whole remaining balance, which absorbs rounding
                    ' left by earlier periods. Example: 1,000,000 spent over 60 months, 48 months
                    ' done and 800,000 taken, 12 months now gives 200,000.
                    Dim TokiNenSum As Decimal = NDec(dtKinto.Rows(i)("TokiTsuki")) + NDec(dtKinto.Rows(i)("ZenkiShokyakuTuki"))
                    '当期償却月＋前期償却月≧償却月の場合
                    If TokiNenSum = NDec(dtKinto.Rows(i)("ShokyakuTsuki")) OrElse (NDec(dtKinto.Rows(i)("ShokyakuTsuki")) > 0 AndAlso TokiNenSum > NDec(dtKinto.Rows(i)("ShokyakuTsuki"))) Then
                        ' If earlier periods already took more than was spent, this difference is
                        ' negative, and the check below clears it to 0. The equality test also
                        ' matches when ShokyakuTsuki and both month counts are 0, so that row
                        ' takes the remaining balance. The zero branch below is reached only when
                        ' ShokyakuTsuki is 0 and the months sum to something other than 0.
                        dtKinto.Rows(i)("TokiShokyakuLimit") = NDec(dtKinto.Rows(i)("ShishutsuGaku")) - NDec(dtKinto.Rows(i)("ZenkiShokyakuGaku"))
                    ElseIf NDec(dtKinto.Rows(i)("ShokyakuTsuki")) = 0 Then
                        '償却月０　→　0
                        dtKinto.Rows(i)("TokiShokyakuLimit") = 0
                    Else
                        '当期償却限度額
                        dtKinto.Rows(i)("TokiShokyakuLimit") = Math.Divide((NDec(dtKinto.Rows(i)("ShishutsuGaku")) * NDec(dtKinto.Rows(i)("TokiTsuki"))), NDec(dtKinto.Rows(i)("ShokyakuTsuki")), 10)
                    End If

                    ' Non-positive limits become 0 before rounding, so only positive values are
                    ' rounded.
                    If NDec(dtKinto.Rows(i)("TokiShokyakuLimit")) <= 0 Then
                        '当期償却限度額≦０→０
                        dtKinto.Rows(i)("TokiShokyakuLimit") = 0
                    Else
                        ' A RoundKbn other than "0", "1" or "2" leaves the 10-place value
                        ' unrounded.
                        Select Case NStr(dtKinto.Rows(i)("RoundKbn"))
                            ' Example for the proportional branch: 1,000,000 × 7 months ÷ 60
                            ' months is 116,666.67 before rounding. Case "0" turns it into
                            ' 116,666, and case "1" turns it into 116,667.
                            Case "0"
                                dtKinto.Rows(i)("TokiShokyakuLimit") = Math.RoundDown(NDec(dtKinto.Rows(i)("TokiShokyakuLimit")), 0)
                            Case "1"
                                dtKinto.Rows(i)("TokiShokyakuLimit") = Math.RoundUp(NDec(dtKinto.Rows(i)("TokiShokyakuLimit")), 0)
                            Case "2"
                                dtKinto.Rows(i)("TokiShokyakuLimit") = Math.ToHalfAjust(NDec(dtKinto.Rows(i)("TokiShokyakuLimit")), 0)
                        End Select
                    End If
                End If
                '当期償却限度額計=当期償却限度額+特別償却限度額・別表十六記載分+前期繰越不足額の合計額
                dtKinto.Rows(i)("TokiShokyakuLimitGakuTotal") = NDec(dtKinto.Rows(i)("TokiShokyakuLimit")) + NDec(dtKinto.Rows(i)("SpecialShokyakuLimitGaku")) + NDec(dtKinto.Rows(i)("ZenkiKurikoshiFusokuGaku"))

                '償却不足額=当期償却限度額計−当期損金経理額
                dtKinto.Rows(i)("ShokyakuFusokuGaku") = NDec(dtKinto.Rows(i)("TokiShokyakuLimitGakuTotal")) - NDec(dtKinto.Rows(i)("TokiShokyakuGaku"))

                'マイナスなら0を入れます
                If NDec(dtKinto.Rows(i)("ShokyakuFusokuGaku")) < 0 Then
                    '償却不足額
                    dtKinto.Rows(i)("ShokyakuFusokuGaku") = 0
                End If

                '償却超過額=当期損金経理額−当期償却限度額計
                dtKinto.Rows(i)("ShokyakuChokaGaku") = NDec(dtKinto.Rows(i)("TokiShokyakuGaku")) - NDec(dtKinto.Rows(i)("TokiShokyakuLimitGakuTotal"))

                'マイナスなら0を入れます
                If NDec(dtKinto.Rows(i)("ShokyakuChokaGaku")) < 0 Then
                    '償却超過額
                    dtKinto.Rows(i)("ShokyakuChokaGaku") = 0
                End If

                '当期繰越額=MIN（①，②）
                dtKinto.Rows(i)("TokiKurikoshiGaku") = System.Math.Min(NDec(dtKinto.Rows(i)("ShokyakuFusokuGaku")), NDec(dtKinto.Rows(i)("ZenkiKurikoshiGaku")))

                '翌期繰越不足額=MIN（償却不足額，特別償却限度額+前期繰越不足額）
                dtKinto.Rows(i)("YokukiKurikoshiFusokuGaku") = System.Math.Min(NDec(dtKinto.Rows(i)("ShokyakuFusokuGaku")), (NDec(dtKinto.Rows(i)("SpecialShokyakuLimitGaku")) + NDec(dtKinto.Rows(i)("ZenkiKurikoshiFusokuGaku"))))

            End If

            ' In manual mode, the total must still be rebuilt from the entered parts.
            If NBool(dtKinto.Rows(i)("InputMethodKbn")) = True Then
                '当期償却限度額計=当期償却限度額+特別償却限度額・別表十六記載分+前期繰越不足額の合計額
                dtKinto.Rows(i)("TokiShokyakuLimitGakuTotal") = NDec(dtKinto.Rows(i)("TokiShokyakuLimit")) + NDec(dtKinto.Rows(i)("SpecialShokyakuLimitGaku")) + NDec(dtKinto.Rows(i)("ZenkiKurikoshiFusokuGaku"))
            End If

            '翌期繰越額
            dtKinto.Rows(i)("YokukiKurikoshiGaku") = NDec(dtKinto.Rows(i)("ShokyakuChokaGaku")) + NDec(dtKinto.Rows(i)("ZenkiKurikoshiGakuSoto")) + NDec(dtKinto.Rows(i)("ZenkiKurikoshiGaku")) - NDec(dtKinto.Rows(i)("TokiKurikoshiGaku"))
            'マイナスなら0を入れます
            If NDec(dtKinto.Rows(i)("YokukiKurikoshiGaku")) < 0 Then
                ' The clamp is applied after the value is written, so a negative result never
                ' reaches the running total. In manual mode, the excess and carry amounts feeding
                ' this sum are the stored ones, since only the automatic branch recomputes them.
                ' Example: excess 0, earlier carry 50 and shortfall 20 give TokiKurikoshiGaku =
                ' min(20, 50) = 20. That yields 0 + 0 + 50 − 20 = 30 carried forward.
                dtKinto.Rows(i)("YokukiKurikoshiGaku") = 0
            End If

            '差引翌期繰越交際費等の金額=翌期繰越不足額−当期切捨不足額
            dtKinto.Rows(i)("SashihikiYokukiKurikoshiGaku") = NDec(dtKinto.Rows(i)("YokukiKurikoshiFusokuGaku")) - NDec(dtKinto.Rows(i)("TokiKirisuteFusokuGaku"))
            'マイナスなら0を入れます
            If NDec(dtKinto.Rows(i)("SashihikiYokukiKurikoshiGaku")) < 0 Then
                ' Example: a carry-forward shortfall of 80 less a cut-off of 100 gives −20, which
                ' is cleared to 0 here. TokiKirisuteFusokuGaku is only read in this method and
                ' never computed.
                dtKinto.Rows(i)("SashihikiYokukiKurikoshiGaku") = 0
            End If

            '均等償却明細の行計集計
            dShishutsu = dShishutsu + NDec(dtKinto.Rows(i)("ShishutsuGaku"))                                        '支出額
            ' With TokiShokyakuLimitKbn set, or in manual mode, the limit summed here is the row's
            ' stored value. This method neither clamps nor rounds it in those cases.
            dTokiShokyakuLimit = dTokiShokyakuLimit + NDec(dtKinto.Rows(i)("TokiShokyakuLimit"))                  '当期償却限度額
            ' This figure and the earlier/current split, merger and cut-off figures below are
            ' summed exactly as entered, because no step here derives them.
            SpecialShokyakuLimitGakuSoto = SpecialShokyakuLimitGakuSoto + NDec(dtKinto.Rows(i)("SpecialShokyakuLimitGakuSoto"))      '特別償却限度額・別表十六記載分
            ' SpecialShokyakuLimitGaku and ZenkiKurikoshiFusokuGaku are also parts of each row's
            ' limit total, so the header's limit-total column already includes what these two
            ' columns sum.
            SpecialShokyakuLimitGaku = SpecialShokyakuLimitGaku + NDec(dtKinto.Rows(i)("SpecialShokyakuLimitGaku"))      '特別償却限度額
            dZenkiKurikoshiFusokuGaku = dZenkiKurikoshiFusokuGaku + NDec(dtKinto.Rows(i)("ZenkiKurikoshiFusokuGaku"))   '前期繰越不足額の合計
            TokiShokyakuLimitGakuTotal = TokiShokyakuLimitGakuTotal + NDec(dtKinto.Rows(i)("TokiShokyakuLimitGakuTotal"))           '当期償却限度額計
            TokiShokyakuGaku = TokiShokyakuGaku + NDec(dtKinto.Rows(i)("TokiShokyakuGaku"))                 '当期償却額
            ' Before clamping, the shortfall and the excess are each other's negatives, so a
            ' recomputed row has at most one of them above 0. Example: a total limit of 300 with
            ' 250 taken gives a shortfall of 50 and an excess of 0.
            ShokyakuFusokuGaku = ShokyakuFusokuGaku + NDec(dtKinto.Rows(i)("ShokyakuFusokuGaku"))                 '償却不足額
            ShokyakuChokaGaku = ShokyakuChokaGaku + NDec(dtKinto.Rows(i)("ShokyakuChokaGaku"))                    '償却超過額
            ZenkiKurikoshiGakuSoto = ZenkiKurikoshiGakuSoto + NDec(dtKinto.Rows(i)("ZenkiKurikoshiGakuSoto"))        '前期繰越益金算入の償却超過額・別表十六（六）に記載する分
            ZenkiKurikoshiGaku = ZenkiKurikoshiGaku + NDec(dtKinto.Rows(i)("ZenkiKurikoshiGaku"))  '前期繰越額
            ' TokiKurikoshiGaku and YokukiKurikoshiFusokuGaku are recomputed only in automatic
            ' mode. Manual rows contribute whatever values they already hold.
            dTokiKurikoshiGaku = dTokiKurikoshiGaku + NDec(dtKinto.Rows(i)("TokiKurikoshiGaku"))                  '当期繰越額
            dYokukiKurikoshiGaku = dYokukiKurikoshiGaku + NDec(dtKinto.Rows(i)("YokukiKurikoshiGaku"))           '翌期繰越額
            dYokukiKurikoshiFusokuGaku = dYokukiKurikoshiFusokuGaku + NDec(dtKinto.Rows(i)("YokukiKurikoshiFusokuGaku"))            '翌期繰越不足額計
            dTokiKirisuteFusokuGaku = dTokiKirisuteFusokuGaku + NDec(dtKinto.Rows(i)("TokiKirisuteFusokuGaku"))   '当期切捨不足額
            dSashihikiYokukiKurikoshiGaku = dSashihikiYokukiKurikoshiGaku + NDec(dtKinto.Rows(i)("SashihikiYokukiKurikoshiGaku"))   '差引翌期繰越交際費等の金額
            dYokukiKurikoshiFusokuGakuZenki = dYokukiKurikoshiFusokuGakuZenki + NDec(dtKinto.Rows(i)("YokukiKurikoshiFusokuGakuZenki"))    '★(59の②)のうち前期以前から繰り越された分
            dYokukiKurikoshiFusokuGakuToki = dYokukiKurikoshiFusokuGakuToki + NDec(dtKinto.Rows(i)("YokukiKurikoshiFusokuGakuToki"))    '★(59の②)のうち当期発生分
            dGappeiShokyakuFusokuGaku = dGappeiShokyakuFusokuGaku + NDec(dtKinto.Rows(i)("GappeiShokyakuFusokuGaku"))    '合併等事業年度の償却不足額
        Next

        ' Every lump-sum row, however many equal-amortization rows there are.
        For i = 0 To dtIchiji.Rows.Count - 1
            '期末帳簿価額=支出額−前期以前償却益金算入額（・別表十六記載分）−前期以前償却損金経理額−当期償却損金経理額
            ' Example: 500 spent minus 100, 200 and 150 already taken gives 50. A result below
            ' 0 becomes 0.
            dtIchiji.Rows(i)("KimatsuChoboGaku") = NDec(dtIchiji.Rows(i)("ShishutsuGaku")) - NDec(dtIchiji.Rows(i)("ZenkiShokyakuGakuSoto")) - NDec(dtIchiji.Rows(i)("ZenkiShokyakuGaku")) - NDec(dtIchiji.Rows(i)("TokiShokyakuGaku"))
            ' The book-value total adds the clamped value, not the raw difference. Example: one
            ' row at 100 − 150 = −50 becomes 0, and another at 100 − 20 gives 80. The total is
            ' then 80 rather than 30.
            If NDec(dtIchiji.Rows(i)("KimatsuChoboGaku")) < 0 Then
                dtIchiji.Rows(i)("KimatsuChoboGaku") = 0
            End If

            '一時償却明細の行計集計
            IchijiShishutsuTotal = IchijiShishutsuTotal + NDec(dtIchiji.Rows(i)("ShishutsuGaku"))   '支出
            ' The two earlier-amortization columns are summed separately and are never netted
            ' against each other in the header.
            IchijiZenkiShokyakuTotalSoto = IchijiZenkiShokyakuTotalSoto + NDec(dtIchiji.Rows(i)("ZenkiShokyakuGakuSoto"))   '(6)前期繰越益金算入の償却超過額
            IchijiZenkiShokyakuTotal = IchijiZenkiShokyakuTotal + NDec(dtIchiji.Rows(i)("ZenkiShokyakuGaku"))     '(7)前期以前からの繰越額
            IchijiTokiShokyakuTotal = IchijiTokiShokyakuTotal + NDec(dtIchiji.Rows(i)("TokiShokyakuGaku"))        '当期損金経理額
            IchijiKimatsuChoboTotal = IchijiKimatsuChoboTotal + NDec(dtIchiji.Rows(i)("KimatsuChoboGaku"))       '期末帳簿価額
        Next

        ' The header is written only after both loops finish. Every total column is assigned, with
        ' 0 when its table has no rows, so earlier header values do not carry into this result.
        row("KintoShishutsuTotal") = dShishutsu
        row("KintoTokiShokyakuLimitTotal") = dTokiShokyakuLimit
        ' SpecialShokyakuLimitGakuSoto never enters any row's limit total, unlike
        ' SpecialShokyakuLimitGaku. It reaches the header only through this column.
        row("KintoSpecialShokyakuLimitGakuTotalSoto") = SpecialShokyakuLimitGakuSoto
        row("KintoSpecialShokyakuLimitGakuTotal") = SpecialShokyakuLimitGaku
        row("KintoZenkiKurikoshiFusokuGakuTotal") = dZenkiKurikoshiFusokuGaku
        row("KintoTokiShokyakuLimitGakuTotalTotal") = TokiShokyakuLimitGakuTotal
        row("KintoTokiShokyakuTotal") = TokiShokyakuGaku
        row("KintoShokyakuFusokuTotal") = ShokyakuFusokuGaku
        row("KintoShokyakuChokaTotal") = ShokyakuChokaGaku
        ' ZenkiKurikoshiGakuSoto is also summed inside each row's YokukiKurikoshiGaku, so its
        ' amount appears both here and within the next-period carry total.
        row("KintoZenkiKurikoshiTotalSoto") = ZenkiKurikoshiGakuSoto
        row("KintoZenkiKurikoshiTotal") = ZenkiKurikoshiGaku
        row("KintoTokiKurikoshiTotal") = dTokiKurikoshiGaku
        row("KintoYokukiKurikoshiTotal") = dYokukiKurikoshiGaku
        row("KintoYokukiKurikoshiFusokuGakuTotal") = dYokukiKurikoshiFusokuGaku
        row("KintoTokiKirisuteFusokuGakuTotal") = dTokiKirisuteFusokuGaku
        row("KintoSashihikiYokukiKurikoshiGakuTotal") = dSashihikiYokukiKurikoshiGaku
        row("KintoYokukiKurikoshiFusokuGakuZenkiTotal") = dYokukiKurikoshiFusokuGakuZenki
        row("KintoYokukiKurikoshiFusokuGakuTokiTotal") = dYokukiKurikoshiFusokuGakuToki
        row("KintoGappeiShokyakuFusokuGakuTotal") = dGappeiShokyakuFusokuGaku
        row("IchijiShishutsuTotal") = IchijiShishutsuTotal
        row("IchijiZenkiShokyakuTotalSoto") = IchijiZenkiShokyakuTotalSoto
        row("IchijiZenkiShokyakuTotal") = IchijiZenkiShokyakuTotal
        row("IchijiTokiShokyakuTotal") = IchijiTokiShokyakuTotal
        row("IchijiKimatsuChoboTotal") = IchijiKimatsuChoboTotal

        ' No rows are added, removed or accepted here. Every edit stays pending in the DataSet's
        ' row state for the caller to handle.
        Return ds
    End Function


End Class
End Namespace
