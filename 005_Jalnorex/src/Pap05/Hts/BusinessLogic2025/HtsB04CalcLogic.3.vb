' Adds up positive amounts held in the first row of the M_HtsB05x02 table of a DataSet, with one
' private Decimal function for each group of columns. Each function starts from zero and reads a
' fixed list of named columns from Rows(0). It converts each value through NullReplace.NDec and
' adds it only when it is greater than zero, so zero and negative entries drop out and each result
' is zero or more. The functions share no state, only read the DataSet, and can be called in any
' order. The table must be present with at least one row and every listed column must exist, or
' the DataTable lookups throw.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
  Partial Public Class HtsB04CalcLogic
    Inherits BusinessLogicBase


#Region "計算ロジック"

#Region "住民税 個人"
    ''' <summary>
    ''' Sums ten columns. Hojin1 and Hojin2 have four each, a Karibarai and a Sonkin column in both
    ''' Kampu and plain form. The two HojinChukan columns have no Kampu counterpart. Example:
    ''' Hojin1KaribaraiKeiriNofuKampu 5,000, Hojin1KaribaraiKeiriNofu -2,000 and the rest 0 give
    ''' 5,000, not 3,000, because the negative value is skipped rather than netted.
    ''' </summary>
    Private Function GetCalc1kaniKoban2_2(ByVal ds As DataSet) As Decimal
      ' Running total that only grows, since each step adds a value already checked to be
      ' positive.
      Dim retCalc As Decimal = 0

      '法人１　仮徴収・（前年度・当年度）確定更正後の均等割額の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofuKampu")) > 0 Then
        ' The column is read and converted again for the addition, so the test and the sum both
        ' use the value that NDec returns.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofuKampu"))
      End If

      ' The plain column is tested apart from its Kampu sibling, so a negative in one never
      ' cancels a positive in the other.
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1KaribaraiKeiriNofu"))
      End If

      '法人１　前年度法人税季割額・還付金額・超過税額の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1SonkinKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1SonkinKeiriNofuKampu"))
      End If

      ' Same pattern for the plain Sonkin column; each of the ten columns is judged on its own
      ' sign.
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1SonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin1SonkinKeiriNofu"))
      End If

      '法人２　仮徴収・（前年度・当年度）確定更正後の均等割額の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2KaribaraiKeiriNofu"))
      End If

      '法人２　前年度法人税季割額・還付金額・超過税額の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2SonkinKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2SonkinKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2SonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Hojin2SonkinKeiriNofu"))
      End If

      '法人課税信託　仮徴収・（前年度・当年度）確定更正後の均等割額
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanKaribaraiKeiriNofu")) > 0 Then
        ' The Chukan columns come singly, without a Kampu pair, so this group adds at most two
        ' values.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanKaribaraiKeiriNofu"))
      End If

      '法人課税信託　前年度法人税額季割額還付金額超過税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanSonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("HojinChukanSonkinKeiriNofu"))
      End If

      ' Zero when all ten columns are zero or negative; the result is never negative.
      Return retCalc
    End Function

    ''' <summary>
    ''' Sums twenty columns in the same way. Dofuken1, Dofuken2, Shichoson1 and Shichoson2 have four
    ''' each, Kampu and plain for Karibarai and Sonkin. DofukenChukan and ShichosonChukan have two
    ''' each. Example: Dofuken1SonkinKeiriNofu 3,000, Shichoson2KaribaraiKeiriNofu 1,500 and
    ''' Dofuken2SonkinKeiriNofuKampu -400, with all others 0, give 4,500.
    ''' </summary>
    Private Function GetCalc1kaniKoban3_2(ByVal ds As DataSet) As Decimal
      ' Decimal keeps the sum exact, so adding twenty amounts introduces no rounding.
      Dim retCalc As Decimal = 0

      '道府県１　仮徴収・（前年度・当年度）確定更正後の均等割額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1KaribaraiKeiriNofu"))
      End If

      '道府県１　前年度法人税額季割額還付金額超過税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1SonkinKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1SonkinKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1SonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken1SonkinKeiriNofu"))
      End If


      'NO. セットするカラムを誤っている "Dofuken2KaribaraiKeiriNofuKampu"になおした!!
      '道府県２　仮徴収・（前年度・当年度）確定更正後の均等割額の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofuKampu")) > 0 Then
        ' Dofuken2 follows the same Kampu-then-plain order as Dofuken1; the order does not change
        ' the sum.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2KaribaraiKeiriNofu"))
      End If

      '道府県２　前年度法人税額季割額還付金額超過税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2SonkinKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2SonkinKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2SonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Dofuken2SonkinKeiriNofu"))
      End If

      '道府県課税信託　仮徴収・（前年度・当年度）確定更正後の均等割額
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanKaribaraiKeiriNofu")) > 0 Then
        ' DofukenChukan, like HojinChukan, has only a Karibarai and a Sonkin column and no Kampu
        ' form.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanKaribaraiKeiriNofu"))
      End If

      '道府県課税信託　　前年度法人税額季割額還付金額超過税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanSonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenChukanSonkinKeiriNofu"))
      End If

      '市町村１　仮徴収・（前年度・当年度）確定更正後の均等割額の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofuKampu")) > 0 Then
        ' The Shichoson columns add into the same running total, so the result is one combined
        ' figure with no separate Dofuken and Shichoson subtotals.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1KaribaraiKeiriNofu"))
      End If

      '市町村１　前年度法人税額季割額還付金額超過税額の計(付加金)の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1SonkinKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1SonkinKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1SonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson1SonkinKeiriNofu"))
      End If

      '市町村２　仮徴収・（前年度・当年度）確定更正後の均等割額の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2KaribaraiKeiriNofu"))
      End If


      '市町村２　前年度法人税額季割額還付金額超過税額の計(付加金)の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2SonkinKeiriNofuKampu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2SonkinKeiriNofuKampu"))
      End If

      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2SonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("Shichoson2SonkinKeiriNofu"))
      End If

      '市町村課税信託　仮徴収・（前年度・当年度）確定更正後の均等割額の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanKaribaraiKeiriNofu")) > 0 Then
        ' ShichosonChukan closes the list with its two single columns, matching the Chukan pattern
        ' of the other groups.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanKaribaraiKeiriNofu"))
      End If

      '市町村課税信託　　前年度法人税額季割額還付金額超過税額の計(付加金)の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanSonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("ShichosonChukanSonkinKeiriNofu"))
      End If

      ' Zero when none of the twenty columns holds a positive value.
      Return retCalc
    End Function
#End Region
#Region "住民税 法人"
    ''' <summary>
    ''' Sums just two columns, DofukenRishiKaribaraiKeiriNofu and DofukenRishiSonkinKeiriNofu, each
    ''' only if positive. Example: 800 and -100 give 800, while 800 and 100 give 900.
    ''' </summary>
    Private Function GetCalc1kaniKoban4_2(ByVal ds As DataSet) As Decimal
      Dim retCalc As Decimal = 0

      '道府県　利子等に係る特別徴収税額・仮徴収・（前年度・当年度）確定更正後の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenRishiKaribaraiKeiriNofu")) > 0 Then
        ' No Kampu column is read in this group, so only the two plain columns count.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenRishiKaribaraiKeiriNofu"))
      End If

      '道府県　利子等に係る特別徴収税額・前年度・法人税額季割額・還付金額・超過税額の計の（産業用）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenRishiSonkinKeiriNofu")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("DofukenRishiSonkinKeiriNofu"))
      End If

      ' At most the sum of the two values, and 0 if neither is positive.
      Return retCalc
    End Function
#End Region
#Region "住民税 分離譲渡所得"
    ''' <summary>
    ''' Sums twelve OtherFusannyu columns in four sets of three: Kasan, EntaiZei, EntaiKin and
    ''' KataiZei. Each set has a JutoGaku, a KaribaraiGaku and a SonkinGaku column. Unlike the other
    ''' functions, these names end in Gaku rather than KeiriNofu.
    ''' </summary>
    Private Function GetCalc1kaniKoban5_3(ByVal ds As DataSet) As Decimal
      Dim retCalc As Decimal = 0

      '附加金　過怠税の総額の合計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanJutoGaku")) > 0 Then
        ' Each of the twelve amounts is tested on its own. Example: Kasan JutoGaku 10,000,
        ' KaribaraiGaku -3,000 and SonkinGaku 2,000 add 12,000.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanJutoGaku"))
      End If

      '附加金　過怠税の既納付税額の計（仮徴収税額）
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanKaribaraiGaku")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanKaribaraiGaku"))
      End If

      '附加金　過怠税の翌年度支払分税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanSonkinGaku")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKasanSonkinGaku"))
      End If

      '附加金　延滞金額の総額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiJutoGaku")) > 0 Then
        ' The EntaiZei set begins and adds into the same total as the Kasan set, with no separate
        ' subtotal.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiJutoGaku"))
      End If

      '附加金　延滞金額の既納付税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiKaribaraiGaku")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiKaribaraiGaku"))
      End If

      '附加金　延滞金額の翌年度支払分税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiSonkinGaku")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiZeiSonkinGaku"))
      End If

      '加算額　延滞金額の総額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinJutoGaku")) > 0 Then
        ' The EntaiKin columns are distinct from the EntaiZei columns above. Both sets are read
        ' and added separately, so all six must exist in the table.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinJutoGaku"))
      End If

      '加算額　延滞金額の既納付税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinKaribaraiGaku")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinKaribaraiGaku"))
      End If

      '加算額　延滞金額の翌年度支払分税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinSonkinGaku")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuEntaiKinSonkinGaku"))
      End If

      '加算額　過少申告等加算額相当加算金額の総額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiJutoGaku")) > 0 Then
        ' The KataiZei set is the last of the four and follows the same JutoGaku, KaribaraiGaku,
        ' SonkinGaku order.
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiJutoGaku"))
      End If

      '加算額　過少申告等加算額相当加算金額の既納付税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiKaribaraiGaku")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiKaribaraiGaku"))
      End If

      '加算額　過少申告等加算額相当加算金額の翌年度支払分税額の計
      If NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiSonkinGaku")) > 0 Then
        retCalc += NullReplace.NDec(ds.Tables("M_HtsB05x02").Rows(0)("OtherFusannyuKataiZeiSonkinGaku"))
      End If

      ' Returns the combined total of whichever of the twelve columns are positive, or 0 if none
      ' are.
      Return retCalc
    End Function
#End Region

#End Region

  End Class
End Namespace
