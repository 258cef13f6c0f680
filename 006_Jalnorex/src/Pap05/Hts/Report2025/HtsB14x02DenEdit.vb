' Fills a multi-page report form with donation summary amounts and three lists of donation detail
' rows. OutputEdit splits the incoming detail rows by MeisaiKbn into the shitei, tokutei and other
' fields. It then opens one form per page until every list has been printed. The first page also
' pads empty tables, picks a normal or reduced layout from the size of the amounts, and writes the
' summary block and footer strike lines. Each page's detail writers return the index of the next
' unprinted row, and OutputEdit's loop test reads these through the three counter fields.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' B-14-x-02様式　記付明細書の検査表（デフォルト）
    ''' </summary>

    <ClassVersionAttribute("11.4.0")> _
Public Class HtsB14x02DenEdit
        Inherits EditBase

#Region "Constants"
        Private Const ClassName As String = "HtsB14x02DenEdit"
        ''' <summary>
        ''' Upper bound for the slot numbers 01 to 03 in the later-page branch of each detail
        ''' writer. The first-page branch with four or more rows ignores it and always writes two
        ''' rows plus a subtotal in slot 03.
        ''' </summary>
        Private Const meisaiCnt As Integer = 3 '１ページの明細行数    
#End Region

#Region "Variables"
        ''' <summary>
        ''' Zero-based position of the next shitei row still to print. EditDataSet replaces it with
        ''' each page's return value, and OutputEdit keeps opening pages while it is below the
        ''' shitei row count. It is set only here and in EditDataSet.
        ''' </summary>
        Private shiteiMeisaiid As Integer = 0
        ''' <summary>
        ''' Same role as shiteiMeisaiid, for the tokutei list.
        ''' </summary>
        Private tokuteiMeisaiid As Integer = 0
        ''' <summary>
        ''' Same role as shiteiMeisaiid, for the other list.
        ''' </summary>
        Private otherMeisaiid As Integer = 0
        ''' <summary>
        ''' Holds the detail rows of kind "0", appended by CreateShiteiKihuMeisai and numbered from
        ''' 1 in MeisaiID. The paging code reads these rows by position, not by MeisaiID.
        ''' </summary>
        Private shitei As New HtsB14x02MeisaiData
        ''' <summary>
        ''' Holds the detail rows of kind "1", filled by CreateTokuteiKihuMeisai and read by
        ''' position in EditDataSetB14x02Dentokutei.
        ''' </summary>
        Private tokutei As New HtsB14x02MeisaiData
        ''' <summary>
        ''' Holds the detail rows of kind "2", filled by CreateOtherKihuMeisai and read by position
        ''' in EditDataSetB14x02Denother.
        ''' </summary>
        Private other As New HtsB14x02MeisaiData
        ''' <summary>
        ''' B-05-01 data. EditDataSet merges it before EditDataSetB14x02Den reads row (0). It is a
        ''' field because that method takes no parameter for it.
        ''' </summary>
        Private b05x01 As New HtsB05x01Data
#End Region

#Region "Sub and  Function"

        ''' <summary>
        ''' Each pass of the loop is one page. Example with five shitei rows and no other kinds:
        ''' page 1 shows rows 0 and 1 plus a subtotal slot and sets shiteiMeisaiid to 2. Page 2
        ''' shows rows 2 to 4 and sets it to 5. The loop then stops because 5 is not below 5.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' Starts at 1 because the first-page-only work (data padding, layout choice, summary
            ' block, totals) is keyed on pageCount = 1.
            Dim pageCount As Integer = 1                               ' ページカウント
            Dim meisai As New HtsB14x02MeisaiData
            meisai.Merge(info.Data.Tables("M_HtsB14x02Meisai"))
            ' With no detail rows at all, a blank row of kind "0" is added. This gives the shitei
            ' list one entry, so the loop below runs once and the summary page still prints.
            If meisai.M_HtsB14x02Meisai.Count = 0 Then
                Dim row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = meisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                row.MeisaiID = 0
                row.MeisaiKbn = "0"
                meisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(row)
            End If
            ' The Create functions append straight into the shitei, tokutei and other fields and
            ' return them. The lists are therefore filled before the loop condition reads their
            ' counts.
            shitei.Merge(CreateShiteiKihuMeisai(meisai)) '指定寄附金等の明細
            tokutei.Merge(CreateTokuteiKihuMeisai(meisai)) '特定寄附金等の明細
            other.Merge(CreateOtherKihuMeisai(meisai)) 'その他寄附金等の明細
            ' Declared outside the loop so the layout chosen on page 1 is reused on every later
            ' page, where the choice is not made again.
            Dim LayoutName As String = String.Empty
            ' Runs while any of the three lists still has an unprinted row. The counters advance
            ' only inside EditDataSet. Whichever list has rows left prints at least one of them
            ' per page, so each pass moves a counter forward.
            While shitei.M_HtsB14x02Meisai.Count > shiteiMeisaiid OrElse tokutei.M_HtsB14x02Meisai.Count > tokuteiMeisaiid OrElse other.M_HtsB14x02Meisai.Count > otherMeisaiid
                ' A fresh form is opened for every page and closed in the Finally below.
                Report.FormOpen("Corhte20", False)
                Try
                    If pageCount = 1 Then
                        ' CheckDataSet must run before IsShukushoLayer. That function reads row
                        ' (0) of M_HtsBasicInfo and M_HtsB14x02 without checking that those rows
                        ' exist.
                        CheckDataSet(info.Data)
                        ' Any checked amount outside the digit range selects layer B instead of A.
                        ' Layers C and D are used in both layouts.
                        If IsShukushoLayer(info.Data) = True Then
                            LayoutName = "B,C,D" ' 縮小レイアウト	

                        Else
                            LayoutName = "A,C,D" ' 標準レイアウト	

                        End If
                    End If
                    ' Applied on every page, using the layer list kept from page 1.
                    Report.LayerSet(LayoutName) 'レイアウト設定

                    'ポジション設定
                    PositionSetting(Report, info)
                    '帳票編集
                    EditDataSet(Report, info, pageCount)
                    ' Incremented only after the page has been edited. If EditDataSet throws, the
                    ' Finally still closes the form and the exception leaves the loop.
                    pageCount += 1
                Finally
                    ' Runs whether or not editing succeeded, so an open form is never left behind
                    ' when moving to the next page or on error.
                    Report.FormClose() 'フォームのクローズ処理	
                End Try
            End While
        End Sub

        '------------------------------------
        ' 金額が出力可能な桁数を超える場合は縮小レイアウトとする
        '------------------------------------
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean
            ' The bounds are inclusive. 999,999,999,999 passes and 1,000,000,000,000 fails. The
            ' lower bound has one fewer nine, so -99,999,999,999 passes and -100,000,000,000
            ' fails.
            Dim LimitMaxVal As Decimal = 999999999999D 'デフォルトの最大桁
            Dim LimitMinVal As Decimal = -99999999999D 'デフォルトの最小桁

            ' d and ds refer to the same DataSet; both names are used below.
            Dim d As DataSet = ds

            Dim b14x02 As New HtsB14x02Data
            b14x02.Merge(d.Tables("M_HtsB14x02"))
            Dim HtsBasicInfo As New HtsBasicInfoData
            HtsBasicInfo.Merge(ds.Tables("M_HtsBasicInfo"))
            ' Read from row (0) without a count check. CheckDataSet has already supplied a row
            ' when the table was empty.
            Dim hojinKbn As String = HtsBasicInfo.M_HtsBasicInfo(0).HojinKbn  '項目＞マスタより取得（法人区分）【M_HtsBasicInfo】
            Dim koekiHojinIppanShadanKbn As Boolean = HtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn  '14-02（公益法人又は一般社団法人等以外）

            '小企業（通常法人）になります
            If hojinKbn.Equals("1") = True AndAlso koekiHojinIppanShadanKbn = False Then
                ' For HojinKbn "1" without the KoekiHojinIppanShadanKbn flag, only the
                ' Koeki-prefixed amounts are checked. Every other combination checks the
                ' Other-prefixed amounts. Example: HojinKbn "2" goes to IsOutGakuLengthOther even
                ' when the flag is False.
                Return IsOutKoekiGakuLength(LimitMaxVal, LimitMinVal, b14x02.M_HtsB14x02(0))
            Else
                Return IsOutGakuLengthOther(LimitMaxVal, LimitMinVal, b14x02.M_HtsB14x02(0))
            End If
        End Function

        ''' <summary>
        ''' Returns True at the first Other-prefixed amount outside the inclusive range, so later
        ''' fields are not examined once one fails. It compares the plain Decimal properties, not
        ''' the N-prefixed ones that EditDataSetB14x02Den formats.
        ''' </summary>
        Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal rowHtsB14 As HtsB14x02Data.M_HtsB14x02Row) As Boolean

            Dim row As HtsB14x02Data.M_HtsB14x02Row = rowHtsB14


            '指定寄附金1
            If limitMaxVal < row.OtherShiteiKifuGaku1 OrElse _
                row.OtherShiteiKifuGaku1 < limitMinVal Then
                ' Example: an OtherShiteiKifuGaku1 of 1,000,000,000,000 is above the default
                ' maximum, so the reduced layout is chosen without looking at the remaining
                ' fields.
                Return True
            End If

            '特定寄附金
            If limitMaxVal < row.OtherTokuteiHojinKifuGaku OrElse _
                row.OtherTokuteiHojinKifuGaku < limitMinVal Then
                Return True
            End If

            'その他寄附金
            If limitMaxVal < row.OtherOtherKifuGaku OrElse _
                row.OtherOtherKifuGaku < limitMinVal Then
                Return True
            End If

            '寄附金額計
            If limitMaxVal < row.OtherKifuGakuSubTotal OrElse _
                row.OtherKifuGakuSubTotal < limitMinVal Then
                Return True
            End If

            '連結法人寄附金額
            If limitMaxVal < row.OtherRenketsuHojinKifuGaku OrElse _
                row.OtherRenketsuHojinKifuGaku < limitMinVal Then
                Return True
            End If

            '寄附金額の計
            If limitMaxVal < row.OtherKifuGakuTotal OrElse _
                row.OtherKifuGakuTotal < limitMinVal Then
                Return True
            End If

            '所得金額又は欠損金額
            If limitMaxVal < row.OtherShotokuKariTotal OrElse _
                row.OtherShotokuKariTotal < limitMinVal Then
                Return True

            End If

            '支出前所得金額
            If limitMaxVal < row.OtherShishutsumaeShotokuGaku OrElse _
                row.OtherShishutsumaeShotokuGaku < limitMinVal Then
                Return True
            End If

            '支出前所得金額の40%相当額
            If limitMaxVal < row.OtherShishutsumaeShotokuPercentGaku OrElse _
                row.OtherShishutsumaeShotokuPercentGaku < limitMinVal Then
                Return True
            End If

            '使涂額
            If limitMaxVal < row.OtherShihonGaku OrElse _
                row.OtherShihonGaku < limitMinVal Then
                Return True
            End If

            '資本基金
            If limitMaxVal < row.OtherShihonTukiAmbunGaku OrElse _
                row.OtherShihonTukiAmbunGaku < limitMinVal Then
                Return True
            End If

            '仰
            If limitMaxVal < row.OtherShihonTukiAmbunGakuSub OrElse _
                row.OtherShihonTukiAmbunGakuSub < limitMinVal Then
                Return True
            End If

            '損金算入限度額
            If limitMaxVal < row.OtherSonkinSannyuLimitGaku OrElse _
                row.OtherSonkinSannyuLimitGaku < limitMinVal Then
                Return True
            End If

            '仰
            If limitMaxVal < row.OtherShishutsumaeShotokuGakuSub OrElse _
                row.OtherShishutsumaeShotokuGakuSub < limitMinVal Then
                Return True
            End If

            '仰
            If limitMaxVal < row.OtherShihonTsukiAmbunGakuSub1 OrElse _
                row.OtherShihonTsukiAmbunGakuSub1 < limitMinVal Then
                Return True
            End If

            '損金算入額
            If limitMaxVal < row.OtherSpecialSonkinSannyuGaku OrElse _
                row.OtherSpecialSonkinSannyuGaku < limitMinVal Then
                Return True
            End If

            '損金算入額
            If limitMaxVal < row.OtherSonkinSannyuGaku OrElse _
                row.OtherSonkinSannyuGaku < limitMinVal Then
                Return True
            End If

            '指定寄附金2
            If limitMaxVal < row.OtherShiteiKifuGaku2 OrElse _
                row.OtherShiteiKifuGaku2 < limitMinVal Then
                Return True
            End If

            '国外関連者寄附金
            If limitMaxVal < row.OtherKokugaiKifuGaku OrElse _
                row.OtherKokugaiKifuGaku < limitMinVal Then
                Return True
            End If

            '国外国内関連者寄附金
            If limitMaxVal < row.OtherKokugaiIgaiKifuGaku OrElse _
                row.OtherKokugaiIgaiKifuGaku < limitMinVal Then
                Return True
            End If

            '損金不算入額
            If limitMaxVal < row.OtherSonkinFusannyuGaku OrElse _
                row.OtherSonkinFusannyuGaku < limitMinVal Then
                Return True
            End If

            '損金不算入額
            If limitMaxVal < row.OtherSonkinFusannyuKokugaiKifuGaku OrElse _
                row.OtherSonkinFusannyuKokugaiKifuGaku < limitMinVal Then
                Return True
            End If

            '損金不算入額
            If limitMaxVal < row.OtherSonkinFusannyuRenketsuHojinKifuGaku OrElse _
                row.OtherSonkinFusannyuRenketsuHojinKifuGaku < limitMinVal Then
                Return True
            End If

            '差引差図
            If limitMaxVal < row.OtherSonkinFusannyuSashihikiTotal OrElse _
                row.OtherSonkinFusannyuSashihikiTotal < limitMinVal Then
                Return True
            End If
            ' Reached only when every checked amount is inside the range. Nothing converted to
            ' Boolean is False, so the standard layout is kept.
            Return Nothing
        End Function


        ''' <summary>
        ''' Uses the same first-failure rule as IsOutGakuLengthOther, applied to the Koeki-prefixed
        ''' amounts. On this path the Other-prefixed amounts are not checked, although
        ''' EditDataSetB14x02Den prints them as well.
        ''' </summary>
        Private Function IsOutKoekiGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal rowHtsB14 As HtsB14x02Data.M_HtsB14x02Row) As Boolean

            Dim row As HtsB14x02Data.M_HtsB14x02Row = rowHtsB14

            '１．寄附金等の額（当期の寄付金支出額等）
            If limitMaxVal < row.KoekiRishiKuriireGaku OrElse _
                row.KoekiRishiKuriireGaku < limitMinVal Then
                ' Example: a KoekiRishiKuriireGaku of -100,000,000,000 is below the default
                ' minimum, so the reduced layout is returned at once.
                Return True
            End If

            If limitMaxVal < row.KoekiMinashiKifuGaku OrElse _
                row.KoekiMinashiKifuGaku < limitMinVal Then
                Return True
            End If

            If limitMaxVal < row.KoekiOtherKifuGaku OrElse _
                row.KoekiOtherKifuGaku < limitMinVal Then
                Return True
            End If

            If limitMaxVal < row.KoekiKifuGakuTotal OrElse _
                row.KoekiKifuGakuTotal < limitMinVal Then
                Return True
            End If

            '２．所得金額または欠損金額
            If limitMaxVal < row.KoekiShotokuKariTotal OrElse _
                row.KoekiShotokuKariTotal < limitMinVal Then
                Return True

            End If

            ' （１）（２）の合計額（（１）の合計額について）に占める（２）の合計額の割合 
            If limitMaxVal < row.KoekiShishutsumaeShotokuGaku OrElse _
                row.KoekiShishutsumaeShotokuGaku < limitMinVal Then
                Return True
            End If

            If limitMaxVal < row.KoekiShishutsumaeShotokuPercentGaku OrElse _
                row.KoekiShishutsumaeShotokuPercentGaku < limitMinVal Then
                Return True
            End If

            ' 寄附金の損金算入限度額(一般寄附金の額　一般寄附金の額に係る損金算入額)
            If limitMaxVal < row.KoekiSpecialGendoGaku OrElse _
                row.KoekiSpecialGendoGaku < limitMinVal Then
                Return True
            End If

            If limitMaxVal < row.KoekiYushiGaku OrElse _
                row.KoekiYushiGaku < limitMinVal Then
                Return True
            End If

            '３．寄附金の損金算入限度額（一般寄附金の額のうち特別な方法等による損金算入額)
            If limitMaxVal < row.KoekiSonkinSannyuLimitGaku OrElse _
                row.KoekiSonkinSannyuLimitGaku < limitMinVal Then
                Return True
            End If

            '４．　指定寄附金 
            If limitMaxVal < row.KoekiShiteiKifuGaku2 OrElse _
                row.KoekiShiteiKifuGaku2 < limitMinVal Then
                Return True
            End If

            '５．　国外関連者 
            If limitMaxVal < row.KoekiKokugaiKifuGaku OrElse _
                row.KoekiKokugaiKifuGaku < limitMinVal Then
                Return True
            End If

            '６．　国外国内関連者 
            If limitMaxVal < row.KoekiKokugaiIgaiKifuGaku OrElse _
                row.KoekiKokugaiIgaiKifuGaku < limitMinVal Then
                Return True
            End If

            '７．　寄附金の損金不算入額 
            If limitMaxVal < row.KoekiSonkinFusannyuGaku OrElse _
                row.KoekiSonkinFusannyuGaku < limitMinVal Then
                Return True
            End If

            If limitMaxVal < row.KoekiSonkinFusannyuKokugaiKifuGaku OrElse _
                row.KoekiSonkinFusannyuKokugaiKifuGaku < limitMinVal Then
                Return True
            End If

            '８．　寄附金の損金不算入額等 
            If limitMaxVal < row.KoekiSonkinFusannyuSashihikiTotal OrElse _
                row.KoekiSonkinFusannyuSashihikiTotal < limitMinVal Then
                Return True
            End If

            ' Every checked Koeki amount fits. Nothing converts to False, so the standard layout
            ' is kept.
            Return Nothing
        End Function


        ''' <summary>
        ''' データセット編集
        ''' </summary>
        ''' <param name="Report">Reportオブジェクト</param>
        ''' <param name="info">出力情報オブジェクト</param>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem, ByVal pageCount As Integer)

            ' Called once per page by OutputEdit. The three local data sets are rebuilt from
            ' info.Data on every call and disposed at the end. b05x01 is a field, so it is kept
            ' rather than disposed.
            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim b14x02 As New HtsB14x02Data

            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            b14x02.Merge(info.Data.Tables("M_HtsB14x02"))
            ' Must come before EditDataSetB14x02Den, which reads b05x01 row (0) to decide whether
            ' fields 10 to 12 are written.
            b05x01.Merge(info.Data.Tables("M_HtsB05x01"))

            ' The summary block and footer strike lines are written only on page 1. Later pages
            ' carry only the header texts and their detail rows.
            If pageCount = 1 Then
                EditDataSetB14x02Den(Report, common, htsBasic, b14x02)
                EditDataSetB14x02DenFooter(Report, b14x02)
            End If

            ' The period start, period end and client name are repeated on every page, each into
            ' its field and its -S twin.
            ReportText(Report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ReportText(Report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            ReportText(Report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            ' Written with report.Text directly, so unlike fields set through ReportText no -S
            ' twin is filled.
            Report.Text("DEN-TEKIYONENDO", "令七・四・一") '適用年度

            ' Each writer starts at its category's saved index and returns the next unprinted one.
            ' The returned values are what OutputEdit's loop test compares with the list counts.
            shiteiMeisaiid = EditDataSetB14x02Denshitei(Report, b14x02, shitei, shiteiMeisaiid, pageCount) '指定寄附金等の明細
            tokuteiMeisaiid = EditDataSetB14x02Dentokutei(Report, b14x02, tokutei, tokuteiMeisaiid, pageCount) '特定寄附金等の明細
            ' The other list has no page-1 total, so its writer takes no b14x02 argument.
            otherMeisaiid = EditDataSetB14x02Denother(Report, other, otherMeisaiid, pageCount) 'その他寄附金等の明細

            ' Disposes only the locals created above; the shitei, tokutei, other and b05x01 fields
            ' stay alive for the following pages.
            common.Dispose()
            htsBasic.Dispose()
            b14x02.Dispose()
        End Sub

        ''' <summary>
        ''' Adds a row holding only JimushoID and NaibuID to each of the five tables that is empty,
        ''' then merges it back into ds so later reads of row (0) succeed. OutputEdit has already
        ''' split the detail rows into shitei, tokutei and other before this runs, so the detail
        ''' placeholder added here never reaches them.
        ''' </summary>
        Private Sub CheckDataSet(ByVal ds As DataSet)
            ' Works on typed data sets merged from ds so that placeholder rows can be built with
            ' the typed row methods. The padded tables are then merged back into ds.
            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim b14x02 As New HtsB14x02Data
            Dim meisai As New HtsB14x02MeisaiData
            Dim b05 As New HtsB05x01Data
            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
            b14x02.Merge(ds.Tables("M_HtsB14x02"))
            meisai.Merge(ds.Tables("M_HtsB14x02Meisai"))
            b05.Merge(ds.Tables("M_HtsB05x01"))
            ' Each table is padded only when it is empty; a table that already has rows goes back
            ' into ds unchanged.
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
            End If
            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
            End If
            If 0 = b14x02.M_HtsB14x02.Count Then
                Dim row As HtsB14x02Data.M_HtsB14x02Row = b14x02.M_HtsB14x02.NewM_HtsB14x02Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                b14x02.M_HtsB14x02.AddM_HtsB14x02Row(row)
            End If
            ' This detail placeholder sets MeisaiID but no MeisaiKbn, unlike the one OutputEdit
            ' adds before splitting the rows.
            If 0 = meisai.M_HtsB14x02Meisai.Count Then
                Dim row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = meisai.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                row.MeisaiID = 0
                meisai.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(row)
            End If

            If 0 = b05.M_HtsB05x01.Count Then
                Dim row As HtsB05x01Data.M_HtsB05x01Row = b05.M_HtsB05x01.NewM_HtsB05x01Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                b05.M_HtsB05x01.AddM_HtsB05x01Row(row)
            End If

            ' Merging back into ds lets EditDataSet find the added rows, because it re-reads every
            ' table from info.Data on each page.
            ds.Merge(common.M_CmmKomonsakiInfo)
            ds.Merge(htsBasic.M_HtsBasicInfo)
            ds.Merge(b14x02.M_HtsB14x02)
            ds.Merge(meisai.M_HtsB14x02Meisai)
            ds.Merge(b05.M_HtsB05x01)

            common.Dispose()
            htsBasic.Dispose()
            b14x02.Dispose()
            meisai.Dispose()
            b05.Dispose()
        End Sub

        ''' <summary>
        ''' Appends to the shitei field a copy of each input row whose MeisaiKbn is "0", keeping
        ''' input order and numbering MeisaiID 1, 2, 3 within this kind. Rows of any kind other than
        ''' "0", "1" or "2" are taken by none of the three Create functions and never print.
        ''' </summary>
        Private Function CreateShiteiKihuMeisai(ByVal meisai As HtsB14x02MeisaiData) As HtsB14x02MeisaiData

            Dim Inmeisaicount As Integer = 0
            For index As Integer = 0 To meisai.M_HtsB14x02Meisai.Count - 1
                ' Example: input rows of kinds 1, 0, 2, 0 yield two shitei rows, taken from input
                ' positions 1 and 3, with MeisaiID 1 and 2.
                If meisai.M_HtsB14x02Meisai(index).MeisaiKbn = "0" Then
                    Inmeisaicount += 1
                    Dim row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = shitei.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
                    row.JimushoID = UserContext.JimushoID
                    row.NaibuID = UserContext.Komonsaki.NaibuID
                    row.MeisaiID = Inmeisaicount
                    row.MeisaiKbn = meisai.M_HtsB14x02Meisai(index).MeisaiKbn
                    row.NShiteiKifuOrShishutsuDate = meisai.M_HtsB14x02Meisai(index).NShiteiKifuOrShishutsuDate
                    row.NShiteiKifusakiOrJutakushaName = meisai.M_HtsB14x02Meisai(index).NShiteiKifusakiOrJutakushaName
                    row.NShiteiAddress = meisai.M_HtsB14x02Meisai(index).NShiteiAddress
                    row.NShiteiShitoOrShintakuName = meisai.M_HtsB14x02Meisai(index).NShiteiShitoOrShintakuName
                    row.NKifuGaku = meisai.M_HtsB14x02Meisai(index).NKifuGaku
                    shitei.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(row)
                End If
            Next

            ' Returns the same field object it filled, not a new data set.
            Return shitei
        End Function

        ''' <summary>
        ''' Performs the same copy as CreateShiteiKihuMeisai for kind "1", appending into the
        ''' tokutei field with MeisaiID counted from 1.
        ''' </summary>
        Private Function CreateTokuteiKihuMeisai(ByVal meisai As HtsB14x02MeisaiData) As HtsB14x02MeisaiData

            Dim Inmeisaicount As Integer = 0
            For index As Integer = 0 To meisai.M_HtsB14x02Meisai.Count - 1
                If meisai.M_HtsB14x02Meisai(index).MeisaiKbn = "1" Then
                    Inmeisaicount += 1
                    Dim row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = tokutei.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
                    row.JimushoID = UserContext.JimushoID
                    row.NaibuID = UserContext.Komonsaki.NaibuID
                    row.MeisaiID = Inmeisaicount
                    row.MeisaiKbn = meisai.M_HtsB14x02Meisai(index).MeisaiKbn
                    row.NShiteiKifuOrShishutsuDate = meisai.M_HtsB14x02Meisai(index).NShiteiKifuOrShishutsuDate
                    row.NShiteiKifusakiOrJutakushaName = meisai.M_HtsB14x02Meisai(index).NShiteiKifusakiOrJutakushaName
                    row.NShiteiAddress = meisai.M_HtsB14x02Meisai(index).NShiteiAddress
                    row.NShiteiShitoOrShintakuName = meisai.M_HtsB14x02Meisai(index).NShiteiShitoOrShintakuName
                    row.NKifuGaku = meisai.M_HtsB14x02Meisai(index).NKifuGaku
                    tokutei.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(row)
                End If
            Next

            Return tokutei
        End Function

        ''' <summary>
        ''' Performs the same copy as CreateShiteiKihuMeisai for kind "2", appending into the other
        ''' field with MeisaiID counted from 1.
        ''' </summary>
        Private Function CreateOtherKihuMeisai(ByVal meisai As HtsB14x02MeisaiData) As HtsB14x02MeisaiData

            Dim Inmeisaicount As Integer = 0
            For index As Integer = 0 To meisai.M_HtsB14x02Meisai.Count - 1
                If meisai.M_HtsB14x02Meisai(index).MeisaiKbn = "2" Then
                    Inmeisaicount += 1
                    Dim row As HtsB14x02MeisaiData.M_HtsB14x02MeisaiRow = other.M_HtsB14x02Meisai.NewM_HtsB14x02MeisaiRow
                    row.JimushoID = UserContext.JimushoID
                    row.NaibuID = UserContext.Komonsaki.NaibuID
                    row.MeisaiID = Inmeisaicount
                    row.MeisaiKbn = meisai.M_HtsB14x02Meisai(index).MeisaiKbn
                    row.NShiteiKifuOrShishutsuDate = meisai.M_HtsB14x02Meisai(index).NShiteiKifuOrShishutsuDate
                    row.NShiteiKifusakiOrJutakushaName = meisai.M_HtsB14x02Meisai(index).NShiteiKifusakiOrJutakushaName
                    row.NShiteiAddress = meisai.M_HtsB14x02Meisai(index).NShiteiAddress
                    row.NShiteiShitoOrShintakuName = meisai.M_HtsB14x02Meisai(index).NShiteiShitoOrShintakuName
                    row.NKifuGaku = meisai.M_HtsB14x02Meisai(index).NKifuGaku
                    other.M_HtsB14x02Meisai.AddM_HtsB14x02MeisaiRow(row)
                End If
            Next

            Return other
        End Function

        ''' <summary>
        ''' 帳票編集
        ''' </summary>
        ''' <param name="report">Reportオブジェクト</param>
        ''' <param name="common">案件共通情報</param>
        ''' <param name="htsBasic">案件個別情報</param>
        ''' <param name="b14x02">寄付金等の総合</param>
        Private Sub EditDataSetB14x02Den(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal htsBasic As HtsBasicInfoData, ByVal b14x02 As HtsB14x02Data)

            ' Row (0) is the only summary row used. It exists because this method runs only on
            ' page 1, after CheckDataSet.
            Dim row As HtsB14x02Data.M_HtsB14x02Row = b14x02.M_HtsB14x02(0)

            '指定寄附金等の額の寄附金支出額
            ReportText(report, "WA-B140-020-01", HtsReportCommon.NRSetFormat(row.NOtherShiteiKifuGaku1, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-02", HtsReportCommon.NRSetFormat(row.NOtherTokuteiHojinKifuGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-03", HtsReportCommon.NRSetFormat(row.NOtherOtherKifuGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B140-020-04", HtsReportCommon.NRSetFormat(row.NOtherKifuGakuSubTotal, "#,###,###,###,###", 19, True))
            Dim ShihonkinVisible As Boolean = common.M_CmmKomonsakiInfo(0).Shihonkin > 0
            ' When the subtotal is positive, every field formatted through GetFormatStyle gets a
            ' format ending in 0, so a zero amount prints as a digit. Otherwise the format ends in
            ' #.
            Dim MinashiKifuTotalVisible As Boolean = row.OtherKifuGakuSubTotal > 0
            ReportText(report, "WA-B140-020-05", HtsReportCommon.NRSetFormat(row.NOtherRenketsuHojinKifuGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-06", HtsReportCommon.NRSetFormat(row.NOtherKifuGakuTotal, "#,###,###,###,###", 19, True))
            ' Fields 07 to 18, 20, 21 and 24 all follow MinashiKifuTotalVisible through
            ' GetFormatStyle. Fields 01 to 06, 19, 22 and 23 pass fixed formats.
            ReportText(report, "WA-B140-020-07", HtsReportCommon.NRSetFormat(row.NOtherShotokuKariTotal, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            ReportText(report, "WA-B140-020-08", HtsReportCommon.NRSetFormat(row.NOtherShishutsumaeShotokuGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            ReportText(report, "WA-B140-020-09", HtsReportCommon.NRSetFormat(row.NOtherShishutsumaeShotokuPercentGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            ' The upper and lower strike lines come in pairs. The left pair follows DelLineKbn1
            ' and the right pair follows DelLineKbn2, as stored on the row.
            report.Visible("OtherShishutsumaeShotokuPercentGakuDelLineLeft-O", row.OtherShishutsumaeShotokuPercentGakuDelLineKbn1)
            report.Visible("OtherShishutsumaeShotokuPercentGakuDelLineLeft-U", row.OtherShishutsumaeShotokuPercentGakuDelLineKbn1)
            report.Visible("OtherShishutsumaeShotokuPercentGakuDelLineRight-O", row.OtherShishutsumaeShotokuPercentGakuDelLineKbn2)
            report.Visible("OtherShishutsumaeShotokuPercentGakuDelLineRight-U", row.OtherShishutsumaeShotokuPercentGakuDelLineKbn2)


            ' Stays False unless all four B-05-01 amounts are zero, so by default fields 10 to 12
            ' are written.
            Dim masterData As Boolean = False


            Dim b05x01Row As HtsB05x01Data.M_HtsB05x01Row = b05x01.M_HtsB05x01(0)

            ' masterData is True when all four capital amounts on B-05-01 are zero. In that case
            ' fields 10, 11 and 12 are not written and stay blank. CheckDataSet supplies row (0)
            ' when B-05-01 has none, and a null amount counts as zero.
            If NDec(b05x01Row.NShihonShusshiSashihikiTsumitate) = 0 _
                AndAlso NDec(b05x01Row.NShihonReserveSashihikiTsumitate) = 0 _
                AndAlso NDec(b05x01Row.NShihonSashihikiTsumitate1) = 0 _
                AndAlso NDec(b05x01Row.NShihonSashihikiTsumitate2) = 0 Then

                masterData = True

            End If
            ' Only the local reference is cleared; the b05x01 field and its row remain.
            b05x01Row = Nothing

            If masterData Then
            Else
                ReportText(report, "WA-B140-020-10", HtsReportCommon.NRSetFormat(row.NOtherShihonGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            End If

            ' A fiscal period starting on or after the cutoff date in the code shows the left
            ' strike pair and hides the right one. Earlier periods show the reverse, so exactly
            ' one pair is visible either way.
            If DateValue("2022/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                report.Visible("OtherShihonGakuDelLineLeft-O", True)
                report.Visible("OtherShihonGakuDelLineLeft-U", True)
                report.Visible("OtherShihonGakuDelLineRight-O", False)
                report.Visible("OtherShihonGakuDelLineRight-U", False)
            Else
                report.Visible("OtherShihonGakuDelLineLeft-O", False)
                report.Visible("OtherShihonGakuDelLineLeft-U", False)
                report.Visible("OtherShihonGakuDelLineRight-O", True)
                report.Visible("OtherShihonGakuDelLineRight-U", True)
            End If

            If masterData Then
            Else
                ReportText(report, "WA-B140-020-11", HtsReportCommon.NRSetFormat(row.NOtherShihonTukiAmbunGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
                ReportText(report, "WA-B140-020-12", HtsReportCommon.NRSetFormat(row.NOtherShihonTukiAmbunGakuSub, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            End If

            ' The month count uses a two-character "##" format of width 2, written into both the
            ' field and its -S twin.
            ReportText(report, "WA-B000-000-TUKI-2", HtsReportCommon.NRSetFormat(htsBasic.M_HtsBasicInfo(0).NJigyoNendoTsukiRoundDown, "##", 2, False)) 'tsuki
            ReportText(report, "WA-B140-020-13", HtsReportCommon.NRSetFormat(row.NOtherSonkinSannyuLimitGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            '20080331以前は特別損金算入限度額(４）は出力されません
            If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2008/3/31") Then
            Else

                ' GetFormatStyle replaces the last character, so the ##0 and ### formats passed in
                ' the two branches come out the same. Whether zero shows depends only on
                ' MinashiKifuTotalVisible. Example: with a positive subtotal, both branches yield
                ' #,###,###,###,##0.
                If row.OtherTokuteiHojinKifuGaku > 0 Then
                    ReportText(report, "WA-B140-020-14", HtsReportCommon.NRSetFormat(row.OtherShishutsumaeShotokuGakuSub, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,##0"), 19, True))
                    ReportText(report, "WA-B140-020-15", HtsReportCommon.NRSetFormat(row.OtherShihonTsukiAmbunGakuSub1, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,##0"), 19, True))
                    ReportText(report, "WA-B140-020-16", HtsReportCommon.NRSetFormat(row.OtherSpecialSonkinSannyuGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,##0"), 19, True))


                Else
                    ReportText(report, "WA-B140-020-14", HtsReportCommon.NRSetFormat(row.OtherShishutsumaeShotokuGakuSub, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
                    ReportText(report, "WA-B140-020-15", HtsReportCommon.NRSetFormat(row.OtherShihonTsukiAmbunGakuSub1, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
                    ReportText(report, "WA-B140-020-16", HtsReportCommon.NRSetFormat(row.OtherSpecialSonkinSannyuGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
                End If
            End If
            ' As in the branches above, GetFormatStyle overwrites the final character. Field 17's
            ' zero display therefore follows MinashiKifuTotalVisible, not
            ' OtherTokuteiHojinKifuGaku.
            If row.OtherTokuteiHojinKifuGaku > 0 Then
                '損金算入額　グレーアウトの判定　グレーの場合 ###,###,###,##0
                ReportText(report, "WA-B140-020-17", HtsReportCommon.NRSetFormat(row.NOtherSonkinSannyuGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,##0"), 19, True))
            Else
                'その他…
                ReportText(report, "WA-B140-020-17", HtsReportCommon.NRSetFormat(row.NOtherSonkinSannyuGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            End If

            ' Field 18 likewise gets its last format character from MinashiKifuTotalVisible,
            ' whichever branch runs.
            If row.OtherShiteiKifuGaku1 > 0 Then
                ReportText(report, "WA-B140-020-18", HtsReportCommon.NRSetFormat(row.NOtherShiteiKifuGaku2, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,##0"), 19, True))
            Else
                ReportText(report, "WA-B140-020-18", HtsReportCommon.NRSetFormat(row.NOtherShiteiKifuGaku2, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            End If

            ' Field 19 uses a fixed format with no zero digit, independent of
            ' MinashiKifuTotalVisible.
            ReportText(report, "WA-B140-020-19", HtsReportCommon.NRSetFormat(row.NOtherKokugaiKifuGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B140-020-20", HtsReportCommon.NRSetFormat(row.NOtherKokugaiIgaiKifuGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))
            ReportText(report, "WA-B140-020-21", HtsReportCommon.NRSetFormat(row.NOtherSonkinFusannyuGaku, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))

            ' Here the format goes straight to NRSetFormat. A positive OtherKokugaiKifuGaku
            ' therefore does switch field 22 to the zero-showing format.
            If row.OtherKokugaiKifuGaku > 0 Then
                ReportText(report, "WA-B140-020-22", HtsReportCommon.NRSetFormat(row.NOtherSonkinFusannyuKokugaiKifuGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B140-020-22", HtsReportCommon.NRSetFormat(row.NOtherSonkinFusannyuKokugaiKifuGaku, "#,###,###,###,###", 19, True))
            End If

            ReportText(report, "WA-B140-020-23", HtsReportCommon.NRSetFormat(row.NOtherSonkinFusannyuRenketsuHojinKifuGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-24", HtsReportCommon.NRSetFormat(row.NOtherSonkinFusannyuSashihikiTotal, GetFormatStyle(MinashiKifuTotalVisible, "#,###,###,###,###"), 19, True))

            ' These two objects are addressed by plain names rather than WA- codes; ReportText
            ' still fills their -S twins. The Koeki amounts below use fixed formats or formats
            ' chosen from the row's own Koeki amounts, never MinashiKifuTotalVisible.
            ReportText(report, "KoekiRishiKuriireGaku", HtsReportCommon.NRSetFormat(row.NKoekiRishiKuriireGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "KoekiMinashiKifuGaku", HtsReportCommon.NRSetFormat(row.NKoekiMinashiKifuGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B140-020-27", HtsReportCommon.NRSetFormat(row.NKoekiOtherKifuGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B140-020-28", HtsReportCommon.NRSetFormat(row.NKoekiKifuGakuTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-29", HtsReportCommon.NRSetFormat(row.NKoekiShotokuKariTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-30", HtsReportCommon.NRSetFormat(row.NKoekiShishutsumaeShotokuGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-31", HtsReportCommon.NRSetFormat(row.NKoekiShishutsumaeShotokuPercentGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-32", HtsReportCommon.NRSetFormat(row.NKoekiSpecialGendoGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B140-020-33", HtsReportCommon.NRSetFormat(row.NKoekiYushiGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B140-020-34", HtsReportCommon.NRSetFormat(row.NKoekiSonkinSannyuLimitGaku, "#,###,###,###,###", 19, True))


            '内国・公益法人等以外の普通法人の場合,総合ルール條謦,定署个は0以上になります
            If "1".Equals(htsBasic.M_HtsBasicInfo(0).HojinKbn) AndAlso _
               htsBasic.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn = False AndAlso _
                row.ShiteiKifuTotal > 0 Then
                ' Zero shows in field 35 only for HojinKbn "1" without the
                ' KoekiHojinIppanShadanKbn flag and with ShiteiKifuTotal above zero. This is the
                ' same class test IsShukushoLayer uses to choose the Koeki checks.
                ReportText(report, "WA-B140-020-35", HtsReportCommon.NRSetFormat(row.NKoekiShiteiKifuGaku2, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B140-020-35", HtsReportCommon.NRSetFormat(row.NKoekiShiteiKifuGaku2, "#,###,###,###,###", 19, True))
            End If

            ReportText(report, "WA-B140-020-36", HtsReportCommon.NRSetFormat(row.NKoekiKokugaiKifuGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B140-020-37", HtsReportCommon.NRSetFormat(row.NKoekiKokugaiIgaiKifuGaku, "#,###,###,###,###", 19, True))
            ' Fields 38 and 40 both show zero when KoekiKifuGakuTotal is positive; field 39 keys
            ' on KoekiKokugaiKifuGaku instead.
            If row.KoekiKifuGakuTotal > 0 Then
                ReportText(report, "WA-B140-020-38", HtsReportCommon.NRSetFormat(row.NKoekiSonkinFusannyuGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B140-020-38", HtsReportCommon.NRSetFormat(row.NKoekiSonkinFusannyuGaku, "#,###,###,###,###", 19, True))
            End If

            If row.KoekiKokugaiKifuGaku > 0 Then

                ReportText(report, "WA-B140-020-39", HtsReportCommon.NRSetFormat(row.NKoekiSonkinFusannyuKokugaiKifuGaku, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B140-020-39", HtsReportCommon.NRSetFormat(row.NKoekiSonkinFusannyuKokugaiKifuGaku, "#,###,###,###,###", 19, True))
            End If

            If row.KoekiKifuGakuTotal > 0 Then
                ReportText(report, "WA-B140-020-40", HtsReportCommon.NRSetFormat(row.NKoekiSonkinFusannyuSashihikiTotal, "#,###,###,###,##0", 19, True))
            Else
                ReportText(report, "WA-B140-020-40", HtsReportCommon.NRSetFormat(row.NKoekiSonkinFusannyuSashihikiTotal, "#,###,###,###,###", 19, True))
            End If

            ' Only the local reference is cleared; b14x02 itself is disposed by EditDataSet.
            row = Nothing

        End Sub

        ''' <summary>
        ''' 指定寄附金等の額の寄附金支出額の明細書
        ''' </summary>
        ''' <param name="report">Reportオブジェクト</param>
        ''' <param name="shitei">寄附金等の明細</param>
        ''' <param name="shiteiMeisaiID">寄附金等の明細行数</param>
        ''' <param name="pageCount">改頁件数</param>
        Private Function EditDataSetB14x02Denshitei(ByVal report As EngineBase, _
                                               ByVal b14x02 As HtsB14x02Data, _
                                               ByVal shitei As HtsB14x02MeisaiData, _
                                               ByVal shiteiMeisaiID As Integer, _
                                               ByVal pageCount As Integer) As Integer
            ' The 1-based slot number builds object names such as (01) to (03). shiteiMeisaiID is
            ' the separate 0-based row position. It is passed ByVal, so the caller sees progress
            ' only through the return value.
            Dim shiteiMeisaiCount As Integer = 1
            ' Page 1 with four or more rows shows two rows, then uses slot 03 as a subtotal of all
            ' remaining rows. Example: six rows give rows 0 and 1, then slot 03 with the sum of
            ' rows 2 to 5. The function returns 2, so those rows are listed in full on the
            ' following pages.
            If shitei.M_HtsB14x02Meisai.Count >= 4 AndAlso _
                pageCount = 1 Then

                ' Reads positions shiteiMeisaiID and shiteiMeisaiID + 1. They exist on page 1
                ' because the count is at least four and the saved index starts at 0.
                While shiteiMeisaiCount <= 2
                    ReportText(report, "WR-B140-020-S-GYMD(" + shiteiMeisaiCount.ToString("00") + ")", HtsReportCommon.CreateDateString(shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).NShiteiKifuOrShishutsuDate, False, False)) '指定寄附金等の額の明細書 その1年月日 
                    ReportText(report, "WA-B140-020-S-KIFUSAKI(" + shiteiMeisaiCount.ToString("00") + ")", shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).ShiteiKifusakiOrJutakushaName) '指定寄附金等の額の明細書 その1寄附先 
                    ReportText(report, "WA-B140-020-S-KOKUZI(" + shiteiMeisaiCount.ToString("00") + ")", shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).ShiteiAddress) '指定寄附金等の額の明細書 その1所在地 
                    ReportText(report, "WA-B140-020-S-SHITO(" + shiteiMeisaiCount.ToString("00") + ")", shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).ShiteiShitoOrShintakuName) '指定寄附金等の額の明細書 その1使途 
                    ReportText(report, "WA-B140-020-41(" + shiteiMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).NKifuGaku, "#,###,###,###,###", 19, False))  '指定寄附金等の額の明細書 その1金額 
                    shiteiMeisaiID = shiteiMeisaiID + 1
                    shiteiMeisaiCount = shiteiMeisaiCount + 1
                End While
                ' The subtotal adds the plain KifuGaku values from the first unprinted row to the
                ' end, while the printed rows use NKifuGaku. Example: remaining amounts 100, 200
                ' and 300 give 600 in slot 03.
                Dim sum As Decimal = 0
                For i As Integer = shiteiMeisaiID To shitei.M_HtsB14x02Meisai.Count - 1
                    sum = sum + shitei.M_HtsB14x02Meisai(i).KifuGaku
                Next

                'ループ後のshiteiMeisaiCountは現在3のはず
                ReportText(report, "WR-B140-020-S-GYMD(" + shiteiMeisaiCount.ToString("00") + ")", "") '指定寄附金等の額の明細書 その1年月日 
                ReportText(report, "WA-B140-020-S-KIFUSAKI(" + shiteiMeisaiCount.ToString("00") + ")", "別紙小計") '指定寄附金等の額の明細書 その1寄附先 
                ReportText(report, "WA-B140-020-S-KOKUZI(" + shiteiMeisaiCount.ToString("00") + ")", "") '指定寄附金等の額の明細書 その1所在地 
                ReportText(report, "WA-B140-020-S-SHITO(" + shiteiMeisaiCount.ToString("00") + ")", "") '指定寄附金等の額の明細書 その1使途 
                ReportText(report, "WA-B140-020-41(" + shiteiMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(sum, "#,###,###,###,###", 19, False))  '指定寄附金等の額の明細書 その1金額 
            Else
                ' Writes up to three rows from the saved position and stops early when the list
                ' runs out; unused slots are not written. Example: seven rows with position 2 on
                ' page 2 print rows 2 to 4 and return 5. Page 3 then prints rows 5 and 6 in slots
                ' 01 and 02 and returns 7.
                While shitei.M_HtsB14x02Meisai.Count > shiteiMeisaiID AndAlso _
                        meisaiCnt >= shiteiMeisaiCount

                    ReportText(report, "WR-B140-020-S-GYMD(" + shiteiMeisaiCount.ToString("00") + ")", HtsReportCommon.CreateDateString(shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).NShiteiKifuOrShishutsuDate, False, False)) '指定寄附金等の額の明細書 その1年月日 
                    ReportText(report, "WA-B140-020-S-KIFUSAKI(" + shiteiMeisaiCount.ToString("00") + ")", shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).ShiteiKifusakiOrJutakushaName) '指定寄附金等の額の明細書 その1寄附先 
                    ReportText(report, "WA-B140-020-S-KOKUZI(" + shiteiMeisaiCount.ToString("00") + ")", shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).ShiteiAddress) '指定寄附金等の額の明細書 その1所在地 
                    ReportText(report, "WA-B140-020-S-SHITO(" + shiteiMeisaiCount.ToString("00") + ")", shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).ShiteiShitoOrShintakuName) '指定寄附金等の額の明細書 その1使途 
                    ReportText(report, "WA-B140-020-41(" + shiteiMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(shitei.M_HtsB14x02Meisai.Item(shiteiMeisaiID).NKifuGaku, "#,###,###,###,###", 19, False))  '指定寄附金等の額の明細書 その1金額 

                    shiteiMeisaiID = shiteiMeisaiID + 1
                    shiteiMeisaiCount = shiteiMeisaiCount + 1

                End While
            End If

            ' The page-1 total comes from the summary row's NShiteiKifuTotal, not from summing the
            ' detail rows.
            If pageCount = 1 Then
                ReportText(report, "WA-B140-020-41-GOKEI", HtsReportCommon.NRSetFormat(b14x02.M_HtsB14x02(0).NShiteiKifuTotal, "#,###,###,###,###", 19, True))   '指定寄付金の額 

            End If
            Return shiteiMeisaiID
        End Function

        ''' <summary>
        ''' 特定寄附金等の額の寄附金支出額の明細書 
        ''' </summary>
        ''' <param name="report">Reportオブジェクト</param>
        ''' <param name="tokutei">寄附金等の明細</param>
        ''' <param name="tokuteiMeisaiID">寄附金等の明細行数</param>
        ''' <param name="pageCount">改頁件数</param>
        Private Function EditDataSetB14x02Dentokutei(ByVal report As EngineBase, _
                                               ByVal b14x02 As HtsB14x02Data, _
                                               ByVal tokutei As HtsB14x02MeisaiData, _
                                               ByVal tokuteiMeisaiID As Integer, _
                                               ByVal pageCount As Integer) As Integer
            ' Uses the same paging as EditDataSetB14x02Denshitei, with T-prefixed objects and
            ' amount field 42.
            Dim tokuteiMeisaiCount As Integer = 1
            If tokutei.M_HtsB14x02Meisai.Count >= 4 AndAlso _
                        pageCount = 1 Then

                While tokuteiMeisaiCount <= 2
                    ReportText(report, "WR-B140-020-T-GYMD(" + tokuteiMeisaiCount.ToString("00") + ")", HtsReportCommon.CreateDateString(tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).NShiteiKifuOrShishutsuDate, False, False)) '指定寄附金等の額の明細書 その1年月日 
                    ReportText(report, "WA-B140-020-T-KIFUSAKI(" + tokuteiMeisaiCount.ToString("00") + ")", tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).ShiteiKifusakiOrJutakushaName) '指定寄附金等の額の明細書 その1寄附先 
                    ReportText(report, "WA-B140-020-T-SYOZAI(" + tokuteiMeisaiCount.ToString("00") + ")", tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).ShiteiAddress) '指定寄附金等の額の明細書 その1所在地 
                    ReportText(report, "WA-B140-020-T-SHITO(" + tokuteiMeisaiCount.ToString("00") + ")", tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).ShiteiShitoOrShintakuName) '指定寄附金等の額の明細書 その1使途 
                    ReportText(report, "WA-B140-020-42(" + tokuteiMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).NKifuGaku, "#,###,###,###,###", 19, False))  '指定寄附金等の額の明細書 その1金額 
                    tokuteiMeisaiID = tokuteiMeisaiID + 1
                    tokuteiMeisaiCount = tokuteiMeisaiCount + 1
                End While
                Dim sum As Decimal = 0
                ' Gives the same subtotal of the remaining KifuGaku values for the tokutei list,
                ' shown as the "別紙小計" row in slot 03.
                For i As Integer = tokuteiMeisaiID To tokutei.M_HtsB14x02Meisai.Count - 1
                    sum = sum + tokutei.M_HtsB14x02Meisai(i).KifuGaku
                Next

                'ループ後のtokuteiMeisaiCountは現在3のはず
                ReportText(report, "WR-B140-020-T-GYMD(" + tokuteiMeisaiCount.ToString("00") + ")", "") '指定寄附金等の額の明細書 その1年月日 
                ReportText(report, "WA-B140-020-T-KIFUSAKI(" + tokuteiMeisaiCount.ToString("00") + ")", "別紙小計") '指定寄附金等の額の明細書 その1寄附先 
                ReportText(report, "WA-B140-020-T-SYOZAI(" + tokuteiMeisaiCount.ToString("00") + ")", "") '指定寄附金等の額の明細書 その1所在地 
                ReportText(report, "WA-B140-020-T-SHITO(" + tokuteiMeisaiCount.ToString("00") + ")", "") '指定寄附金等の額の明細書 その1使途 
                ReportText(report, "WA-B140-020-42(" + tokuteiMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(sum, "#,###,###,###,###", 19, False))  '指定寄附金等の額の明細書 その1金額 
            Else
                ' Later pages, or page 1 with three rows or fewer, write up to three tokutei rows
                ' starting from the saved position.
                While tokutei.M_HtsB14x02Meisai.Count > tokuteiMeisaiID AndAlso _
                        meisaiCnt >= tokuteiMeisaiCount

                    ReportText(report, "WR-B140-020-T-GYMD(" + tokuteiMeisaiCount.ToString("00") + ")", HtsReportCommon.CreateDateString(tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).NShiteiKifuOrShishutsuDate, False, False)) '指定寄附金等の額の明細書 その1年月日 
                    ReportText(report, "WA-B140-020-T-KIFUSAKI(" + tokuteiMeisaiCount.ToString("00") + ")", tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).ShiteiKifusakiOrJutakushaName) '指定寄附金等の額の明細書 その1寄附先 
                    ReportText(report, "WA-B140-020-T-SYOZAI(" + tokuteiMeisaiCount.ToString("00") + ")", tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).ShiteiAddress) '指定寄附金等の額の明細書 その1所在地 
                    ReportText(report, "WA-B140-020-T-SHITO(" + tokuteiMeisaiCount.ToString("00") + ")", tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).ShiteiShitoOrShintakuName) '指定寄附金等の額の明細書 その1使途 
                    ReportText(report, "WA-B140-020-42(" + tokuteiMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(tokutei.M_HtsB14x02Meisai.Item(tokuteiMeisaiID).NKifuGaku, "#,###,###,###,###", 19, False))  '指定寄附金等の額の明細書 その1金額 
                    tokuteiMeisaiID = tokuteiMeisaiID + 1
                    tokuteiMeisaiCount = tokuteiMeisaiCount + 1
                End While
            End If

            If pageCount = 1 Then
                ' The page-1 tokutei total is read from NTokuteiKifuTotal on summary row (0).
                ReportText(report, "WA-B140-020-42-GOKEI", HtsReportCommon.NRSetFormat(b14x02.M_HtsB14x02.Item(0).NTokuteiKifuTotal, "#,###,###,###,###", 19, True))  '指定寄附金等の額の明細書 合計額 
            End If
            Return tokuteiMeisaiID
        End Function

        ''' <summary>
        ''' その他寄附金等の額の寄附金支出額の明細書
        ''' </summary>
        ''' <param name="report">Reportオブジェクト</param>
        ''' <param name="other">寄附金等の明細</param>
        ''' <param name="otherMeisaiid">寄附金等の明細行数</param>
        ''' <param name="pageCount">改頁件数</param>
        Private Function EditDataSetB14x02Denother(ByVal report As EngineBase, _
                                            ByVal other As HtsB14x02MeisaiData, _
                                            ByVal otherMeisaiid As Integer, _
                                            ByVal pageCount As Integer) As Integer
            ' Uses the same paging as EditDataSetB14x02Denshitei, with E-prefixed objects; no
            ' page-1 total is written for this list.
            Dim otherMeisaiCount As Integer = 1
            If other.M_HtsB14x02Meisai.Count >= 4 AndAlso _
                        pageCount = 1 Then

                While otherMeisaiCount <= 2
                    ReportText(report, "WR-B140-020-E-GYMD(" + otherMeisaiCount.ToString("00") + ")", HtsReportCommon.CreateDateString(other.M_HtsB14x02Meisai.Item(otherMeisaiid).NShiteiKifuOrShishutsuDate, False, False)) 'その他寄附金等の額の明細書 その1年月日 
                    ReportText(report, "WA-B140-020-E-ZYUTAKU(" + otherMeisaiCount.ToString("00") + ")", other.M_HtsB14x02Meisai.Item(otherMeisaiid).ShiteiKifusakiOrJutakushaName) 'その他寄附金等の額の明細書 その1住宅名称 
                    ReportText(report, "WA-B140-020-E-SYOZAI(" + otherMeisaiCount.ToString("00") + ")", other.M_HtsB14x02Meisai.Item(otherMeisaiid).ShiteiAddress) 'その他寄附金等の額の明細書 その1所在地 
                    ReportText(report, "WA-B140-020-E-MEISYO(" + otherMeisaiCount.ToString("00") + ")", other.M_HtsB14x02Meisai.Item(otherMeisaiid).ShiteiShitoOrShintakuName) 'その他寄附金等の額の明細書 その1使途 
                    ReportText(report, "WA-B140-020-E-SHISYUTU(" + otherMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(other.M_HtsB14x02Meisai.Item(otherMeisaiid).NKifuGaku, "#,###,###,###,###", 19, False))  'その他寄附金等の額の明細書 その1金額 
                    otherMeisaiid = otherMeisaiid + 1
                    otherMeisaiCount = otherMeisaiCount + 1
                End While
                Dim sum As Decimal = 0
                ' Sums KifuGaku over the remaining other rows for the slot-03 subtotal, as the
                ' shitei and tokutei writers do.
                For i As Integer = otherMeisaiid To other.M_HtsB14x02Meisai.Count - 1
                    sum = sum + other.M_HtsB14x02Meisai(i).KifuGaku
                Next

                'ループ後のotherMeisaiCountは現在3のはず
                ReportText(report, "WR-B140-020-E-GYMD(" + otherMeisaiCount.ToString("00") + ")", "") 'その他寄附金等の額の明細書 その1年月日 
                ReportText(report, "WA-B140-020-E-ZYUTAKU(" + otherMeisaiCount.ToString("00") + ")", "別紙小計") 'その他寄附金等の額の明細書 その1寄附先 
                ReportText(report, "WA-B140-020-E-SYOZAI(" + otherMeisaiCount.ToString("00") + ")", "") 'その他寄附金等の額の明細書 その1所在地 
                ReportText(report, "WA-B140-020-E-MEISYO(" + otherMeisaiCount.ToString("00") + ")", "") 'その他寄附金等の額の明細書 その1使途 
                ReportText(report, "WA-B140-020-E-SHISYUTU(" + otherMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(sum, "#,###,###,###,###", 19, False))  'その他寄附金等の額の明細書 その1金額 
            Else
                ' Prints at most three other rows per page and stops when the list is exhausted.
                ' The returned position ends the loop in OutputEdit once all lists are done.
                While other.M_HtsB14x02Meisai.Count > otherMeisaiid AndAlso _
                        meisaiCnt >= otherMeisaiCount
                    ReportText(report, "WR-B140-020-E-GYMD(" + otherMeisaiCount.ToString("00") + ")", HtsReportCommon.CreateDateString(other.M_HtsB14x02Meisai.Item(otherMeisaiid).NShiteiKifuOrShishutsuDate, False, False)) 'その他寄附金等の額の明細書 その1年月日 
                    ReportText(report, "WA-B140-020-E-ZYUTAKU(" + otherMeisaiCount.ToString("00") + ")", other.M_HtsB14x02Meisai.Item(otherMeisaiid).ShiteiKifusakiOrJutakushaName) 'その他寄附金等の額の明細書 その1住宅名称 
                    ReportText(report, "WA-B140-020-E-SYOZAI(" + otherMeisaiCount.ToString("00") + ")", other.M_HtsB14x02Meisai.Item(otherMeisaiid).ShiteiAddress) 'その他寄附金等の額の明細書 その1所在地 
                    ReportText(report, "WA-B140-020-E-MEISYO(" + otherMeisaiCount.ToString("00") + ")", other.M_HtsB14x02Meisai.Item(otherMeisaiid).ShiteiShitoOrShintakuName) 'その他寄附金等の額の明細書 その1使途 
                    ReportText(report, "WA-B140-020-E-SHISYUTU(" + otherMeisaiCount.ToString("00") + ")", HtsReportCommon.NRSetFormat(other.M_HtsB14x02Meisai.Item(otherMeisaiid).NKifuGaku, "#,###,###,###,###", 19, False))  'その他寄附金等の額の明細書 その1金額 
                    otherMeisaiid = otherMeisaiid + 1
                    otherMeisaiCount = otherMeisaiCount + 1
                End While
            End If

            Return otherMeisaiid
        End Function

        ''' <summary>
        ''' Shows or hides the upper and lower WA-Line-31 lines on the left and right from two flags
        ''' on summary row (0). It is called on page 1 only, right after the summary block.
        ''' </summary>
        Private Sub EditDataSetB14x02DenFooter(ByVal report As EngineBase, _
                                         ByVal B14x02 As HtsB14x02Data)
            report.Visible("WA-Line-31-1-O", B14x02.M_HtsB14x02(0).KoekiPrintDelLineKbnLeft)
            report.Visible("WA-Line-31-1-U", B14x02.M_HtsB14x02(0).KoekiPrintDelLineKbnLeft)
            report.Visible("WA-Line-31-2-O", B14x02.M_HtsB14x02(0).KoekiPrintDelLineKbnRight)
            report.Visible("WA-Line-31-2-U", B14x02.M_HtsB14x02(0).KoekiPrintDelLineKbnRight)
        End Sub

        ''' <summary>
        ''' 手動改ページ親テキストにデータを設定する関数
        ''' </summary>
        ''' <param name="report">Reportオブジェクト</param>
        ''' <param name="objname">オブジェクト名</param>
        ''' <param name="value">設定する値</param>
        ''' <remarks>子テキストのオブジェクト名は、親テキストのオブジェクト名＋"-S"にしてください。</remarks>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            ' Every field written through this helper is set twice, once under its own name and
            ' once under name + "-S". Both writes receive the same value, whatever it is.
            report.Text(objname, value)
            report.Text(objname + "-S", value)
        End Sub

        ''' <summary>
        ''' フォーマット文字を返す
        ''' </summary>
        ''' <param name="isZeroVisible">ゼロ表示するかどうか</param>
        ''' <param name="formatstring">フォーマット文字(デフォルト #,###,###,###,### とする)</param>
        ''' <remarks>
        ''' ゼロ表示する場合は最後の#を0に置き換える
        ''' </remarks>
        Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
            ' Only the final character is replaced, whatever it is. Example: (True, "#,###") gives
            ' "#,##0", and (False, "#,##0") gives "#,###". All callers here pass the same
            ' non-empty nineteen-character pattern.
            If isZeroVisible Then
                Return formatstring.Substring(0, formatstring.Length - 1) + "0"
            Else
                Return formatstring.Substring(0, formatstring.Length - 1) + "#"
            End If
        End Function

        '-----------------------------------------------------------------
#End Region

    End Class
End Namespace
