' Fills one page-oriented report form from a data set holding a single header row and four detail
' tables, repeating the form until every detail row has been printed. OutputEdit runs a loop. Each
' pass opens the form, ensures a header row exists and picks a layer set once from range checks on
' header and detail amounts. It then calls PositionSetting and EditDataSet to write header values
' and up to PAGE_DETAIL_COUNTN rows of each detail table, and closes the form. The page counter
' outputCount and four per-table finished flags are instance fields shared by OutputEdit and
' EditDataSetMeisai. The loop ends once every flag is set, and a Finally block clears them all for
' the next call.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsB08x01Data
Imports Jalnorex.Pap05.Hts.Data2025.HtsB08x01HishihaiMeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsB08x01KankeiMeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsB08x01OtherMeisaiData
Imports Jalnorex.Pap05.Hts.Data2025.HtsB08x01RenketsuMeisaiData
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Paging state lives in instance fields and is cleared only when OutputEdit ends, so two
    ''' OutputEdit calls running at once on one instance would share the same page counter and
    ''' finished flags.
    ''' </summary>
    <ClassVersionAttribute("11.4.1")> Public Class HtsB08x01Edit
        Inherits EditBase

#Region "定数"
        ''' <summary>クラス名</summary>
        Private Const ClassName As String = "HtsB08x01Edit"

        ''' <summary>ラベリング様式ID</summary>
        Private Const FormID As String = "CORHT810"

        ''' <summary>
        ''' 明細のソートキー
        ''' </summary>
        ''' <remarks>
        ''' 明細をどのようなソート順で出力するか指定する
        ''' </remarks>
        Private Const Sort As String = "MeisaiID"
#End Region

#Region "変数"
        ''' <summary>
        ''' 帳票の出力回数
        ''' </summary>
        ''' <remarks></remarks>
        Private outputCount As Integer = 0

        ''' <summary>
        ''' 連結納付先の終了フラグ
        ''' </summary>
        ''' <remarks></remarks>
        Private RenketsuOutputKbn As Boolean = False

        ''' <summary>
        ''' 関係法人等の終了フラグ
        ''' </summary>
        ''' <remarks></remarks>
        Private KankeiOutputKbn As Boolean = False

        ''' <summary>
        ''' その他の終了フラグ
        ''' </summary>
        ''' <remarks></remarks>
        Private OtherOutputKbn As Boolean = False

        ''' <summary>
        ''' 被支配会社等の終了フラグ
        ''' </summary>
        ''' <remarks></remarks>
        Private HishihaiOutputKbn As Boolean = False

        ''' <summary>
        ''' 明細の１ページ表示件数
        ''' </summary>
        ''' <remarks></remarks>
        Private PAGE_DETAIL_COUNTN As Integer = 4

#End Region

#Region "帳票出力"
        ''' <summary>
        ''' 様式２－５（１）「別表８（３）面」出力処理
        ''' </summary>
        ''' <param name="Report">エンジンオブジェクト</param>
        ''' <param name="info">帳票出力情報アイテム</param>
        ''' <remarks>
        ''' </remarks>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            ' Stays Nothing until the first PrePrint page, then holds the layer list chosen there;
            ' later pages reuse it, so every page of one output gets the same layer set even
            ' though the range checks run only once.
            Dim PrintLayer As String = Nothing
            ' True only while a form opened by FormOpen has not yet been closed, which lets the
            ' Catch block close the form exactly when an exception left it open and never twice.
            Dim sent As Boolean = False

            ' The While condition below keeps printing pages until all four finished flags are
            ' True. EditDataSetMeisai sets a table's flag when its last row is written or when the
            ' table is empty. So with 6 rows in one table and at most 4 in each other table, the
            ' loop prints two pages.
            Try

                '明細数が1ページの表示件数を超えた場合、繰り返す
                While RenketsuOutputKbn = False _
                    OrElse KankeiOutputKbn = False _
                    OrElse OtherOutputKbn = False _
                    OrElse HishihaiOutputKbn = False

                    'フォームの設定
                    Report.FormOpen(FormID, False)
                    ' Set immediately after FormOpen succeeds, so any exception thrown from this
                    ' point until the matching FormClose causes the Catch block to close the form.
                    sent = True

                    '出力するデータがない場合にデフォルト値を設定する
                    CheckDataSet(info.Data)

                    ' For SokujiKakutei and any other kind except PrePrint, the form is opened and
                    ' closed without writing anything and the loop is left after one pass. Only
                    ' PrePrint writes data and advances the page count. CheckDataSet has already
                    ' run by then, so an empty header table in info.Data gains a default row
                    ' whichever kind is active.
                    Select Case ReportCommonInfo.Instance.PrintSyurui
                        Case PrintSyurui.SokujiKakutei  'リアル 帳票起動種類
                            ' リアルの場合の処理
                            Report.FormClose()
                            ' Cleared as soon as FormClose returns so the flag always reflects
                            ' whether a form is still open.
                            sent = False
                            Exit While

                        Case PrintSyurui.PrePrint       'プレ帳票 帳票起動種類
                            ' Computed only on the first page. If any checked header or detail
                            ' amount is above 99,999,999,999 or below -999,999,999, letter B
                            ' replaces A, while C and D are always included. For example, a header
                            ' KogaishaHaitoGaku of 100,000,000,000 yields "B,C,D". The header
                            ' check runs first, and OrElse skips the detail check when the header
                            ' check already returns True.
                            If IsNothing(PrintLayer) Then
                                If IsShukushoLayer(info.Data) OrElse IsShukushoLayerMeisai(info.Data) Then
                                    PrintLayer = "B,C,D"
                                Else
                                    PrintLayer = "A,C,D"
                                End If
                            End If

                            ' Applied after each FormOpen and before any value is written for the
                            ' page.
                            Report.LayerSet(PrintLayer)
                            ' プレの場合の処理
                            PositionSetting(Report, info)
                            ' PositionSetting runs before EditDataSet on every page. EditDataSet
                            ' reads outputCount to choose which detail rows and which
                            ' first-page-only fields to write, and through EditDataSetMeisai it
                            ' sets the finished flags that end this loop.
                            EditDataSet(Report, info)
                            Report.FormClose()
                            sent = False

                            ' Advanced only after the page is written and closed. The next pass
                            ' therefore fetches detail rows starting at index outputCount *
                            ' PAGE_DETAIL_COUNTN, which is 4 on the second page with the default
                            ' of 4 rows per page.
                            outputCount = outputCount + 1

                        Case Else
                            ' Any other kind draws no page either, so the loop ends here too.
                            Report.FormClose()
                            sent = False
                            Exit While
                    End Select

                End While
            Catch ex As Exception
                ' Closes the form only when the failure happened after FormOpen succeeded and
                ' before its matching FormClose; if FormOpen itself threw, sent is still False and
                ' nothing is closed.
                If sent = True Then
                    Report.FormClose()
                End If
                ' Passes the failure on to the caller after the form cleanup; the Finally block
                ' below still runs before the exception leaves this method.
                Throw ex
            Finally
                ' Resets the page counter and all four flags whether the loop finished, left early
                ' for a non-PrePrint kind, or failed, so the next call on this instance starts
                ' from the first page with every table unfinished.
                outputCount = 0
                RenketsuOutputKbn = False
                KankeiOutputKbn = False
                OtherOutputKbn = False
                HishihaiOutputKbn = False
            End Try

        End Sub

        ''' <summary>
        ''' 様式２－５（１）「別表８（３）面」の縮小レイヤーチェック(ヘッダー部)
        ''' </summary>
        ''' <param name="ds">データセットオブジェクト</param>
        ''' <remarks>帳票の出力時に縮小レイヤーを使うかを判定する
        '''          縮小レイヤーを出力する場合はTrue、出力しない場合はFalseを返す</remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean

            ' Copies the header table into a typed data set so its fields can be read as typed row
            ' properties. Item(0) requires at least one row, which OutputEdit guarantees by
            ' calling CheckDataSet before this check.
            Dim dt As New HtsB08x01Data
            dt.Merge(ds.Tables("M_HtsB08x01"))

            ' 縮小レイヤーチェック
            If Me.IsOutGakuLength(99999999999D, -999999999D, dt.M_HtsB08x01.Item(0)) = True Then
                Return True
            End If

            Return False

        End Function

        ''' <summary>
        ''' 様式２－５（１）「別表８（３）面」の縮小レイヤーチェック(ヘッダー部)
        ''' </summary>
        ''' <param name="limitMaxVal">最大値</param>
        ''' <param name="limitMinVal">最小値</param>
        ''' <param name="rowB08x01">行オブジェクト</param>
        ''' <remarks>金額が規定数を超えている場合はTrue、超えていない場合はFalseを返す</remarks>
        Private Function IsOutGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, _
                                         ByVal rowB08x01 As M_HtsB08x01Row) As Boolean

            ' One out-of-range field is enough. Each pair tests above limitMaxVal or below
            ' limitMinVal, and OrElse stops at the first hit. With the limits passed by
            ' IsShukushoLayer, 99,999,999,999 passes and 100,000,000,000 fails; -999,999,999
            ' passes and -1,000,000,000 fails. Only the first row of the header table is examined.
            If (limitMaxVal < rowB08x01.KogaishaHaitoGaku OrElse rowB08x01.KogaishaHaitoGaku < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.KanrenHojinHaitoGaku OrElse rowB08x01.KanrenHojinHaitoGaku < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.OtherHaitoGaku OrElse rowB08x01.OtherHaitoGaku < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.HishihaiHaitoGaku OrElse rowB08x01.HishihaiHaitoGaku < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.EkikinFusannyuGaku OrElse rowB08x01.EkikinFusannyuGaku < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.RenketsuHaitoTotal OrElse rowB08x01.RenketsuHaitoTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.KankeiHaitoTotal OrElse rowB08x01.KankeiHaitoTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.KankeiEkiSannyuTotal OrElse rowB08x01.KankeiEkiSannyuTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.KankeiEkiFusannyuTotal OrElse rowB08x01.KankeiEkiFusannyuTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.KankeiEkiFusannyuGakuHigaitoRateTotal OrElse _
               rowB08x01.KankeiEkiFusannyuGakuHigaitoRateTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.KankeiRishiSotoGakuTotal _
            OrElse rowB08x01.KankeiRishiSotoGakuTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.KankeiRishiKojoHaitoGakuTotal _
            OrElse rowB08x01.KankeiRishiKojoHaitoGakuTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.OtherHaitoTotal OrElse rowB08x01.OtherHaitoTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.OtherEkiSannyuTotal OrElse rowB08x01.OtherEkiSannyuTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.OtherEkiFusannyuTotal OrElse rowB08x01.OtherEkiFusannyuTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.HishihaiHaitoTotal OrElse rowB08x01.HishihaiHaitoTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.HishihaiEkiSannyuTotal OrElse rowB08x01.HishihaiEkiSannyuTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.HishihaiEkiFusannyuTotal OrElse rowB08x01.HishihaiEkiFusannyuTotal < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.TokiShiharaiRishiGaku OrElse rowB08x01.TokiShiharaiRishiGaku < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.FusaiSonkinSannyuGaku OrElse rowB08x01.FusaiSonkinSannyuGaku < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.ChokaSonkinSannyuGaku OrElse rowB08x01.ChokaSonkinSannyuGaku < limitMinVal) OrElse _
            (limitMaxVal < rowB08x01.ShiharaiRishiTotal OrElse rowB08x01.ShiharaiRishiTotal < limitMinVal) Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' 様式２－５（１）「別表８（３）面」の縮小レイヤーチェック(明細部)
        ''' </summary>
        ''' <param name="ds">データセットオブジェクト</param>
        ''' <remarks>帳票の出力時に縮小レイヤーを使うかを判定する
        '''          縮小レイヤーを出力する場合はTrue、出力しない場合はFalseを返す</remarks>
        Private Function IsShukushoLayerMeisai(ByVal ds As DataSet) As Boolean

            '連結納付明細
            Dim dt1 As New HtsB08x01RenketsuMeisaiData
            '関係法人等の明細
            Dim dt2 As New HtsB08x01KankeiMeisaiData
            'その他の明細
            Dim dt3 As New HtsB08x01OtherMeisaiData
            '被支配会社の明細
            Dim dt4 As New HtsB08x01HishihaiMeisaiData

            ' Detail tables are copied in MeisaiID order like EditDataSet does, though the result
            ' here does not depend on order, because any single out-of-range amount returns True.
            dt1.Merge(ds.Tables("M_HtsB08x01RenketsuMeisai").Select(Nothing, Sort))
            dt2.Merge(ds.Tables("M_HtsB08x01KankeiMeisai").Select(Nothing, Sort))
            dt3.Merge(ds.Tables("M_HtsB08x01OtherMeisai").Select(Nothing, Sort))
            dt4.Merge(ds.Tables("M_HtsB08x01HishihaiMeisai").Select(Nothing, Sort))

            '縮小レイヤーチェック
            If Me.IsOutGakuLengthMeisai(99999999999D, -999999999D, dt1, dt2, dt3, dt4) = True Then
                Return True
            End If

            Return False

        End Function

        ''' <summary>
        ''' 様式２－５（１）「別表８（３）面」の縮小レイヤーチェック(明細部)
        ''' </summary>
        ''' <param name="limitMaxVal">最大値</param>
        ''' <param name="limitMinVal">最小値</param>
        ''' <param name="renketsuMeisai">明細行オブジェクト</param>
        ''' <param name="kankeiMeisai">明細行オブジェクト</param>
        ''' <param name="otherMeisai">明細行オブジェクト</param>
        ''' <param name="hishihaiMeisai">明細行オブジェクト</param>
        ''' <remarks>金額が規定数を超えている場合はTrue、超えていない場合はFalseを返す</remarks>
        Private Function IsOutGakuLengthMeisai(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, _
                                                 ByVal renketsuMeisai As HtsB08x01RenketsuMeisaiData, ByVal _
                                                kankeiMeisai As HtsB08x01KankeiMeisaiData, ByVal otherMeisai As HtsB08x01OtherMeisaiData, _
                                                 ByVal hishihaiMeisai As HtsB08x01HishihaiMeisaiData) As Boolean

            '連結納付明細
            For Each renketsuRow As M_HtsB08x01RenketsuMeisaiRow In renketsuMeisai.M_HtsB08x01RenketsuMeisai
                ' Renketsu rows have a single amount to check. Each loop returns as soon as one
                ' row is out of range, so later tables are not read at all. Empty tables
                ' contribute nothing, and when all four are empty the function returns False.
                If limitMaxVal < renketsuRow.RenketsuHaitoGaku OrElse renketsuRow.RenketsuHaitoGaku < limitMinVal Then
                    Return True
                End If
            Next

            '関係法人等の明細
            For Each kankeiRow As M_HtsB08x01KankeiMeisaiRow In kankeiMeisai.M_HtsB08x01KankeiMeisai
                ' Six amounts per Kankei row are checked, including
                ' KankeiEkiFusannyuGakuHigaitoRate and KankeiRishiSotoGaku. EditDataSetMeisai
                ' prints those two as alternatives depending on RishiKojoGakuCalcKbn, but both are
                ' checked here regardless of that flag.
                If limitMaxVal < kankeiRow.KankeiHaitoGaku OrElse kankeiRow.KankeiHaitoGaku < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < kankeiRow.KankeiEkiSannyuGaku OrElse kankeiRow.KankeiEkiSannyuGaku < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < kankeiRow.KankeiEkiFusannyuGaku OrElse kankeiRow.KankeiEkiFusannyuGaku < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < kankeiRow.KankeiEkiFusannyuGakuHigaitoRate OrElse _
                   kankeiRow.KankeiEkiFusannyuGakuHigaitoRate < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < kankeiRow.KankeiRishiSotoGaku OrElse kankeiRow.KankeiRishiSotoGaku < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < kankeiRow.KankeiRishiKojoHaitoGaku OrElse kankeiRow.KankeiRishiKojoHaitoGaku < limitMinVal Then
                    Return True
                End If
            Next

            'その他の明細
            For Each otherRow As M_HtsB08x01OtherMeisaiRow In otherMeisai.M_HtsB08x01OtherMeisai
                ' Other rows and Hishihai rows each have three amounts checked in the same way:
                ' HaitoGaku, EkiSannyuGaku and EkiFusannyuGaku.
                If limitMaxVal < otherRow.OtherHaitoGaku OrElse otherRow.OtherHaitoGaku < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < otherRow.OtherEkiSannyuGaku OrElse otherRow.OtherEkiSannyuGaku < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < otherRow.OtherEkiFusannyuGaku OrElse otherRow.OtherEkiFusannyuGaku < limitMinVal Then
                    Return True
                End If
            Next

            '被支配会社の明細
            For Each hishihaiRow As M_HtsB08x01HishihaiMeisaiRow In hishihaiMeisai.M_HtsB08x01HishihaiMeisai
                If limitMaxVal < hishihaiRow.HishihaiHaitoGaku OrElse hishihaiRow.HishihaiHaitoGaku < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < hishihaiRow.HishihaiEkiSannyuGaku OrElse hishihaiRow.HishihaiEkiSannyuGaku < limitMinVal Then
                    Return True
                End If
                If limitMaxVal < hishihaiRow.HishihaiEkiFusannyuGaku OrElse hishihaiRow.HishihaiEkiFusannyuGaku < limitMinVal Then
                    Return True
                End If
            Next

            ' Reached only when every checked amount in all four tables lies within the range.
            Return False

        End Function
#End Region

#Region "データセット設定"

        ''' <summary>
        ''' 出力するデータがない場合にデフォルト値を設定
        ''' </summary>
        ''' <param name="ds">出力するデータ</param>
        ''' <remarks></remarks>
        Private Sub CheckDataSet(ByVal ds As DataSet)

            ' Copies the header table into a typed data set to count its rows. When there are
            ' none, a new row carrying only JimushoID and NaibuID from UserContext is added. Every
            ' later Item(0) lookup on the header table then finds a row.
            Dim B8x01 As New HtsB08x01Data
            B8x01.Merge(ds.Tables("M_HtsB08x01"))

            'データがない場合は追加
            If 0 = B8x01.M_HtsB08x01.Count Then
                Dim newRowB8x01 As HtsB08x01Data.M_HtsB08x01Row = B8x01.M_HtsB08x01.NewM_HtsB08x01Row()
                newRowB8x01.JimushoID = UserContext.JimushoID
                newRowB8x01.NaibuID = UserContext.Komonsaki.NaibuID
                B8x01.M_HtsB08x01.AddM_HtsB08x01Row(newRowB8x01)
            End If

            ' Merging the typed table back into the caller's data set is how the default row
            ' reaches info.Data. OutputEdit calls this on every pass, but once a row exists the
            ' count is no longer zero, so no second default row is created.
            ds.Merge(B8x01.M_HtsB08x01)
            B8x01.Dispose()

        End Sub

        ''' <summary>
        ''' データセットの設定をおこなう
        ''' </summary>
        ''' <param name="Report">Editクラス</param>
        ''' <param name="info">出力情報アイテム</param>
        ''' <remarks>データセットの設定をおこなう</remarks>
        Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            'データテーブルの作成
            Dim B8x01 As New HtsB08x01Data
            ' Detail tables are copied sorted by MeisaiID, so a row's 0-based position decides its
            ' page and slot in EditDataSetMeisai. For example, index 5 with 4 rows per page lands
            ' on the second page (outputCount 1) in slot 02.
            Dim rMeisai As New HtsB08x01RenketsuMeisaiData
            Dim kMeisai As New HtsB08x01KankeiMeisaiData
            Dim oMeisai As New HtsB08x01OtherMeisaiData
            Dim hMeisai As New HtsB08x01HishihaiMeisaiData

            'データコピーを行なう
            B8x01.Merge(info.Data.Tables("M_HtsB08x01"))
            rMeisai.Merge(info.Data.Tables("M_HtsB08x01RenketsuMeisai").Select(Nothing, Sort))
            kMeisai.Merge(info.Data.Tables("M_HtsB08x01KankeiMeisai").Select(Nothing, Sort))
            oMeisai.Merge(info.Data.Tables("M_HtsB08x01OtherMeisai").Select(Nothing, Sort))
            hMeisai.Merge(info.Data.Tables("M_HtsB08x01HishihaiMeisai").Select(Nothing, Sort))

            ' Header fields are written before the detail sections. Both read the same
            ' outputCount, which OutputEdit advances only after this method returns.
            EditDataSetB08x01(Report, B8x01)
            EditDataSetMeisai(Report, B8x01, rMeisai, kMeisai, oMeisai, hMeisai)

            ' The typed copies are disposed only after both editing calls have finished reading
            ' them.
            B8x01.Dispose()

            rMeisai.Dispose()
            kMeisai.Dispose()
            oMeisai.Dispose()
            hMeisai.Dispose()
        End Sub

#Region "B8x01設定"
        ''' <summary>
        ''' 別表様式（３）面
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="b08x01">データテーブル</param>
        ''' <remarks></remarks>
        Private Sub EditDataSetB08x01(ByVal report As EngineBase, ByVal b08x01 As HtsB08x01Data)

            ' Chooses the format pattern for EkikinFusannyuGaku. It becomes True when at least one
            ' of KogaishaHaitoGaku, KanrenHojinHaitoGaku, OtherHaitoGaku and HishihaiHaitoGaku is
            ' above zero.
            Dim detailcontFukumuSet As Boolean = False

            '年度、事業年度
            ReportText(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))     '事業年度　自
            ReportText(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))         '事業年度　至
            ReportText(report, "KomonsakiName", UserContext.Komonsaki.Name)                     '顧問先名 

            ' Relies on the header table holding at least one row, which CheckDataSet in
            ' OutputEdit guarantees.
            Dim B8x01Row As HtsB08x01Data.M_HtsB08x01Row = b08x01.M_HtsB08x01(0)

            If outputCount <= 0 Then '1ページ目のみ出力
                ' Printed values come from the N-prefixed fields, while IsOutGakuLength tests the
                ' unprefixed fields of the same names; the layer choice and the printed text are
                ' therefore based on different properties of the row.
                ReportText(report, "KogaishaHaitoGaku", HtsReportCommon.NRSetFormat(B8x01Row.NKogaishaHaitoGaku, _
                                 "#,###,###,###,###", 19, True))       ' 内国法人からの受取配当等の益金不算入額
                ReportText(report, "KanrenHojinHaitoGaku", HtsReportCommon.NRSetFormat(B8x01Row.NKanrenHojinHaitoGaku, _
                                 "#,###,###,###,###", 19, True))      ' 関連内国法人からの受取配当等の益金不算入額
                ReportText(report, "OtherHaitoGaku", HtsReportCommon.NRSetFormat(B8x01Row.NOtherHaitoGaku, _
                                 "#,###,###,###,###", 19, True))           ' 外国子会社から受ける剰余金の配当等の益金不算入額
                ReportText(report, "HishihaiHaitoGaku", HtsReportCommon.NRSetFormat(B8x01Row.NHishihaiHaitoGaku, _
                                 "#,###,###,###,###", 19, True))     ' 被支配会社以外の外国法人からの配当等の益金不算入額
                ' If all four amounts are zero or negative, the pattern passed on is
                ' "#,###,###,###,###". Otherwise GetFormatStyle turns its last character into 0,
                ' giving "#,###,###,###,##0". For example, amounts 0, 0, 500 and 0 select the
                ' pattern ending in 0.
                If B8x01Row.KogaishaHaitoGaku <= 0 AndAlso _
                    B8x01Row.KanrenHojinHaitoGaku <= 0 AndAlso _
                    B8x01Row.OtherHaitoGaku <= 0 AndAlso _
                    B8x01Row.HishihaiHaitoGaku <= 0 Then
                    detailcontFukumuSet = False
                Else
                    detailcontFukumuSet = True
                End If
                ReportText(report, "EkikinFusannyuGaku", HtsReportCommon.NRSetFormat(B8x01Row.NEkikinFusannyuGaku, _
                    Me.GetFormatStyle(detailcontFukumuSet, "#,###,###,###,##0"), 19, True))    ' 益金不算入額
            End If


            ' The two DelLineRight objects are shown only on the first page and only when
            ' EkikinFusannyuGakuKbn is False; on every later page both are hidden.
            If outputCount <= 0 Then '1ページ目のみ出力
                If B8x01Row.EkikinFusannyuGakuKbn = False Then
                    report.Visible("EkikinFusannyuGakuDelLineRight-O", True)
                    report.Visible("EkikinFusannyuGakuDelLineRight-U", True)
                Else
                    report.Visible("EkikinFusannyuGakuDelLineRight-O", False)     ' 上記罫線
                    report.Visible("EkikinFusannyuGakuDelLineRight-U", False)     ' 下記罫線
                End If
            Else
                report.Visible("EkikinFusannyuGakuDelLineRight-O", False)     ' 上記罫線
                report.Visible("EkikinFusannyuGakuDelLineRight-U", False)     ' 下記罫線
            End If

            ' Select Case True takes the first case whose expression is True. A zero
            ' KankeiEkiFusannyuTotal hides both items on every page. Otherwise
            ' RishiKojoGakuCalcKbn decides which one of the two is shown on the first page. Both
            ' are hidden on later pages because outputCount is then above 0.
            Select Case True
                Case B8x01Row.KankeiEkiFusannyuTotal = 0
                    ' A. 益金不算入額の合計がゼロの場合は、A-5,A-6共に表示しない
                    report.Visible("RishiKojoGakuCalcKbnTekiyo", False)
                    report.Visible("RishiKojoGakuCalcKbnHutekiyo", False)
                Case Else
                    ' B. 1ページ目で RishiKojoGakuCalcKbn = True -> A-5 表示
                    report.Visible("RishiKojoGakuCalcKbnTekiyo", outputCount <= 0 AndAlso B8x01Row.RishiKojoGakuCalcKbn)
                    ' C. 1ページ目で RishiKojoGakuCalcKbn = False -> A-6 表示
                    report.Visible("RishiKojoGakuCalcKbnHutekiyo", outputCount <= 0 AndAlso Not B8x01Row.RishiKojoGakuCalcKbn)
            End Select

            ' The empty first branch means the four interest amounts below are written only when
            ' RishiKojoGakuCalcKbn is True, and then only on the first page.
            If B8x01Row.RishiKojoGakuCalcKbn = False Then
            ElseIf outputCount <= 0 Then ' 1ページ目のみ出力
                ReportText(report, "TokiShiharaiRishiGaku", HtsReportCommon.NRSetFormat(B8x01Row.TokiShiharaiRishiGaku, _
                                   "#,###,###,###,###", 19, True))    ' 当期支払利子額
                ReportText(report, "FusaiSonkinSannyuGaku", HtsReportCommon.NRSetFormat(B8x01Row.FusaiSonkinSannyuGaku, _
                                   "#,###,###,###,###", 19, True))       ' ⑬（資産の帳簿価額に対応する支払利子額（19か20の金額）　のうち負債の帳簿価額に対応する支払利子額
                ReportText(report, "ChokaSonkinSannyuGaku", HtsReportCommon.NRSetFormat(B8x01Row.ChokaSonkinSannyuGaku, _
                                   "#,###,###,###,###", 19, True))    ' ⑭（資産の帳簿価額に対応する支払利子額（19か20の金額）　のうち負債の帳簿価額に対応する支払利子額	
                ReportText(report, "ShiharaiRishiTotal", HtsReportCommon.NRSetFormat(B8x01Row.ShiharaiRishiTotal, _
                                   "#,###,###,###,###", 19, True))       ' 合計
            End If
        End Sub
#End Region

#Region "明細欄設定"
        ''' <summary>   
        ''' 別表様式（３）面　明細の設定
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="b08x01">データテーブル</param>
        ''' <param name="renketsuMeisai">データテーブル</param>
        ''' <param name="kankeiMeisai">データテーブル</param>
        ''' <param name="otherMeisai">データテーブル</param>
        ''' <param name="hishihaiMeisai">データテーブル</param>
        ''' <remarks></remarks>
        Private Sub EditDataSetMeisai(ByVal report As EngineBase, ByVal b08x01 As HtsB08x01Data, ByVal renketsuMeisai As HtsB08x01RenketsuMeisaiData, _
                                      ByVal kankeiMeisai As HtsB08x01KankeiMeisaiData, ByVal otherMeisai As HtsB08x01OtherMeisaiData, ByVal hishihaiMeisai As HtsB08x01HishihaiMeisaiData)

            ' One index variable serves all four sections. Each loop recomputes it as (slot - 1) +
            ' outputCount * PAGE_DETAIL_COUNTN before fetching a row.
            Dim outpurNumber As Integer
            Dim limitGaku As Boolean = False

            ' The header row supplies the first-page totals and also RishiKojoGakuCalcKbn, which
            ' changes the Kankei row columns on every page.
            Dim B8x01Row As HtsB08x01Data.M_HtsB08x01Row = b08x01.M_HtsB08x01(0)

            '■出力件数の制限
            Dim renketsuCont As Integer         ''連結納付
            Dim kankeiHojinCont As Integer      ''関係法人等
            Dim otherStartCont As Integer      ''その他
            Dim hishihaiCont As Integer         ''被支配会社

            '連結納付数
            If renketsuMeisai.M_HtsB08x01RenketsuMeisai.Count = 0 Then
                ' An empty table counts as finished at once, so it never keeps the page loop in
                ' OutputEdit running and its slots stay blank on every page.
                Me.RenketsuOutputKbn = True
            Else
                ' Once this flag is set, later pages skip the section entirely and leave its slots
                ' empty while other tables still have rows to print.
                If RenketsuOutputKbn = False Then
                    For renketsuCont = 1 To Me.PAGE_DETAIL_COUNTN 'デフォルト４
                        ' Page 1 (outputCount 0) reads indices 0 to 3, page 2 reads 4 to 7, and so
                        ' on. Object names carry the slot as two digits, from RenketsuName(01) to
                        ' RenketsuName(04) with the default page size.
                        outpurNumber = renketsuCont - 1 + outputCount * Me.PAGE_DETAIL_COUNTN

                        Dim RenketsuRow As HtsB08x01RenketsuMeisaiData.M_HtsB08x01RenketsuMeisaiRow = _
                            renketsuMeisai.M_HtsB08x01RenketsuMeisai.Item(outpurNumber)
                        ReportText(report, "RenketsuName(" & renketsuCont.ToString("00") & ")", RenketsuRow.RenketsuName)               ' ⑥（	納付する連結法人名
                        ReportText(report, "RenketsuAddress(" & renketsuCont.ToString("00") & ")", RenketsuRow.RenketsuAddress)         '  ⑥（	納付する連結法人所在地
                        ' Each date is split across three objects by passing the format codes
                        ' "gy", "m" and "d" to CreateDateStringYmd on the same value.
                        ReportText(report, "RenketsuHaitoKeisanKikanFromGY(" & renketsuCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                               RenketsuRow.NRenketsuHaitoKeisanKikanFrom, "gy"))   '  ⑦（配当等の計算期間
                        ReportText(report, "RenketsuHaitoKeisanKikanFromMM(" & renketsuCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                               RenketsuRow.NRenketsuHaitoKeisanKikanFrom, "m"))
                        ReportText(report, "RenketsuHaitoKeisanKikanFromDD(" & renketsuCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                               RenketsuRow.NRenketsuHaitoKeisanKikanFrom, "d"))
                        ReportText(report, "RenketsuHaitoKeisanKikanToGY(" & renketsuCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                               RenketsuRow.NRenketsuHaitoKeisanKikanTo, "gy"))
                        ReportText(report, "RenketsuHaitoKeisanKikanToMM(" & renketsuCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                               RenketsuRow.NRenketsuHaitoKeisanKikanTo, "m"))
                        ReportText(report, "RenketsuHaitoKeisanKikanToDD(" & renketsuCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                               RenketsuRow.NRenketsuHaitoKeisanKikanTo, "d"))
                        ReportText(report, "RenketsuHaitoGaku(" & renketsuCont.ToString("00") & ")", HtsReportCommon.NRSetFormat(RenketsuRow.RenketsuHaitoGaku, _
                              "#,###,###,###,###", 19, True))       ' 金額
                        RenketsuRow = Nothing
                        ' Reaching the last row sets the finished flag and leaves the loop, so
                        ' Item is never asked for an index past the end. With 4 rows the flag is
                        ' set in slot 4 of page 1. With 5 rows, page 2 prints only slot 1 and its
                        ' other slots stay blank.
                        If outpurNumber = renketsuMeisai.M_HtsB08x01RenketsuMeisai.Count - 1 Then
                            RenketsuOutputKbn = True
                            Exit For
                        End If
                    Next
                End If
            End If

            ' The section total comes from the header row and is written on the first page only,
            ' however many detail pages follow.
            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "RenketsuHaitoTotal", HtsReportCommon.NRSetFormat(B8x01Row.RenketsuHaitoTotal, _
                             "#,###,###,###,###", 19, True)) ' 合計額
            End If

            '関連法人数 -------------------------------------------------------------------------------------------------------------------------------
            If kankeiMeisai.M_HtsB08x01KankeiMeisai.Count = 0 Then
                Me.KankeiOutputKbn = True
            Else
                If KankeiOutputKbn = False Then
                    For kankeiHojinCont = 1 To Me.PAGE_DETAIL_COUNTN 'デフォルト４

                        ' Same paging formula as the Renketsu section. Each table is paged
                        ' independently, so a Kankei table with 9 rows needs three pages even when
                        ' every other table ends on the first.
                        outpurNumber = kankeiHojinCont - 1 + outputCount * Me.PAGE_DETAIL_COUNTN

                        Dim KankeiRow As HtsB08x01KankeiMeisaiData.M_HtsB08x01KankeiMeisaiRow = _
                                                   kankeiMeisai.M_HtsB08x01KankeiMeisai.Item(outpurNumber)
                        ReportText(report, "KankeiName(" & kankeiHojinCont.ToString("00") & ")", KankeiRow.KankeiName)               ' ⑧（	法人名
                        ReportText(report, "KankeiAddress(" & kankeiHojinCont.ToString("00") & ")", KankeiRow.KankeiAddress)         '  ⑧（	所在地
                        ReportText(report, "KankeiHoyuKikanFromYear(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                KankeiRow.NKankeiHoyuKikanFrom, "gy"))   '  ⑨（保有期間
                        ReportText(report, "KankeiHoyuKikanFromMonth(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                KankeiRow.NKankeiHoyuKikanFrom, "m"))
                        ReportText(report, "KankeiHoyuKikanFromDay(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                KankeiRow.NKankeiHoyuKikanFrom, "d"))
                        ReportText(report, "KankeiHoyuKikanToYear(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                KankeiRow.NKankeiHoyuKikanTo, "gy"))
                        ReportText(report, "KankeiHoyuKikanToMonth(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                KankeiRow.NKankeiHoyuKikanTo, "m"))     '⑨（保有期間
                        ReportText(report, "KankeiHoyuKikanToDay(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                KankeiRow.NKankeiHoyuKikanTo, "d"))
                        ' The holding ratio is written as its stored text with trailing spaces
                        ' removed, not through NRSetFormat.
                        ReportText(report, "KankeiHoyuRate(" & kankeiHojinCont.ToString("00") & ")", KankeiRow.KankeiHoyuRate.TrimEnd())        ' ⑩（持株割合
                        ReportText(report, "KankeiHaitoGaku(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.NRSetFormat(KankeiRow.KankeiHaitoGaku, _
                              "#,###,###,###,###", 19, True))       ' 配当等の額
                        ReportText(report, "KankeiEkiSannyuGaku(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.NRSetFormat(KankeiRow.KankeiEkiSannyuGaku, _
                             "#,###,###,###,###", 19, True))    ' ⑬益金算入額　
                        ReportText(report, "KankeiEkiFusannyuGaku(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.NRSetFormat(KankeiRow.KankeiEkiFusannyuGaku, _
                             "#,###,###,###,###", 19, True))   ' ⑮益金不算入額

                        ' RishiKojoGakuCalcKbn picks the columns for each row. False prints
                        ' KankeiEkiFusannyuGakuHigaitoRate. True prints KankeiEkiFusannyuGakuRate
                        ' with pattern "0.000" and width 5, plus KankeiRishiSotoGaku. The totals
                        ' below repeat the same choice.
                        If B8x01Row.RishiKojoGakuCalcKbn = False Then
                            ReportText(report, "KankeiEkiFusannyuGakuHigaitoRate(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.NRSetFormat( _
                                KankeiRow.KankeiEkiFusannyuGakuHigaitoRate, "#,###,###,###,###", 19, True))    ' 益金不算入額☆対応する支払利子等の額
                        Else
                            ReportText(report, "KankeiEkiFusannyuGakuRate(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.NRSetFormat( _
                                KankeiRow.KankeiEkiFusannyuGakuRate, "0.000", 5, False))    ' 益金不算入額のうち負債の帳簿価額に対応する支払利子額の受取配当等の額に対する割合
                            ReportText(report, "KankeiRishiSotoGaku(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.NRSetFormat( _
                                KankeiRow.KankeiRishiSotoGaku, "#,###,###,###,###", 19, True))   ' 控除対象配当等の額から控除する額
                        End If

                        ' Written for every Kankei row whatever RishiKojoGakuCalcKbn holds.
                        ReportText(report, "KankeiRishiKojoHaitoGaku(" & kankeiHojinCont.ToString("00") & ")", HtsReportCommon.NRSetFormat( _
                            KankeiRow.KankeiRishiKojoHaitoGaku, "#,###,###,###,###", 19, True))  ' 控除額

                        KankeiRow = Nothing
                        ' Same end-of-table test as the Renketsu section, which stops reads at the
                        ' last Kankei row.
                        If outpurNumber = kankeiMeisai.M_HtsB08x01KankeiMeisai.Count - 1 Then
                            KankeiOutputKbn = True
                            Exit For
                        End If
                    Next
                End If
            End If

            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "KankeiHaitoTotal", HtsReportCommon.NRSetFormat(B8x01Row.KankeiHaitoTotal, _
                         "#,###,###,###,###", 19, True))       'A　合計
            End If

            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "KankeiEkiSannyuTotal", HtsReportCommon.NRSetFormat(B8x01Row.KankeiEkiSannyuTotal, _
                        "#,###,###,###,###", 19, True))    '  B　合計
            End If

            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "KankeiEkiFusannyuTotal", HtsReportCommon.NRSetFormat(B8x01Row.KankeiEkiFusannyuTotal, _
                      "#,###,###,###,###", 19, True))   ' 合計
            End If

            ' The totals follow the same RishiKojoGakuCalcKbn choice as the rows, so only one
            ' variant of the Kankei totals is written on a page, while
            ' KankeiRishiKojoHaitoGakuTotal is written in both cases.
            If outputCount <= 0 Then '1ページ目のみ出力
                If B8x01Row.RishiKojoGakuCalcKbn = False Then
                    ReportText(report, "KankeiEkiFusannyuGakuHigaitoRateTotal", HtsReportCommon.NRSetFormat( _
                        B8x01Row.KankeiEkiFusannyuGakuHigaitoRateTotal, "#,###,###,###,###", 19, True))    ' 益金不算入額☆対応する支払利子の額の合計
                Else
                    ReportText(report, "KankeiEkiFusannyuGakuRateTotal", HtsReportCommon.NRSetFormat( _
                        B8x01Row.KankeiEkiFusannyuGakuRateTotal, "0.000", 5, False))    ' 益金不算入額のうち負債の帳簿価額に対応する支払利子額の受取配当等の額に対する割合
                    ReportText(report, "KankeiRishiSotoGakuTotal", HtsReportCommon.NRSetFormat( _
                        B8x01Row.KankeiRishiSotoGakuTotal, "#,###,###,###,###", 19, True))   ' 控除対象配当等の額から控除する額
                End If
                ReportText(report, "KankeiRishiKojoHaitoGakuTotal", HtsReportCommon.NRSetFormat(B8x01Row.KankeiRishiKojoHaitoGakuTotal, _
                        "#,###,###,###,###", 19, True))  ' 控除額
            End If
            '-------------------------------------------------------------------------------------------------------------------------------

            'その他数
            If otherMeisai.M_HtsB08x01OtherMeisai.Count = 0 Then
                Me.OtherOutputKbn = True
            Else
                If OtherOutputKbn = False Then
                    For otherStartCont = 1 To Me.PAGE_DETAIL_COUNTN 'デフォルト４

                        ' Other rows use the same paging formula; they carry no date fields, only
                        ' name, address, holding ratio and three amounts.
                        outpurNumber = otherStartCont - 1 + outputCount * Me.PAGE_DETAIL_COUNTN

                        Dim OtherRow As HtsB08x01OtherMeisaiData.M_HtsB08x01OtherMeisaiRow = _
                         otherMeisai.M_HtsB08x01OtherMeisai.Item(outpurNumber)
                        ReportText(report, "OtherName(" & otherStartCont.ToString("00") & ")", OtherRow.OtherName)               ' ⑯（	法人名
                        ReportText(report, "OtherAddress(" & otherStartCont.ToString("00") & ")", OtherRow.OtherAddress)         '  	所在地
                        ReportText(report, "OtherHoyuRate(" & otherStartCont.ToString("00") & ")", OtherRow.OtherHoyuRate.TrimEnd())         '⑰　保有割合
                        ReportText(report, "OtherHaitoGaku(" & otherStartCont.ToString("00") & ")", HtsReportCommon.NRSetFormat(OtherRow.OtherHaitoGaku, _
                             "#,###,###,###,###", 19, True))       ' 金額
                        ReportText(report, "OtherEkiSannyuGaku(" & otherStartCont.ToString("00") & ")", HtsReportCommon.NRSetFormat(OtherRow.OtherEkiSannyuGaku, _
                         "#,###,###,###,###", 19, True))
                        ReportText(report, "OtherEkiFusannyuGaku(" & otherStartCont.ToString("00") & ")", HtsReportCommon.NRSetFormat(OtherRow.OtherEkiFusannyuGaku, _
                        "#,###,###,###,###", 19, True))
                        OtherRow = Nothing
                        ' Marks the Other table finished at its last row so later pages leave its
                        ' slots blank.
                        If outpurNumber = otherMeisai.M_HtsB08x01OtherMeisai.Count - 1 Then
                            OtherOutputKbn = True
                            Exit For
                        End If
                    Next
                End If
            End If

            ' The three Other totals come from the header row and are written on the first page
            ' only.
            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "OtherHaitoTotal", HtsReportCommon.NRSetFormat(B8x01Row.OtherHaitoTotal, _
                           "#,###,###,###,###", 19, True)) ' 合計額
            End If
            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "OtherEkiSannyuTotal", HtsReportCommon.NRSetFormat(B8x01Row.OtherEkiSannyuTotal, _
                           "#,###,###,###,###", 19, True))
            End If
            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "OtherEkiFusannyuTotal", HtsReportCommon.NRSetFormat(B8x01Row.OtherEkiFusannyuTotal, _
                           "#,###,###,###,###", 19, True))
            End If


            ' 被支配会社の数 --------------------------------------------------------------------------------------------------------------------------------

            If hishihaiMeisai.M_HtsB08x01HishihaiMeisai.Count = 0 Then
                ' An empty Hishihai table is finished immediately, like the other three sections.
                Me.HishihaiOutputKbn = True
            Else
                If HishihaiOutputKbn = False Then
                    For hishihaiCont = 1 To Me.PAGE_DETAIL_COUNTN 'デフォルト４

                        outpurNumber = hishihaiCont - 1 + outputCount * Me.PAGE_DETAIL_COUNTN

                        Dim hishihaiRow As HtsB08x01HishihaiMeisaiData.M_HtsB08x01HishihaiMeisaiRow = _
                          hishihaiMeisai.M_HtsB08x01HishihaiMeisai.Item(outpurNumber)
                        ReportText(report, "HishihaiName(" & hishihaiCont.ToString("00") & ")", hishihaiRow.HishihaiName)            ' ⑱（	法人名
                        ReportText(report, "HishihaiAddress(" & hishihaiCont.ToString("00") & ")", hishihaiRow.HishihaiAddress)      '  	所在地
                        ' Hishihai rows carry a single reference date split into year, month and
                        ' day objects. Object names must match the form exactly as written,
                        ' including HishihaiKijunbiMounth.
                        ReportText(report, "HishihaiKijunbiYear(" & hishihaiCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                   hishihaiRow.NHishihaiKijunbi, "gy")) '  ⑲（	基準日
                        ReportText(report, "HishihaiKijunbiMounth(" & hishihaiCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                   hishihaiRow.NHishihaiKijunbi, "m"))
                        ReportText(report, "HishihaiKijunbiDay(" & hishihaiCont.ToString("00") & ")", HtsReportCommon.CreateDateStringYmd( _
                                   hishihaiRow.NHishihaiKijunbi, "d"))
                        ReportText(report, "HishihaiHoyuRate(" & hishihaiCont.ToString("00") & ")", hishihaiRow.HishihaiHoyuRate.TrimEnd())      '　	持株割合
                        ReportText(report, "HishihaiHaitoGaku(" & hishihaiCont.ToString("00") & ")", HtsReportCommon.NRSetFormat( _
                                hishihaiRow.HishihaiHaitoGaku, "#,###,###,###,###", 19, True))   ' 	配当等の額
                        ReportText(report, "HishihaiEkiSannyuGaku(" & hishihaiCont.ToString("00") & ")", HtsReportCommon.NRSetFormat( _
                                hishihaiRow.HishihaiEkiSannyuGaku, "#,###,###,###,###", 19, True))   ' 益金算入額
                        ReportText(report, "HishihaiEkiFusannyuGaku(" & hishihaiCont.ToString("00") & ")", HtsReportCommon.NRSetFormat( _
                                hishihaiRow.HishihaiEkiFusannyuGaku, "#,###,###,###,###", 19, True)) ' 益金不算入額

                        hishihaiRow = Nothing
                        ' Last Hishihai row sets the flag. When all four flags are set after this
                        ' method, OutputEdit stops after closing the current page.
                        If outpurNumber = hishihaiMeisai.M_HtsB08x01HishihaiMeisai.Count - 1 Then
                            HishihaiOutputKbn = True
                            Exit For
                        End If
                    Next
                End If
            End If

            ' The three Hishihai totals come from the header row and are written on the first page
            ' only.
            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "HishihaiHaitoTotal", HtsReportCommon.NRSetFormat(B8x01Row.HishihaiHaitoTotal, _
                            "#,###,###,###,###", 19, True))    '  合計額
            End If

            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "HishihaiEkiSannyuTotal", HtsReportCommon.NRSetFormat(B8x01Row.HishihaiEkiSannyuTotal, _
                            "#,###,###,###,###", 19, True))
            End If

            If outputCount <= 0 Then '1ページ目のみ出力
                ReportText(report, "HishihaiEkiFusannyuTotal", HtsReportCommon.NRSetFormat(B8x01Row.HishihaiEkiFusannyuTotal, _
                           "#,###,###,###,###", 19, True))
            End If

            ' DEN-TEKIYONENDO
            If ReportCommonInfo.Instance.Etax Then
                ' Written on every page when the Etax flag of ReportCommonInfo is set. It is
                ' passed straight to report.Text rather than through ReportText, so no -S copy of
                ' this object is written.
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If

        End Sub

        ''' <summary>
        ''' 値をオブジェクトと縮小レイヤー用オブジェクト（-S）に設定する
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="objname">オブジェクト名（印字設定ファイルにて定義）</param>
        ''' <param name="value">値</param>
        ''' <remarks></remarks>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            ' Every value goes to both the named object and its -S twin, so whichever layer
            ' letters OutputEdit selected, the editing code need not branch on that choice.
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub

        ''' <summary>
        ''' フォーマット文字列を生成する
        ''' </summary>
        ''' <param name="isZeroVisible">1位のゼロ表示フラグ</param>
        ''' <param name="formatstring">フォーマット文字列</param>
        ''' <returns>フォーマット文字列戻り値</returns>
        ''' <remarks></remarks>
        Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
            ' Replaces only the last character of the pattern. With True, "#,###,###,###,###"
            ' becomes "#,###,###,###,##0"; with False, "#,###,###,###,##0" becomes
            ' "#,###,###,###,###". The pattern must contain at least one character for Substring
            ' to succeed.
            If (isZeroVisible) Then
                Return formatstring.Substring(0, formatstring.Length - 1) & "0"
            Else
                Return formatstring.Substring(0, formatstring.Length - 1) & "#"
            End If
        End Function
#End Region

#End Region

    End Class
End Namespace
