' Fills a four-sheet Excel workbook with the current client's tax payment figures and removes the
' unused list rows on two of its sheets. OutputEdit counts the rows of two detail tables and uses
' those counts to pick one of three templates. Between FormOpen and FormClose it calls EditDataSet
' and then PositionSetting. EditDataSet runs four routines in order, one for each sheet from 0 to
' 3; each merges tables from the OutputInfoItem data set into typed data sets and writes named
' cells. It then deletes the row blocks past the data on sheets 1 and 2. The two counts live in
' instance fields that OutputEdit sets and EditDataSet reads, so EditDataSet depends on OutputEdit
' having run first on the same instance.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Excel-only report editor derived from HtsEditBase that overrides OutputEdit and EditDataSet.
    ''' The per-output counts are held in fields, so two overlapping outputs on one instance would
    ''' share them.
    ''' </summary>
    <Framework.Library.Attribute.ClassVersion("11.2.0")>
    Public Class HtsNoufuZeiExcelEdit
        Inherits HtsEditBase

        ''' <summary>
        ''' Height in rows of one block in sheet 1's list, used to place and size the row deletion
        ''' there. The same constant is also the number of monthly payment rows written on sheet 3.
        ''' </summary>
        Private Const JigyoDofukenminRowsCount As Integer = 12
        Private todofukenCount As Integer = 0
        ''' <summary>
        ''' Number of non-null ShichosonCode values in M_HtsShityoListMeisai, set by OutputEdit. It
        ''' takes part in the template choice and sizes the sheet 2 deletion.
        ''' </summary>
        Private shichosonCount As Integer = 0

        ''' <summary>
        ''' 帳票出力可否チェック処理
        ''' </summary>
        ''' <param name="report">帳票エンジン</param>
        ''' <param name="info">出力情報</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            ' Records whether a form is open, so the Catch block calls FormClose only when
            ' FormOpen has already returned. It is reset right after the normal FormClose so that
            ' it always matches the form's state.
            Dim formFlag As Boolean = False

            Try

                '帳票種類 Excelでない場合は出力しない
                If ReportCommonInfo.Instance.OutputSyurui <> OutputSyurui.Excel Then
                    ' Any output kind other than Excel returns before a table is read or a form is
                    ' opened, so nothing is produced for it.
                    Exit Sub
                End If
                ' DataTable.Compute with COUNT counts only the rows whose column is not null, and
                ' NInt turns the returned object into an Integer. Both counts must be set before
                ' EditDataSet runs, because it reads them.
                todofukenCount = NInt(info.Data.Tables("M_HtsJigyoListMeisai").Compute("COUNT(TodofukenCode)", ""))
                shichosonCount = NInt(info.Data.Tables("M_HtsShityoListMeisai").Compute("COUNT(ShichosonCode)", ""))

                ' Template choice by size: if both counts are within 8 and 20 the code opens
                ' XEPHTS08; if both are within 20 and 60 it opens XEPHTS07; otherwise it opens
                ' XEPHTS06. Both limits must hold, so 5 prefectures with 30 municipalities fail
                ' the first test and get XEPHTS07. EditDataSet repeats these exact conditions to
                ' size its deletions, so the two places must change together.
                If todofukenCount <= 8 AndAlso shichosonCount <= 20 Then
                    report.FormOpen("XEPHTS08", False)
                ElseIf todofukenCount <= 20 AndAlso shichosonCount <= 60 Then
                    report.FormOpen("XEPHTS07", False)
                Else
                    report.FormOpen("XEPHTS06", False)
                End If
                ' Set only after FormOpen returns, so an exception thrown inside FormOpen itself
                ' does not lead to a FormClose in the Catch block.
                formFlag = True

                'データセットセット
                EditDataSet(report, info)
                '座標設定
                PositionSetting(report, info)

                ' Closing comes after both EditDataSet and PositionSetting, so every cell write
                ' and row deletion happens while the form is open.
                report.FormClose()
                formFlag = False

            Catch ex As Exception
                If formFlag Then
                    report.FormClose()
                End If
                ' The exception is rethrown after the form is closed, so the caller still sees the
                ' failure.
                Throw ex
            End Try
        End Sub

        ''' <summary>
        ''' EditDataSet
        ''' </summary>
        ''' <param name="report">レポートエンジンインスタンス</param>
        ''' <param name="info">出力情報</param>
        ''' <remarks>
        '''  <para>作成情報：2018/11/30</para>
        ''' </remarks>
        Public Overrides Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim sheetIndex As Integer
            Dim rowCount As Integer

            'Sheet("基準")
            '■中間納付額等一覧表
            ExlNoufuListEdit(report, info)
            '■市町村民税分（３）
            ExlShityoListEdit(report, info)
            '■事業税分（４）
            ExlJigyoListEdit(report, info)
            '■翌年以降の予定納税額等の計算（参考）
            ExlRaikiyoteiNofuEdit(report, info)

            'Root
            '必要行数の計算
            rowCount = CInt(RoundUp(CDec(todofukenCount / 4), 0))

            sheetIndex = 1
            report.Sheet(sheetIndex)
            '施工前行数定義

            If todofukenCount <= 8 AndAlso shichosonCount <= 20 Then
                ' Deletion starts right after the last kept block, with blocks of 12 rows counted
                ' from row 9, and it removes the rest of this template's 8 blocks. Example: 3
                ' prefectures give rowCount 1, a start row of 9 + 12 * 4 = 57 and 12 * (8 - 4) =
                ' 48 deleted rows; 5 prefectures keep all 8 blocks and delete 0 rows.
                report.RowDelete(
                    9 + JigyoDofukenminRowsCount * (rowCount * 4),
                      JigyoDofukenminRowsCount * (8 - rowCount * 4))
            ElseIf todofukenCount <= 20 AndAlso shichosonCount <= 60 Then
                ' Same calculation for the middle template, which holds 20 blocks. For example, 10
                ' prefectures give rowCount 3, a start row of 9 + 12 * 12 = 153 and 12 * (20 - 12)
                ' = 96 deleted rows.
                report.RowDelete(
                    9 + JigyoDofukenminRowsCount * (rowCount * 4),
                      JigyoDofukenminRowsCount * (20 - rowCount * 4))
            Else
                ' Largest template, counted here as 48 blocks. For example, 30 prefectures give
                ' 7.5 rounded to rowCount 8, so 32 blocks are kept, the start row is 9 + 12 * 32 =
                ' 393 and 12 * 16 = 192 rows are deleted.
                report.RowDelete(
                    9 + JigyoDofukenminRowsCount * (rowCount * 4),
                    JigyoDofukenminRowsCount * (48 - rowCount * 4))
            End If


            '必要行数の計算
            rowCount = CInt(RoundUp(CDec(shichosonCount / 10), 0))
            ' Sheet 2 is counted in groups of ten entries of four rows each, starting from row 11.
            ' rowCount is shichosonCount / 10 rounded the same way, so 25 municipalities give 2.5
            ' and then 3, which keeps 30 entries.
            sheetIndex = 2
            report.Sheet(sheetIndex)

            '施工前行数定義
            If todofukenCount <= 8 AndAlso shichosonCount <= 20 Then
                ' The small template holds 20 entries. For example, 7 municipalities give rowCount
                ' 1, a start row of 11 + 4 * 10 = 51 and 4 * (20 - 10) = 40 deleted rows.
                report.RowDelete(
                    11 + 4 * (rowCount * 10),
                    4 * (20 - rowCount * 10))
            ElseIf todofukenCount <= 20 AndAlso shichosonCount <= 60 Then
                ' The middle template holds 60 entries. With 25 municipalities the start row is 11
                ' + 4 * 30 = 131 and 4 * (60 - 30) = 120 rows are deleted.
                report.RowDelete(
                    11 + 4 * (rowCount * 10),
                    4 * (60 - rowCount * 10))
            Else
                ' The largest template holds 300 entries, in line with the three-digit keys
                ' written on sheet 2. With 75 municipalities rowCount is 8, so 80 entries are
                ' kept, the start row is 11 + 320 = 331 and 4 * 220 = 880 rows are deleted.
                report.RowDelete(
                    11 + 4 * (rowCount * 10),
                    4 * (300 - rowCount * 10))
            End If


        End Sub

        ''' <summary>
        ''' 中間納付額等一覧表データセット処理
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">レポート出力情報</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Private Sub ExlNoufuListEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            ' Fills sheet 0 with client header data, the per-tax detail rows of the payment list
            ' and the summary figures. Each detail row is looked up by a two-digit MeisaiID
            ' together with the current office and client IDs from UserContext. Only some of the
            ' seven column cells are written for each key, and that choice differs from key to
            ' key.
            Dim dtKomonsakiInfo As New CmmKomonsakiInfoData
            Dim dtBasicInfo As New HtsBasicInfoData
            Dim dtB04 As New HtsB04Data
            Dim dtNoufuList As New HtsNoufuListData
            Dim dtNoufuMeisai As New HtsNoufuListMeisaiData
            Dim dtB05 As New HtsB05x01Data

            ' Each source table is merged into a fresh typed data set, so rows and columns can be
            ' read through typed accessors and Find methods instead of raw DataRow indexing.
            dtKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            dtBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            dtB04.Merge(info.Data.Tables("M_HtsB04"))
            dtNoufuList.Merge(info.Data.Tables("M_HtsNoufuList"))
            dtNoufuMeisai.Merge(info.Data.Tables("M_HtsNoufuListMeisai"))
            dtB05.Merge(info.Data.Tables("M_HtsB05x01"))

            ' When the table is empty, a placeholder row holding only the office and client IDs is
            ' added so that the index-0 reads below have a row. M_CmmKomonsakiInfo, M_HtsNoufuList
            ' and M_HtsB05x01 get no placeholder and must each hold at least one row.
            If dtBasicInfo.M_HtsBasicInfo.Count = 0 Then
                Dim row = dtBasicInfo.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                dtBasicInfo.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
            End If
            ' The same placeholder rule applies to M_HtsB04, whose first row feeds the two WA-B040
            ' cells.
            If dtB04.M_HtsB04.Count = 0 Then
                Dim row As HtsB04Data.M_HtsB04Row = dtB04.M_HtsB04.NewM_HtsB04Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                dtB04.M_HtsB04.AddM_HtsB04Row(row)
            End If

            'Sheet("基準")

            'オープン
            report.Sheet(0)

            ' The address lines come from the first client-info row, while the client name and the
            ' fiscal-year dates come from UserContext, not from the data set.
            report.Text("WA-B000-000-N-ZYUSYO-O", dtKomonsakiInfo.M_CmmKomonsakiInfo(0).Address1)
            report.Text("WA-B000-000-N-ZYUSYO-U", dtKomonsakiInfo.M_CmmKomonsakiInfo(0).Address2)

            ' Each fiscal-year date below is spread over three cells by calling
            ' CreateDateStringYmd three times with the format strings ggy, m and d.
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            '事業年度（開始）
            report.Text("WR-B000-000-ZGYO-ZGY", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-ZMM", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            '事業年度（終了）
            report.Text("WR-B000-000-ZGYO-IGY", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-IMM", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
            '任意の月数
            report.Text("WA-B000-000-TUKI-1", RSetFormat(dtBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp, "##", 2))

            '資本金等の額（資本金＋資本剰余金・・・・）　≪B05-×01≫
            report.Text("WA-B000-000-SHIHON-KEI", dtB05.M_HtsB05x01(0).ShihonSashihikiTsumitate)

            'Key=01（均等割分）
            report.Text("WA-B040-000-01-01", dtB04.M_HtsB04(0).TokiriekiSogaku)
            'Key=38（個人分）
            report.Text("WA-B040-000-38-01", dtB04.M_HtsB04(0).ShotokuKingakuSogaku)

            'Key=01   ≪B00A-Key01≫
            Dim row01 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            ' FindByJimushoIDNaibuIDMeisaiID returns Nothing when no row matches. Keys 01 and 02,
            ' like every key other than 19, 20 and 21, are read without that check, so the list
            ' must contain them. Key 01 fills columns 01, 02, 04 and 05 and takes the Down filing
            ' amount.
            row01 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "01")
            report.Text("WA-B00A-000-HOJN(01)", row01.Nenzei)
            report.Text("WA-B00A-000-HOJN(02)", row01.YoteichukanNofu)

            report.Text("WA-B00A-000-HOJN(04)", row01.ShinkokuNofuDown)
            report.Text("WA-B00A-000-HOJN(05)", row01.MikomiNofu)


            'Key=02   ≪B00A-Key02≫
            Dim row02 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            ' Key 02 fills columns 01, 02, 04 and 06 and takes the Up variants of the filing and
            ' balance amounts.
            row02 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "02")
            report.Text("WA-B00A-000-KOJO(01)", row02.Nenzei)
            report.Text("WA-B00A-000-KOJO(02)", row02.YoteichukanNofu)

            report.Text("WA-B00A-000-KOJO(04)", row02.ShinkokuNofuUp)
            report.Text("WA-B00A-000-KOJO(06)", row02.SashihikiNofuUp)


            ' Keys 19 and 20 are written only when the fiscal year starts after the fixed cutoff
            ' date literal; for earlier start dates their cells are not touched.
            If #9/30/2014# < UserContext.Komonsaki.FromJigyoNendo Then   '事業年度（開始）が2014年9月30日より後

                'Key=19　≪B00A-Key19≫
                Dim row19 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
                row19 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "19")

                ' Keys 19, 20 and 21 may be missing from the list and are skipped when Find
                ' returns Nothing.
                If row19 IsNot Nothing Then
                    report.Text("Nenzei(19)", row19.Nenzei)
                    report.Text("YoteichukanNofu(19)", row19.YoteichukanNofu)
                    ' The Down cell shows the Up amount when the Down flag is set and the Up
                    ' amount is non-zero. For example, flag True with Up 300 writes 300. Otherwise
                    ' it shows ShinkokuNofuDown, including when the flag is set but Up is 0.
                    If row19.ShinkokuNofuDownKbn AndAlso row19.ShinkokuNofuUp <> 0 Then
                        report.Text("ShinkokuNofuDown(19)", row19.ShinkokuNofuUp)
                    Else
                        report.Text("ShinkokuNofuDown(19)", row19.ShinkokuNofuDown)
                    End If
                    report.Text("MikomiNofu(19)", row19.MikomiNofu)
                End If
                'Key=20　≪B00A-Key20≫
                Dim row20 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
                row20 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "20")
                If row20 IsNot Nothing Then
                    report.Text("Nenzei(20)", row20.Nenzei)
                    report.Text("YoteichukanNofu(20)", row20.YoteichukanNofu)

                    ' For key 20 the Up amount also replaces the Down amount whenever ShinkokuKbn
                    ' is not "1", whatever the flag says, but in every case Up must be non-zero.
                    ' Example: kind "2", flag False, Up 500 writes 500; kind "1" with flag False
                    ' writes ShinkokuNofuDown.
                    If (dtBasicInfo.M_HtsBasicInfo(0).ShinkokuKbn <> "1" OrElse row20.ShinkokuNofuDownKbn) AndAlso row20.ShinkokuNofuUp <> 0 Then
                        report.Text("ShinkokuNofuDown(20)", row20.ShinkokuNofuUp)
                    Else
                        report.Text("ShinkokuNofuDown(20)", row20.ShinkokuNofuDown)
                    End If
                    report.Text("SashihikiNofuUp(20)", row20.SashihikiNofuUp)
                End If

            End If

            'Key=21 外国法人の所得に対する法人税額のうち 限度税額を超えて納付することとなった 外国税額　≪B00A-Key21≫
            Dim row21 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            ' Key 21 is looked up for every start date, unlike keys 19 and 20, and when present it
            ' fills all seven amounts, including both the Up and the Down variants.
            row21 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "21")
            If row21 IsNot Nothing Then
                report.Text("Nenzei(21)", row21.Nenzei)
                report.Text("YoteichukanNofu(21)", row21.YoteichukanNofu)

                report.Text("ShinkokuNofuUp(21)", row21.ShinkokuNofuUp)
                report.Text("ShinkokuNofuDown(21)", row21.ShinkokuNofuDown)
                report.Text("MikomiNofu(21)", row21.MikomiNofu)
                report.Text("SashihikiNofuUp(21)", row21.SashihikiNofuUp)
                report.Text("SashihikiNofuDown(21)", row21.SashihikiNofuDown)

            End If

            '予定中間納付額（所得割額）　≪B00A-Key18≫
            report.Text("YoteiChukanNofuShotoku", dtNoufuList.M_HtsNoufuList(0).YoteiChukanNofuShotoku)
            ' The Shotoku, Nengaku, Shihon and Shunyu groups all come from the single
            ' M_HtsNoufuList summary row rather than from detail keys. Each group writes one named
            ' interim cell plus a column 04 cell and a column 07 cell.
            report.Text("WA-B00A-000-JIGYO-SYO(04)", dtNoufuList.M_HtsNoufuList(0).ShinkokuNofuShotoku)
            report.Text("WA-B00A-000-JIGYO-SYO(07)", dtNoufuList.M_HtsNoufuList(0).SashihikiNofuShotoku)

            '予定中間納付額（年額）　≪B00A-Key18≫
            report.Text("YoteiChukanNofuNengaku", dtNoufuList.M_HtsNoufuList(0).YoteiChukanNofuNengaku)
            report.Text("WA-B00A-000-JIGYO-FKA(04)", dtNoufuList.M_HtsNoufuList(0).ShinkokuNofuNengaku)
            report.Text("WA-B00A-000-JIGYO-FKA(07)", dtNoufuList.M_HtsNoufuList(0).SashihikiNofuNengaku)

            '予定中間納付額（資本割額）　≪B00A-Key18≫
            report.Text("YoteiChukanNofuShihon", dtNoufuList.M_HtsNoufuList(0).YoteiChukanNofuShihon)
            report.Text("WA-B00A-000-JIGYO-SHI(04)", dtNoufuList.M_HtsNoufuList(0).ShinkokuNofuShihon)
            report.Text("WA-B00A-000-JIGYO-SHI(07)", dtNoufuList.M_HtsNoufuList(0).SashihikiNofuShihon)

            '予定中間納付額（収入割額）　≪B00A-Key18≫
            report.Text("YoteiChukanNofuShunyu", dtNoufuList.M_HtsNoufuList(0).YoteiChukanNofuShunyu)
            report.Text("WA-B00A-000-JIGYO-SYU(04)", dtNoufuList.M_HtsNoufuList(0).ShinkokuNofuShunyu)
            report.Text("WA-B00A-000-JIGYO-SYU(07)", dtNoufuList.M_HtsNoufuList(0).SashihikiNofuShunyu)

            'Key=03   ≪B00A-Key03≫
            Dim row03 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            ' Keys 03 and 16 fill columns 01, 02, 04, 05 and 07, and column 07 takes the Down
            ' balance amount.
            row03 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "03")
            report.Text("WA-B00A-000-JIGYO(01)", row03.Nenzei)
            report.Text("WA-B00A-000-JIGYO(02)", row03.YoteichukanNofu)

            report.Text("WA-B00A-000-JIGYO(04)", row03.ShinkokuNofuDown)
            report.Text("WA-B00A-000-JIGYO(05)", row03.MikomiNofu)

            report.Text("WA-B00A-000-JIGYO(07)", row03.SashihikiNofuDown)

            'Key=16（地方法人税）   ≪B00A-Key16≫
            Dim row16 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row16 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "16")
            report.Text("WA-B00A-000-CHIHOU(01)", row16.Nenzei)
            report.Text("WA-B00A-000-CHIHOU(02)", row16.YoteichukanNofu)

            report.Text("WA-B00A-000-CHIHOU(04)", row16.ShinkokuNofuDown)
            report.Text("WA-B00A-000-CHIHOU(05)", row16.MikomiNofu)
            report.Text("WA-B00A-000-CHIHOU(07)", row16.SashihikiNofuDown)


            'Key=05   ≪B00A-Key05≫
            Dim row05 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            ' Keys 05, 06, 09 and 10 fill only columns 01, 02 and 04. Keys 07, 08 and 11 fill all
            ' seven columns.
            row05 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "05")
            report.Text("WA-B00A-000-KEN-HOJN(01)", row05.Nenzei)
            report.Text("WA-B00A-000-KEN-HOJN(02)", row05.YoteichukanNofu)

            report.Text("WA-B00A-000-KEN-HOJN(04)", row05.ShinkokuNofuDown)

            'Key=06（県分の納付額等 均等割分）   ≪B00A-Key06≫
            Dim row06 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row06 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "06")
            report.Text("WA-B00A-000-KEN-KINTO(01)", row06.Nenzei)
            report.Text("WA-B00A-000-KEN-KINTO(02)", row06.YoteichukanNofu)

            report.Text("WA-B00A-000-KEN-KINTO(04)", row06.ShinkokuNofuDown)

            'Key=07（県分の納付額等）   ≪B00A-Key07≫
            Dim row07 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row07 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "07")
            report.Text("WA-B00A-000-KEN-KEI(01)", row07.Nenzei)
            report.Text("WA-B00A-000-KEN-KEI(02)", row07.YoteichukanNofu)

            report.Text("WA-B00A-000-KEN-KEI(03)", row07.ShinkokuNofuUp)
            report.Text("WA-B00A-000-KEN-KEI(04)", row07.ShinkokuNofuDown)
            report.Text("WA-B00A-000-KEN-KEI(05)", row07.MikomiNofu)
            report.Text("WA-B00A-000-KEN-KEI(06)", row07.SashihikiNofuUp)
            report.Text("WA-B00A-000-KEN-KEI(07)", row07.SashihikiNofuDown)

            'Key=08   ≪B00A-Key08≫
            Dim row08 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row08 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "08")
            report.Text("WA-B00A-000-KENJI-KEI(01)", row08.Nenzei)
            report.Text("WA-B00A-000-KENJI-KEI(02)", row08.YoteichukanNofu)

            report.Text("WA-B00A-000-KENJI-KEI(03)", row08.ShinkokuNofuUp)
            report.Text("WA-B00A-000-KENJI-KEI(04)", row08.ShinkokuNofuDown)
            report.Text("WA-B00A-000-KENJI-KEI(05)", row08.MikomiNofu)
            report.Text("WA-B00A-000-KENJI-KEI(06)", row08.SashihikiNofuUp)
            report.Text("WA-B00A-000-KENJI-KEI(07)", row08.SashihikiNofuDown)

            'Key=09（市町村分の納付額等）   ≪B00A-Key09≫
            Dim row09 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row09 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "09")
            report.Text("WA-B00A-000-SHI-HOJN(01)", row09.Nenzei)
            report.Text("WA-B00A-000-SHI-HOJN(02)", row09.YoteichukanNofu)

            report.Text("WA-B00A-000-SHI-HOJN(04)", row09.ShinkokuNofuDown)

            'Key=10（市町村分の納付額等 均等割分）   ≪B00A-Key10≫
            Dim row10 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row10 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "10")
            report.Text("WA-B00A-000-SHI-KINTO(01)", row10.Nenzei)
            report.Text("WA-B00A-000-SHI-KINTO(02)", row10.YoteichukanNofu)

            report.Text("WA-B00A-000-SHI-KINTO(04)", row10.ShinkokuNofuDown)

            'Key=11（市町村分の納付額等）   ≪B00A-Key11≫
            Dim row11 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row11 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "11")
            report.Text("WA-B00A-000-SHI-KEI(01)", row11.Nenzei)
            report.Text("WA-B00A-000-SHI-KEI(02)", row11.YoteichukanNofu)

            report.Text("WA-B00A-000-SHI-KEI(03)", row11.ShinkokuNofuUp)
            report.Text("WA-B00A-000-SHI-KEI(04)", row11.ShinkokuNofuDown)
            report.Text("WA-B00A-000-SHI-KEI(05)", row11.MikomiNofu)
            report.Text("WA-B00A-000-SHI-KEI(06)", row11.SashihikiNofuUp)
            report.Text("WA-B00A-000-SHI-KEI(07)", row11.SashihikiNofuDown)

            '小計　≪B00A-Key18≫
            report.Text("WA-B00A-000-SYOKEI(01)", dtNoufuList.M_HtsNoufuList(0).NenzeiShokei)
            ' The subtotal and total lines are read from the summary row as stored; this method
            ' adds up none of the detail amounts it writes.
            report.Text("WA-B00A-000-SYOKEI(02)", dtNoufuList.M_HtsNoufuList(0).YoteiChukanNofuShokei)
            report.Text("WA-B00A-000-SYOKEI(03)", dtNoufuList.M_HtsNoufuList(0).ShinkokuNofuShokeiUp)
            report.Text("WA-B00A-000-SYOKEI(04)", dtNoufuList.M_HtsNoufuList(0).ShinkokuNofuShokeiDown)
            report.Text("WA-B00A-000-SYOKEI(05)", dtNoufuList.M_HtsNoufuList(0).MikomiNofuShokei)
            report.Text("WA-B00A-000-SYOKEI(06)", dtNoufuList.M_HtsNoufuList(0).SashihikiNofuShokeiUp)
            report.Text("WA-B00A-000-SYOKEI(07)", dtNoufuList.M_HtsNoufuList(0).SashihikiNofuShokeiDown)

            'Key=12（消費税額）　≪B00A-Key12≫
            Dim row12 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row12 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "12")
            report.Text("WA-B00A-000-SYOHI(01)", row12.Nenzei)
            report.Text("WA-B00A-000-SYOHI(02)", row12.YoteichukanNofu)

            report.Text("WA-B00A-000-SYOHI(04)", row12.ShinkokuNofuDown)
            ' The estimated amounts for keys 12, 13 and 14 go to separately named cells instead of
            ' a column 05 cell.
            report.Text("ShohizeiMikomiNofu", row12.MikomiNofu)

            'Key=13（地方消費税額）　≪B00A-Key13≫
            Dim row13 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row13 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "13")
            report.Text("WA-B00A-000-CHI-SYOHI(01)", row13.Nenzei)
            report.Text("WA-B00A-000-CHI-SYOHI(02)", row13.YoteichukanNofu)

            report.Text("WA-B00A-000-CHI-SYOHI(04)", row13.ShinkokuNofuDown)
            report.Text("ChihoShohizeiMikomiNofu", row13.MikomiNofu)

            'Key=14（消費税及び地方消費税額の合計額）　≪B00A-Key14≫
            Dim row14 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            row14 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "14")
            report.Text("WA-B00A-000-SYOHI-KEI(01)", row14.Nenzei)
            report.Text("WA-B00A-000-SYOHI-KEI(02)", row14.YoteichukanNofu)

            report.Text("WA-B00A-000-SYOHI-KEI(04)", row14.ShinkokuNofuDown)
            report.Text("ShohizeiTotalMikomiNofu", row14.MikomiNofu)

            'Key=15 外国税額　≪B00A-Key15≫
            Dim row15 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            ' Key 15 is looked up before the tax-item label is written and used after it. The
            ' label itself comes from the summary row's MeisaiZeimoku.
            row15 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "15")

            '税目　≪B00A-Key18≫
            report.Text("WA-B00A-000-ZEIMOKU", dtNoufuList.M_HtsNoufuList(0).MeisaiZeimoku)

            report.Text("WA-B00A-000-INPUT(01)", row15.Nenzei)
            report.Text("WA-B00A-000-INPUT(02)", row15.YoteichukanNofu)

            report.Text("WA-B00A-000-INPUT(04)", row15.ShinkokuNofuDown)
            report.Text("WA-B00A-000-INPUT(05)", row15.MikomiNofu)
            report.Text("WA-B00A-000-INPUT(07)", row15.SashihikiNofuDown)

            '予定中間納付額　合計　≪B00A-Key18≫
            report.Text("WA-B00A-000-KEI(01)", dtNoufuList.M_HtsNoufuList(0).NenzeiTotal)
            report.Text("WA-B00A-000-KEI(02)", dtNoufuList.M_HtsNoufuList(0).YoteichukanNofuTotal)
            report.Text("WA-B00A-000-KEI(03)", dtNoufuList.M_HtsNoufuList(0).ShinkokuNofuTotalUp)
            report.Text("WA-B00A-000-KEI(04)", dtNoufuList.M_HtsNoufuList(0).ShinkokuNofuTotalDown)
            report.Text("WA-B00A-000-KEI(05)", dtNoufuList.M_HtsNoufuList(0).MikomiNofuTotal)
            report.Text("WA-B00A-000-KEI(06)", dtNoufuList.M_HtsNoufuList(0).SashihikiNofuTotalUp)
            report.Text("WA-B00A-000-KEI(07)", dtNoufuList.M_HtsNoufuList(0).SashihikiNofuTotalDown)

            '納付期限 ≪B00A-Key18≫
            report.Text("WR-B00A-000-GY(01)", CreateDateStringYmd(dtNoufuList.M_HtsNoufuList(0).NKakuteishinkokuNofukigen, "ggy"))
            ' The payment deadline from the summary row is split into era-year, month and day
            ' cells in the same way as the fiscal-year dates.
            report.Text("WA-B00A-000-MM(01)", CreateDateStringYmd(dtNoufuList.M_HtsNoufuList(0).NKakuteishinkokuNofukigen, "m"))
            report.Text("WA-B00A-000-DD(01)", CreateDateStringYmd(dtNoufuList.M_HtsNoufuList(0).NKakuteishinkokuNofukigen, "d"))

        End Sub

        ''' <summary>
        ''' 市町村民税分（３）データセット処理
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">レポート出力情報</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Private Sub ExlShityoListEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            ' Fills sheet 1 with header cells, the total line from the first M_HtsJigyoList row
            ' and one block of cells for each M_HtsJigyoListMeisai row. The interim and paid
            ' amounts in each block come from M_HtsC06 or from M_HtsC06Sono2, depending on
            ' IsDairokuGoYoshiki. The remaining amounts come from the detail row at the same
            ' index.
            Dim dtBasicInfo As New HtsBasicInfoData
            Dim dtC06 As New HtsC06Data
            Dim dtC06Sono2 As New HtsC06Sono2Data
            Dim dtJigyoList As New HtsJigyoListData
            Dim dtJigyoListMeisai As New HtsJigyoListMeisaiData
            Dim chukanShotokuwriGaku As Decimal

            dtBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            ' Only the table that matches the form kind is merged. Every later read repeats the
            ' same test, so the other typed data set stays empty and is never indexed.
            If IsDairokuGoYoshiki(info.Data) Then
                dtC06.Merge(info.Data.Tables("M_HtsC06"))
            Else
                dtC06Sono2.Merge(info.Data.Tables("M_HtsC06Sono2"))
            End If
            dtJigyoList.Merge(info.Data.Tables("M_HtsJigyoList"))
            dtJigyoListMeisai.Merge(info.Data.Tables("M_HtsJigyoListMeisai"))

            If IsDairokuGoYoshiki(info.Data) Then
                If dtC06.M_HtsC06.Count = 0 Then
                    Dim row As HtsC06Data.M_HtsC06Row = dtC06.M_HtsC06.NewM_HtsC06Row
                    row.JimushoID = UserContext.JimushoID
                    row.NaibuID = UserContext.Komonsaki.NaibuID
                    row.TodofukenCode = String.Empty
                    dtC06.M_HtsC06.AddM_HtsC06Row(row)
                End If
            Else
                If dtC06Sono2.M_HtsC06Sono2.Count = 0 Then
                    Dim row As HtsC06Sono2Data.M_HtsC06Sono2Row = dtC06Sono2.M_HtsC06Sono2.NewM_HtsC06Sono2Row
                    row.JimushoID = UserContext.JimushoID
                    row.NaibuID = UserContext.Komonsaki.NaibuID
                    row.TodofukenCode = String.Empty
                    dtC06Sono2.M_HtsC06Sono2.AddM_HtsC06Sono2Row(row)
                End If
            End If

            report.Sheet(1)

            '事業者氏名
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            '事業年度（開始）
            report.Text("WR-B000-000-ZGYO-ZGY", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-ZMM", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

            '事業年度（終了）
            report.Text("WR-B000-000-ZGYO-IGY", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-IMM", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            '任意の月数
            report.Text("WA-B000-000-TUKI-1", RSetFormat(dtBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp, "##", 2))

            'Root
            '≪C00B-Key10～16≫  合計行
            '年税額
            report.Text("WA-C00B-000-KEI(01)", dtJigyoList.M_HtsJigyoList(0).GokeiNenzei)
            '中間納付額
            report.Text("WA-C00B-000-KEI(02)", dtJigyoList.M_HtsJigyoList(0).GokeiTyukanNofu)
            '納付すべき額（増）
            report.Text("WA-C00B-000-KEI(03)", dtJigyoList.M_HtsJigyoList(0).GokeiShinkokuNofuUp)
            '納付すべき額（減）
            report.Text("WA-C00B-000-KEI(04)", dtJigyoList.M_HtsJigyoList(0).GokeiShinkokuNofuDown)
            '未納付額
            report.Text("WA-C00B-000-KEI(05)", dtJigyoList.M_HtsJigyoList(0).GokeiMikomiNofu)
            '既納付額（増）
            report.Text("WA-C00B-000-KEI(06)", dtJigyoList.M_HtsJigyoList(0).GokeiSashihikiNofuUp)
            '既納付額（減）
            report.Text("WA-C00B-000-KEI(07)", dtJigyoList.M_HtsJigyoList(0).GokeiSashihikiNofuDown)

            ' FixKey is the 1-based position formatted with "00" to two digits, so index 0 gives
            ' 01 and index 11 gives 12. It is embedded in every cell name, which sends each detail
            ' row to its own block.
            Dim FixKey As String
            ' Walks the detail rows by position with no sorting, so the blocks follow the table's
            ' stored row order.
            For index As Integer = 0 To dtJigyoListMeisai.M_HtsJigyoListMeisai.Count - 1
                FixKey = RSetFormat(index + 1, "00", 2)

                ' Form 6 supplies one column; the other form adds its D1 and D3 columns, so D1 120
                ' with D3 30 writes 150. The same pattern repeats for all six form amounts below.
                If IsDairokuGoYoshiki(info.Data) Then     '第６号様式 
                    chukanShotokuwriGaku = dtC06.M_HtsC06(index).ChukanShotokuwariGaku
                Else
                    chukanShotokuwriGaku = dtC06Sono2.M_HtsC06Sono2(index).D1ChukanShotokuwariGaku + dtC06Sono2.M_HtsC06Sono2(index).D3ChukanShotokuwariGaku
                End If
                ' chukanShotokuwriGaku serves as a scratch value for all six form amounts, and
                ' each amount is computed just before its cell is written. IsDairokuGoYoshiki is
                ' called again for every amount and reads the same cell each time.
                report.Text("ChukanShotokuwariGaku(" & FixKey & ")", chukanShotokuwriGaku) '中間納付額:　≪C060-Key18≫

                '(wa-c060-000-zei-50)
                If IsDairokuGoYoshiki(info.Data) Then     '第６号様式 
                    chukanShotokuwriGaku = dtC06.M_HtsC06(index).NofuJigyoZeiShotokuwariGaku
                Else
                    chukanShotokuwriGaku = dtC06Sono2.M_HtsC06Sono2(index).D1NofuJigyoZeiShotokuwariGaku + dtC06Sono2.M_HtsC06Sono2(index).D3NofuJigyoZeiShotokuwariGaku
                End If
                report.Text("WA-C060-000-ZEI-50(" & FixKey & ")", chukanShotokuwriGaku) '事業税額（所得割額）≪C060-Key28≫

                If IsDairokuGoYoshiki(info.Data) Then     '第６号様式 
                    chukanShotokuwriGaku = dtC06.M_HtsC06(index).ChukanFukakachiGaku
                Else
                    chukanShotokuwriGaku = dtC06Sono2.M_HtsC06Sono2(index).D1ChukanFukakachiGaku + dtC06Sono2.M_HtsC06Sono2(index).D3ChukanFukakachiGaku
                End If
                report.Text("ChukanFukakachiGaku(" & FixKey & ")", chukanShotokuwriGaku) '≪C060-Key61≫


                '≪C060-Key62≫
                If IsDairokuGoYoshiki(info.Data) Then     '第６号様式 
                    chukanShotokuwriGaku = dtC06.M_HtsC06(index).NofuJigyoZeiFukakachiGaku
                Else
                    chukanShotokuwriGaku = dtC06Sono2.M_HtsC06Sono2(index).D1NofuJigyoZeiFukakachiGaku + dtC06Sono2.M_HtsC06Sono2(index).D3NofuJigyoZeiFukakachiGaku
                End If
                report.Text("WA-C060-000-ZEI-51(" & FixKey & ")", chukanShotokuwriGaku)

                '(wa-c060-000-zei-52)
                If IsDairokuGoYoshiki(info.Data) Then     '第６号様式 
                    chukanShotokuwriGaku = dtC06.M_HtsC06(index).ChukanShihonGaku
                Else
                    chukanShotokuwriGaku = dtC06Sono2.M_HtsC06Sono2(index).D1ChukanShihonGaku + dtC06Sono2.M_HtsC06Sono2(index).D3ChukanShihonGaku
                End If
                report.Text("ChukanShihonGaku(" & FixKey & ")", chukanShotokuwriGaku) '≪C060-Key39≫

                If IsDairokuGoYoshiki(info.Data) Then     '第６号様式 
                    chukanShotokuwriGaku = dtC06.M_HtsC06(index).NofuJigyoZeiShihonGaku
                Else
                    chukanShotokuwriGaku = dtC06Sono2.M_HtsC06Sono2(index).D1NofuJigyoZeiShihonGaku + dtC06Sono2.M_HtsC06Sono2(index).D3NofuJigyoZeiShihonGaku
                End If
                report.Text("WA-C060-000-ZEI-52(" & FixKey & ")", chukanShotokuwriGaku)

                '(wa-c060-000-zei-53)
                If IsDairokuGoYoshiki(info.Data) Then     '第６号様式 
                    chukanShotokuwriGaku = dtC06.M_HtsC06(index).ChukanShunyuGaku
                Else
                    chukanShotokuwriGaku = dtC06Sono2.M_HtsC06Sono2(index).D1ChukanShunyuGaku + dtC06Sono2.M_HtsC06Sono2(index).D3ChukanShunyuGaku
                End If
                report.Text("ChukanShunyuGaku(" & FixKey & ")", chukanShotokuwriGaku)

                If IsDairokuGoYoshiki(info.Data) Then     '第６号様式 
                    chukanShotokuwriGaku = dtC06.M_HtsC06(index).NofuJigyoZeiShunyuGaku
                Else
                    chukanShotokuwriGaku = dtC06Sono2.M_HtsC06Sono2(index).D1NofuJigyoZeiShunyuGaku + dtC06Sono2.M_HtsC06Sono2(index).D3NofuJigyoZeiShunyuGaku
                End If
                report.Text("WA-C060-000-ZEI-53(" & FixKey & ")", chukanShotokuwriGaku)

                '納付すべき額　≪C00B-Key11≫
                report.Text("WA-C00B-000-N-JIGYO(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoNofuGaku)

                '≪C060-Key09≫
                report.Text("WA-C060-000-ZEI-47-U(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoChukanNofu)

                '≪C00B-Key12≫
                report.Text("WA-C060-000-ZEI-49(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoShinkokuNofuUp)

                '≪C00B-Key14≫
                report.Text("WA-C060-000-ZEI-54(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoMikomiNofu)

                '≪C060-Key13≫
                report.Text("WA-C060-000-ZEI-59(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoSashihikiNofuUp)

                '地方法人納付すべき額　≪C00B-Key20≫
                report.Text("WA-C00B-000-N-CHIHOU(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).ChihohojinNofuGaku)

                '当期中間
                report.Text("WA-C060-000-ZEI-60-U(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).ChihohojinChukanNofu)

                '≪C00B-Key21≫
                report.Text("WA-C060-000-ZEI-62(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).ChihohojinShinkokuNofuUp)

                '≪C00B-Key23≫
                report.Text("WA-C060-000-ZEI-63(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).ChihohojinMikomiNofu)

                '≪C060-Key22≫
                report.Text("WA-C060-000-ZEI-64(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).ChihohojinSashihikiNofuUp)

                '法人納付すべき額　≪C00B-Key05≫
                report.Text("WA-C00B-000-N-HOJN(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).HojinNofuGaku)

                '≪C060-Key08≫
                report.Text("WA-C060-000-13-U(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).HojinChukanNofu)

                '≪C00B-Key06≫
                report.Text("WA-C060-000-16(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).HojinShinkokuNofuUp)

                '≪C00B-Key54≫
                report.Text("WA-C060-000-18(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).KintoNofuGaku)
                '≪C060-Key25≫
                report.Text("WA-C060-000-19-U(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).KintoChukanNofu)
                '納付すべき額(増)≪C00B-Key55≫
                report.Text("WA-C060-000-20(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).KintoShinkokuNofuUp)

                '都道府県民税関係欄（複数）
                '    《C00B-Key26～29 計行》

                '納付すべき額　≪C00B-Key02≫
                report.Text("WA-C00B-000-KENZEI-KEI(" & FixKey & " 01)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).DofuNofuGaku)
                '≪C00B-Key11≫
                report.Text("WA-C00B-000-KENZEI-KEI(" & FixKey & " 02)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).DofuChukanNofu)
                '納付すべき額(増)　≪C00B-Key03≫
                report.Text("WA-C00B-000-KENZEI-KEI(" & FixKey & " 03)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).DofuShinkokuNofuUp)
                '納付すべき額(減)　≪C00B-Key13≫
                report.Text("WA-C00B-000-KENZEI-KEI(" & FixKey & " 04)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).DofuShinkokuNofuDown)
                '≪C00B-Key17≫
                report.Text("WA-C00B-000-KENZEI-KEI(" & FixKey & " 05)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).DofuMikomiNofu)
                '≪C00B-Key18≫
                report.Text("WA-C00B-000-KENZEI-KEI(" & FixKey & " 06)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).DofuSashihikiNofuUp)
                '≪C00B-Key24≫
                report.Text("WA-C00B-000-KENZEI-KEI(" & FixKey & " 07)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).DofuSashihikiNofuDown)

                '都道府県名　≪C00B-Key25≫
                report.Text("WA-C060-000-KEN-MEI(" & FixKey & ")", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).TodofukenName)

                '≪C060-Key05≫
                report.Text("WA-C00B-000-KEN-KEI(" & FixKey & " 01)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoDofuNofuGaku)
                '≪C00B-Key30≫
                report.Text("WA-C00B-000-KEN-KEI(" & FixKey & " 02)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoDofuChukanNofu)
                '納付すべき額(増)　≪C00B-Key31≫
                report.Text("WA-C00B-000-KEN-KEI(" & FixKey & " 03)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoDofuShinkokuNofuUp)
                '納付すべき額(減)　≪C00B-Key32≫
                report.Text("WA-C00B-000-KEN-KEI(" & FixKey & " 04)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoDofuShinkokuNofuDown)
                '≪C00B-Key33≫
                report.Text("WA-C00B-000-KEN-KEI(" & FixKey & " 05)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoDofuMikomiNofu)
                '≪C00B-Key34≫
                report.Text("WA-C00B-000-KEN-KEI(" & FixKey & " 06)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoDofuSashihikiNofuUp)
                '≪C00B-Key35≫
                report.Text("WA-C00B-000-KEN-KEI(" & FixKey & " 07)", dtJigyoListMeisai.M_HtsJigyoListMeisai(index).JigyoDofuSashihikiNofuDown)

            Next

        End Sub

        ''' <summary>
        ''' 事業税分（４）データセット処理
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">レポート出力情報</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Private Sub ExlJigyoListEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            ' Fills sheet 2 with header cells, the total line from the first M_HtsShityoList row
            ' and one block for each M_HtsShityoListMeisai row. Unlike sheet 0, no placeholder
            ' rows are added here, so M_HtsBasicInfo and M_HtsShityoList must each hold a row
            ' before this runs.
            Dim dtBasicInfo As New HtsBasicInfoData
            Dim FixKey As String
            Dim dtShityoList As New HtsShityoListData
            Dim dtShityoListMeisai As New HtsShityoListMeisaiData


            dtBasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            dtShityoList.Merge(info.Data.Tables("M_HtsShityoList"))
            dtShityoListMeisai.Merge(info.Data.Tables("M_HtsShityoListMeisai"))

            ' EditDataSet later trims this sheet by shichosonCount, which counts the non-null
            ' ShichosonCode values of the same detail table this loop walks.
            report.Sheet(2)

            '事業者氏名
            report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            '事業年度（開始）
            report.Text("WR-B000-000-ZGYO-ZGY", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-ZMM", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

            '事業年度（終了）
            report.Text("WR-B000-000-ZGYO-IGY", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
            report.Text("WA-B000-000-ZGYO-IMM", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

            '任意の月数
            report.Text("WA-B000-000-TUKI-1", RSetFormat(dtBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp, "##", 2))

            '合計行
            report.Text("WA-C00C-000-KEI(01)", dtShityoList.M_HtsShityoList(0).GokeiNenzei)      '年税額
            report.Text("WA-C00C-000-KEI(02)", dtShityoList.M_HtsShityoList(0).GokeiTyukanNofu)  '中間納付額
            report.Text("WA-C00C-000-KEI(03)", dtShityoList.M_HtsShityoList(0).GokeiShinkokuNofuUp)    '納付すべき額（増）
            report.Text("WA-C00C-000-KEI(04)", dtShityoList.M_HtsShityoList(0).GokeiShinkokuNofuDown)  '納付すべき額（減）
            report.Text("WA-C00C-000-KEI(05)", dtShityoList.M_HtsShityoList(0).GokeiMikomiNofu)  '未納付額
            report.Text("WA-C00C-000-KEI(06)", dtShityoList.M_HtsShityoList(0).GokeiSashihikiNofuUp)   '既納付額(増)
            report.Text("WA-C00C-000-KEI(07)", dtShityoList.M_HtsShityoList(0).GokeiSashihikiNofuDown) '既納付額(減)

            '≪C00C-Key11～17≫
            For index As Integer = 0 To dtShityoListMeisai.M_HtsShityoListMeisai.Count - 1
                ' The keys on this sheet have three digits, so index 0 gives 001 and index 149
                ' gives 150. This is enough for the largest template's 300 entries.
                FixKey = RSetFormat(index + 1, "000", 3)

                '≪C00C-Key11≫
                report.Text("WA-C00C-000-N-HOJN(" & FixKey & ")", dtShityoListMeisai.M_HtsShityoListMeisai(index).HojinNofuGaku)

                '前期繰越額
                report.Text("WA-C200-000-11-U(" & FixKey & ")", dtShityoListMeisai.M_HtsShityoListMeisai(index).HojinChukanNofu)

                '納付すべき額(減)≪C00C-Key12≫
                report.Text("WA-C200-000-13(" & FixKey & ")", dtShityoListMeisai.M_HtsShityoListMeisai(index).HojinShinkokuNofuDown)

                '≪C00C-Key13≫
                report.Text("WA-C200-000-15(" & FixKey & ")", dtShityoListMeisai.M_HtsShityoListMeisai(index).KintoNofuGaku)

                '前期繰越額
                report.Text("WA-C200-000-16-U(" & FixKey & ")", dtShityoListMeisai.M_HtsShityoListMeisai(index).KintoChukanNofu)

                '≪C00C-Key14≫
                report.Text("WA-C200-000-17(" & FixKey & ")", dtShityoListMeisai.M_HtsShityoListMeisai(index).KintoShinkokuNofuUp)

                '都道府県名　≪C00C-Key24≫
                report.Text("WA-B000-DOFUKEN(" & FixKey & ")", dtShityoListMeisai.M_HtsShityoListMeisai(index).TodofukenName)

                '市町村名　≪C00C-Key18≫
                report.Text("WA-C000-000-SP-SHI-MEI(" & FixKey & ")", dtShityoListMeisai.M_HtsShityoListMeisai(index).ShichosonName)

                '≪C00C-Key19≫
                report.Text("WA-C00C-000-SHI-KEI(" & FixKey & " 01)", dtShityoListMeisai.M_HtsShityoListMeisai(index).ShichosonNenzei)

                '前期繰越額
                report.Text("WA-C00C-000-SHI-KEI(" & FixKey & " 02)", dtShityoListMeisai.M_HtsShityoListMeisai(index).ShichosonChukanNofu)

                '≪C00C-Key20≫
                report.Text("WA-C00C-000-SHI-KEI(" & FixKey & " 03)", dtShityoListMeisai.M_HtsShityoListMeisai(index).ShichosonShinkokuNofuUp)

                '≪C00C-Key21≫
                report.Text("WA-C00C-000-SHI-KEI(" & FixKey & " 04)", dtShityoListMeisai.M_HtsShityoListMeisai(index).ShichosonShinkokuNofuDown)

                '≪C00C-Key22≫
                report.Text("WA-C00C-000-SHI-KEI(" & FixKey & " 05)", dtShityoListMeisai.M_HtsShityoListMeisai(index).ShichosonMikomiNofu)

                '差引不足額　≪C00C-Key23≫
                report.Text("WA-C00C-000-SHI-KEI(" & FixKey & " 06)", dtShityoListMeisai.M_HtsShityoListMeisai(index).ShichosonSashihikiNofuUp)

                '差引過納額
                report.Text("WA-C00C-000-SHI-KEI(" & FixKey & " 07)", dtShityoListMeisai.M_HtsShityoListMeisai(index).ShichosonSashihikiNofuDown)

            Next

        End Sub

        ''' <summary>
        ''' 翌年以降の予定納税額の計算（参考）
        ''' </summary>
        ''' <param name="Report">レポートエンジン</param>
        ''' <param name="info">レポート出力情報</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Private Sub ExlRaikiyoteiNofuEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            ' Fills sheet 3 with the next fiscal year's span, a twelve-row monthly payment
            ' schedule derived from the current year's end date, and estimated next-year amounts
            ' summed from detail keys. Keys 01, 07, 11, 03, 16 and 14 are read without a Nothing
            ' check and must exist; key 19 is optional.
            Dim dtKomonsakiInfo As New CmmKomonsakiInfoData
            Dim dtNoufuMeisai As New HtsNoufuListMeisaiData
            Dim LawJigyoNendoEndDate As Date

            dtKomonsakiInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            dtNoufuMeisai.Merge(info.Data.Tables("M_HtsNoufuListMeisai"))

            'Sheet("翌年以降の予定納税額の計算（参考）")
            Report.Sheet(3)

            '納税義務者の住所、氏名
            Report.Text("WA-B000-000-N-ZYUSYO-O", dtKomonsakiInfo.M_CmmKomonsakiInfo(0).Address1)
            Report.Text("WA-B000-000-N-ZYUSYO-U", dtKomonsakiInfo.M_CmmKomonsakiInfo(0).Address2)
            Report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            ' The next year starts the day after the current one ends, so an end on March 31 gives
            ' April 1. This start date also anchors the month of every schedule row.
            LawJigyoNendoEndDate = UserContext.Komonsaki.ToJigyoNendo
            LawJigyoNendoEndDate = LawJigyoNendoEndDate.AddDays(1)
            Report.Text("WA-YOKU-ZGYO-ZGY", CreateDateStringYmd(LawJigyoNendoEndDate, "ggy"))
            Report.Text("WA-YOKU-ZGYO-ZMM", CreateDateStringYmd(LawJigyoNendoEndDate, "m"))
            Report.Text("WA-YOKU-ZGYO-ZDD", CreateDateStringYmd(LawJigyoNendoEndDate, "d"))

            ' DateYYYY is the next year's end, one calendar year after the current end.
            ' DateTime.AddYears maps a February 29 end to February 28 of the following year.
            Dim DateYYYY As Date = UserContext.Komonsaki.ToJigyoNendo.AddYears(1)
            Report.Text("WA-YOKU-ZGYO-IGY", CreateDateStringYmd(DateYYYY, "ggy"))
            Report.Text("WA-YOKU-ZGYO-IMM", CreateDateStringYmd(DateYYYY, "m"))

            ' When the current year starts on March 1, the end-day cell gets the number of days in
            ' the end month. A February end therefore shows 29 in a leap year even though AddYears
            ' produced the 28th. Any other start date writes DateYYYY's own day.
            If (UserContext.Komonsaki.FromJigyoNendo.Month = 3) Then
                If UserContext.Komonsaki.FromJigyoNendo.Day = 1 Then
                    Report.Text("WA-YOKU-ZGYO-IDD", RSetFormat(Date.DaysInMonth(DateYYYY.Year, DateYYYY.Month), "##", 2))
                    ' In that case DateYYYY is moved from the 28th to the 29th, so the month-end
                    ' test in the schedule loop treats it as the last day of the month.
                    If Date.DaysInMonth(DateYYYY.Year, DateYYYY.Month) = 29 Then
                        If DateYYYY.Day = 28 Then
                            DateYYYY = DateYYYY.AddDays(1)
                        End If
                    End If
                Else
                    Report.Text("WA-YOKU-ZGYO-IDD", CreateDateStringYmd(DateYYYY, "d"))
                End If
            Else
                Report.Text("WA-YOKU-ZGYO-IDD", CreateDateStringYmd(DateYYYY, "d"))
            End If

            ' The length of the next year is written as a fixed 12 months, whatever the length of
            ' the current year.
            Report.Text("WA-YOKU-TUKI-1", "12")
            Dim FixKey As String
            ' Writes one row per month, JigyoDofukenminRowsCount rows in all, starting from the
            ' next year's first month. When DateYYYY is the last day of its month, each row's due
            ' month is that same month and its day is the month's last day. Otherwise the due
            ' month is one later and the day is DateYYYY's day. Example: a March 31 end gives row
            ' 01 month 4, due month 4, day 30; a March 20 end gives row 01 month 3, due month 4,
            ' day 20.
            For i As Integer = 1 To JigyoDofukenminRowsCount
                FixKey = RSetFormat(i, "00", 2)
                Report.Text("WA-NOUFU-TUKI(" & FixKey & ")", CreateDateStringYmd(LawJigyoNendoEndDate.AddMonths(i - 1), "m"))
                If DateYYYY.Day = Date.DaysInMonth(DateYYYY.Year, DateYYYY.Month) Then
                    Report.Text("WA-NOUFU-MM(" & FixKey & ")", CreateDateStringYmd(LawJigyoNendoEndDate.AddMonths(i - 1), "m"))
                Else
                    Report.Text("WA-NOUFU-MM(" & FixKey & ")", CreateDateStringYmd(LawJigyoNendoEndDate.AddMonths(i), "m"))
                End If
                If DateYYYY.Day = Date.DaysInMonth(DateYYYY.Year, DateYYYY.Month) Then
                    ' Month lengths are taken from each row's own month, so in the month-end case
                    ' the day cell varies from row to row, for example 30 for April and 31 for
                    ' May.
                    Dim DaysInMonth As String = NStr(Date.DaysInMonth(LawJigyoNendoEndDate.AddMonths(i - 1).Year, LawJigyoNendoEndDate.AddMonths(i - 1).Month))
                    Report.Text("WA-NOUFU-DD(" & FixKey & ")", DaysInMonth)
                Else
                    Report.Text("WA-NOUFU-DD(" & FixKey & ")", CreateDateStringYmd(DateYYYY, "d"))
                End If
            Next


            '納付額（参考）

            Dim amount As Decimal                                   '予定納税額

            Dim rowFurosk05 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            Dim rowFurosk07 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            Dim rowFurosk08 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            Dim rowFurosk09 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            Dim rowFurosk12 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            Dim rowFurosk13 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow

            ' rowFurosk05 holds key 01 and rowFurosk09 holds key 19. Key 19 is added only when it
            ' is present, so 1000 with 200 writes 1200, and 1000 alone writes 1000.
            rowFurosk05 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "01")
            rowFurosk09 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "19")
            amount = rowFurosk05.RaikiyoteiNofu
            If rowFurosk09 IsNot Nothing Then
                amount = amount + rowFurosk09.RaikiyoteiNofu
            End If

            Report.Text("YOTEI-NOFU", amount)

            ' 翌年以降の予定納付額 (wa-yotei-jumin-kei)
            rowFurosk07 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "07")
            ' WA-YOTEI-JUMIN-KEI gets the next-year amounts of key 07 plus key 11, which are held
            ' in rowFurosk07 and rowFurosk08.
            rowFurosk08 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "11")
            Report.Text("WA-YOTEI-JUMIN-KEI", rowFurosk07.RaikiyoteiNofu + rowFurosk08.RaikiyoteiNofu)

            ' 翌年以降の予定納付額
            rowFurosk12 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "03")
            ' JIGYO(08) gets key 03 plus key 16, through rowFurosk12 and rowFurosk13, in the same
            ' way.
            rowFurosk13 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "16")
            Report.Text("WA-B00A-000-JIGYO(08)", rowFurosk12.RaikiyoteiNofu + rowFurosk13.RaikiyoteiNofu)

            ' 翌年以降の予定納付額（消費税）
            Dim rowFurosk14 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow
            ' SYOHI-KEI(08) takes the next-year amount of key 14 alone, without adding any other
            ' key.
            rowFurosk14 = dtNoufuMeisai.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "14")
            Report.Text("WA-B00A-000-SYOHI-KEI(08)", rowFurosk14.RaikiyoteiNofu)

        End Sub

        ''' <summary>
        ''' 第６号様式かチェック処理
        ''' </summary>
        ''' <param name="data">実行データ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ''' <history>
        '''     2018/12/12
        ''' </history>
        Private Function IsDairokuGoYoshiki(ByVal data As DataSet) As Boolean

            '第６号様式、その他2　判断
            Dim dairokuGoYoshiki As Boolean = True

            ' Reads the first row of the raw M_HtsBasicInfo table in the DataSet rather than a
            ' typed copy, so no placeholder row applies here and the table must have a row. The
            ' result is True only when JigyoYoshikiKbn, converted by NStr, is exactly "0". Any
            ' other text gives False and makes ExlShityoListEdit use M_HtsC06Sono2 with its D1 and
            ' D3 sums.
            If NStr(data.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) <> "0" Then
                dairokuGoYoshiki = False
            End If

            Return dairokuGoYoshiki

        End Function

    End Class

End Namespace
