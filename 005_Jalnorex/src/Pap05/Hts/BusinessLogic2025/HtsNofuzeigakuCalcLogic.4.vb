' Fills the payment-list detail rows of table M_HtsNoufuList (corporate-tax-type rows, a
' grand-total row and the business-tax row) from other tables in the same DataSet, and returns
' that DataSet. Each method works on the shared DefaultView of M_HtsNoufuListMeisai. The first and
' third methods pick their row with a RowFilter, and the second picks rows by position after
' sorting. Each method resets RowFilter and Sort before returning, because the total calculation
' reads rows by index and would pick the wrong rows if a filter were left on the view. The first
' method must therefore run before the totals are taken.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.BusinessLogic2025.HtsCalcShinkokushoCreateCommon2025

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsNofuzeigakuCalcLogic
    Inherits BusinessLogicBase

#Region " 納付税額計算ロジック "

    ''' --------------------------------------------------------------------
    ''' <summary>
    ''' 地方法人特別課税所得に対する法人税額の計算
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>DataSet</returns>
    ''' <remarks>地方法人特別課税所得に対する法人税額の計算</remarks>
    ''' --------------------------------------------------------------------
    Public Function NofuChihoHojinKojoShotokuCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        Dim drv As DataRowView
        Dim dr As DataRow

        Dim dv As DataView

        ' The view is shared with the other methods. The filter narrows it to the detail row whose
        ' MeisaiID is '20', and Item(0) needs that row to exist.
        dv = ds.Tables("M_HtsNoufuListMeisai").DefaultView
        dv.RowFilter = "MeisaiID = '20'"
        drv = dv.Item(0)

        '確定申告書の作成状況を判定する
        Dim SinkokushoCreateFlg As Integer = UseShinkokuJugdeCalc(ds)

        'M_HtsB01を取得する
        dr = ds.Tables("M_HtsB01").Rows(0)

        ' Flags 1 and 3 take the amounts from M_HtsB01, and flags 2 and 4 clear them to zero. Any
        ' other flag changes no amount. In every branch, a column whose matching Kbn column is
        ' True keeps its current value, so only the columns not set by hand are recalculated.
        If SinkokushoCreateFlg = 1 Then
            'すでに確定申告らしきもの（保存のみ）を作成している場合

            drv("Nenzei") = NullReplace.NDec(dr("ChihoForeignZei"))

            If NullReplace.NBool(drv("YoteichukanNofuKbn")) = False Then

                drv("YoteichukanNofu") = NullReplace.NDec(dr("ChihoForeignZei"))

            End If

            If NullReplace.NBool(drv("SashihikiNofuUpKbn")) = False Then

                ' Only this flag-1 branch checks ShinkokuKbn. With "2" the up-side difference is
                ' 0. Otherwise it is the negated refund amount: ChihoKampuZeiSoto 300 gives
                ' SashihikiNofuUp -300.
                If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")).Equals("2") Then
                    drv("SashihikiNofuUp") = 0
                Else
                    drv("SashihikiNofuUp") = NullReplace.NDec(dr("ChihoKampuZeiSoto")) * -1
                End If

            End If

            If NullReplace.NBool(drv("SashihikiNofuDownKbn")) = False Then

                ' Copies this same row's ShinkokuNofuUp as it stands now, which may be a value the
                ' user entered, because this branch never recalculates ShinkokuNofuUp.
                drv("SashihikiNofuDown") = NullReplace.NDec(drv("ShinkokuNofuUp"))

            End If

        ElseIf SinkokushoCreateFlg = 2 Then
            '確定申告書を作成していない場合
            drv("Nenzei") = NullReplace.NDec(dr("ChihoForeignZei"))

            If NullReplace.NBool(drv("YoteichukanNofuKbn")) = False Then
                drv("YoteichukanNofu") = NullReplace.NDec(dr("ChihoForeignZei"))

            End If

            ' One flag, ShinkokuNofuDownKbn, guards both ShinkokuNofuUp and ShinkokuNofuDown, so
            ' both are zeroed together or both are kept.
            If NullReplace.NBool(drv("ShinkokuNofuDownKbn")) = False Then

                drv("ShinkokuNofuUp") = 0
                drv("ShinkokuNofuDown") = 0

            End If

            If NullReplace.NBool(drv("SashihikiNofuUpKbn")) = False Then

                drv("SashihikiNofuUp") = 0

            End If

            If NullReplace.NBool(drv("SashihikiNofuDownKbn")) = False Then

                drv("SashihikiNofuDown") = 0

            End If

        ElseIf SinkokushoCreateFlg = 3 Then
            'すでに確定申告らしきものを作成している場合(手動)


            drv("Nenzei") = NullReplace.NDec(dr("ChihoForeignZei"))

            If NullReplace.NBool(drv("YoteichukanNofuKbn")) = False Then

                drv("YoteichukanNofu") = NullReplace.NDec(dr("ChihoForeignZei"))

            End If

            If NullReplace.NBool(drv("SashihikiNofuUpKbn")) = False Then

                ' Unlike flag 1, the manual case always uses the negated refund amount, whatever
                ' ShinkokuKbn holds.
                drv("SashihikiNofuUp") = NullReplace.NDec(dr("ChihoKampuZeiSoto")) * -1

            End If

            If NullReplace.NBool(drv("SashihikiNofuDownKbn")) = False Then

                drv("SashihikiNofuDown") = NullReplace.NDec(drv("ShinkokuNofuUp"))

            End If

        ElseIf SinkokushoCreateFlg = 4 Then
            '確定申告書を作成していない場合（手動）
            drv("Nenzei") = NullReplace.NDec(dr("ChihoForeignZei"))

            If NullReplace.NBool(drv("YoteichukanNofuKbn")) = False Then
                drv("YoteichukanNofu") = NullReplace.NDec(dr("ChihoForeignZei"))

            End If

            If NullReplace.NBool(drv("ShinkokuNofuDownKbn")) = False Then

                drv("ShinkokuNofuUp") = 0
                drv("ShinkokuNofuDown") = 0

            End If

            If NullReplace.NBool(drv("SashihikiNofuUpKbn")) = False Then

                drv("SashihikiNofuUp") = 0

            End If

            If NullReplace.NBool(drv("SashihikiNofuDownKbn")) = False Then

                drv("SashihikiNofuDown") = 0

            End If

        End If

        ' Commits the values written through the DataRowView to the underlying row.
        drv.EndEdit()

        ' Clears the '20' filter so that later steps, such as NofuHojinTotalCalc, see every detail
        ' row.
        dv.RowFilter = ""
        dv.Sort = ""

        Return ds

    End Function

    ''' --------------------------------------------------------------------
    ''' <summary>
    ''' 法人税額の合計の計算
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>DataSet</returns>
    ''' <remarks>法人税額の合計の計算</remarks>
    ''' --------------------------------------------------------------------
    Public Function NofuHojinTotalCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        Dim drv1 As DataRowView
        Dim drv2 As DataRowView
        Dim drv3 As DataRowView
        Dim drv4 As DataRowView
        Dim drv9 As DataRowView
        Dim SashihikiNofuUp As Decimal
        Dim SashihikiNofuDown As Decimal
        Dim dv As DataView


        dv = ds.Tables("M_HtsNoufuListMeisai").DefaultView
        ' Sorting is on MeisaiID as text, and rows are then taken by position 0, 1, 18, 19 and 20.
        ' The view needs at least 21 rows and an empty RowFilter on entry, or Item() throws or
        ' returns the wrong rows.
        dv.Sort = "MeisaiID"

        drv1 = dv.Item(0)
        drv2 = dv.Item(1)
        drv3 = dv.Item(18)
        drv4 = dv.Item(19)
        drv9 = dv.Item(20)

        ' The position-20 row receives the sum of the four source rows for the annual, interim,
        ' and filing up/down columns. Missing values count as 0.
        drv9("Nenzei") = NullReplace.NDec(drv1("Nenzei")) + NullReplace.NDec(drv2("Nenzei")) + NullReplace.NDec(drv3("Nenzei")) + NullReplace.NDec(drv4("Nenzei"))
        drv9("YoteichukanNofu") = NullReplace.NDec(drv1("YoteichukanNofu")) + NullReplace.NDec(drv2("YoteichukanNofu")) + NullReplace.NDec(drv3("YoteichukanNofu")) + NullReplace.NDec(drv4("YoteichukanNofu"))
        drv9("ShinkokuNofuUp") = NullReplace.NDec(drv1("ShinkokuNofuUp")) + NullReplace.NDec(drv2("ShinkokuNofuUp")) + NullReplace.NDec(drv3("ShinkokuNofuUp")) + NullReplace.NDec(drv4("ShinkokuNofuUp"))
        drv9("ShinkokuNofuDown") = NullReplace.NDec(drv1("ShinkokuNofuDown")) + NullReplace.NDec(drv2("ShinkokuNofuDown")) + NullReplace.NDec(drv3("ShinkokuNofuDown")) + NullReplace.NDec(drv4("ShinkokuNofuDown"))
        ' Expected payment and, further down, next-period payment are summed from positions 0 and
        ' 18 only.
        drv9("MikomiNofu") = NullReplace.NDec(drv1("MikomiNofu")) + NullReplace.NDec(drv3("MikomiNofu"))

        SashihikiNofuUp = 0

        SashihikiNofuDown = 0

        ' For positions 1 and 19, each difference amount is routed by its sign and not by its
        ' column: negatives go to the up total and others to the down total. For example, drv2 Up
        ' -500, drv2 Down 200, drv4 Up 100 and drv4 Down -50 give SashihikiNofuUp -550 and
        ' SashihikiNofuDown 300.
        If NullReplace.NDec(drv2("SashihikiNofuUp")) < 0 Then
            SashihikiNofuUp += NullReplace.NDec(drv2("SashihikiNofuUp"))
        Else
            SashihikiNofuDown += NullReplace.NDec(drv2("SashihikiNofuUp"))

        End If

        If NullReplace.NDec(drv2("SashihikiNofuDown")) < 0 Then
            SashihikiNofuUp += NullReplace.NDec(drv2("SashihikiNofuDown"))

        Else
            SashihikiNofuDown += NullReplace.NDec(drv2("SashihikiNofuDown"))

        End If

        If NullReplace.NDec(drv4("SashihikiNofuUp")) < 0 Then
            SashihikiNofuUp += NullReplace.NDec(drv4("SashihikiNofuUp"))
        Else
            SashihikiNofuDown += NullReplace.NDec(drv4("SashihikiNofuUp"))

        End If

        If NullReplace.NDec(drv4("SashihikiNofuDown")) < 0 Then
            SashihikiNofuUp += NullReplace.NDec(drv4("SashihikiNofuDown"))
        Else
            SashihikiNofuDown += NullReplace.NDec(drv4("SashihikiNofuDown"))

        End If

        ' Positions 0 and 18 are added column for column, with no sign routing, on top of the
        ' routed totals.
        drv9("SashihikiNofuUp") = NullReplace.NDec(drv1("SashihikiNofuUp")) + NullReplace.NDec(drv3("SashihikiNofuUp")) + SashihikiNofuUp
        drv9("SashihikiNofuDown") = NullReplace.NDec(drv1("SashihikiNofuDown")) + NullReplace.NDec(drv3("SashihikiNofuDown")) + SashihikiNofuDown
        drv9("RaikiyoteiNofu") = NullReplace.NDec(drv1("RaikiyoteiNofu")) + NullReplace.NDec(drv3("RaikiyoteiNofu"))

        dv.RowFilter = ""
        dv.Sort = ""

        Return ds

    End Function

    ''' --------------------------------------------------------------------
    ''' <summary>
    ''' 事業税額の計算
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>DataSet</returns>
    ''' <remarks>事業税額の計算</remarks>
    ''' --------------------------------------------------------------------
    Public Function NofuJigyozeiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        Dim drv As DataRowView
        Dim dv As DataView
        Dim Nenzei As Decimal
        Dim YoteichukanNofu As Decimal
        Dim ShinkokuNofuUp As Decimal
        Dim ShinkokuNofuDown As Decimal
        Dim MikomiNofu As Decimal
        Dim SashihikiNofuUp As Decimal
        Dim SashihikiNofuDown As Decimal
        Dim cotjoho As DataRow
        Dim ShinkokuNofuShotoku As Decimal
        Dim ShinkokuNofuNengaku As Decimal
        Dim ShinkokuNofuShihon As Decimal
        Dim ShinkokuNofuShunyu As Decimal
        Dim YoteiChukanNofuShotoku As Decimal
        Dim YoteiChukanNofuNengaku As Decimal
        Dim YoteiChukanNofuShihon As Decimal
        Dim YoteiChukanNofuShunyu As Decimal
        Dim dr As DataRow
        Dim RaikiyoteiNofu As Decimal
        Dim dr2 As DataRow
        Dim basic As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        '事業税の様式区分が"0"以外なら、処理しない
        If NullReplace.NStr(basic("JigyoYoshikiKbn")) <> "0" Then
            Return ds
        End If

        'NofuJigyozeiCalc
        dv = ds.Tables("M_HtsNoufuListMeisai").DefaultView
        ' Business-tax detail row '03' is the target, and it must exist.
        dv.RowFilter = "MeisaiID = '03'"

        drv = dv.Item(0)

        Nenzei = 0
        YoteichukanNofu = 0
        ShinkokuNofuUp = 0
        ShinkokuNofuDown = 0
        MikomiNofu = 0
        SashihikiNofuUp = 0
        SashihikiNofuDown = 0
        ShinkokuNofuShotoku = 0
        ShinkokuNofuNengaku = 0
        ShinkokuNofuShihon = 0
        ShinkokuNofuShunyu = 0
        YoteiChukanNofuShotoku = 0
        YoteiChukanNofuNengaku = 0
        YoteiChukanNofuShihon = 0
        YoteiChukanNofuShunyu = 0

        ' Each row of M_HtsC06 is accumulated into these totals. With no rows, every total stays 0
        ' and zeros are written.
        For Each cotjoho In ds.Tables("M_HtsC06").Rows

            ' The annual tax is the confirmed amount plus the amount to pay. For example, rows
            ' (Kakutei 100, Nofu -30) and (Kakutei 200, Nofu 50) give Nenzei 320 and
            ' YoteichukanNofu 300.
            Nenzei += NullReplace.NDec(cotjoho("KakuteiToukiJigyoZeiGaku")) + NullReplace.NDec(cotjoho("NofuJigyoZeiGaku"))
            YoteichukanNofu += NullReplace.NDec(cotjoho("KakuteiToukiJigyoZeiGaku"))

            ' A negative amount to pay goes to the up side and any other value to the down side.
            ' In the same example this gives ShinkokuNofuUp -30 and ShinkokuNofuDown 50.
            If NullReplace.NDec(cotjoho("NofuJigyoZeiGaku")) < 0 Then
                ShinkokuNofuUp += NullReplace.NDec(cotjoho("NofuJigyoZeiGaku"))
            Else
                ShinkokuNofuDown += NullReplace.NDec(cotjoho("NofuJigyoZeiGaku"))
            End If

            MikomiNofu += NullReplace.NDec(cotjoho("NofuJigyoZeiMikomiGaku"))

            '納税額欄に反映
            If NullReplace.NDec(cotjoho("SashihikiJigyoZei")) < 0 Then
                SashihikiNofuUp += NullReplace.NDec(cotjoho("SashihikiJigyoZei"))
            Else
                SashihikiNofuDown += NullReplace.NDec(cotjoho("SashihikiJigyoZei"))
            End If
            ShinkokuNofuShotoku += NullReplace.NDec(cotjoho("NofuJigyoZeiShotokuwariGaku"))
            ShinkokuNofuNengaku += NullReplace.NDec(cotjoho("NofuJigyoZeiFukakachiGaku"))
            ShinkokuNofuShihon += NullReplace.NDec(cotjoho("NofuJigyoZeiShihonGaku"))
            ShinkokuNofuShunyu += NullReplace.NDec(cotjoho("NofuJigyoZeiShunyuGaku"))
            YoteiChukanNofuShotoku += NullReplace.NDec(cotjoho("ChukanShotokuwariGaku"))
            YoteiChukanNofuNengaku += NullReplace.NDec(cotjoho("ChukanFukakachiGaku"))
            YoteiChukanNofuShihon += NullReplace.NDec(cotjoho("ChukanShihonGaku"))
            YoteiChukanNofuShunyu += NullReplace.NDec(cotjoho("ChukanShunyuGaku"))

        Next

        'NofuJigyozeiJidoCalc
        drv("Nenzei") = Nenzei
        ' Unlike the corporate-tax row, these columns are always overwritten, and no Kbn column is
        ' checked.
        drv("YoteichukanNofu") = YoteichukanNofu
        drv("ShinkokuNofuUp") = ShinkokuNofuUp
        drv("ShinkokuNofuDown") = ShinkokuNofuDown
        drv("MikomiNofu") = MikomiNofu
        drv("SashihikiNofuUp") = SashihikiNofuUp
        drv("SashihikiNofuDown") = SashihikiNofuDown

        ' The breakdown by tax base (income, added value, capital, revenue) for the filing and
        ' interim amounts goes to the header row of M_HtsNoufuList, not to the detail row.
        dr = ds.Tables("M_HtsNoufuList").Rows(0)

        dr("ShinkokuNofuShotoku") = ShinkokuNofuShotoku
        dr("ShinkokuNofuNengaku") = ShinkokuNofuNengaku
        dr("ShinkokuNofuShihon") = ShinkokuNofuShihon
        dr("ShinkokuNofuShunyu") = ShinkokuNofuShunyu
        dr("YoteiChukanNofuShotoku") = YoteiChukanNofuShotoku
        dr("YoteiChukanNofuNengaku") = YoteiChukanNofuNengaku
        dr("YoteiChukanNofuShihon") = YoteiChukanNofuShihon
        dr("YoteiChukanNofuShunyu") = YoteiChukanNofuShunyu

        'NofuJigyozeiRaikiyoteiCalc
        RaikiyoteiNofu = 0

        ' The next-period payment is the sum over all rows of M_HtsJigyoListMeisai, kept separate
        ' from the M_HtsC06 loop.
        For Each dr2 In ds.Tables("M_HtsJigyoListMeisai").Rows

            RaikiyoteiNofu += NullReplace.NDec(dr2("JigyoRaikiyoteiNofu"))

        Next

        drv("RaikiyoteiNofu") = RaikiyoteiNofu

        drv.EndEdit()
        ' Clears the '03' filter so that the position-based total calculation sees the full table.
        dv.RowFilter = ""
        dv.Sort = ""

        Return ds

    End Function

#End Region

End Class
End Namespace
