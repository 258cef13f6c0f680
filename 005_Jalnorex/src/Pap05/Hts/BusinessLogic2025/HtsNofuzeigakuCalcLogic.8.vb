' Post-processes the payment-slip detail table M_HtsNoufuListMeisai held in the DataSet, editing
' rows in place and handing the same DataSet back. NofuAtoShoriCalc addresses rows by position in
' the table's DefaultView sorted on MeisaiID. It fills empty Down amounts from Up amounts, adds Up
' into Down on some rows, and may clear next-period amounts. NofuChihoHojinCalc and
' NofuChihoHojinCalcSono2 instead filter that same DefaultView to MeisaiID 16 and fill it with
' totals from M_HtsC06 or M_HtsC06Sono2, chosen by JigyoYoshikiKbn. Because all three share the
' DefaultView, each clears its Sort and RowFilter before returning, so the next one starts from an
' unfiltered view. Jigyoshoor6or20UmuKbn and UseShinkokuJugdeCalc only read basic-info rows and
' return a flag or a category code.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common.Data

Namespace Pap05.Hts.BusinessLogic2025
  Partial Public Class HtsNofuzeigakuCalcLogic
    Inherits BusinessLogicBase

#Region "滞納処理分計算"
    ''' <summary>
    ''' 滞納処理分計算
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function NofuAtoShoriCalc(ByVal UserContext As UserContextData, _
                                     ByVal ds As DataSet) As DataSet

      Const msIncludeCondition As String = ""
      Dim meisai As DataRowView
      Dim dvM As DataView

      ' Every later dvM.Item(n) is a position in this MeisaiID order, not a MeisaiID value. The
      ' table must hold at least 20 detail rows, or 21 when the SeisanHojinKbn branch runs, and
      ' any change in row count or sort shifts which row each block edits.
      dvM = ds.Tables("M_HtsNoufuListMeisai").DefaultView
      dvM.Sort = "MeisaiID"

      '1  法人税または所得税額
      meisai = dvM.Item(0)

      '滞納処理分計算 2011/01/18 start
      If NullReplace.NDec(meisai("ShinkokuNofuDown")) = 0 Then
          ' Copy-when-empty rule used throughout: Down is replaced by Up only when Down reads as
          ' zero after NDec. For example, Up 1,000 and Down 0 give Down 1,000, while a Down of 50
          ' is kept. A nonzero Down is never overwritten, so repeating the call changes nothing.
          meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp"))
      End If

      If NullReplace.NDec(meisai("SashihikiNofuDown")) = 0 Then
          meisai("SashihikiNofuDown") = NullReplace.NDec(meisai("SashihikiNofuUp"))
      End If
      ' Assigning through a DataRowView opens a pending edit, and EndEdit commits it to the
      ' underlying DataRow before meisai is pointed at the next row.
      meisai.EndEdit()
      '滞納処理分計算 2011/01/18 end

      '2  復興特別法人税額
      meisai = dvM.Item(1)
      '滞納処理分計算 2011/01/18 start
      If NullReplace.NDec(meisai("ShinkokuNofuDown")) = 0 Then
          ' Only the Shinkoku pair is filled for position 1; its Sashihiki columns are left as
          ' they are.
          meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp"))
      End If
      meisai.EndEdit()
      '滞納処理分計算 2011/01/18 end

      '9  地方法人税（[9].納付金額 欄①＋[17].納付する金額）
      meisai = dvM.Item(18)
      '滞納処理分計算 2011/01/18 start
      If Not NullReplace.NBool(meisai("ShinkokuNofuDownkbn")) Then
          ' Position 18 follows the same copy rule, but each column pair is skipped entirely when
          ' its own Kbn flag is True, so a flagged zero Down stays zero.
          If NullReplace.NDec(meisai("ShinkokuNofuDown")) = 0 Then
              meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp"))
          End If
      End If

      If Not NullReplace.NBool(meisai("SashihikiNofuDownkbn")) Then
          If NullReplace.NDec(meisai("SashihikiNofuDown")) = 0 Then
              meisai("SashihikiNofuDown") = NullReplace.NDec(meisai("SashihikiNofuUp"))
          End If
      End If

      meisai.EndEdit()

      meisai = dvM.Item(19)
      ' Position 19 is touched only when the first M_HtsBasicInfo row has ShinkokuKbn "1" and the
      ' row's own flag is off; otherwise its values are left unchanged.
      If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1" Then
          If Not NullReplace.NBool(meisai("ShinkokuNofuDownKbn")) Then
              If NullReplace.NDec(meisai("ShinkokuNofuDown")) = 0 Then
                  meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp"))
              End If
          End If
      End If
      meisai.EndEdit()
      '滞納処理分計算 2011/01/18 end


      '3  差引法人税額（[1].納付金額・増差額＋[2].納付金額・増差額）
      meisai = dvM.Item(2)
      ' Unlike the blocks above, Down here always becomes Up plus Down, and the sum is written
      ' back into Down, so each call adds Up again. Up 300 and Down 200 give 500, and a second
      ' call would give 800.
      meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp")) + NullReplace.NDec(meisai("ShinkokuNofuDown"))
      meisai("SashihikiNofuDown") = NullReplace.NDec(meisai("SashihikiNofuUp")) + NullReplace.NDec(meisai("SashihikiNofuDown"))

      meisai.EndEdit()


      '16 合計（[15].納付する金額＋[5].納付税額）
      meisai = dvM.Item(15)
      ' Same additive rule for both column pairs of position 15.
      meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp")) + NullReplace.NDec(meisai("ShinkokuNofuDown"))
      meisai("SashihikiNofuDown") = NullReplace.NDec(meisai("SashihikiNofuUp")) + NullReplace.NDec(meisai("SashihikiNofuDown"))
      meisai.EndEdit()

      '法人税（控除税額）
      meisai = dvM.Item(4)
      ' Positions 4, 5, 8 and 9 add only the Shinkoku pair; their Sashihiki columns are not
      ' changed.
      meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp")) + NullReplace.NDec(meisai("ShinkokuNofuDown"))
      meisai.EndEdit()

      '控除（[5].①＋②）
      meisai = dvM.Item(5)
      meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp")) + NullReplace.NDec(meisai("ShinkokuNofuDown"))
      meisai.EndEdit()

      '金融機関等の受取利息に係る所得税（所得税額等の還付額）
      meisai = dvM.Item(8)
      meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp")) + NullReplace.NDec(meisai("ShinkokuNofuDown"))
      meisai.EndEdit()

      '合計（[8]・所得税額等）
      meisai = dvM.Item(9)
      meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp")) + NullReplace.NDec(meisai("ShinkokuNofuDown"))
      meisai.EndEdit()


      '19  法人税額（[14].国, [18].国・納付金額 欄①＋②）
      meisai = dvM.Item(11)
      '滞納処理分計算 2011/01/18 start
      If NullReplace.NDec(meisai("ShinkokuNofuDown")) = 0 Then
        meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp"))
      End If

      If NullReplace.NDec(meisai("SashihikiNofuDown")) = 0 Then
        meisai("SashihikiNofuDown") = NullReplace.NDec(meisai("SashihikiNofuUp"))
      End If
      '滞納処理分計算 2011/01/18 end
      meisai.EndEdit()

      '20  地方法人税額（[17].地方, [19].地方・ 納付金額 欄①＋②）
      meisai = dvM.Item(12)
      '滞納処理分計算 2011/01/18 start
      If NullReplace.NDec(meisai("ShinkokuNofuDown")) = 0 Then
        meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp"))
      End If

      ' After the copy, Up is cleared, so the amount now lives only in Down. Up 700 and Down 0 end
      ' as Down 700 and Up 0, and a rerun keeps 700 because Down is no longer zero.
      meisai("ShinkokuNofuUp") = 0

      If NullReplace.NDec(meisai("SashihikiNofuDown")) = 0 Then
        meisai("SashihikiNofuDown") = NullReplace.NDec(meisai("SashihikiNofuUp"))
      End If

      meisai("SashihikiNofuUp") = 0
      '滞納処理分計算 2011/01/18 end
      meisai.EndEdit()

      '28  地方法人税額計（[20].国, [27].地方, [19].地方・計 納付金額 欄①＋②）
      meisai = dvM.Item(13)
      '滞納処理分計算 2011/01/18 start
      If NullReplace.NDec(meisai("ShinkokuNofuDown")) = 0 Then
        ' Position 13 moves Up into Down and clears Up exactly as position 12 does.
        meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp"))
      End If
      meisai("ShinkokuNofuUp") = 0

      If NullReplace.NDec(meisai("SashihikiNofuDown")) = 0 Then
        meisai("SashihikiNofuDown") = NullReplace.NDec(meisai("SashihikiNofuUp"))
      End If
      meisai("SashihikiNofuUp") = 0
      '滞納処理分計算 2011/01/18 end
      meisai.EndEdit()

      '29  計（[19].国, [28].地方 納付金額 欄①＋②）
      meisai = dvM.Item(14)
      '滞納処理分計算 2011/01/18 start
      If NullReplace.NDec(meisai("ShinkokuNofuDown")) = 0 Then
        ' Position 14 gets the copy rule without an EndEdit here; since meisai still points at it,
        ' the EndEdit after the SeisanHojinKbn block commits its pending edit.
        meisai("ShinkokuNofuDown") = NullReplace.NDec(meisai("ShinkokuNofuUp"))
      End If
      If NullReplace.NDec(meisai("SashihikiNofuDown")) = 0 Then
        meisai("SashihikiNofuDown") = NullReplace.NDec(meisai("SashihikiNofuUp"))
      End If
      '滞納処理分計算 2011/01/18 end


      If NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) <> "0" Then

        ' When SeisanHojinKbn is anything other than "0", the next-period amount is cleared on the
        ' listed positions; positions 1, 3, 14, 16, 17 and 19 are not among them.
        dvM(0)("RaikiyoteiNofu") = 0
        dvM(2)("RaikiyoteiNofu") = 0
        dvM(4)("RaikiyoteiNofu") = 0
        dvM(5)("RaikiyoteiNofu") = 0
        dvM(6)("RaikiyoteiNofu") = 0
        dvM(7)("RaikiyoteiNofu") = 0
        dvM(8)("RaikiyoteiNofu") = 0
        dvM(9)("RaikiyoteiNofu") = 0
        dvM(10)("RaikiyoteiNofu") = 0
        ' The next-period subtotal on the first M_HtsNoufuList header row is cleared as well.
        ds.Tables("M_HtsNoufuList").Rows(0)("RaikiyoteiNofuShokei") = 0
        dvM(11)("RaikiyoteiNofu") = 0
        dvM(12)("RaikiyoteiNofu") = 0
        dvM(13)("RaikiyoteiNofu") = 0
        dvM(15)("RaikiyoteiNofu") = 0
        dvM(18)("RaikiyoteiNofu") = 0
        dvM(20)("RaikiyoteiNofu") = 0

        ' The header total is taken from position 14, which this block does not clear, so it keeps
        ' whatever next-period amount that row already held.
        ds.Tables("M_HtsNoufuList").Rows(0)("RaikiyoteiNofuTotal") = NullReplace.NDec(dvM(14)("RaikiyoteiNofu"))

      End If


      meisai.EndEdit()
      ' Clearing the view state must come after every positional access above, because removing
      ' the sort changes what dvM(n) returns. It also leaves the shared DefaultView unsorted and
      ' unfiltered for the other methods.
      dvM.RowFilter = ""
      dvM.Sort = ""
      Return ds

    End Function
#End Region

#Region "事業所規模区分"
    ''' <summary>
    ''' 事業所規模区分が 1 or 2 or 3 の方がいるか
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
  Public Function Jigyoshoor6or20UmuKbn(ByVal UserContext As UserContextData, _
                                        ByVal ds As DataSet) As Boolean
      Dim rtnBl As Boolean
      Dim row As DataRow
      rtnBl = False
      ' Returns True as soon as any of the three counts on the first M_HtsChihoBasicInfo row is
      ' nonzero. RokugoKensu 0, NijyugoKensu 0 and JgyosyoKensu 2 give True; all three zero gives
      ' False. The table must have at least one row.
      row = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

      If NullReplace.NInt(row("RokugoKensu")) <> 0 Then
          rtnBl = True
      ElseIf NullReplace.NInt(row("NijyugoKensu")) <> 0 Then
          rtnBl = True
      ElseIf NullReplace.NInt(row("JgyosyoKensu")) <> 0 Then
          rtnBl = True
      End If
      Return rtnBl
  End Function

#End Region

#Region "その他の法人の計算"
    ''' <summary>
    ''' その他の法人の計算
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function NofuChihoHojinCalc(ByVal UserContext As UserContextData, _
                                       ByVal ds As DataSet) As DataSet
        Dim Tbasic As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        ' Runs only for JigyoYoshikiKbn "0"; for any other value the DataSet is returned
        ' untouched, and NofuChihoHojinCalcSono2 covers "1".
        If NullReplace.NStr(Tbasic("JigyoYoshikiKbn")) = "0" Then
            Dim meiView As DataView
            Dim MeisaiID16 As DataRowView
            Dim nenzeitotal As Decimal
            Dim yoteiwariai As Decimal
            Dim up17 As Decimal
            Dim down17 As Decimal
            Dim kin18 As Decimal
            Dim sahikiup As Decimal
            Dim sahikidown As Decimal

            '2012/12/25
            meiView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            ' The filter leaves only MeisaiID 16 visible in the shared DefaultView. meiView(0)
            ' needs such a row to exist and takes the first match if there are several.
            meiView.RowFilter = "MeisaiID = '16'"
            MeisaiID16 = meiView(0)

            nenzeitotal = 0
            yoteiwariai = 0
            up17 = 0
            down17 = 0
            kin18 = 0
            sahikiup = 0
            sahikidown = 0

            ' Each M_HtsC06 row adds to the totals. Nenzei sums TokiChihohojin plus
            ' NofusubekiTokubetsuzeigaku, while YoteichukanNofu sums TokiChihohojin alone. With no
            ' rows, every total stays zero and row 16 is overwritten with zeros.
            For Each dr As DataRow In ds.Tables("M_HtsC06").Rows
                nenzeitotal = NullReplace.NDec(dr("TokiChihohojin")) + NullReplace.NDec(dr("NofusubekiTokubetsuzeigaku")) + nenzeitotal
                yoteiwariai = NullReplace.NDec(dr("TokiChihohojin")) + yoteiwariai
                ' Negative amounts go to the Up total and zero or positive ones to Down, so Up is
                ' never positive. Values -100, 250 and 0 give Up -100 and Down 250.
                If NullReplace.NDec(dr("NofusubekiTokubetsuzeigaku")) < 0 Then
                    up17 = NullReplace.NDec(dr("NofusubekiTokubetsuzeigaku")) + up17
                Else
                    down17 = NullReplace.NDec(dr("NofusubekiTokubetsuzeigaku")) + down17
                End If
                kin18 = NullReplace.NDec(dr("MikomiNofuGaku")) + kin18
                ' Sashihiki is split by sign the same way into the Sashihiki Up and Down columns.
                If NullReplace.NDec(dr("Sashihiki")) < 0 Then
                    sahikiup = NullReplace.NDec(dr("Sashihiki")) + sahikiup
                Else
                    sahikidown = NullReplace.NDec(dr("Sashihiki")) + sahikidown
                End If
            Next

            ' These assignments replace row 16's previous values rather than adding to them, so
            ' rerunning with the same input gives the same result.
            MeisaiID16("Nenzei") = nenzeitotal
            MeisaiID16("YoteichukanNofu") = yoteiwariai
            MeisaiID16("ShinkokuNofuUp") = up17
            MeisaiID16("ShinkokuNofuDown") = down17
            MeisaiID16("MikomiNofu") = kin18
            MeisaiID16("SashihikiNofuUp") = sahikiup
            MeisaiID16("SashihikiNofuDown") = sahikidown

            Dim jigyoraik As Decimal = 0

            ' The next-period amount is summed from every M_HtsJigyoListMeisai row, independent of
            ' the M_HtsC06 rows.
            For Each dr As DataRow In ds.Tables("M_HtsJigyoListMeisai").Rows
                jigyoraik = NullReplace.NDec(dr("ChihohojinRaikiyoteiNofu")) + jigyoraik
            Next
            MeisaiID16("RaikiyoteiNofu") = jigyoraik

            MeisaiID16.EndEdit()
            'meiView.RowFilterを初期化2013/01/03
            meiView.RowFilter = ""
            ' Filter and sort are reset so NofuAtoShoriCalc and any other user of this DefaultView
            ' see all rows again.
            meiView.Sort = ""
        End If
        Return ds

    End Function
#End Region

#Region "その他の法人の計算その2"
    ''' <summary>
    ''' その他の法人の計算
    ''' </summary>
    ''' <param name="UserContext">UserContextData</param>
    ''' <param name="ds">DataSet</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function NofuChihoHojinCalcSono2(ByVal UserContext As UserContextData, _
                                       ByVal ds As DataSet) As DataSet
        Dim Tbasic As DataRow = ds.Tables("M_HtsBasicInfo").Rows(0)

        ' Mirrors NofuChihoHojinCalc step for step, but runs only for JigyoYoshikiKbn "1" and
        ' reads M_HtsC06Sono2. For a given DataSet, at most one of the two rewrites row 16.
        If NullReplace.NStr(Tbasic("JigyoYoshikiKbn")) = "1" Then
            Dim meiView As DataView
            Dim MeisaiID16 As DataRowView
            Dim nenzeitotal As Decimal
            Dim yoteiwariai As Decimal
            Dim up17 As Decimal
            Dim down17 As Decimal
            Dim kin18 As Decimal
            Dim sahikiup As Decimal
            Dim sahikidown As Decimal

            '2012/12/25
            meiView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            meiView.RowFilter = "MeisaiID = '16'"
            MeisaiID16 = meiView(0)

            nenzeitotal = 0
            yoteiwariai = 0
            up17 = 0
            down17 = 0
            kin18 = 0
            sahikiup = 0
            sahikidown = 0

            ' Same sign split as NofuChihoHojinCalc: negative NofusubekiTokubetsuzeigaku and
            ' Sashihiki go to the Up columns, the rest to Down.
            For Each dr As DataRow In ds.Tables("M_HtsC06Sono2").Rows
                nenzeitotal = NullReplace.NDec(dr("TokiChihohojin")) + NullReplace.NDec(dr("NofusubekiTokubetsuzeigaku")) + nenzeitotal
                yoteiwariai = NullReplace.NDec(dr("TokiChihohojin")) + yoteiwariai
                If NullReplace.NDec(dr("NofusubekiTokubetsuzeigaku")) < 0 Then
                    up17 = NullReplace.NDec(dr("NofusubekiTokubetsuzeigaku")) + up17
                Else
                    down17 = NullReplace.NDec(dr("NofusubekiTokubetsuzeigaku")) + down17
                End If
                kin18 = NullReplace.NDec(dr("MikomiNofuGaku")) + kin18
                If NullReplace.NDec(dr("Sashihiki")) < 0 Then
                    sahikiup = NullReplace.NDec(dr("Sashihiki")) + sahikiup
                Else
                    sahikidown = NullReplace.NDec(dr("Sashihiki")) + sahikidown
                End If
            Next

            MeisaiID16("Nenzei") = nenzeitotal
            MeisaiID16("YoteichukanNofu") = yoteiwariai
            MeisaiID16("ShinkokuNofuUp") = up17
            MeisaiID16("ShinkokuNofuDown") = down17
            MeisaiID16("MikomiNofu") = kin18
            MeisaiID16("SashihikiNofuUp") = sahikiup
            MeisaiID16("SashihikiNofuDown") = sahikidown

            Dim jigyoraik As Decimal = 0

            For Each dr As DataRow In ds.Tables("M_HtsJigyoListMeisai").Rows
                jigyoraik = NullReplace.NDec(dr("ChihohojinRaikiyoteiNofu")) + jigyoraik
            Next
            MeisaiID16("RaikiyoteiNofu") = jigyoraik

            MeisaiID16.EndEdit()
            'meiView.RowFilterを初期化2013/01/03
            meiView.RowFilter = ""
            ' Without this reset the view would stay filtered to one row, and positional reads in
            ' NofuAtoShoriCalc would fail if it ran afterwards.
            meiView.Sort = ""
        End If
        Return ds

    End Function
#End Region

    ''' <summary>
    ''' Classifies the first M_HtsBasicInfo row into code 1 to 4. Group A is HojinKbn "0" or "4", or
    ''' "1" with either Koeki flag True, because AndAlso binds tighter than OrElse. Group A returns
    ''' 1, or 2 when ShinkokuKbn is "1". E.g. HojinKbn "1" with the Ippan flag and ShinkokuKbn "1"
    ''' gives 2; HojinKbn "2" with ShinkokuKbn "0" gives 3.
    ''' </summary>
    Private Function UseShinkokuJugdeCalc(ByVal ds As DataSet) As Integer
        Dim HojinKbn As String
        Dim ShinkokuHojinKbn As String

        '使用法人区分を退避
        HojinKbn = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn"))
        ShinkokuHojinKbn = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))


        If HojinKbn = "0" OrElse _
            HojinKbn = "4" OrElse _
            HojinKbn = "1" AndAlso (NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = True OrElse _
                                    NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = True) Then
            If ShinkokuHojinKbn <> "1" Then
                Return 1
            End If
        End If


        ' Same group test as above, so for group A only ShinkokuKbn "1" gets this far.
        If HojinKbn = "0" OrElse _
            HojinKbn = "4" OrElse _
            HojinKbn = "1" AndAlso (NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = True OrElse _
                                    NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = True) Then
            If ShinkokuHojinKbn = "1" Then
                Return 2
            End If
        End If

        ' Reached only outside group A, where HojinKbn is neither "0" nor "4", so the first clause
        ' alone is True. Every path therefore returns 3 or 4 from here.
        If HojinKbn <> "0" AndAlso _
           HojinKbn <> "4" OrElse _
            HojinKbn = "1" AndAlso NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = False AndAlso NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = False Then
            If ShinkokuHojinKbn <> "1" Then
                Return 3
            End If
        End If


        If HojinKbn <> "0" AndAlso _
           HojinKbn <> "4" OrElse _
            HojinKbn = "1" AndAlso NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = False AndAlso NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = False Then
            If ShinkokuHojinKbn = "1" Then
                Return 4
            End If
        End If
    End Function


  End Class
End Namespace
