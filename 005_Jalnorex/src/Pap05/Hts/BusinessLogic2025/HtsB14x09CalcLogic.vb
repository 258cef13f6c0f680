' Computes the amounts on the M_HtsB14x09 sheet in place on the first row of that table. Each step
' reads amounts that earlier steps have written, so the statement order is the data flow. Most
' results are floored at zero with an inline check or with SetMinusKingakuToZero. Some results are
' overwritten only when their paired Kbn flag is False, so a row can keep a value entered by hand.
' The third block is filled only for a Komonsaki.ToJigyoNendo on or after the cutoff date built in
' Calc. Otherwise that block is cleared to DBNull.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersion("11.4.3")> _
    Public Class HtsB14x09CalcLogic
        Inherits BusinessLogicBase
        ''' <summary>
        ''' Both public entry points pass straight through to Calc with the same arguments, so
        ''' callers get identical results whichever one they use.
        ''' </summary>
        Public Function CalcControl(UserContext As UserContextData, ds As DataSet) As DataSet
            'DataColumnChangedでの呼び出し
            Return Calc(UserContext, ds)
        End Function

        Public Function CalcBeppyo(UserContext As UserContextData, ds As DataSet) As DataSet
            'それ以外からの呼び出し
            Return Calc(UserContext, ds)
        End Function

        ''' <summary>
        ''' Calc needs a table named M_HtsB14x09 with at least one row, and it only ever touches
        ''' Rows(0). It changes that row in place and returns the same DataSet it was given.
        ''' </summary>
        Public Function Calc(UserContext As UserContextData, ds As DataSet) As DataSet
            With ds.Tables("M_HtsB14x09").Rows(0) 'b14-9
                '簿価取得額1
                .Item("BokaShisanGaku1") = NullReplace.NDec(.Item("ShisanChoboKagaku1")) - (NullReplace.NDec(.Item("FusaiChoboKagaku1")) + NullReplace.NDec(.Item("RiekiTsumitateGaku1")))
                '累積益金算入額1
                .Item("RuisekiEkikinSannyuGau1") = NullReplace.NDec(.Item("BokaShisanGaku1")) - NullReplace.NDec(.Item("ShutokuZaisanZanGaku1"))
                ' The Ekikin and Sonkin pair are the positive and negative parts of one
                ' difference, so at most one of them is nonzero. For example, BokaShisanGaku1 =
                ' 100 and ShutokuZaisanZanGaku1 = 70 give Ekikin 30 and Sonkin 0.
                If NullReplace.NDec(.Item("RuisekiEkikinSannyuGau1")) < 0 Then
                    .Item("RuisekiEkikinSannyuGau1") = 0
                End If
                '累積損金算入額1 
                .Item("RuisekiSonkinSannyuGau1") = NullReplace.NDec(.Item("ShutokuZaisanZanGaku1")) - NullReplace.NDec(.Item("BokaShisanGaku1"))
                If NullReplace.NDec(.Item("RuisekiSonkinSannyuGau1")) < 0 Then
                    .Item("RuisekiSonkinSannyuGau1") = 0
                End If

                '簿価取得額2
                .Item("BokaShisanGaku2") = NullReplace.NDec(.Item("ShisanChoboKagaku2")) - (NullReplace.NDec(.Item("FusaiChoboKagaku2")) + NullReplace.NDec(.Item("RiekiTsumitateGaku2")))
                '残存額
                .Item("Zaisanzangaku") = (NullReplace.NDec(.Item("ShutokuZaisanZanGaku2")) + NullReplace.NDec(.Item("ShushiChokaGaku"))) + NullReplace.NDec(.Item("JikaHyokasonGaku")) - NullReplace.NDec(.Item("JikaHyokaekiGaku"))
                ' The remaining amount is floored at zero before it is compared with the book net
                ' asset amount below.
                If NullReplace.NDec(.Item("Zaisanzangaku")) < 0 Then
                    .Item("Zaisanzangaku") = 0
                End If
                '簿価純資産額 
                .Item("BokaJunshisanGaku") = NullReplace.NDec(.Item("BokaShisanGaku2"))
                ' BokaJunshisanGaku is BokaShisanGaku2 floored at zero, while BokaShisanGaku2
                ' itself can stay negative.
                If NullReplace.NDec(.Item("BokaJunshisanGaku")) < 0 Then
                    .Item("BokaJunshisanGaku") = 0
                End If
                '当初超過額の調整後残存額
                '残存額＜簿価純資産額の場合　「残存額」         
                '残存額≧簿価純資産額の場合　「簿価純資産額」
                If NullReplace.NDec(.Item("Zaisanzangaku")) < NullReplace.NDec(.Item("BokaJunshisanGaku")) Then
                    ' This takes the smaller of the two amounts. For example, Zaisanzangaku 50 and
                    ' BokaJunshisanGaku 80 give 50. When the two are equal, the Else branch stores
                    ' the same value.
                    .Item("ToshoChoseiZaisanzangaku") = NullReplace.NDec(.Item("Zaisanzangaku"))
                Else
                    .Item("ToshoChoseiZaisanzangaku") = NullReplace.NDec(.Item("BokaJunshisanGaku"))
                End If
                '累積益金算入額2
                .Item("RuisekiEkikinSanyuGau2") = NullReplace.NDec(.Item("BokaShisanGaku2")) - NullReplace.NDec(.Item("ToshoChoseiZaisanzangaku"))
                ' This uses the unclamped BokaShisanGaku2, not BokaJunshisanGaku, so a negative
                ' book amount lowers Ekikin and raises Sonkin.
                If NullReplace.NDec(.Item("RuisekiEkikinSanyuGau2")) < 0 Then
                    .Item("RuisekiEkikinSanyuGau2") = 0
                End If
                '累積損金算入額2 
                .Item("RuisekiSonkinSanyuGau2") = NullReplace.NDec(.Item("ToshoChoseiZaisanzangaku")) - NullReplace.NDec(.Item("BokaShisanGaku2"))
                If NullReplace.NDec(.Item("RuisekiSonkinSanyuGau2")) < 0 Then
                    .Item("RuisekiSonkinSanyuGau2") = 0
                End If
                '当初超過額の場合
                If NullReplace.NBool(.Item("ToshoZaisanzangakuKbn")) = False Then
                    '当初超過額の調整後残存額の編集
                    .Item("ToshoZaisanzangaku") = NullReplace.NDec(.Item("ToshoChoseiZaisanzangaku"))
                End If

                '目的資産取得額 
                .Item("TokiMokutekiShishutsuGaku") = NullReplace.NDec(.Item("TokiShishutsuGaku")) - NullReplace.NDec(.Item("SonkiFusannyuGaku")) + NullReplace.NDec(.Item("TokiYoninGaku"))
                '実施事業収入額  
                .Item("JisshiJigyoShunyuGaku") = NullReplace.NDec(.Item("TokiJisshiJigyoShunyuGaku")) - NullReplace.NDec(.Item("EkikiFusannyuGaku")) + NullReplace.NDec(.Item("TokiKasanGaku"))
                '差引額
                .Item("Sashihiki") = NullReplace.NDec(.Item("TokiMokutekiShishutsuGaku")) - NullReplace.NDec(.Item("JisshiJigyoShunyuGaku"))
                If NullReplace.NDec(.Item("Sashihiki")) < 0 Then
                    .Item("Sashihiki") = 0
                End If
                '当期損金不算入額
                '当初超過額の調整後残存額＜差引額の場合　「 当初超過額の調整後残存額」          
                '当初超過額の調整後残存額≧差引額の場合　「差引額」 
                If NullReplace.NDec(.Item("ToshoZaisanzangaku")) < NullReplace.NDec(.Item("Sashihiki")) Then
                    .Item("TokiSonkinFusannyuGaku") = NullReplace.NDec(.Item("ToshoZaisanzangaku"))
                Else
                    .Item("TokiSonkinFusannyuGaku") = NullReplace.NDec(.Item("Sashihiki"))
                End If
                '当期益金不算入額
                .Item("TokiEkikinFusannyuGaku") = NullReplace.NDec(.Item("JisshiJigyoShunyuGaku")) - NullReplace.NDec(.Item("TokiMokutekiShishutsuGaku"))
                ' This is the reverse of the Sashihiki difference, so this amount and Sashihiki
                ' are never both positive.
                If NullReplace.NDec(.Item("TokiEkikinFusannyuGaku")) < 0 Then
                    .Item("TokiEkikinFusannyuGaku") = 0
                End If
                '期末残存額
                .Item("KimatsuZaisanzangaku") = (NullReplace.NDec(.Item("ToshoZaisanzangaku")) - NullReplace.NDec(.Item("TokiShishutsuGaku"))) + NullReplace.NDec(.Item("TokiJisshiJigyoShunyuGaku"))
                ' The year-end remainder uses the raw TokiShishutsuGaku and
                ' TokiJisshiJigyoShunyuGaku, not the adjusted amounts derived from them above.
                If NullReplace.NDec(.Item("KimatsuZaisanzangaku")) < 0 Then
                    .Item("KimatsuZaisanzangaku") = 0
                End If

                ' The comparison is inclusive, so a ToJigyoNendo exactly on the cutoff date still
                ' computes the third block.
                If (New DateTime(2016, 9, 1) <= UserContext.Komonsaki.ToJigyoNendo) Then
                    '当期簿価取得額3
                    .Item("BokaShisanGaku3") = NullReplace.NDec(.Item("ShisanChoboKagaku3")) - (NullReplace.NDec(.Item("FusaiChoboKagaku3")) + NullReplace.NDec(.Item("RiekiTsumitateGaku3")))

                    '未済計算用簿価取得額　金額
                    .Item("MisaiCalcBokaShisanGaku") = .Item("BokaShisanGaku3")
                    ' Only the copy is floored, so BokaShisanGaku3 itself may remain negative.
                    Me.SetMinusKingakuToZero(ds.Tables("M_HtsB14x09").Rows(0), "MisaiCalcBokaShisanGaku")

                    '未済計算用取得未済額　金額
                    Dim shutokuMisaiGaku As Decimal = If(NullReplace.NDec(.Item("MisaiCalcShutokuGaku")) < NullReplace.NDec(.Item("MisaiCalcBokaShisanGaku")), NullReplace.NDec(.Item("MisaiCalcShutokuGaku")), NullReplace.NDec(.Item("MisaiCalcBokaShisanGaku")))
                    ' shutokuMisaiGaku is the smaller of MisaiCalcShutokuGaku and the floored book
                    ' amount. For example, 120 and 90 give 90. The local variable carries this
                    ' value into the four steps that follow.
                    .Item("MisaiCalcShutokuMisaiGaku") = shutokuMisaiGaku

                    '当期累積益金算入額3 金額
                    .Item("RuisekiEkikinSanyuGaku3") = NullReplace.NDec(.Item("BokaShisanGaku3")) - shutokuMisaiGaku
                    ' With BokaShisanGaku3 = 100 and shutokuMisaiGaku = 90, this gives 10, and the
                    ' Sonkin amount below gives 0.
                    Me.SetMinusKingakuToZero(ds.Tables("M_HtsB14x09").Rows(0), "RuisekiEkikinSanyuGaku3")

                    '累積損金算入額3 金額
                    .Item("RuisekiSonkinSanyuGaku3") = shutokuMisaiGaku - NullReplace.NDec(.Item("BokaShisanGaku3"))
                    Me.SetMinusKingakuToZero(ds.Tables("M_HtsB14x09").Rows(0), "RuisekiSonkinSanyuGaku3")

                    '業務未済等計算【資産未済額】
                    If (NullReplace.NBool(.Item("GyoyoMisaiCalcShisanMisaiGakuKbn")) = False) Then
                        ' When the flag is True, the value already in the row is kept, and it
                        ' feeds both calculations below.
                        .Item("GyoyoMisaiCalcShisanMisaiGaku") = shutokuMisaiGaku
                    End If

                    '業務未済等計算【当期益金算入額】
                    If (NullReplace.NBool(.Item("GyoyoMisaiCalcTokiEkikinSannyuGakuKbn")) = False) Then
                        ' For example, ShisanMisaiGaku 90 and TokiShisanShutokuGaku 30 give 60. A
                        ' result below zero is floored immediately after.
                        .Item("GyoyoMisaiCalcTokiEkikinSannyuGaku") = NullReplace.NDec(.Item("GyoyoMisaiCalcShisanMisaiGaku")) - NullReplace.NDec(.Item("GyoyoMisaiCalcTokiShisanShutokuGaku"))
                        Me.SetMinusKingakuToZero(ds.Tables("M_HtsB14x09").Rows(0), "GyoyoMisaiCalcTokiEkikinSannyuGaku")
                    End If

                    '業務未済等計算【期末取得額】金額
                    .Item("GyoyoMisaiCalcKimatsuShutokuGaku") = NullReplace.NDec(.Item("GyoyoMisaiCalcShisanMisaiGaku")) - NullReplace.NDec(.Item("GyoyoMisaiCalcTokiShisanShutokuGaku")) - NullReplace.NDec(.Item("GyoyoMisaiCalcTokiEkikinSannyuGaku"))
                    ' This subtracts the current TokiEkikinSannyuGaku, which may be a value kept
                    ' by hand. Flooring keeps the year-end amount non-negative when that value is
                    ' large.
                    Me.SetMinusKingakuToZero(ds.Tables("M_HtsB14x09").Rows(0), "GyoyoMisaiCalcKimatsuShutokuGaku")

                Else
                    ' The Else branch clears the inputs of the third block as well as its results,
                    ' so nothing entered there is left for an earlier year.
                    .Item("IkoDate3") = DBNull.Value
                    .Item("ShisanChoboKagaku3") = DBNull.Value
                    .Item("FusaiChoboKagaku3") = DBNull.Value
                    .Item("RiekiTsumitateGaku3") = DBNull.Value
                    .Item("BokaShisanGaku3") = DBNull.Value
                    .Item("MisaiCalcShutokuGaku") = DBNull.Value
                    .Item("MisaiCalcBokaShisanGaku") = DBNull.Value
                    .Item("MisaiCalcShutokuMisaiGaku") = DBNull.Value
                    .Item("RuisekiEkikinSanyuGaku3") = DBNull.Value
                    .Item("RuisekiSonkinSanyuGaku3") = DBNull.Value
                    .Item("GyoyoMisaiCalcShisanMisaiGaku") = DBNull.Value
                    .Item("GyoyoMisaiCalcTokiShisanShutokuGaku") = DBNull.Value
                    .Item("GyoyoMisaiCalcTokiEkikinSannyuGaku") = DBNull.Value
                    .Item("GyoyoMisaiCalcKimatsuShutokuGaku") = DBNull.Value
                End If
            End With

            ' The return value is the same instance that was passed in, now holding the updated
            ' first row.
            Return ds
        End Function

        ''' <summary>
        ''' SetMinusKingakuToZero writes Decimal.Zero only when NDec reads the cell as negative and
        ''' leaves any other value untouched. Calc passes it the same row that the With block is
        ''' editing.
        ''' </summary>
        Private Sub SetMinusKingakuToZero(row As DataRow, columnName As String)
            If (NullReplace.NDec(row.Item(columnName)) < 0) Then
                row.Item(columnName) = Decimal.Zero
            End If
        End Sub

    End Class
End Namespace
