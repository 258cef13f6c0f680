' Computes payment figures for several detail rows of M_HtsNoufuListMeisai, then the list-level
' totals in M_HtsNoufuList. Every result is written back into the DataSet passed in, and that same
' DataSet is returned. Each method finds its row through the table's shared DefaultView, either
' with a RowFilter on MeisaiID or by position after sorting on MeisaiID. The row methods clear
' RowFilter and Sort before returning, so the next caller starts from an unfiltered view.
' NofuThihoShohizeiCalc reads sorted position 11, NofuShohizeiToCalc sums positions 11 and 12 into
' 13, and NofuTotalCalc adds positions 13 and 14 to the subtotals, so each must run after the rows
' it reads are filled.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsNofuzeigakuCalcLogic
        Inherits BusinessLogicBase

        '地方維持地方税（区分1～4）
        Public Function NofuShohizeiCalc(UserContext As UserContextData, ds As DataSet) As DataSet
            Dim rawRateNen As Decimal
            Dim raikiDataNen As Decimal
            Dim rowView As DataRowView
            Dim conView As DataView

            ' DefaultView is the same object for every method here, so its filter stays set until
            ' it is cleared at the end; conView(0) fails when no row has MeisaiID '12'.
            conView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            conView.RowFilter = "MeisaiID = '12'"
            rowView = conView(0)

            '【年税】=　｛ 予定中間納付額 ＋　申告納付額DOWN ｝
            rowView("Nenzei") = NDec(rowView("YoteichukanNofu")) + NDec(rowView("ShinkokuNofuDown"))
            ' Only a positive Nenzei goes through RoundDown at -2; a zero or negative sum is
            ' stored as it is.
            If NDec(rowView("Nenzei")) > 0 Then
                rowView("Nenzei") = RoundDown(NDec(rowView("Nenzei")), -2)
            End If

            '申告納付額UP
            '申告納付額DOWN
            'IFで負の数UPかDOWNかを判別する
            rawRateNen = NDec(rowView("ShinkokuNofuDown"))
            ' ShinkokuNofuDown arrives holding the signed amount. A negative value moves to
            ' ShinkokuNofuUp and Down is set to 0, so at most one of the pair is nonzero.
            If rawRateNen < 0 Then
                rowView("ShinkokuNofuUp") = rawRateNen
                rowView("ShinkokuNofuDown") = 0
            Else
                rowView("ShinkokuNofuUp") = 0
                rowView("ShinkokuNofuDown") = rawRateNen
            End If

            '刺引納付額UP
            If rawRateNen < 0 Then
                ' rawRateNen keeps the original signed value, so these branches still see its sign
                ' after ShinkokuNofuDown has been rewritten.
                rowView("SashihikiNofuUp") = rawRateNen - NDec(rowView("MikomiNofu"))
            Else
                rowView("SashihikiNofuUp") = 0
            End If

            '刺引納付額DOWN
            If rawRateNen < 0 Then
                rowView("SashihikiNofuDown") = 0
            Else
                ' When MikomiNofu exceeds rawRateNen, the difference is negative, skips RoundDown
                ' and is stored in SashihikiNofuDown as is.
                raikiDataNen = rawRateNen - NDec(rowView("MikomiNofu"))
                If 0 < raikiDataNen Then
                    raikiDataNen = RoundDown(raikiDataNen, -2)
                End If

                rowView("SashihikiNofuDown") = raikiDataNen
            End If

            '【来期予定納付(年税より算出)】＝ 年税 ÷ 事業年度月hts_m_kigyouyouten.JigyoNendoTsukiRoundUp ×予定月数(申告区分参照) ４桁切り捨て
            '地方税分の来期予定納付額
            Dim raikiData As Decimal = 0.0
            ' Annualizes Nenzei by the month count JigyoNendoTsukiRoundUp. A count of 0 gives 0
            ' and avoids dividing by zero, and 12 keeps Nenzei. Any other count scales it, e.g.
            ' Nenzei 600000 over 6 months gives 600000 / 6 * 12 = 1200000.
            If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 0 Then
                raikiData = 0.0

            ElseIf NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) = 12 Then
                raikiData = NDec(rowView("Nenzei"))
            Else
                raikiData = Divide(NDec(rowView("Nenzei")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * 12
            End If

            '予定月数
            'Unsigned Long 型に変換することはできません。値 '-2' はオーバーフローしました。
            'の対策 
            Dim mySheetIndex As Integer
            mySheetIndex = 0
            ' mySheetIndex is the number of months used for the next-period amount. The annual
            ' figure is tested against the thresholds in this order: above ShohizeiNofu12 gives 1,
            ' above ShohizeiNofu4 gives 3, above ShohizeiNofu2 gives 6, above
            ' ShohizeiNofu2Optional gives 0.
            If raikiData > NDec(ds.Tables("M_HtsNoufuList").Rows(0)("ShohizeiNofu12")) Then

                mySheetIndex = 1
            ElseIf raikiData > NDec(ds.Tables("M_HtsNoufuList").Rows(0)("ShohizeiNofu4")) Then
                mySheetIndex = 3
            ElseIf raikiData > NDec(ds.Tables("M_HtsNoufuList").Rows(0)("ShohizeiNofu2")) Then
                mySheetIndex = 6
            ElseIf raikiData > NDec(ds.Tables("M_HtsNoufuList").Rows(0)("ShohizeiNofu2Optional")) Then
                '地方税額は上の青字の計算式で算出した金額が大会計の 納付額と同額の場合 minus対策
                mySheetIndex = 0
            Else

                ' At or below ShohizeiNofu2Optional, the ShohizeiNofu2OptionalKbn flag alone
                ' decides between 6 months and 0.
                If NBool(ds.Tables("M_HtsNoufuList").Rows(0)("ShohizeiNofu2OptionalKbn")) Then
                    '多額納期特例区分
                    '特例対象外ではない

                    mySheetIndex = 6

                Else
                    '多額納期特例区分  特例対象外だったら 計算しない
                    mySheetIndex = 0
                End If

            End If

            '予定月数 この回の計算では INDEX　ゼロ 
            '予定月数ゼロ　(旧フレームの更生申告状態の場合（申告区分が６)）
            If NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")) * mySheetIndex <> 0 Then
                ' Monthly Nenzei times the chosen month count, truncated with RoundDown at -2.
                ' Continuing the example with index 1, 600000 / 6 * 1 = 100000. A zero month count
                ' or an index of 0 takes the else branch and yields 0.
                raikiData = RoundDown(Divide(NDec(rowView("Nenzei")), NDec(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp")), 10) * mySheetIndex, -2)
            Else
                raikiData = 0
            End If

            '【来期予定納付(年税より算出)】より算出した税額が【来期予定納付(指定より)】と同じ月数の時、
            '又は、直前の納期の来期予定納付額よりも、、かつ予定納付期限までのときは【来期予定納付(指定より)】
            '優先（修正）

            If Not NBool(rowView("RaikiyoteiNofuKbn")) Then
                'UnsignedLong です
                'エラー回避
                '←確定申告　中間　確定申告	0 この条件に当てはまっているか 
                If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                    ' RaikiyoteiNofu is written only when RaikiyoteiNofuKbn is false, so a set
                    ' flag keeps the value already in the row. Negative results are clamped to 0
                    ' here for ShinkokuKbn "2" and by the check below for every other ShinkokuKbn.
                    If raikiData < 0 Then
                        'SHINKOKUだけ条件を加える
                        rowView("RaikiyoteiNofu") = 0
                    Else
                        rowView("RaikiyoteiNofu") = raikiData
                    End If
                Else
                    rowView("RaikiyoteiNofu") = raikiData
                End If

                'SHINKOKUだけ条件を加える
                If NDec(rowView("RaikiyoteiNofu")) < 0 Then
                    rowView("RaikiyoteiNofu") = 0
                End If
            End If
            ' Assigning columns through a DataRowView opens an edit on the row; EndEdit commits
            ' the proposed values so later readers of the table see them.
            rowView.EndEdit()

            ' Clears filter and sort so later methods that index the shared view by position see
            ' every row in sorted order again.
            conView.RowFilter = ""
            conView.Sort = ""

            Return ds

        End Function


        '特定地方法人特別税（区分５）
        Public Function NofuThihoShohizeiCalc(UserContext As UserContextData, ds As DataSet) As DataSet
            Dim raikiDataNen As Decimal
            Dim rawRateNen As Decimal
            Dim rowView As DataRowView
            Dim rowView02 As DataRowView
            Dim conView As DataView

            ' Rows are reached by position: after sorting on MeisaiID, index 12 is the thirteenth
            ' row, so the table needs at least 13 detail rows in the expected order.
            conView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            conView.Sort = "MeisaiID"
            rowView = conView(12)

            '【年税】=　｛ 予定中間納付額 ＋　申告納付額DOWN ｝
            rowView("Nenzei") = NDec(rowView("YoteichukanNofu")) + NDec(rowView("ShinkokuNofuDown"))
            ' Same Nenzei, Shinkoku and Sashihiki steps as NofuShohizeiCalc, applied to the row at
            ' position 12.
            If NDec(rowView("Nenzei")) > 0 Then
                rowView("Nenzei") = RoundDown(NDec(rowView("Nenzei")), -2)
            End If

            '申告納付額UP
            '申告納付額DOWN
            'IFで負の数UPかDOWNかを判別する
            rawRateNen = NDec(rowView("ShinkokuNofuDown"))
            If rawRateNen < 0 Then
                rowView("ShinkokuNofuUp") = rawRateNen
                rowView("ShinkokuNofuDown") = 0
            Else
                rowView("ShinkokuNofuUp") = 0
                rowView("ShinkokuNofuDown") = rawRateNen
            End If

            '刺引納付額UP
            If rawRateNen < 0 Then
                rowView("SashihikiNofuUp") = rawRateNen - NDec(rowView("MikomiNofu"))
            Else
                rowView("SashihikiNofuUp") = 0
            End If

            '刺引納付額DOWN
            If rawRateNen < 0 Then
                rowView("SashihikiNofuDown") = 0
            Else
                raikiDataNen = rawRateNen - NDec(rowView("MikomiNofu"))
                If 0 < raikiDataNen Then
                    raikiDataNen = RoundDown(raikiDataNen, -2)
                End If

                rowView("SashihikiNofuDown") = raikiDataNen
            End If

            ''予定月数
            rowView02 = conView(11)
            ' The next-period amount is derived from RaikiyoteiNofu of the row at position 11, so
            ' that row must already hold its computed value. For example, 78000 * 22 / 78 = 22000
            ' before RoundDown, and 100000 * 22 / 78 is about 28205.13.
            If Not NBool(rowView("RaikiyoteiNofuKbn")) Then
                '地方税分の来期予定納付額
                If UserContext.Komonsaki.ToJigyoNendo >= DateValue("2019/09/30") Then
                    ' The 22/78 ratio applies when the client's ToJigyoNendo is on or after the
                    ' fixed cutoff, and 17/63 applies otherwise.
                    rawRateNen = RoundDown(Divide(NDec(rowView02("RaikiyoteiNofu")) * 22, 78, 10), -2)
                Else
                    rawRateNen = RoundDown(Divide(NDec(rowView02("RaikiyoteiNofu")) * 17, 63, 10), -2)
                End If

                ' Negative results become 0; as in NofuShohizeiCalc, nothing is written while
                ' RaikiyoteiNofuKbn is set.
                If rawRateNen < 0 Then
                    rowView("RaikiyoteiNofu") = 0
                Else
                    rowView("RaikiyoteiNofu") = rawRateNen
                End If

            End If
            rowView.EndEdit()

            conView.RowFilter = ""
            conView.Sort = ""

            Return ds

        End Function


        Public Function NofuShohizeiToCalc(UserContext As UserContextData, ds As DataSet) As DataSet
            Dim rawRateNen As Decimal
            Dim conView As DataView
            Dim rowView11 As DataRowView
            Dim rowView12 As DataRowView
            Dim rowView As DataRowView

            conView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            conView.Sort = "MeisaiID"

            ' The row at position 13 receives the sum of positions 11 and 12, so both must already
            ' be computed.
            rowView = conView(13)
            rowView11 = conView(11)
            rowView12 = conView(12)

            rowView("Nenzei") = NDec(rowView11("Nenzei")) + NDec(rowView12("Nenzei"))
            rowView("YoteichukanNofu") = NDec(rowView11("YoteichukanNofu")) + NDec(rowView12("YoteichukanNofu"))
            '申告納付額UP
            '申告納付額DOWN
            'IFで負の数UPかDOWNかを判別する
            rawRateNen = NDec(rowView11("ShinkokuNofuUp")) + NDec(rowView11("ShinkokuNofuDown")) _
                        + NDec(rowView12("ShinkokuNofuUp")) + NDec(rowView12("ShinkokuNofuDown"))
            ' Both rows' Up and Down columns are netted into one signed total and split again by
            ' sign. For example, row 11 Down 5000 and row 12 Up -7000 net to -2000, giving Up
            ' -2000 and Down 0 rather than Up -7000 and Down 5000.
            If rawRateNen < 0 Then
                rowView("ShinkokuNofuUp") = rawRateNen
            Else
                rowView("ShinkokuNofuUp") = 0
            End If
            If rawRateNen < 0 Then
                rowView("ShinkokuNofuDown") = 0
            Else
                rowView("ShinkokuNofuDown") = rawRateNen
            End If

            '見込納付額
            rowView("MikomiNofu") = NDec(rowView11("MikomiNofu")) + NDec(rowView12("MikomiNofu"))
            '差引納付額
            rawRateNen = NDec(rowView11("SashihikiNofuUp")) + NDec(rowView11("SashihikiNofuDown")) _
                        + NDec(rowView12("SashihikiNofuUp")) + NDec(rowView12("SashihikiNofuDown"))

            '差引納付額UP、差引納付額DOWNの，合計値ではなく
            '（合計の）「差引納付額UPか」、（合計の）「差引納付額DOWNか」で再判断する必要性があるため
            If rawRateNen < 0 Then
                ' Same netting and sign split for the Sashihiki pair, for the reason given in the
                ' comment above.
                rowView("SashihikiNofuUp") = rawRateNen
            Else
                rowView("SashihikiNofuUp") = 0
            End If
            If rawRateNen < 0 Then
                rowView("SashihikiNofuDown") = 0
            Else
                rowView("SashihikiNofuDown") = rawRateNen
            End If

            '来期予定納付額
            rowView("RaikiyoteiNofu") = NDec(rowView11("RaikiyoteiNofu")) + NDec(rowView12("RaikiyoteiNofu"))

            rowView.EndEdit()

            conView.RowFilter = ""
            conView.Sort = ""

            Return ds

        End Function


        Public Function NofuSonotaCalc(UserContext As UserContextData, ds As DataSet) As DataSet
            Dim rowView As DataRowView
            Dim conView As DataView

            conView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            ' Row with MeisaiID '15'; unlike the other rows, its Nenzei and SashihikiNofuDown are
            ' never passed through RoundDown.
            conView.RowFilter = "MeisaiID = '15'"
            rowView = conView(0)

            '<<セルの計算式>>
            '年税	=	｛（参照シート：指定、行：②、列：本年税額）＋（参照シート：指定、行：②、列：申告納付額DOWN）｝
            rowView("Nenzei") = NDec(rowView("YoteichukanNofu")) + NDec(rowView("ShinkokuNofuDown"))
            ' Every sign test reads ShinkokuNofuDown before it is zeroed at the end, so that reset
            ' must stay last. For example, Down -3000 and MikomiNofu 1000 give Nenzei
            ' YoteichukanNofu - 3000, Up -3000, SashihikiNofuUp -4000, SashihikiNofuDown 0 and
            ' finally Down 0.
            If NDec(rowView("ShinkokuNofuDown")) < 0 Then
                rowView("ShinkokuNofuUp") = NDec(rowView("ShinkokuNofuDown"))
            Else
                rowView("ShinkokuNofuUp") = 0
            End If

            If NDec(rowView("ShinkokuNofuDown")) < 0 Then
                rowView("SashihikiNofuUp") = NDec(rowView("ShinkokuNofuDown")) - NDec(rowView("MikomiNofu"))
            Else
                rowView("SashihikiNofuUp") = 0
            End If

            If NDec(rowView("ShinkokuNofuDown")) < 0 Then
                rowView("SashihikiNofuDown") = 0
            Else
                ' A MikomiNofu larger than ShinkokuNofuDown leaves a negative value in
                ' SashihikiNofuDown.
                rowView("SashihikiNofuDown") = NDec(rowView("ShinkokuNofuDown")) - NDec(rowView("MikomiNofu"))
            End If

            If NDec(rowView("ShinkokuNofuDown")) < 0 Then
                rowView("ShinkokuNofuDown") = 0
            End If

            rowView.EndEdit()
            conView.RowFilter = ""
            conView.Sort = ""
            Return ds

        End Function


        Public Function NofuTotalCalc(UserContext As UserContextData, ds As DataSet) As DataSet
            Dim rowView As DataRow
            Dim rowView11 As DataRowView
            Dim rowView12 As DataRowView
            Dim conView As DataView
            Dim dataSashihikiNofuUp As Decimal
            Dim dataSashihikiNofuDown As Decimal

            conView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            conView.Sort = "MeisaiID"

            ' Totals go into the first row of M_HtsNoufuList, written straight on the DataRow so
            ' no EndEdit is needed. Each total is its Shokei column plus the rows at sorted
            ' positions 13 and 14.
            rowView = ds.Tables("M_HtsNoufuList").Rows(0)
            rowView11 = conView(13)
            rowView12 = conView(14)

            '年税合計
            rowView("NenzeiTotal") = NDec(rowView("NenzeiShokei")) + NDec(rowView11("Nenzei")) + NDec(rowView12("Nenzei"))
            '予定中間納付額合計
            rowView("YoteichukanNofuTotal") = NDec(rowView("YoteiChukanNofuShokei")) + NDec(rowView11("YoteichukanNofu")) + NDec(rowView12("YoteichukanNofu"))
            '申告納付額UP
            rowView("ShinkokuNofuTotalUp") = NDec(rowView("ShinkokuNofuShokeiUp")) + NDec(rowView11("ShinkokuNofuUp")) + NDec(rowView12("ShinkokuNofuUp"))
            '申告納付額DOWN
            rowView("ShinkokuNofuTotalDown") = NDec(rowView("ShinkokuNofuShokeiDown")) + NDec(rowView11("ShinkokuNofuDown")) + NDec(rowView12("ShinkokuNofuDown"))
            '見込納付額（計)
            rowView("MikomiNofuTotal") = NDec(rowView("MikomiNofuShokei")) + NDec(rowView11("MikomiNofu")) + NDec(rowView12("MikomiNofu"))
            '差引納付額
            '旧プログラム分割では、一側面を担った差引納付額が総計的存在となったため
            '正の数負の数の集計を共に行わなければならなくなっている
            dataSashihikiNofuUp = 0
            ' The six Sashihiki values are not netted; each is routed by its own sign, negatives
            ' into Up and zero or positive into Down. For example, ShokeiUp -500, ShokeiDown 2000,
            ' position 13 Down 300 and position 14 Up -100 give Up -600 and Down 2300.
            dataSashihikiNofuDown = 0
            If NDec(rowView("SashihikiNofuShokeiUp")) < 0 Then dataSashihikiNofuUp = dataSashihikiNofuUp + NDec(rowView("SashihikiNofuShokeiUp"))
            If Not NDec(rowView("SashihikiNofuShokeiUp")) < 0 Then dataSashihikiNofuDown = dataSashihikiNofuDown + NDec(rowView("SashihikiNofuShokeiUp"))
            If NDec(rowView("SashihikiNofuShokeiDown")) < 0 Then dataSashihikiNofuUp = dataSashihikiNofuUp + NDec(rowView("SashihikiNofuShokeiDown"))
            If Not NDec(rowView("SashihikiNofuShokeiDown")) < 0 Then dataSashihikiNofuDown = dataSashihikiNofuDown + NDec(rowView("SashihikiNofuShokeiDown"))

            If NDec(rowView11("SashihikiNofuUp")) < 0 Then dataSashihikiNofuUp = dataSashihikiNofuUp + NDec(rowView11("SashihikiNofuUp"))
            If Not NDec(rowView11("SashihikiNofuUp")) < 0 Then dataSashihikiNofuDown = dataSashihikiNofuDown + NDec(rowView11("SashihikiNofuUp"))
            If NDec(rowView11("SashihikiNofuDown")) < 0 Then dataSashihikiNofuUp = dataSashihikiNofuUp + NDec(rowView11("SashihikiNofuDown"))
            If Not NDec(rowView11("SashihikiNofuDown")) < 0 Then dataSashihikiNofuDown = dataSashihikiNofuDown + NDec(rowView11("SashihikiNofuDown"))

            If NDec(rowView12("SashihikiNofuUp")) < 0 Then dataSashihikiNofuUp = dataSashihikiNofuUp + NDec(rowView12("SashihikiNofuUp"))
            If Not NDec(rowView12("SashihikiNofuUp")) < 0 Then dataSashihikiNofuDown = dataSashihikiNofuDown + NDec(rowView12("SashihikiNofuUp"))
            If NDec(rowView12("SashihikiNofuDown")) < 0 Then dataSashihikiNofuUp = dataSashihikiNofuUp + NDec(rowView12("SashihikiNofuDown"))
            If Not NDec(rowView12("SashihikiNofuDown")) < 0 Then dataSashihikiNofuDown = dataSashihikiNofuDown + NDec(rowView12("SashihikiNofuDown"))
            rowView("SashihikiNofuTotalUp") = dataSashihikiNofuUp
            rowView("SashihikiNofuTotalDown") = dataSashihikiNofuDown

            '来期予定納付額
            rowView("RaikiyoteiNofuTotal") = NDec(rowView("RaikiyoteiNofuShokei")) + NDec(rowView11("RaikiyoteiNofu")) + NDec(rowView12("RaikiyoteiNofu"))

            ' Sort is not cleared here, so the shared view is still sorted by MeisaiID when this
            ' returns.
            Return ds

        End Function


    End Class

End Namespace
