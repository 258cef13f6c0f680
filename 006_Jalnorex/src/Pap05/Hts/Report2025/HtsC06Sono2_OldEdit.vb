Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' Fills the older-format sheet once per row of M_HtsC06Sono2. Datasets and flags are instance
    ''' state, filled by EditDataSet and released when OutputEdit ends.
    ''' </summary>
    Public Class HtsC06Sono2_OldEdit
        Inherits EditBase
        Const Syuto As String = "13"
        ''' <summary>
        ''' Compared with mhts.HiChushoHojinKbn. The HiChushoHojinKbn mark shows only when this
        ''' value matches and the client master capital is at most 100,000,000.
        ''' </summary>
        Const HiChushoHojin As String = "1"
        ''' <summary>
        ''' Passed unchanged to GetOneEltaxTeishutsusaki, together with the row's prefecture code,
        ''' and only on the e-Tax path.
        ''' </summary>
        Const ZeimokuKbn As String = "102"

        ''' <summary>
        ''' Used as the first key of every PrintUmu lookup in EditDataSet. It holds the class name,
        ''' while OutputEdit fetches the settings under the group name "HtsChihoC06Sono2_Old", so
        ''' the settings must be stored under both names for a flag to take effect.
        ''' </summary>
        Private m_ClassName As String = "HtsC06Sono2_OldEdit"
        ''' <summary>
        ''' Set to True only in EditDataSetC06sono2, when OCR printing is requested, and nothing
        ''' here sets it back to False. Once set, it stays in force for all later rows and for
        ''' CutNumeric, OCRHosei and FormatZeroHosei.
        ''' </summary>
        Dim ocrDHFlg As Boolean = False
#Region "各種データセット宣言"
        ''' <summary>
        ''' Every dataset is created with the instance, filled by Merge in EditDataSet and disposed
        ''' in the Finally of OutputEdit. The Item(0) reads in EditDataSetC06sono2 therefore depend
        ''' on EditDataSet having run first in the same OutputEdit call.
        ''' </summary>
        Dim common As New CmmKomonsakiInfoData
        Dim cmmKeiriTantosha As New CmmKomonsakiKeiriTantoshaData
        Dim htsB010 As New HtsB010CommonData
        Dim htsB05x01 As New HtsB05x01Data 'データセット宣言
        Dim htsBasic As New HtsBasicInfoData
        ''' <summary>
        ''' The only dataset with more than one relevant row. Its row count sets how many forms
        ''' OutputEdit opens, and EditDataSetC06sono2 reads it by outputRow.
        ''' </summary>
        Dim c06sono2 As New HtsC06Sono2Data
        Dim htsChiho As New HtsChihoBasicInfoData
        ''' <summary>
        ''' This dataset and kanriData are merged only on the e-Tax path, and only
        ''' EditDataSetC06sono2Shinkoku reads them, through the destination lookup. Off e-Tax they
        ''' stay empty but are still disposed.
        ''' </summary>
        Dim seimokuData As New DssELtaxNozeishaZeimokuInfoData
        Dim kanriData As New DssELtaxZeimuJimushoData
#End Region


#Region "2次元バーコードの控別単一出力フラグ"
        ''' <summary>
        ''' These flags start True and are only ever set to False, in EditDataSet; nothing here
        ''' restores them.
        ''' </summary>
        Private kanyoZeirishi As Boolean = True
        ''' <summary>
        ''' This flag gates the tax advisor phone only on paper; the e-Tax branch prints the phone
        ''' whatever this flag holds.
        ''' </summary>
        Private kanyoZeirishiTel As Boolean = True
        ''' <summary>
        ''' This flag gates only the JimushoName field. The office name is still resolved when the
        ''' flag is False, because the advisor name placement tests whether it is empty.
        ''' </summary>
        Private printJimushoName As Boolean = True
#End Region


#Region " 帳票フォーム種類による編集 "

        'プレ５に用意されているオーバーライド可能なメソッドは大きく2種類あります。
        '出力タイミングは以下の通りです。
        ' 1.出力処理                  OutputEdit                    各帳票のデータをセット
        ' 2.フォームオープン          FormOpen　            フォームをオープンし、フォームに対して項目位置調整を行う必要のある場合はここで位置調整
        ' 3   各帳票のフォーム数分のループ            まず１つめのフォームが出力され、項目位置調整と明細ループがフォームの終端までスタート
        ' 4.   項目位置調整           PositionSetting　 　帳票の外枠のデータ（会社名、作成日時、ページ等）の位置調整はここで行う
        ' 5.   明細ループ           EditDataSet　　       外枠の以外の部分のデータセットを行う
        ' 6.ページオープン           PageOpen　          ページがオープン時の処理が必要ならコーディング（あまり必要ない）
        ' 7.明細出力                   OutputEachColumn　          明細データを出力
        ' 8.ページクローズ           PageClose　         ページがクローズする時に処理が必要ならコーディング（あまり必要ない）
        ' 9.フォームクローズ         FormClose　            フォームをクローズ
        '10.該当帳票の完了処理     OutputEditEnd　　帳票に関係する一時表の削除するデータがあれば削除
        '11.一括印刷を行っている場合、次の帳票のフォームオープン前に大きなページを分割する際の処理
        ' ※大きい帳票を一括印刷を行う前提で小分けに印刷し、のりで貼り付け等を行うための処理
        '                                OutputPageBreak　　                次の処理位置の設定
        ' 1,2,4については用意されているメソッドをオーバーライドせずに記載すればOKですが、余白などの設定で複雑な処理を行うことが多いため、
        ' 作成する帳票によっては必要なメソッドをオーバーライドする方法の方が楽な場合があります。
        ' 『OutputPageBreak』という次の帳票のブロックを始める前に余白等の指定を行うメソッドがあります。
        ' このメソッドが呼ばれる条件は、上部の8と9またはの間あたりに呼ばれます。
        ' また、デバッグ時に1ページ目のレイアウトを微調整などするためにも使えます。
        ' 微調整を行う場合、PositionSettingでコーディングをすると全ページに影響するため、コーディングするためのパターン分けが
        '煩雑になります。このメソッドを使えば１ページ目の時だけプリンタ位置を微調整したり、明細ループのスタート位置を微調整
        ' する場合など、出力先を気にせずにレイアウト調整が行えます。


        ''' <summary>
        ''' 帳票出力処理
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

            ' The outer Try has no Catch. An exception from EditDataSet or from any form goes to
            ' the caller after every dataset has been disposed.
            Try

                '明細に出力する為のクライアント帳票カスタマイズ情報を取得
                Dim data As HtsReportDataHolderData

                ' data stays Nothing when there is no customize info, and both detail methods
                ' accept Nothing.
                If Not IsNothing(info.Customize) Then
                    ' CType fails with an InvalidCastException if Customize holds any other type,
                    ' so callers must put an HtsReportDataHolderData there or leave it Nothing.
                    data = CType(info.Customize, HtsReportDataHolderData)
                End If

                'フォームオーナー情報の取得
                ' 帳票事前設定情報（項目毎表示/非表示、改行制御、マスキング情報）を取得する為のオーナー情報を取得します。
                Dim itemList As New ArrayList
                ' The gateway is used for a single GetPrintItemSetting call and then released.
                ' EditDataSetC06sono2 creates its own gateway when it needs a second lookup.
                Dim itemSetting As New FwkPrintItemSettingLogicGW
                '// この帳票名をIdListに追加します。
                Dim htsC06Sono2GroupName As String = "HtsChihoC06Sono2_Old"
                ' The same string is later passed to EditDataSetC06sono2 as groupCode, so an OCR
                ' run repeats the lookup with this group name.
                itemList.Add(htsC06Sono2GroupName)
                '// 項目毎、改行制御の設定情報を取得します。
                Dim printItemResult As PrintItemSettingResultData = itemSetting.GetPrintItemSetting(UserContext, itemList)
                ' Only the gateway reference is dropped here; printItemResult is still needed by
                ' EditDataSet.
                itemSetting = Nothing


                'データセット
                EditDataSet(report, info, printItemResult)

                ' The row index goes from 0 to Count - 1 and is passed unchanged to both detail
                ' methods, which use it as the index into M_HtsC06Sono2.
                Dim row As Integer
                ' EditDataSet guarantees at least one row, so at least one form is produced even
                ' without saved data.
                For row = 0 To c06sono2.M_HtsC06Sono2.Count - 1

                    ' The Finally block closes each form even if filling it throws; the exception
                    ' still ends the loop.
                    Try
                        '□フォームオープン
                        If ReportCommonInfo.Instance.Etax Then
                            ' On e-Tax the same form and layers A,B are used for every
                            ' ReportSyurui, so the office copy form HTC61000 is never opened on
                            ' this path.
                            report.FormOpen("HTC60000Sono2_Old", False)
                            report.LayerSet("A,B")
                        Else
                            ' Only the CYOHYOYOHI kind opens a form in this Select. No form is
                            ' opened here for any other PrintSyurui, and the position setting,
                            ' detail fill and FormClose below still run for the row.
                            Select Case ReportCommonInfo.Instance.PrintSyurui

                                Case PrintSyurui.CYOHYOYOHI 'プレ帳票出力の場合はオーバーレイが必要
                                    '帳票種類（提出用・控・事務所控）を設定するために必要な処理
                                    Select Case info.ReportSyurui    '♯121005060

                                        ' The office copy kind gets the HTC61000 form. Every other
                                        ' kind, including Teishutsu and Hikae, uses HTC60000.
                                        Case ReportSyurui.JimushoHikae
                                            report.FormOpen("HTC61000Sono2_Old", False)
                                        Case Else
                                            report.FormOpen("HTC60000Sono2_Old", False)

                                    End Select
                                    report.LayerSet("A,B,I")

                            End Select

                        End If

                        '□項目位置調整
                        PositionSetting(report, info)

                        '□明細データセット
                        EditDataSetC06sono2Shinkoku(row, report, info, data)
                        ' The group name, class name and context are passed so the OCR path can
                        ' re-read the print item settings.
                        EditDataSetC06sono2(row, report, info, data, htsC06Sono2GroupName, m_ClassName, UserContext)

                    Finally
                        ' Runs once for each row, after both detail methods, so each M_HtsC06Sono2
                        ' row yields exactly one opened and closed form.
                        report.FormClose()  '各帳票のフォームクローズ処理
                    End Try 'ページクローズ処理、フォームクローズ処理を行うために追加

                Next row

            Finally
                ' The datasets are owned by this instance and released here after the last row.
                common.Dispose()
                cmmKeiriTantosha.Dispose()
                htsB010.Dispose()
                htsBasic.Dispose()
                htsB05x01.Dispose() 'データセット解放
                c06sono2.Dispose()
                htsChiho.Dispose()
                seimokuData.Dispose()
                ' These two are disposed even on non-e-Tax runs, where nothing was merged into
                ' them.
                kanriData.Dispose()
            End Try

        End Sub


        ''' <summary>
        ''' データセット処理
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="info"></param>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal printItemResult As PrintItemSettingResultData)
            ' Merges the tables of info.Data into the datasets and makes sure each master table
            ' has a row for the Item(0) reads. Print settings apply only when customize info
            ' exists with PrintKbn set.
            Dim customInfo As HtsReportDataHolderData
            ' True unless the customize info asks for the Hikae or Jimusho kind. It stays True for
            ' Teishutsu and for every other kind.
            Dim isShinkokushoSaki As Boolean = True
            ' Without customize info no PrintUmu call is made, and the three print flags keep
            ' their starting value of True.
            If Not IsNothing(info.Customize) Then
                ' The cast is repeated here because EditDataSet can be called on its own, and from
                ' EditDataSetC06sono2, without the local variable of OutputEdit.
                customInfo = CType(info.Customize, HtsReportDataHolderData)

                ' クライアント帳票カスタマイズ情報が存在し、印刷設定が「する」の場合
                ' 帳票事前設定情報（項目毎表示/非表示）をカスタマイズ情報にマージする
                If customInfo.PrintKbn Then
                    '申告書の控場合、この設定は無視する
                    If info.ReportSyurui = ReportSyurui.Hikae OrElse info.ReportSyurui = ReportSyurui.Jimusho Then
                        ' For the copy kinds Hikae and Jimusho, False is passed to PrintUmu as
                        ' isShinkokushoSaki.
                        isShinkokushoSaki = False
                    End If

                    ' 事務所名(Customsizeではなく、アカウントマスタを優先）
                    If (Not printItemResult.PrintUmu(m_ClassName, "JimushoName", isShinkokushoSaki)) Then
                        ' The flag only goes from True to False. If a second call with other
                        ' settings would allow the name, the earlier False still wins.
                        printJimushoName = False
                    End If

                    ' 関与税理士
                    If (Not printItemResult.PrintUmu(m_ClassName, "KanyoZeirishi", isShinkokushoSaki)) Then
                        ' kanyoZeirishi gates the advisor name on both e-Tax and paper. A False
                        ' here therefore suppresses DEN-ZEIRISHIMEI as well as the paper fields.
                        kanyoZeirishi = False
                    End If

                    ' 関与税理士の電話番号
                    If (Not printItemResult.PrintUmu(m_ClassName, "KanyoZeirishiTel", isShinkokushoSaki)) Then
                        ' Unlike the name flag, this one is tested only in the paper branch of the
                        ' phone output.
                        kanyoZeirishiTel = False
                    End If

                End If

            End If

            'データ取得
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo")) '共通事項データセット
            cmmKeiriTantosha.Merge(info.Data.Tables("M_CmmKomonsakiKeiriTantosha")) '共通事項（経理担当者）テーブル
            htsB010.Merge(info.Data.Tables("M_HtsB010Common")) 'ヘッダー（年度等）データセット
            ' A placeholder row is added below for M_HtsB05x01 when no row is supplied.
            htsB05x01.Merge(info.Data.Tables("M_HtsB05x01")) 'データセット
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo")) '法人基本情報
            c06sono2.Merge(info.Data.Tables("M_HtsC06Sono2")) 'データセット
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo")) '地方税基本情報データセット

            ' These tables are used only on the e-Tax path of EditDataSetC06sono2Shinkoku.
            If ReportCommonInfo.Instance.Etax Then
                ' These two tables are merged on e-Tax only, so GetOneEltaxTeishutsusaki receives
                ' filled datasets only on the path that calls it.
                seimokuData.Merge(info.Data.Tables("M_DssELtaxNozeishaZeimokuInfo"))
                kanriData.Merge(info.Data.Tables("M_DssELtaxZeimuJimusho"))
            End If

            ' Placeholder rows carry only the office and internal IDs, so that the Item(0) reads
            ' in EditDataSetC06sono2 find a row.
            If 0 = common.M_CmmKomonsakiInfo.Count Then
                '値が取得できなかった場合
                Dim r As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                ' The new row takes the typed table's column defaults. Only the office and
                ' internal IDs come from UserContext, so every other field EditDataSetC06sono2
                ' prints holds a default.
                r = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(r)
            End If

            ' Every table gets the same check: a placeholder is added only when Count is 0. When
            ' the data already has rows, nothing is added, and the reads use the first supplied
            ' row.
            If 0 = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Count Then
                '値が取得できなかった場合
                Dim r As CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow
                r = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                ' The placeholder accountant gets KeiriTantoshaID 0.
                r.KeiriTantoshaID = 0
                ' EditDataSetC06sono2 reads this table directly through Item(0), for the
                ' accountant's name and furigana, so this row prevents an index failure when no
                ' accountant is stored.
                cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.AddM_CmmKomonsakiKeiriTantoshaRow(r)
            End If

            '上記以外は以下の手続きを行う。
            ' ■未取得の時の処理
            'データが未登録の帳票（データが存在しない場合）の処理として、
            '必須である項目をデータセットする。


            If 0 = htsB010.M_HtsB010Common.Count Then
                ' mb010 supplies the dissolution capital and the settlement, dissolution and final
                ' distribution dates. Without this row the Item(0) read would fail.
                Dim r As HtsB010CommonData.M_HtsB010CommonRow
                r = htsB010.M_HtsB010Common.NewM_HtsB010CommonRow
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                htsB010.M_HtsB010Common.AddM_HtsB010CommonRow(r)
            End If

            ' md supplies the capital amounts printed as SHIHONKIN and SHIHON-ETC.
            If 0 = htsB05x01.M_HtsB05x01.Count Then
                Dim r As HtsB05x01Data.M_HtsB05x01Row
                r = htsB05x01.M_HtsB05x01.NewM_HtsB05x01Row
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                htsB05x01.M_HtsB05x01.AddM_HtsB05x01Row(r)
            End If

            ' mhts supplies HojinKbn, ShinkokuKbn and SeisanHojinKbn, which decide restrain, the
            ' return kind marks and the 要否 circle.
            If 0 = htsBasic.M_HtsBasicInfo.Count Then
                Dim r As HtsBasicInfoData.M_HtsBasicInfoRow
                r = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(r)
            End If

            ' mc supplies the output kinds, the bank master values and the local tax base amounts
            ' that are read throughout EditDataSetC06sono2.
            If 0 = htsChiho.M_HtsChihoBasicInfo.Count Then
                Dim r As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
                r = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(r)
            End If

            ' This placeholder is what makes OutputEdit produce one form when no sheet rows exist.
            ' Count becomes 1, so the loop runs for row 0.
            If 0 = c06sono2.M_HtsC06Sono2.Count Then
                Dim r As HtsC06Sono2Data.M_HtsC06Sono2Row
                r = c06sono2.M_HtsC06Sono2.NewM_HtsC06Sono2Row
                r.JimushoID = UserContext.JimushoID
                r.NaibuID = UserContext.Komonsaki.NaibuID
                '年度判断のため追加
                r.TodofukenCode = "00"
                c06sono2.M_HtsC06Sono2.AddM_HtsC06Sono2Row(r)
            End If

        End Sub


        ''' <summary>
        ''' データセットを帳票項目にセットする。
        ''' </summary>
        ''' <param name="outputRow">現在処理対象の行インデックス値</param>
        ''' <param name="report">帳票オープン中のEngineBaseオブジェクト</param>
        ''' <param name="info">出力対象とDataSetのタプル（DataSetは１伝票分、１種類のデータ）</param>
        ''' <param name="customInfo">OCR印刷設定</param>
        ''' <param name="groupCode">帳票事前設定の項目グループコード</param>
        ''' <param name="editClassName">編集クラス名</param>
        ''' <param name="editUserContext"></param>
        Public Sub EditDataSetC06sono2(ByVal outputRow As Integer, ByVal report As EngineBase, ByVal info As OutputInfoItem, _
                                          ByVal customInfo As HtsReportDataHolderData, _
                                          ByVal groupCode As String, ByVal editClassName As String, ByVal editUserContext As UserContextData)
            ' Row 0 of each master table serves every sheet; only M_HtsC06Sono2 is indexed by
            ' outputRow.
            Dim groupC06sonotasettei As Boolean
            ' The return kind text is assigned only for ShinkokuKbn "0", "1" or "2" outside OCR.
            ' For any other value it stays unassigned when WR-SHINKOKU is written.
            Dim strShinkokuKbn As String
            ' md, mc, mk, mb010 and mhts all point at row 0 of their tables and are shared by
            ' every sheet. mhtsc06sono alone changes with outputRow.
            Dim md As HtsB05x01Data.M_HtsB05x01Row
            Dim mc As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
            Dim mk As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
            Dim chukanfuSansyoBashoFlgKKB As Boolean = False
            Dim mb010 As HtsB010CommonData.M_HtsB010CommonRow
            Dim mhts As HtsBasicInfoData.M_HtsBasicInfoRow
            Dim mhtsc06sono As HtsC06Sono2Data.M_HtsC06Sono2Row
            ' Computed once for each sheet from mhts, mk and mb010, and read only by the test in
            ' front of the reduced-rate income rows.
            Dim restrain As Boolean
            Dim soshikiKbnF As Boolean = False
            ' This holds the larger Shift_JIS byte count of the two addresses, so that both
            ' address lines on paper use the same field size.
            Dim wrksonotakamokubiko As Integer = 0
            Dim DaihyoshaFurigana As String = ""
            Dim DaihyoshaName As String = ""
            Dim KeiriSekininshaFurigana As String = ""
            Dim KeiriSekininshaName As String = ""
            Dim addressKbn As String = ""
            ' True when the trimmed JigyosyoRendo addresses of the branch and the head office
            ' differ. It drives the branch address, the (本社) label and the name output kind "2".
            Dim ShokaiFlg As Boolean = False
            Dim wrkFurigana As String = ""
            ' Shift_JIS counts a full-width character as 2 bytes and a half-width one as 1. All
            ' the limits below, such as 14, 18, 26 and 36, are therefore byte counts.
            Dim encode As Encoding
            ' Holds the formatted head office phone first and is later reused for the tax advisor
            ' phone.
            Dim tel As String
            Dim jimushoName As String

            Dim printKanyoZeirishi As String

            ' Shift_JIS byte counts drive every field-size choice below.
            encode = Encoding.GetEncoding("Shift_JIS")

            ' Without customize info the OCR flag keeps its current value, and soshikiKbnF stays
            ' False.
            If Not customInfo Is Nothing Then


                ' Because ocrDHFlg is a field, the flag from an earlier row stays in force even if
                ' this row's customize info has OCRPrintKbn False.
                If customInfo.OCRPrintKbn Then
                    '請負OCR_差し込み印刷対応_CL追加 Ver11.17.13 20240508
                    ocrDHFlg = True
                    'customInfoに格納されている値は直接利用せず、改めてここで指定されているものを使うべき
                    UserContext = editUserContext
                    ' m_ClassName must be replaced before EditDataSet runs, because EditDataSet
                    ' looks up the print item settings under m_ClassName.
                    m_ClassName = editClassName
                    ' The groupCode that OutputEdit passes is the same group name it used for its
                    ' own lookup, so this repeats that lookup with the replaced UserContext.
                    Dim itemListA As New ArrayList
                    Dim itemSettingA As New FwkPrintItemSettingLogicGW
                    itemListA.Add(groupCode)
                    Dim printItemResultA As PrintItemSettingResultData = itemSettingA.GetPrintItemSetting(UserContext, itemListA)
                    itemSettingA = Nothing
                    ' This second EditDataSet merges the tables of info.Data into the datasets
                    ' again and applies the print item settings of groupCode. The visibility flags
                    ' can only be switched off, so anything hidden by the first call stays hidden.
                    EditDataSet(report, info, printItemResultA)
                End If

                ' Taken from the customize info for each sheet that has it; without customize info
                ' the local keeps False.
                soshikiKbnF = customInfo.YoshikiKbn

            End If


            '１スプレッド分のデータセット

            mk = common.M_CmmKomonsakiInfo.Item(0)
            ' The placeholder rows from EditDataSet ensure each of these tables has a row 0.
            md = htsB05x01.M_HtsB05x01.Item(0)
            mhts = htsBasic.M_HtsBasicInfo.Item(0)
            mc = htsChiho.M_HtsChihoBasicInfo.Item(0)
            mb010 = htsB010.M_HtsB010Common.Item(0)
            ' The row is read by reference. CutNumeric results assigned below are written into
            ' this row of c06sono2.
            mhtsc06sono = c06sono2.M_HtsC06Sono2.Item(outputRow)

            ' restrain is True only for HojinKbn "0" with FutsuHojinIppanShadanKbn False and a
            ' capital over 100,000,000. When SeisanHojinKbn is "2" the capital compared is
            ' mb010.KaisanShihonkin; otherwise it is mk.Shihonkin. Exactly 100,000,000 does not
            ' count. restrain decides whether the reduced-rate income rows print.
            restrain = False
            If mhts.HojinKbn = "0" AndAlso mhts.FutsuHojinIppanShadanKbn = False Then
                ' For example, a liquidation kind of "2" with mk.Shihonkin above 100,000,000 but
                ' KaisanShihonkin at 50,000,000 leaves restrain False. In that case only the
                ' dissolution capital counts.
                If Not mhts.SeisanHojinKbn = "2" AndAlso 100000000 < mk.Shihonkin Then
                    restrain = True
                ElseIf mhts.SeisanHojinKbn = "2" AndAlso 100000000 < mb010.KaisanShihonkin Then
                    restrain = True
                End If
            End If
            '整理番号
            report.Text("WA-C060-000-Z-SEIRI-BAN", mhtsc06sono.SeiriNumber)
            ' In OCR the office number field is never written, while SeiriNumber above prints in
            ' both modes.
            If ocrDHFlg = False Then report.Text("WA-C060-000-Z-ZIMUSYO", mhtsc06sono.JimushoNumber)

            '法人番号を表示する Ver11.18.41.11
            If ocrDHFlg = False Then
                ' The same number goes to a different field in OCR, and each layout has its own
                ' position for it.
                report.Text("HojinNumber", mk.HojinNumber)
            Else
                report.Text("HojinNumber_2", mk.HojinNumber)
            End If

            ' In OCR no era is written to this field, neither the default nor the base date era.
            If ocrDHFlg = False Then
                ' The default era is written first and is overwritten for amended returns, so
                ' every non-OCR form carries an era.
                report.Text("ShinkokuKisoDate-Era", GetDefaultEra(UserContext))             '和暦元号
            End If
            '＜「修正」申告の時のみ＞
            If mhts.ShinkokuKbn.Equals("1") Then

                If ocrDHFlg = False Then
                    ' With a stored base era, the number is turned into an integer and then into
                    ' era text. A null era falls back to the same default as the first write.
                    If Not mc.IsShinkokuKisoEraNull Then
                        report.Text("ShinkokuKisoDate-Era", ConvertEraNumbertToEra(NullReplace.NInt(mc.NShinkokuKisoEra)))
                    Else
                        report.Text("ShinkokuKisoDate-Era", GetDefaultEra(UserContext))       '和暦元号
                    End If
                End If

                ' The base date fields are filled only for amended returns (ShinkokuKbn "1").
                report.Text("ShinkokuKisoDate-Year", NRSetFormat(mc.NShinkokuKisoYear, "##", 2, True))   '年
                ' Month and day follow the same pattern as the year, each formatted with "##" into
                ' a 2-character field.
                report.Text("ShinkokuKisoDate-Month", NRSetFormat(mc.NShinkokuKisoMonth, "##", 2, True)) '月
                report.Text("ShinkokuKisoDate-Day", NRSetFormat(mc.NShinkokuKisoDay, "##", 2, True))     '日

                ' Exactly one of the four marks shows for "1" to "4". Any other value hides all
                ' four, as do returns that are not amended.
                Select Case mc.ShinkokuKisoKbn
                    Case "1"
                        report.Visible("ShinkokuKisoKbn-01", True)
                        report.Visible("ShinkokuKisoKbn-02", False)
                        report.Visible("ShinkokuKisoKbn-03", False)
                        report.Visible("ShinkokuKisoKbn-04", False)
                    Case "2"
                        report.Visible("ShinkokuKisoKbn-01", False)
                        report.Visible("ShinkokuKisoKbn-02", True)
                        report.Visible("ShinkokuKisoKbn-03", False)
                        report.Visible("ShinkokuKisoKbn-04", False)
                    Case "3"
                        report.Visible("ShinkokuKisoKbn-01", False)
                        report.Visible("ShinkokuKisoKbn-02", False)
                        report.Visible("ShinkokuKisoKbn-03", True)
                        report.Visible("ShinkokuKisoKbn-04", False)
                    Case "4"
                        report.Visible("ShinkokuKisoKbn-01", False)
                        report.Visible("ShinkokuKisoKbn-02", False)
                        report.Visible("ShinkokuKisoKbn-03", False)
                        report.Visible("ShinkokuKisoKbn-04", True)
                    Case Else


                        report.Visible("ShinkokuKisoKbn-01", False)
                        report.Visible("ShinkokuKisoKbn-02", False)
                        report.Visible("ShinkokuKisoKbn-03", False)
                        report.Visible("ShinkokuKisoKbn-04", False)

                End Select

            Else

                ' For non-amended returns all four marks are hidden explicitly, so the form's own
                ' default state never shows.
                report.Visible("ShinkokuKisoKbn-01", False)
                report.Visible("ShinkokuKisoKbn-02", False)
                report.Visible("ShinkokuKisoKbn-03", False)
                report.Visible("ShinkokuKisoKbn-04", False)
            End If

            '本店の住所、電話番号
            If mc.AddressOutputKbn = "0" Then   '出力区分 0:EDIT帳票出力

                ' Both address lines come from the client master and print only for output kind
                ' "0". Kind "1" prints the sheet's own addresses further down.
                report.Text("WA-B000-000-N-ZYUSYO-O", mk.NAddress1)
                report.Text("WA-B000-000-N-ZYUSYO-U", mk.NAddress2)

            End If

            ' The phone is formatted even when the paper path does not print it.
            tel = FormatTel(mk.Tel1)

            ' On e-Tax the head office phone prints whatever AddressOutputKbn is; on paper it
            ' prints only when AddressOutputKbn is "0".
            If ReportCommonInfo.Instance.Etax Then   'e-Tax帳票出力
                ' The slices assume FormatTel returns a fixed layout in bytes 1 to 5, 6 to 9 and
                ' 10 to 13. Each part is left padded to 5, 4 and 4 characters and joined by
                ' hyphens, 15 characters in all.
                report.Text("WR-TEL-01", MidB(tel, 1, 5).PadLeft(5) & "-" & MidB(tel, 6, 4).PadLeft(4) & "-" & MidB(tel, 10, 4).PadLeft(4))
            Else
                If mc.AddressOutputKbn = "0" Then   '出力区分 0:EDIT帳票出力
                    ' MidB cuts by Shift_JIS bytes, while PadLeft pads by characters. A slice
                    ' shorter than its width, such as a 3-byte first part, gets leading spaces up
                    ' to 5 characters.
                    report.Text("WR-TEL-01", MidB(tel, 1, 5).PadLeft(5) & "-" & MidB(tel, 6, 4).PadLeft(4) & "-" & MidB(tel, 10, 4).PadLeft(4))
                End If
            End If

            '支店住所と本店住所の長い方のバイト数
            wrksonotakamokubiko = encode.GetByteCount(mhtsc06sono.ShitenAddress)
            ' For example, with a branch address of 40 bytes and a head office address of 50
            ' bytes, the larger value of 50 is kept, which gives addressKbn "1".
            If wrksonotakamokubiko < encode.GetByteCount(mhtsc06sono.HontenAddress) Then
                wrksonotakamokubiko = encode.GetByteCount(mhtsc06sono.HontenAddress)
            End If

            ' The three ranges cover every integer, so addressKbn always ends as "0", "1" or "2".
            ' 44 bytes still fits the normal field, and 54 or more uses the smallest size.
            Select Case wrksonotakamokubiko
                Case Is <= 44
                    addressKbn = "0"
                Case 45 To 53
                    addressKbn = "1"
                Case Is >= 54
                    addressKbn = "2"
            End Select


            '支店所在地と本店所在地が異なる場合
            If Not Trim(mhtsc06sono.ShitenAddressJigyosyoRendo).Equals(Trim(mhtsc06sono.HontenAddressJigyosyoRendo)) Then
                ShokaiFlg = True
            End If

            ' On e-Tax the addresses go to the base fields without size variants, and the head
            ' office address prints whether or not the two addresses differ.
            If ReportCommonInfo.Instance.Etax Then
                ' e-Tax帳票出力
                If ShokaiFlg = True Then
                    report.Text("WA-C000-001-SYOZAICHI", mhtsc06sono.ShitenAddress)
                    ' TelKbn False uses the *Rendo parts of the row, and True uses the plain
                    ' parts. In both cases the parts are joined with hyphens without padding.
                    If mhtsc06sono.TelKbn = False Then
                        report.Text("WR-TEL-02", mhtsc06sono.TelShigaiRendo & "-" & mhtsc06sono.TelShinaiRendo & "-" & mhtsc06sono.TelBangoRendo)
                    Else
                        report.Text("WR-TEL-02", mhtsc06sono.TelShigai & "-" & mhtsc06sono.TelShinai & "-" & mhtsc06sono.TelBango)
                    End If
                End If
                ' Here the N form of the head office address is printed, while the paper branch
                ' below prints HontenAddress.
                report.Text("WA-C000-000-HONSYA-ADR", mhtsc06sono.NHontenAddress)
            Else
                ' With AddressOutputKbn "1" the sheet's own addresses and phone print. The head
                ' office line and its "(本社)" label appear only when the addresses differ.
                If mc.AddressOutputKbn = "1" Then
                    ' The same addressKbn selects the size for the branch and the head office, so
                    ' both lines print at one size even when only one address is long.
                    Select Case addressKbn
                        Case "0"
                            report.Text("WA-C000-001-SYOZAICHI", mhtsc06sono.ShitenAddress)
                        Case "1"
                            report.Text("WA-C000-001-SYOZAICHI-2", mhtsc06sono.ShitenAddress)
                        Case "2"
                            report.Text("WA-C000-001-SYOZAICHI-3", mhtsc06sono.ShitenAddress)
                    End Select

                    ' The label is hidden first and shown only when the addresses differ, so a
                    ' sheet with identical addresses prints no head office line.
                    report.Visible("WR-HONSYA", False)
                    If ShokaiFlg = True Then
                        report.Visible("WR-HONSYA", True)
                        report.Text("WR-HONSYA", "(本社)")

                        Select Case addressKbn
                            Case "0"
                                report.Text("WA-C000-000-HONSYA-ADR", mhtsc06sono.HontenAddress)
                            Case "1"
                                report.Text("WA-C000-000-HONSYA-ADR-2", mhtsc06sono.HontenAddress)
                            Case "2"
                                report.Text("WA-C000-000-HONSYA-ADR-3", mhtsc06sono.HontenAddress)
                        End Select
                    End If

                    ' On paper with output kind "1", the sheet's phone prints whether or not the
                    ' addresses differ. On e-Tax it prints only when they differ.
                    If mhtsc06sono.TelKbn = False Then
                        report.Text("WR-TEL-02", mhtsc06sono.TelShigaiRendo & "-" & mhtsc06sono.TelShinaiRendo & "-" & mhtsc06sono.TelBangoRendo)
                    Else
                        report.Text("WR-TEL-02", mhtsc06sono.TelShigai & "-" & mhtsc06sono.TelShinai & "-" & mhtsc06sono.TelBango)
                    End If
                End If
            End If

            '法人名 フリガナ
            If mhtsc06sono.HojinFuriganaKbn = False Then
                ' Widening first turns half-width katakana into full-width, which vbHiragana then
                ' converts to hiragana. Throughout this method, a Kbn of False takes the value
                ' from the client or local tax master, and True takes the value entered on this
                ' sheet.
                report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", StrConv(StrConv(mk.KomonsakiNameFurigana, vbWide), vbHiragana))
            Else
                ' The double StrConv is applied to whichever source the Kbn selects, so stored
                ' katakana in either half- or full-width form comes out as hiragana.
                report.Text("WA-B000-000-H-ﾌﾘｶﾞﾅ", StrConv(StrConv(mhtsc06sono.HojinFurigana, vbWide), vbHiragana))
            End If

            '法人名
            If mhtsc06sono.HojinNameKbn = False Then
                ' The corporate name takes no width test and always goes to one field.
                report.Text("WA-B000-000-H-MEI", mk.KomonsakiName)
            Else
                report.Text("WA-B000-000-H-MEI", mhtsc06sono.HojinName)
            End If

            '代表者　名称／ふりがな
            If mhtsc06sono.DaihyoshaFuriganaKbn = False Then
                wrkFurigana = mk.DaihyoshaNameFurigana
            Else
                wrkFurigana = mhtsc06sono.DaihyoshaFurigana
            End If
            ' The furigana is converted whether or not the name will print, because the field
            ' width choice below measures it in both cases.
            DaihyoshaFurigana = StrConv(StrConv(wrkFurigana, vbWide), vbHiragana)
            ' The name is taken only when the condition below holds. AndAlso binds tighter than
            ' OrElse, so it reads as e-Tax, or kind "2" with differing addresses, or kind "1".
            ' Kind "2" with equal addresses leaves the name empty.
            Dim flgDaihyosyaMei As Boolean = False

            'e-taxの場合は必須
            If ReportCommonInfo.Instance.Etax OrElse mc.DaihyoshaNameOutputKbn.Equals("2") AndAlso ShokaiFlg OrElse mc.DaihyoshaNameOutputKbn.Equals("1") Then
                If mhtsc06sono.DaihyoshaNameKbn = False Then
                    DaihyoshaName = mk.DaihyoshaName
                Else
                    DaihyoshaName = mhtsc06sono.DaihyoshaName
                End If
                flgDaihyosyaMei = True
            End If

            If ReportCommonInfo.Instance.Etax Then   'e-Tax帳票出力
                ' On e-Tax flgDaihyosyaMei is always True, so both fields print without any byte
                ' test.
                report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", DaihyoshaFurigana)
                report.Text("WA-B000-000-DC-SHIMEI", DaihyoshaName)
            Else

                ' 36 bytes is 18 full-width characters of furigana, and 18 bytes is 9 characters
                ' of name. If either is too long, both go to the "-S" fields, so the reading and
                ' the name stay in matching sizes. The furigana prints even when the name is
                ' suppressed.
                If (encode.GetByteCount(RTrim(DaihyoshaFurigana)) <= 36 AndAlso encode.GetByteCount(RTrim(DaihyoshaName)) <= 18) Then
                    ' For example, a furigana of 10 full-width characters (20 bytes) with a name
                    ' of 10 full-width characters (20 bytes) fails on the name alone, and both
                    ' move to the "-S" fields.
                    report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ", DaihyoshaFurigana)
                    If flgDaihyosyaMei = True Then
                        report.Text("WA-B000-000-DC-SHIMEI", DaihyoshaName)
                    End If
                Else
                    report.Text("WA-B000-000-DC-ﾌﾘｶﾞﾅ-S", DaihyoshaFurigana)
                    If flgDaihyosyaMei = True Then
                        report.Text("WA-B000-000-DC-SHIMEI-S", DaihyoshaName)
                    End If
                End If
            End If
            ' 経理責任者　フリガナ
            If mhtsc06sono.KeiriSekininshaFuriganaKbn = False Then
                ' The accountant table always has a row, because EditDataSet adds a placeholder.
                wrkFurigana = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Item(0).KeiriTantoshaNameFurigana
            Else
                wrkFurigana = mhtsc06sono.KeiriSekininshaFurigana
            End If
            ' Converted to hiragana the same way as the representative's furigana, whichever
            ' source was chosen.
            KeiriSekininshaFurigana = StrConv(StrConv(wrkFurigana, vbWide), vbHiragana)
            Dim flgKeiriSekininshaName As Boolean = False
            ' The same precedence applies as for the representative: e-Tax, or setting "2" with
            ' differing addresses, or setting "1".
            If ReportCommonInfo.Instance.Etax OrElse mc.KeiriSekininshaOutputKbn.Equals("2") AndAlso ShokaiFlg OrElse mc.KeiriSekininshaOutputKbn.Equals("1") Then
                If mhtsc06sono.KeiriSekininshaNameKbn = False Then
                    ' The accountant's name comes from row 0 of the accountant table, and only one
                    ' accountant is ever read.
                    KeiriSekininshaName = cmmKeiriTantosha.M_CmmKomonsakiKeiriTantosha.Item(0).KeiriTantoshaName
                Else
                    KeiriSekininshaName = mhtsc06sono.KeiriSekininshaName
                End If
                flgKeiriSekininshaName = True
            Else
                flgKeiriSekininshaName = False
            End If


            If ReportCommonInfo.Instance.Etax Then   'e-Tax帳票出力
                ' e-Tax writes both fields directly, and the flag is always True on that path.
                report.Text("KeiriSekininshaFurigana", KeiriSekininshaFurigana)
                report.Text("WA-B000-000-C-KEIRI", KeiriSekininshaName)
            Else

                ' The same byte limits apply as for the representative, and the two texts again
                ' switch to the "-S" fields together.
                If (encode.GetByteCount(RTrim(KeiriSekininshaFurigana)) <= 36 AndAlso encode.GetByteCount(RTrim(KeiriSekininshaName)) <= 18) Then
                    ' When the name is suppressed it stays empty, 0 bytes, so only the furigana
                    ' length can push the pair into the "-S" fields.
                    report.Text("KeiriSekininshaFurigana", KeiriSekininshaFurigana)
                    If flgKeiriSekininshaName = True Then
                        report.Text("WA-B000-000-C-KEIRI", KeiriSekininshaName)
                    End If
                Else
                    report.Text("KeiriSekininshaFurigana-S", KeiriSekininshaFurigana)
                    If flgKeiriSekininshaName = True Then
                        report.Text("WA-B000-000-C-KEIRI-S", KeiriSekininshaName)
                    End If
                End If
            End If

            '業種
            If mhtsc06sono.JigyoShumokuKbn = False Then
                ' Business type takes the same Kbn choice between the master value and the sheet's
                ' own entry.
                report.Text("WA-B000-000-GYOSYU", mk.JigyoShumoku)
            Else
                report.Text("WA-B000-000-GYOSYU", mhtsc06sono.JigyoShumoku)
            End If

            '資本金又は出資金の額
            report.Text("WA-B000-000-SHIHONKIN", NRSetFormat(md.NShihonShusshiSashihikiTsumitate, "#############", 15, True))

            '解散時資本金 追加 Ver11.11.41.10 20210916
            If Not mb010.KaisanShihonkin = md.ShihonShusshiSashihikiTsumitate Then
                ' The dissolution capital prints only when it differs from the closing capital
                ' amount in md. When both are equal, both zero included, the field stays blank.
                report.Text("KaisanShihonkin", NRSetFormat(mb010.NKaisanShihonkin, "#############", 15, True))
            End If

            '資本の額又は出資金の額が１億円以下の法人であることについて
            If mk.Shihonkin <= 100000000 AndAlso mhts.HiChushoHojinKbn.Equals(HiChushoHojin) Then
                ' The mark uses mk.Shihonkin, even for liquidating corporations whose restrain
                ' test compares KaisanShihonkin.
                report.Visible("HiChushoHojinKbn", True)
            Else
                report.Visible("HiChushoHojinKbn", False)
            End If

            ' This total comes from mhts and always uses the pattern that leaves zero blank.
            report.Text("KimatsuShihonGassan", NRSetFormat(mhts.KimatsuShihonGassan, "#############", 15, True))
            ' "#############" leaves a zero blank, while "############0" prints a single 0. With
            ' no capital on the client master a zero amount stays blank; otherwise 0 is shown.
            If mk.Shihonkin = 0 Then
                report.Text("KimatsuShihonto", NRSetFormat(mc.NKimatsuShihonto, "#############", 15, True))
            Else
                ' The non-N property is read in this branch and the N property in the other.
                report.Text("KimatsuShihonto", NRSetFormat(mc.KimatsuShihonto, "############0", 15, True))

            End If

            '事業年度
            If ocrDHFlg = False Then
                ' In OCR only the era part of the period start is left out. Year, month and day
                ' still print, and the year uses the WakuAri variant.
                report.Text("WA-B000-000-ZGYO-ZGG", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
            End If
            report.Text("WA-B000-000-ZGYO-ZYY", CreateDateStringYmdWakuAri(UserContext.Komonsaki.FromJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-ZMM", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-ZDD", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
            If ocrDHFlg = False Then
                ' The period end follows the same rule as the start: no era in OCR.
                report.Text("WA-B000-000-ZGYO-IGG", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
            End If
            report.Text("WA-B000-000-ZGYO-IYY", CreateDateStringYmdWakuAri(UserContext.Komonsaki.ToJigyoNendo, "y"))
            report.Text("WA-B000-000-ZGYO-IMM", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
            report.Text("WA-B000-000-ZGYO-IDD", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))


            '申告区分
            Select Case mhts.ShinkokuKbn
                ' OCR marks the return kind with circles, plus the text 修正 for amended returns.
                ' Other modes build a text for WR-SHINKOKU. A value outside "0" to "2" changes
                ' neither circles nor text.
                Case "0"
                    If ocrDHFlg Then
                        report.Visible("CIRCLE-KAKUTEI", True)
                        report.Visible("CIRCLE-TYUUKAN", False)
                    Else
                        ' The full-width spaces spread the two characters to the width of the
                        ' four-character texts for the other kinds.
                        strShinkokuKbn = "確　　定"
                    End If
                Case "1"
                    If ocrDHFlg Then
                        report.Visible("CIRCLE-KAKUTEI", True)
                        report.Visible("CIRCLE-TYUUKAN", False)
                        report.Text("ShinkokuKbn", "修正")
                    Else
                        strShinkokuKbn = "修正確定"
                    End If
                Case "2"
                    If ocrDHFlg Then
                        report.Visible("CIRCLE-KAKUTEI", False)
                        report.Visible("CIRCLE-TYUUKAN", True)
                    Else
                        strShinkokuKbn = "中　　間"
                    End If
            End Select
            If ocrDHFlg = False Then
                ' Written only outside OCR, and the OCR layout relies on the circles set above.
                report.Text("WR-SHINKOKU", strShinkokuKbn)
            End If

            ' The tax base figures from mc are printed without CutNumeric, so they keep full
            ' amounts and width 15 in OCR as well.
            report.Text("KazeiStandardShitohitokuZeigaku", NRSetFormat(mc.NKazeiStandardShitohitokuZeigaku, "#############", 15, True))

            '課税標準法人税額
            report.Text("KazeiStandardZeigaku", NRSetFormat(mc.NKazeiStandardZeigaku, "############0", 15, True))
            '課税標準に対する特別控除額
            report.Text("KazeiStandardSpecialKojoGaku", NRSetFormat(mc.NKazeiStandardSpecialKojoGaku, "#############", 15, True))
            report.Text("KazeiStandardKampuKojoGaku", NRSetFormat(mc.NKazeiStandardKampuKojoGaku, "#############", 15, True))
            report.Text("KazeiStandardTaishokuNenkinHojinZei", NRSetFormat(mc.NKazeiStandardTaishokuNenkinHojinZei, "#############", 15, True))

            'OCR出力時は千円・百円単位に切り捨て
            mhtsc06sono.KazeiHojinZei = CutNumeric(mhtsc06sono.KazeiHojinZei, 1000)
            ' Results are assigned back into the row's columns and not into locals, so the
            ' report.Text calls below take their values from the row.
            mhtsc06sono.BunkatsuKazeiGaku = CutNumeric(mhtsc06sono.BunkatsuKazeiGaku, 1000)
            mhtsc06sono.SashihikiHojinZeiwariGaku = CutNumeric(mhtsc06sono.SashihikiHojinZeiwariGaku, 100)
            mhtsc06sono.KakuteiToukiHojinZeiwariGaku = CutNumeric(mhtsc06sono.KakuteiToukiHojinZeiwariGaku, 100)
            mhtsc06sono.NofuHojinZeiwariGaku = CutNumeric(mhtsc06sono.NofuHojinZeiwariGaku, 100)
            mhtsc06sono.KintowariNenKintowariGaku = CutNumeric(mhtsc06sono.KintowariNenKintowariGaku, 100)
            mhtsc06sono.KintowariKakuteiKintowariGaku = CutNumeric(mhtsc06sono.KintowariKakuteiKintowariGaku, 100)
            mhtsc06sono.KintowariNofuKintowariGaku = CutNumeric(mhtsc06sono.KintowariNofuKintowariGaku, 100)
            mhtsc06sono.NofuDofukenminZei = CutNumeric(mhtsc06sono.NofuDofukenminZei, 100)
            mhtsc06sono.TokyoSpecialKazeiGaku = CutNumeric(mhtsc06sono.TokyoSpecialKazeiGaku, 1000)
            ' Amounts not listed in this block, such as the special deductions and the estimated
            ' payments, are never cut. They print at full value with width 15 in both modes.
            mhtsc06sono.TokyoshichosonKazeiGaku = CutNumeric(mhtsc06sono.TokyoshichosonKazeiGaku, 1000)

            '所得割　４００万以下
            mhtsc06sono.D1Shotokuwari400UnderKazeiGaku = CutNumeric(mhtsc06sono.D1Shotokuwari400UnderKazeiGaku, 1000)
            ' Taxable bases drop 3 digits and tax amounts drop 2. For example, in OCR a base of
            ' 4,000,000 becomes 4,000 and prints in a 12-wide field, while outside OCR it prints
            ' whole with the "##########000" pattern and width 15.
            mhtsc06sono.D1Shotokuwari400UnderZeiGaku = CutNumeric(mhtsc06sono.D1Shotokuwari400UnderZeiGaku, 100)
            '所得割　８００万以下
            mhtsc06sono.D1Shotokuwari800UnderKazeiGaku = CutNumeric(mhtsc06sono.D1Shotokuwari800UnderKazeiGaku, 1000)
            mhtsc06sono.D1Shotokuwari800UnderZeiGaku = CutNumeric(mhtsc06sono.D1Shotokuwari800UnderZeiGaku, 100)
            '所得割　８００万超
            mhtsc06sono.D1Shotokuwari800OverKazeiGaku = CutNumeric(mhtsc06sono.D1Shotokuwari800OverKazeiGaku, 1000)
            mhtsc06sono.D1Shotokuwari800OverZeiGaku = CutNumeric(mhtsc06sono.D1Shotokuwari800OverZeiGaku, 100)
            '所得割　合計
            mhtsc06sono.D1ShotokuwariKazeiTotalGaku = CutNumeric(mhtsc06sono.D1ShotokuwariKazeiTotalGaku, 1000)
            mhtsc06sono.D1ShotokuwariZeiTotal = CutNumeric(mhtsc06sono.D1ShotokuwariZeiTotal, 100)
            '所得割　軽減
            mhtsc06sono.D1ShotokuwariKeigenKazeiGaku = CutNumeric(mhtsc06sono.D1ShotokuwariKeigenKazeiGaku, 1000)
            mhtsc06sono.D1ShotokuwariKeigenZeiGaku = CutNumeric(mhtsc06sono.D1ShotokuwariKeigenZeiGaku, 100)
            '付加価値割
            mhtsc06sono.D1FukakachiKazeiGaku = CutNumeric(mhtsc06sono.D1FukakachiKazeiGaku, 1000)
            mhtsc06sono.D1FukakachiZeiGaku = CutNumeric(mhtsc06sono.D1FukakachiZeiGaku, 100)
            '資本割
            mhtsc06sono.D1ShihonKazeiGaku = CutNumeric(mhtsc06sono.D1ShihonKazeiGaku, 1000)
            mhtsc06sono.D1ShihonZeiGaku = CutNumeric(mhtsc06sono.D1ShihonZeiGaku, 100)

            mhtsc06sono.D3ShotokuwariKazeiGaku = CutNumeric(mhtsc06sono.D3ShotokuwariKazeiGaku, 1000)
            mhtsc06sono.D3ShotokuwariZeiGaku = CutNumeric(mhtsc06sono.D3ShotokuwariZeiGaku, 100)

            mhtsc06sono.D3FukakachiKazeiGaku = CutNumeric(mhtsc06sono.D3FukakachiKazeiGaku, 1000)
            mhtsc06sono.D3FukakachiZeiGaku = CutNumeric(mhtsc06sono.D3FukakachiZeiGaku, 100)

            mhtsc06sono.D3ShihonKazeiGaku = CutNumeric(mhtsc06sono.D3ShihonKazeiGaku, 1000)
            mhtsc06sono.D3ShihonZeiGaku = CutNumeric(mhtsc06sono.D3ShihonZeiGaku, 100)

            mhtsc06sono.D3ShunyuKazeiGaku = CutNumeric(mhtsc06sono.D3ShunyuKazeiGaku, 1000)
            mhtsc06sono.D3ShunyuZeiGaku = CutNumeric(mhtsc06sono.D3ShunyuZeiGaku, 100)
            mhtsc06sono.JigyoZeiTotal = CutNumeric(mhtsc06sono.JigyoZeiTotal, 100)
            mhtsc06sono.SashihikiJigyoZeiGaku = CutNumeric(mhtsc06sono.SashihikiJigyoZeiGaku, 100)
            mhtsc06sono.KakuteiToukiJigyoZeiGaku = CutNumeric(mhtsc06sono.KakuteiToukiJigyoZeiGaku, 100)
            mhtsc06sono.NofuJigyoZeiGaku = CutNumeric(mhtsc06sono.NofuJigyoZeiGaku, 100)
            '納期限の延長による納付事業税額の合計額 所得割
            mhtsc06sono.D1NofuJigyoZeiShotokuwariGaku = CutNumeric(mhtsc06sono.D1NofuJigyoZeiShotokuwariGaku, 100)
            '納期限の延長による納付事業税額の合計額 付加価値割
            mhtsc06sono.D1NofuJigyoZeiFukakachiGaku = CutNumeric(mhtsc06sono.D1NofuJigyoZeiFukakachiGaku, 100)
            '納期限の延長による納付事業税額の合計額 資本割
            mhtsc06sono.D1NofuJigyoZeiShihonGaku = CutNumeric(mhtsc06sono.D1NofuJigyoZeiShihonGaku, 100)
            '納期限の延長による納付事業税額の合計額 収入割
            mhtsc06sono.D1NofuJigyoZeiShunyuGaku = CutNumeric(mhtsc06sono.D1NofuJigyoZeiShunyuGaku, 100)

            '納期限の延長による納付事業税額の合計額	所得割
            mhtsc06sono.D3NofuJigyoZeiShotokuwariGaku = CutNumeric(mhtsc06sono.D3NofuJigyoZeiShotokuwariGaku, 100)
            '納期限の延長による納付事業税額の合計額	付加価値割
            mhtsc06sono.D3NofuJigyoZeiFukakachiGaku = CutNumeric(mhtsc06sono.D3NofuJigyoZeiFukakachiGaku, 100)
            '納期限の延長による納付事業税額の合計額	資本割
            mhtsc06sono.D3NofuJigyoZeiShihonGaku = CutNumeric(mhtsc06sono.D3NofuJigyoZeiShihonGaku, 100)
            '納期限の延長による納付事業税額の合計額	収入割
            mhtsc06sono.D3NofuJigyoZeiShunyuGaku = CutNumeric(mhtsc06sono.D3NofuJigyoZeiShunyuGaku, 100)

            ' These income-based amounts are cut by 100 even where they are bases. Their printing
            ' below uses the matching 2-digit adjustments.
            mhtsc06sono.ShotokuwariKazei = CutNumeric(mhtsc06sono.ShotokuwariKazei, 100)
            mhtsc06sono.ShotokuwariZeigaku = CutNumeric(mhtsc06sono.ShotokuwariZeigaku, 100)
            mhtsc06sono.ShunyuwariKazei = CutNumeric(mhtsc06sono.ShunyuwariKazei, 100)
            mhtsc06sono.ShunyuwariZeigaku = CutNumeric(mhtsc06sono.ShunyuwariZeigaku, 100)
            mhtsc06sono.TotalChihohojin = CutNumeric(mhtsc06sono.TotalChihohojin, 100)
            mhtsc06sono.SashihikiTokubetsuZeiGaku = CutNumeric(mhtsc06sono.SashihikiTokubetsuZeiGaku, 100)
            mhtsc06sono.TokiChihohojin = CutNumeric(mhtsc06sono.TokiChihohojin, 100)
            mhtsc06sono.NofusubekiTokubetsuzeigaku = CutNumeric(mhtsc06sono.NofusubekiTokubetsuzeigaku, 100)


            '法人税割
            report.Text("KazeiHojinZei", NRSetFormat(mhtsc06sono.NKazeiHojinZei, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            ' Each amount cut by 1000 above is printed with adjustment 3, and each cut by 100 with
            ' adjustment 2. Changing a cut without its print adjustment would misalign the digits.
            report.Text("BunkatsuKazeiGaku", NRSetFormat(mhtsc06sono.NBunkatsuKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            ' Only a positive rate is printed. Corporate tax rates use two decimals in 5 columns,
            ' and the business tax rates below use four decimals in 7 columns.
            If 0 < mhtsc06sono.HojinZeiwariRitsu Then
                ' Rates are never passed through CutNumeric and keep their decimals in every mode.
                report.Text("HojinZeiwariRitsu", NRSetFormat(mhtsc06sono.NHojinZeiwariRitsu, "#0.00", 5, False))
            End If
            ' This amount is not cut. It always prints in full, and zero prints as 0.
            report.Text("HojinZeiwariGaku", NRSetFormat(mhtsc06sono.NHojinZeiwariGaku, "############0", 15, True))


            report.Text("TokuteiKifuKojoGaku", NRSetFormat(mhtsc06sono.NTokuteiKifuKojoGaku, "#############", 15, True))
            report.Text("ForeignShotokuKojoGaku", NRSetFormat(mhtsc06sono.NForeignShotokuKojoGaku, "#############", 15, True))
            report.Text("ForeignHojinKojoGaku", NRSetFormat(mhtsc06sono.NForeignHojinKojoGaku, "#############", 15, True))
            '仮装経理に基づく過大申告の更正に伴う控除税額
            report.Text("KasoKeiriHojinZeiwariKojoGaku", NRSetFormat(mhtsc06sono.NKasoKeiriHojinZeiwariKojoGaku, "#############", 15, True))

            report.Text("SashihikiHojinZeiwariGaku", NRSetFormat(mhtsc06sono.NSashihikiHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            ' Read through the non-N property, while the neighbouring amounts use their N forms.
            report.Text("KakuteiToukiHojinZeiwariGaku", NRSetFormat(mhtsc06sono.KakuteiToukiHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            report.Text("SozeiHojinZeiwariKojoGaku", NRSetFormat(mhtsc06sono.NSozeiHojinZeiwariKojoGaku, "#############", 15, True))
            report.Text("NofuHojinZeiwariGaku", NRSetFormat(mhtsc06sono.NNofuHojinZeiwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '均等割
            report.Text("KintowariJimushoTsuki", NRSetFormat(mhtsc06sono.NKintowariJimushoTsuki, "##", 2, False))
            ' This is the only amount here with group separators. Its 14-character pattern sits in
            ' a 16-wide field and is not cut in OCR.
            report.Text("KintowariNenGaku", NRSetFormat(mhtsc06sono.NKintowariNenGaku, "##,###,###,###", 16, True))

            ' The per-capita amounts follow the 100-cut rule: adjustment 2 for both pattern and
            ' width.
            report.Text("KintowariNenKintowariGaku", NRSetFormat(mhtsc06sono.NKintowariNenKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("KintowariKakuteiKintowariGaku", NRSetFormat(mhtsc06sono.NKintowariKakuteiKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("KintowariNofuKintowariGaku", NRSetFormat(mhtsc06sono.NKintowariNofuKintowariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("NofuDofukenminZei", NRSetFormat(mhtsc06sono.NNofuDofukenminZei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            ' The estimated payment and the difference are not cut, so they print at full value
            ' and width 15 even in OCR.
            report.Text("MikomiNofuZei", NRSetFormat(mhtsc06sono.NMikomiNofuZei, "#############", 15, True))
            report.Text("SashihikiDofukenminZei", NRSetFormat(mhtsc06sono.NSashihikiDofukenminZei, "#############", 15, True))

            ' The special ward base is printed before the Syuto test, so it appears even when the
            ' rate and tax are suppressed.
            report.Text("TokyoSpecialKazeiGaku", NRSetFormat(mhtsc06sono.NTokyoSpecialKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            ' Syuto is "13". The rate and tax are left blank only for that prefecture code when
            ' the special ward headcount is zero. The test further down applies the same rule,
            ' written in negated form, to the other headcount.
            If Not (mhtsc06sono.TodofukenCode.Equals(Syuto) AndAlso mc.TokubetukuNinzu = 0) Then
                'ゼロの場合はブランク Ver11.18.41.11
                If mhtsc06sono.TokyoSpecialKazeiRitsu <> 0 Then
                    report.Text("TokyoSpecialKazeiRitsu", NRSetFormat(mhtsc06sono.NTokyoSpecialKazeiRitsu, "#0.00", 5, False))
                End If
                ' The tax prints with the rate inside the Syuto test but is not itself blank on
                ' zero, and the "#############" pattern decides how a zero amount shows.
                report.Text("TokyoSpecialKazeiZei", NRSetFormat(mhtsc06sono.NTokyoSpecialKazeiZei, "#############", 15, True))
            End If
            ' This base, like the one above it, prints outside the Syuto test.
            report.Text("TokyoshichosonKazeiGaku", NRSetFormat(mhtsc06sono.NTokyoshichosonKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))

            ' With the placeholder code "00", the first operand is already True, so the rate and
            ' tax print whatever the headcount is.
            If mhtsc06sono.TodofukenCode <> Syuto OrElse mc.TokubetukuIgaiNinzu <> 0 Then
                'ゼロの場合はブランク Ver11.18.41.11
                If mhtsc06sono.TokyoshichosonlKazeiRitsu <> 0 Then
                    report.Text("TokyoshichosonlKazeiRitsu", NRSetFormat(mhtsc06sono.NTokyoshichosonlKazeiRitsu, "#0.00", 5, False))
                End If
                report.Text("TokyoshichosonlKazeiZei", NRSetFormat(mhtsc06sono.NTokyoshichosonlKazeiZei, "#############", 15, True))
            End If
            ' The total income base uses the pattern that prints 0 and is not cut.
            report.Text("D1ShotokuwariSogakuKazeiGaku", NRSetFormat(mhtsc06sono.ND1ShotokuwariSogakuKazeiGaku, "############0", 15, True))



            '所得割　400万以下
            report.Text("D1Shotokuwari400UnderKazeiGaku", NRSetFormat(mhtsc06sono.ND1Shotokuwari400UnderKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            ' A nonzero rate prints, negative ones included. The reduced-rate test below prints
            ' only a positive rate.
            If Not mhtsc06sono.D1Shotokuwari400UnderZeiRitsu = 0 Then
                report.Text("D1Shotokuwari400UnderZeiRitsu", NRSetFormat(mhtsc06sono.ND1Shotokuwari400UnderZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D1Shotokuwari400UnderZeiGaku", NRSetFormat(mhtsc06sono.ND1Shotokuwari400UnderZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            '所得割　800万以下
            report.Text("D1Shotokuwari800UnderKazeiGaku", NRSetFormat(mhtsc06sono.ND1Shotokuwari800UnderKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not mhtsc06sono.D1Shotokuwari800UnderZeiRitsu = 0 Then
                report.Text("D1Shotokuwari800UnderZeiRitsu", NRSetFormat(mhtsc06sono.ND1Shotokuwari800UnderZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D1Shotokuwari800UnderZeiGaku", NRSetFormat(mhtsc06sono.ND1Shotokuwari800UnderZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            '所得割　800万超
            report.Text("D1Shotokuwari800OverKazeiGaku", NRSetFormat(mhtsc06sono.ND1Shotokuwari800OverKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not mhtsc06sono.D1Shotokuwari800OverZeiRitsu = 0 Then
                report.Text("D1Shotokuwari800OverZeiRitsu", NRSetFormat(mhtsc06sono.ND1Shotokuwari800OverZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D1Shotokuwari800OverZeiGaku", NRSetFormat(mhtsc06sono.ND1Shotokuwari800OverZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("D1ShotokuwariKazeiTotalGaku", NRSetFormat(mhtsc06sono.ND1ShotokuwariKazeiTotalGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            report.Text("D1ShotokuwariZeiTotal", NRSetFormat(mhtsc06sono.ND1ShotokuwariZeiTotal, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            ' Without restrain or a split kind of "3", the whole reduced-rate row stays empty. For
            ' example, HojinKbn "0" with a capital of 50,000,000 and split kind "1" leaves it
            ' blank.
            If restrain OrElse mc.TodofukenBunkatukbn = "3" Then

                report.Text("D1ShotokuwariKeigenKazeiGaku", NRSetFormat(mhtsc06sono.ND1ShotokuwariKeigenKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
                ' Only a strictly positive reduced rate prints, unlike the D1 rates above, which
                ' print for any nonzero value.
                If 0 < mhtsc06sono.D1ShotokuwariKeigenZeiRitsu Then
                    report.Text("D1ShotokuwariKeigenZeiRitsu", NRSetFormat(mhtsc06sono.ND1ShotokuwariKeigenZeiRitsu, "#0.0000", 7, False))
                End If
                report.Text("D1ShotokuwariKeigenZeiGaku", NRSetFormat(mhtsc06sono.ND1ShotokuwariKeigenZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            End If
            '付加価値割
            report.Text("D1FukakachiSogaku", NRSetFormat(mhtsc06sono.D1FukakachiSogaku, "#############", 15, True))
            report.Text("D1FukakachiKazeiGaku", NRSetFormat(mhtsc06sono.D1FukakachiKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not mhtsc06sono.D1FukakachiZeiRitsu = 0 Then
                report.Text("D1FukakachiZeiRitsu", NRSetFormat(mhtsc06sono.D1FukakachiZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D1FukakachiZeiGaku", NRSetFormat(mhtsc06sono.D1FukakachiZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '資本割
            report.Text("D1ShihonSogaku", NRSetFormat(mhtsc06sono.D1ShihonSogaku, "#############", 15, True))
            report.Text("D1ShihonKazeiGaku", NRSetFormat(mhtsc06sono.D1ShihonKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not mhtsc06sono.D1ShihonZeiRitsu = 0 Then
                report.Text("D1ShihonZeiRitsu", NRSetFormat(mhtsc06sono.D1ShihonZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D1ShihonZeiGaku", NRSetFormat(mhtsc06sono.D1ShihonZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            '収入割の欄は０を出力
            report.Text("D2ShunyuKazeiGaku", NRSetFormat(0D, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            ' The constant 0D bypasses CutNumeric. Only the pattern and width change between OCR
            ' and other output, so these revenue fields always carry the zero form of the current
            ' mode.
            report.Text("D2ShunyuZeiGaku", NRSetFormat(0D, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '所得割総額
            report.Text("D3ShotokuwariSogaku", NRSetFormat(mhtsc06sono.ND3ShotokuwariSogaku, "#############", 15, True))
            report.Text("D3ShotokuwariKazeiGaku", NRSetFormat(mhtsc06sono.ND3ShotokuwariKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not mhtsc06sono.D3ShotokuwariZeiRitsu = 0 Then
                report.Text("D3ShotokuwariZeiRitsu", NRSetFormat(mhtsc06sono.ND3ShotokuwariZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D3ShotokuwariZeiGaku", NRSetFormat(mhtsc06sono.ND3ShotokuwariZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '付加価値割総額
            report.Text("D3FukakachiSogaku", NRSetFormat(mhtsc06sono.D3FukakachiSogaku, "#############", 15, True))

            report.Text("D3FukakachiKazeiGaku", NRSetFormat(mhtsc06sono.D3FukakachiKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not mhtsc06sono.D3FukakachiZeiRitsu = 0 Then
                report.Text("D3FukakachiZeiRitsu", NRSetFormat(mhtsc06sono.D3FukakachiZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D3FukakachiZeiGaku", NRSetFormat(mhtsc06sono.D3FukakachiZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '資本割総額
            report.Text("D3ShihonSogaku", NRSetFormat(mhtsc06sono.D3ShihonSogaku, "#############", 15, True))
            report.Text("D3ShihonKazeiGaku", NRSetFormat(mhtsc06sono.D3ShihonKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not mhtsc06sono.D3ShihonZeiRitsu = 0 Then
                report.Text("D3ShihonZeiRitsu", NRSetFormat(mhtsc06sono.D3ShihonZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D3ShihonZeiGaku", NRSetFormat(mhtsc06sono.D3ShihonZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '収入割総額
            report.Text("D3ShunyuSogaku", NRSetFormat(mhtsc06sono.ND3ShunyuSogaku, "#############", 15, True))
            report.Text("D3ShunyuKazeiGaku", NRSetFormat(mhtsc06sono.ND3ShunyuKazeiGaku, FormatZeroHosei("#############", 3), OCRHosei(15, 3), True))
            If Not mhtsc06sono.D3ShunyuZeiRitsu = 0 Then
                report.Text("D3ShunyuZeiRitsu", NRSetFormat(mhtsc06sono.ND3ShunyuZeiRitsu, "#0.0000", 7, False))
            End If
            report.Text("D3ShunyuZeiGaku", NRSetFormat(mhtsc06sono.ND3ShunyuZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '事業税
            report.Text("JigyoZeiTotal", NRSetFormat(mhtsc06sono.NJigyoZeiTotal, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("JigyoTokuteiKifuKojoGaku", NRSetFormat(mhtsc06sono.NJigyoTokuteiKifuKojoGaku, "#############", 15, True))
            report.Text("KasoKeiriJigyoZeiKojoGaku", NRSetFormat(mhtsc06sono.NKasoKeiriJigyoZeiKojoGaku, "#############", 15, True))
            report.Text("SashihikiJigyoZeiGaku", NRSetFormat(mhtsc06sono.NSashihikiJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            report.Text("KakuteiToukiJigyoZeiGaku", NRSetFormat(mhtsc06sono.NKakuteiToukiJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            report.Text("SozeiJigyoZeiKojoGaku", NRSetFormat(mhtsc06sono.NSozeiJigyoZeiKojoGaku, "#############", 15, True))
            ' Read through the non-N property, like several other amounts in this part.
            report.Text("NofuJigyoZeiGaku", NRSetFormat(mhtsc06sono.NofuJigyoZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '所得割
            report.Text("D1NofuJigyoZeiShotokuwariGaku", NRSetFormat(mhtsc06sono.ND1NofuJigyoZeiShotokuwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '付加価値割
            report.Text("D1NofuJigyoZeiFukakachiGaku", NRSetFormat(mhtsc06sono.D1NofuJigyoZeiFukakachiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            '資本割
            report.Text("D1NofuJigyoZeiShihonGaku", NRSetFormat(mhtsc06sono.D1NofuJigyoZeiShihonGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            '収入割
            report.Text("D1NofuJigyoZeiShunyuGaku", NRSetFormat(mhtsc06sono.D1NofuJigyoZeiShunyuGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            report.Text("D3NofuJigyoZeiShotokuwariGaku", NRSetFormat(mhtsc06sono.ND3NofuJigyoZeiShotokuwariGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("D3NofuJigyoZeiFukakachiGaku", NRSetFormat(mhtsc06sono.D3NofuJigyoZeiFukakachiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("D3NofuJigyoZeiShihonGaku", NRSetFormat(mhtsc06sono.D3NofuJigyoZeiShihonGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("D3NofuJigyoZeiShunyuGaku", NRSetFormat(mhtsc06sono.ND3NofuJigyoZeiShunyuGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            report.Text("NofuJigyoZeiMikomiGaku", NRSetFormat(mhtsc06sono.NNofuJigyoZeiMikomiGaku, "#############", 15, True))
            report.Text("SashihikiJigyoZei", NRSetFormat(mhtsc06sono.NSashihikiJigyoZei, "#############", 15, True))

            '所得割
            report.Text("ShotokuwariKazei", NRSetFormat(mhtsc06sono.NShotokuwariKazei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            If Not mhtsc06sono.ShotokuwariZeiritsu = 0 Then
                ' Income rates use "##0.0", one decimal in width 5, unlike the four-decimal
                ' business tax rates.
                report.Text("ShotokuwariZeiritsu", NRSetFormat(mhtsc06sono.NShotokuwariZeiritsu, "##0.0", 5, False))
            End If
            report.Text("ShotokuwariZeigaku", NRSetFormat(mhtsc06sono.NShotokuwariZeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '収入割
            report.Text("ShunyuwariKazei-2", NRSetFormat(0D, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            ' Like the D2 revenue fields, these "-2" fields always receive the constant zero in
            ' the current mode's form.
            report.Text("ShunyuwariZeigaku-2", NRSetFormat(0D, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            ' The plain revenue fields print the row's values, which were cut by 100 in OCR.
            report.Text("ShunyuwariKazei", NRSetFormat(mhtsc06sono.NShunyuwariKazei, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            If Not mhtsc06sono.ShunyuwariZeiritsu = 0 Then
                report.Text("ShunyuwariZeiritsu", NRSetFormat(mhtsc06sono.NShunyuwariZeiritsu, "##0.0", 5, False))
            End If
            report.Text("ShunyuwariZeigaku", NRSetFormat(mhtsc06sono.NShunyuwariZeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            '地方法人特別税の計算
            report.Text("TotalChihohojin", NRSetFormat(mhtsc06sono.NTotalChihohojin, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            report.Text("KasokeiriKojogaku", NRSetFormat(mhtsc06sono.NKasokeiriKojogaku, "#############", 15, True))

            report.Text("SashihikiTokubetsuZeiGaku", NRSetFormat(mhtsc06sono.NSashihikiTokubetsuZeiGaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("TokiChihohojin", NRSetFormat(mhtsc06sono.NTokiChihohojin, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))

            report.Text("SozeiJoyakuKojogaku", NRSetFormat(mhtsc06sono.NSozeiJoyakuKojogaku, "#############", 15, True))

            report.Text("NofusubekiTokubetsuzeigaku", NRSetFormat(mhtsc06sono.NNofusubekiTokubetsuzeigaku, FormatZeroHosei("#############", 2), OCRHosei(15, 2), True))
            report.Text("MikomiNofuGaku", NRSetFormat(mhtsc06sono.NMikomiNofuGaku, "#############", 15, True))
            report.Text("Sashihiki", NRSetFormat(mhtsc06sono.NSashihiki, "#############", 15, True))
            ' Taken from the local tax master and not from the sheet row, and it always prints 0
            ' for zero.
            report.Text("HojinShotokuGaku", NRSetFormat(mc.NHojinShotokuGaku, "############0", 15, True))
            report.Text("ChoshuYuyoZeiGaku", NRSetFormat(mhtsc06sono.NChoshuYuyoZeiGaku, "#############", 15, True))

            ' This amount is also part of the no-refund test below, where only exactly 0 counts as
            ' no refund.
            report.Text("KanpuchukanNofuGaku", NRSetFormat(mhtsc06sono.NKanpuchukanNofuGaku, "#############", 15, True))

            '還付がない場合
            If mhtsc06sono.KanpuchukanNofuGaku = 0 AndAlso
            -1 < mhtsc06sono.Sashihiki AndAlso
            -1 < mhtsc06sono.SashihikiJigyoZei AndAlso
            -1 < mhtsc06sono.SashihikiDofukenminZei Then
                ' The return counts as having no refund when the interim refund is zero and none
                ' of the three differences is at or below -1. Zero and any value above -1 pass.
                chukanfuSansyoBashoFlgKKB = True
            End If
            ' Bank details print when the local tax master always asks for them, or whenever a
            ' refund exists.
            If mc.KampuKinyuOutputKbn OrElse Not chukanfuSansyoBashoFlgKKB Then

                ' On e-Tax the bank and branch names always go to the "-F" fields and the account
                ' number to "-S", without any byte test.
                If ReportCommonInfo.Instance.Etax Then  'e-Tax帳票出力
                    If mhtsc06sono.KampuKinyuBankNameKbn = False Then
                        report.Text("WA-C000-000-G-NAME-F", mc.KampuKinyuBankName)
                    Else
                        report.Text("WA-C000-000-G-NAME-F", mhtsc06sono.KampuKinyuBankName)
                    End If
                    If mhtsc06sono.KampuKinyuShitenNameKbn = False Then
                        report.Text("WA-C000-000-G-SHITEN-F", mc.KampuKinyuShitenName)
                    Else
                        report.Text("WA-C000-000-G-SHITEN-F", mhtsc06sono.KampuKinyuShitenName)
                    End If
                    If mhtsc06sono.KampuKinyuKozaNumberKbn = False Then
                        report.Text("WA-C000-000-G-KOZA-S", mc.KampuKinyuKozaNumber)
                    Else
                        report.Text("WA-C000-000-G-KOZA-S", mhtsc06sono.KampuKinyuKozaNumber)
                    End If
                Else
                    'e-Tax以外の帳票出力
                    If ocrDHFlg OrElse encode.GetByteCount(If(mhtsc06sono.KampuKinyuBankNameKbn, mhtsc06sono.KampuKinyuBankName, mc.KampuKinyuBankName)) <= 14 Then
                        ' In OCR the normal field is always used. Otherwise the limit is 14 bytes,
                        ' 7 full-width characters, and the same Kbn picks the value that is
                        ' measured and the one printed. A name of 8 full-width characters (16
                        ' bytes) goes to "-F".
                        If mhtsc06sono.KampuKinyuBankNameKbn = False Then
                            report.Text("WA-C000-000-G-NAME", mc.KampuKinyuBankName)
                        Else
                            report.Text("WA-C000-000-G-NAME", mhtsc06sono.KampuKinyuBankName)
                        End If
                    Else
                        If mhtsc06sono.KampuKinyuBankNameKbn = False Then
                            report.Text("WA-C000-000-G-NAME-F", mc.KampuKinyuBankName)
                        Else
                            report.Text("WA-C000-000-G-NAME-F", mhtsc06sono.KampuKinyuBankName)
                        End If
                    End If
                    If ocrDHFlg OrElse encode.GetByteCount(If(mhtsc06sono.KampuKinyuShitenNameKbn, mhtsc06sono.KampuKinyuShitenName, mc.KampuKinyuShitenName)) <= 14 Then
                        ' The branch name follows the same rules as the bank name: OCR or 14 bytes
                        ' or less uses the normal field, and anything else uses "-F".
                        If mhtsc06sono.KampuKinyuShitenNameKbn = False Then
                            report.Text("WA-C000-000-G-SHITEN", mc.KampuKinyuShitenName)
                        Else
                            report.Text("WA-C000-000-G-SHITEN", mhtsc06sono.KampuKinyuShitenName)
                        End If
                    Else
                        If mhtsc06sono.KampuKinyuShitenNameKbn = False Then
                            report.Text("WA-C000-000-G-SHITEN-F", mc.KampuKinyuShitenName)
                        Else
                            report.Text("WA-C000-000-G-SHITEN-F", mhtsc06sono.KampuKinyuShitenName)
                        End If
                    End If

                    ' This 10-byte test is not bypassed by OCR. The value is measured after RTrim
                    ' but printed as stored, through the N property for the master and the plain
                    ' property for the sheet.
                    If mhtsc06sono.KampuKinyuKozaNumberKbn = False Then
                        ' Trailing blanks are trimmed before the 10-byte test, and longer numbers
                        ' use the "-S" field.
                        If (encode.GetByteCount(RTrim(mc.KampuKinyuKozaNumber))) <= 10 Then
                            report.Text("WA-C000-000-G-KOZA", mc.NKampuKinyuKozaNumber)
                        Else
                            report.Text("WA-C000-000-G-KOZA-S", mc.NKampuKinyuKozaNumber)
                        End If
                    Else
                        If (encode.GetByteCount(RTrim(mhtsc06sono.KampuKinyuKozaNumber))) <= 10 Then
                            report.Text("WA-C000-000-G-KOZA", mhtsc06sono.KampuKinyuKozaNumber)
                        Else
                            report.Text("WA-C000-000-G-KOZA-S", mhtsc06sono.KampuKinyuKozaNumber)
                        End If
                    End If

                End If

                ' The circles are chosen from the same source as the printed account type text, so
                ' the mark and the text never disagree about where they come from.
                If mhtsc06sono.KampuKinyuYokinNameKbn = False Then
                    ' Only exactly 普通 or 当座, after trimming, marks a circle. Anything else, empty
                    ' included, leaves both unmarked, while the text itself still prints.
                    If Trim(mc.KampuKinyuYokinName).Equals("普通") Then
                        report.Visible("CIRCLE-KOUZA-01", True)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    ElseIf Trim(mc.KampuKinyuYokinName).Equals("当座") Then
                        report.Visible("CIRCLE-KOUZA-01", False)
                        report.Visible("CIRCLE-KOUZA-02", True)
                    Else
                        report.Visible("CIRCLE-KOUZA-01", False)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    End If
                Else
                    If Trim(mhtsc06sono.KampuKinyuYokinName).Equals("普通") Then
                        report.Visible("CIRCLE-KOUZA-01", True)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    ElseIf Trim(mhtsc06sono.KampuKinyuYokinName).Equals("当座") Then
                        report.Visible("CIRCLE-KOUZA-01", False)
                        report.Visible("CIRCLE-KOUZA-02", True)
                    Else
                        report.Visible("CIRCLE-KOUZA-01", False)
                        report.Visible("CIRCLE-KOUZA-02", False)
                    End If
                End If


                ' The account type text prints within the bank block whether or not it matched one
                ' of the two circles.
                If mhtsc06sono.KampuKinyuYokinNameKbn = False Then
                    report.Text("WA-C000-000-G-YOKIN", mc.KampuKinyuYokinName)
                Else
                    report.Text("WA-C000-000-G-YOKIN", mhtsc06sono.KampuKinyuYokinName)
                End If

            Else
                ' With OCR, and no bank block, the circles are not touched here.
                If Not ocrDHFlg Then
                    ' Outside OCR both account type circles are hidden explicitly when the bank
                    ' block is skipped.
                    report.Visible("CIRCLE-KOUZA-01", False)
                    report.Visible("CIRCLE-KOUZA-02", False)
                End If
            End If


            ' The same zero rule applies as for KimatsuShihonto: blank when mk.Shihonkin is 0,
            ' otherwise 0 is printed.
            If mk.Shihonkin = 0 Then
                ' Both branches read the N property and differ only in the pattern, so zero is
                ' blank only when the client has no capital.
                report.Text("WA-B000-000-SHIHON-ETC", NRSetFormat(md.NShihonSashihikiTsumitate, "#############", 15, True))
            Else
                report.Text("WA-B000-000-SHIHON-ETC", NRSetFormat(md.NShihonSashihikiTsumitate, "############0", 15, True))

            End If

            ' For HojinKbn "4" a zero amount stays blank; for every other kind 0 is printed.
            If mhts.HojinKbn.Equals("4") Then
                ' Both patterns are 11 characters in a 16-wide field, and only the final "0"
                ' differs.
                report.Text("WA-C000-000-HJ-KAKUTEI", NRSetFormat(mc.NTokiKakuteiGaku, "###########", 16, True))
            Else
                report.Text("WA-C000-000-HJ-KAKUTEI", NRSetFormat(mc.NTokiKakuteiGaku, "##########0", 16, True))
            End If

            '決算確定の日
            report.Text("WA-B000-000-KGG", CreateDateStringYmd(mb010.NKessanKakuteiDate, "g"))
            ' Dates from mb010 are split into era, year, month and day, each through
            ' CreateDateStringYmd with one part letter.
            report.Text("WA-B000-000-KYY", CreateDateStringYmd(mb010.NKessanKakuteiDate, "y"))
            report.Text("WA-B000-000-KMM", CreateDateStringYmd(mb010.NKessanKakuteiDate, "m"))
            report.Text("WA-B000-000-KDD", CreateDateStringYmd(mb010.NKessanKakuteiDate, "d"))

            '解散日
            report.Text("KaisaniDate-Era", CreateDateStringYmd(mb010.NKaisaniDate, "g"))
            report.Text("KaisaniDate-Year", CreateDateStringYmd(mb010.NKaisaniDate, "y"))
            report.Text("KaisanDate-Month", CreateDateStringYmd(mb010.NKaisaniDate, "m"))
            report.Text("KaisanDate-Day", CreateDateStringYmd(mb010.NKaisaniDate, "d"))

            '残余財産最終分配年月日
            report.Text("ZanyoZaisamBumpaiDate-Era", CreateDateStringYmd(mb010.NZanyoZaisamBumpaiDate, "g"))
            report.Text("ZanyoZaisamBumpaiDate-Year", CreateDateStringYmd(mb010.NZanyoZaisamBumpaiDate, "y"))
            report.Text("ZanyoZaisamBumpaiDate-Month", CreateDateStringYmd(mb010.NZanyoZaisamBumpaiDate, "m"))
            report.Text("ZanyoZaisamBumpaiDate-Day", CreateDateStringYmd(mb010.NZanyoZaisamBumpaiDate, "d"))

            '申告期限の延長
            If mc.ShinkokuEnchoJigyoKbn Then
                ' Each yes/no item shows exactly one of its two circles: 01 for True and 02 for
                ' False.
                report.Visible("CIRCLE-ENTYOU-Z-01", True)
                report.Visible("CIRCLE-ENTYOU-Z-02", False)
            Else
                report.Visible("CIRCLE-ENTYOU-Z-01", False)
                report.Visible("CIRCLE-ENTYOU-Z-02", True)
            End If
            If mc.ShinkokuEnchoHojinKbn Then
                report.Visible("CIRCLE-ENTYOU-H-01", True)
                report.Visible("CIRCLE-ENTYOU-H-02", False)
            Else
                report.Visible("CIRCLE-ENTYOU-H-01", False)
                report.Visible("CIRCLE-ENTYOU-H-02", True)
            End If


            ' The return type circle comes from the client master and not from this sheet's row.
            If mk.AoiroShinkokuKbn Then
                report.Visible("CIRCLE-SYURUI-01", True)
                report.Visible("CIRCLE-SYURUI-02", False)
            Else
                report.Visible("CIRCLE-SYURUI-01", False)
                report.Visible("CIRCLE-SYURUI-02", True)
            End If


            ' The interim calculation period is filled only for interim returns, and its eras come
            ' from GetEra with UserContext and not from the "g" part.
            If mhts.ShinkokuKbn.Equals("2") Then
                report.Text("WA-B000-000-C-ZGG", GetEra(mhts.NChukanCalcDateFrom, UserContext))
                report.Text("WA-B000-000-C-ZYY", CreateDateStringYmd(mhts.NChukanCalcDateFrom, "y"))
                report.Text("WA-B000-000-C-ZMM", CreateDateStringYmd(mhts.NChukanCalcDateFrom, "m"))
                report.Text("WA-B000-000-C-ZDD", CreateDateStringYmd(mhts.NChukanCalcDateFrom, "d"))

                report.Text("WA-B000-000-C-IGG", GetEra(mhts.NChukanCalcDateTo, UserContext))
                report.Text("WA-B000-000-C-IYY", CreateDateStringYmd(mhts.NChukanCalcDateTo, "y"))
                report.Text("WA-B000-000-C-IMM", CreateDateStringYmd(mhts.NChukanCalcDateTo, "m"))
                report.Text("WA-B000-000-C-IDD", CreateDateStringYmd(mhts.NChukanCalcDateTo, "d"))

            End If

            '要否
            If mhts.SeisanHojinKbn.Equals("1") OrElse mhts.SeisanHojinKbn.Equals("2") Then
                ' Liquidation kinds "1" and "2" always give the 02 circle. A kind other than "0",
                ' "1" or "2" leaves the flag at its default False and also gives 02.
                groupC06sonotasettei = False
            ElseIf mhts.SeisanHojinKbn.Equals("0") Then
                '確定申告で資本金が1億円超の普通法人の場合
                If mhts.ShinkokuKbn.Equals("0") OrElse mhts.ShinkokuKbn.Equals("1") Then
                    ' For example, a final return for HojinKbn "0" with a capital of 150,000,000
                    ' sets the flag True, and the revenue and interim checks below are skipped.
                    If mhts.HojinKbn.Equals("0") AndAlso mhts.FutsuHojinIppanShadanKbn = False Then
                        If 100000000 < mk.Shihonkin Then
                            groupC06sonotasettei = True
                        End If
                    End If
                End If
                If Not groupC06sonotasettei Then
                    Dim groupC06sonotasetteiA As Boolean = False
                    If mhts.ShinkokuKbn.Equals("0") OrElse mhts.ShinkokuKbn.Equals("1") Then '確定・修正
                        ' Any nonzero revenue counts, negative values included, but only on final
                        ' or amended returns.
                        If Not mc.ShunyuGaku = 0 Then
                            groupC06sonotasetteiA = True
                        End If
                    End If
                    ' YokukiChukanShinkokuKbn counts for every return kind, interim returns
                    ' included.
                    groupC06sonotasettei = groupC06sonotasetteiA OrElse mc.YokukiChukanShinkokuKbn
                End If

            End If
            ' After this point the flag holds either the large-capital result or the revenue and
            ' interim result.
            If groupC06sonotasettei Then
                report.Visible("CIRCLE-YOUHI-01", True)
                report.Visible("CIRCLE-YOUHI-02", False)
            Else
                report.Visible("CIRCLE-YOUHI-01", False)
                report.Visible("CIRCLE-YOUHI-02", True)

            End If

            '国外関連者
            If mc.KokugaiKanrenshaKbn Then

                ' The foreign related party circles come from the local tax master only.
                report.Visible("CIRCLE-KOKUGAI-01", True)
                report.Visible("CIRCLE-KOKUGAI-02", False)

            Else
                report.Visible("CIRCLE-KOKUGAI-01", False)
                report.Visible("CIRCLE-KOKUGAI-02", True)

            End If


            '事務所名称
            jimushoName = ""
            ' The name is resolved even when it is not printed, because the empty check for the
            ' tax advisor field depends on it.
            If mhtsc06sono.HtsJimushoNameKbn = False Then
                ' With Kbn False the name comes from the client utility for the current
                ' UserContext, which EditDataSetC06sono2 may have replaced for OCR.
                jimushoName = FwkKomonsakiUtil.GetKomonsakiJimushoName(UserContext)
            Else
                jimushoName = mhtsc06sono.HtsJimushoName
            End If

            If printJimushoName Then
                If ocrDHFlg = False Then
                    ' VerticalReplace applies to the vertical non-OCR layout only.
                    jimushoName = VerticalReplace(jimushoName)
                End If
                ' The name prints without a byte test and in a single field.
                report.Text("JimushoName", jimushoName)
            End If


            '関与税理士名称
            printKanyoZeirishi = ""
            If mhtsc06sono.KanyoZeirishiNameKbn = False Then
                ' The advisor name is resolved before kanyoZeirishi is tested, but it is used only
                ' on the paper path.
                printKanyoZeirishi = FwkKomonsakiUtil.GetKomonsakiZeirishiName(UserContext)
            Else
                printKanyoZeirishi = mhtsc06sono.KanyoZeirishiName
            End If

            If kanyoZeirishi Then
                ' e-Tax takes the name from GetKomonsakiDssZeirishiName, so neither the sheet's
                ' KanyoZeirishiName nor the name resolved above is used there.
                If ReportCommonInfo.Instance.Etax Then
                    report.Text("DEN-ZEIRISHIMEI", FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(UserContext))
                Else
                    If ocrDHFlg = False Then
                        ' VerticalReplace swaps one character for one, so an empty or non-empty
                        ' name stays so, and the jimushoName test below still works after it.
                        printKanyoZeirishi = VerticalReplace(printKanyoZeirishi)
                        '事務所名称が空白の場合
                        If jimushoName = "" Then
                            ' With no office name, the advisor name goes to WA-ZEIRISHIMEI-01 in
                            ' place of KanyoZeirishiName.
                            report.Text("WA-ZEIRISHIMEI-01", printKanyoZeirishi)
                        Else
                            report.Text("KanyoZeirishiName", printKanyoZeirishi)
                        End If
                    Else
                        Dim encWork As Encoding = Encoding.GetEncoding("Shift_JIS")
                        Dim byteCount As Integer
                        ' The OCR path measures the name without VerticalReplace, so the bytes
                        ' counted are those printed.
                        byteCount = encWork.GetByteCount(printKanyoZeirishi)
                        '事務所名称が空白の場合
                        If jimushoName = "" Then
                            ' 26 bytes is 13 full-width characters, and longer names use the "-S"
                            ' field.
                            If byteCount <= 26 Then
                                ' For example, a name of 14 full-width characters counts 28 bytes
                                ' and goes to "-S".
                                report.Text("WA-ZEIRISHIMEI-01", printKanyoZeirishi)
                            Else
                                report.Text("WA-ZEIRISHIMEI-01-S", printKanyoZeirishi)
                            End If
                        Else
                            If byteCount <= 26 Then
                                report.Text("KanyoZeirishiName", printKanyoZeirishi)
                            Else
                                report.Text("KanyoZeirishiName-S", printKanyoZeirishi)
                            End If
                        End If
                    End If

                End If
            End If

            '関与税理士電話番号
            If ReportCommonInfo.Instance.Etax Then   'e-Tax帳票出力
                If mhtsc06sono.KanyoZeirishiTelKbn = False Then
                    ' The e-Tax phone prints whatever kanyoZeirishiTel holds, so a hidden phone
                    ' setting affects paper output only.
                    tel = FormatTel(mk.KanyoZeirishiTel)
                Else
                    tel = FormatTel(mhtsc06sono.KanyoZeirishiTel)
                End If
                ' e-Tax receives only the joined, padded form, without the three separate parts.
                report.Text("WA-TEL", MidB(tel, 1, 5).PadLeft(5) & "-" & MidB(tel, 6, 4).PadLeft(4) & "-" & MidB(tel, 10, 4).PadLeft(4))
            Else
                If kanyoZeirishiTel Then
                    If mhtsc06sono.KanyoZeirishiTelKbn = False Then
                        tel = FormatTel(mk.KanyoZeirishiTel)
                    Else
                        tel = FormatTel(mhtsc06sono.KanyoZeirishiTel)
                    End If
                    ' Paper forms receive the joined number and also its three parts separately,
                    ' cut by the same byte slices as the head office phone.
                    report.Text("WA-TEL", MidB(tel, 1, 5).PadLeft(5) & "-" & MidB(tel, 6, 4).PadLeft(4) & "-" & MidB(tel, 10, 4).PadLeft(4))
                    ' The parts are sliced without padding, while the joined number above pads
                    ' each part.
                    report.Text("WA-TEL1", MidB(tel, 1, 5))
                    report.Text("WA-TEL2", MidB(tel, 6, 4))
                    report.Text("WA-TEL3", MidB(tel, 10, 4))
                    ' The literal "()" is written to its own field beside the split number.
                    report.Text("WA-TEL-KAKKO", "()")
                End If
            End If

            If ReportCommonInfo.Instance.Etax Then   'e-Tax帳票出力
                '事業年度（西暦）
                report.Text("DEN-SEIREKI-ZGYMD", NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2, False))
                report.Text("DEN-SEIREKI-IGYMD", NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2, False) & NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2, False))
                ' Code and name come from the sheet row. For the placeholder row the code is "00".
                report.Text("DEN-ZEI-TODOFUKEN-CD", mhtsc06sono.TodofukenCode)
                report.Text("DEN-ZEI-TODOFUKEN-NM", mhtsc06sono.TodofukenName)

                Dim seirekiKiso As Date
                If mhts.ShinkokuKbn.Equals("1") Then
                    ' Only when all four parts are present; otherwise the base date field stays
                    ' blank.
                    If Not IsDBNull(mc.NShinkokuKisoEra) AndAlso _
                       Not IsDBNull(mc.NShinkokuKisoYear) AndAlso _
                       Not IsDBNull(mc.NShinkokuKisoMonth) AndAlso _
                       Not IsDBNull(mc.NShinkokuKisoDay) Then
                        ' The era goes through NullReplace.NInt, while year, month and day are
                        ' read through their plain properties. The IsDBNull checks on the N forms
                        ' guard all four.
                        seirekiKiso = ConvertToChristianEra(NullReplace.NInt(mc.NShinkokuKisoEra), mc.ShinkokuKisoYear, mc.ShinkokuKisoMonth, mc.ShinkokuKisoDay)
                        report.Text("DEN-SEIREKI-KISO-GYMD", NRSetFormat(seirekiKiso.Year, "####", 4, False) & NRSetFormat(seirekiKiso.Month, "00", 2, False) & NRSetFormat(seirekiKiso.Day, "00", 2, False))  '和暦→西暦
                    End If
                End If
            End If

        End Sub

        ''' <summary>
        ''' 帳票種類・法人番号・提出日・提出先の出力
        ''' </summary>
        ''' <param name="outputRow"></param>
        ''' <param name="report">帳票オープン中のEngineBaseオブジェクト</param>
        ''' <param name="info">出力対象とDataSetのタプル（DataSetは１伝票分、１種類のデータ）</param>
        ''' <param name="customInfo">OCR印刷設定</param>
        ''' <remarks></remarks>
        Private Sub EditDataSetC06sono2Shinkoku(ByVal outputRow As Integer, _
                                        ByVal report As EngineBase, ByVal info As OutputInfoItem, _
                                        ByVal customInfo As HtsReportDataHolderData)
            ' Prints the copy label, numbers, submission date and destination. On e-Tax it may
            ' fill empty destination codes into the row.
            Dim Shinkokuhitukiflg As Boolean = False
            ' Any report kind not listed prints 提出用写.
            Select Case info.ReportSyurui
                ' The purpose label goes to one field for every kind, and e-Tax and paper behave
                ' the same here.
                Case ReportSyurui.Teishutsu
                    report.Text("WR-YOUTO", "提出用")
                Case ReportSyurui.Jimusho
                    report.Text("WR-YOUTO", "事務所控用")
                Case ReportSyurui.Hikae
                    report.Text("WR-YOUTO", "控用")
                Case Else
                    report.Text("WR-YOUTO", "提出用写")
            End Select

            ' m and m2 both refer to the row at outputRow.
            Dim m As HtsC06Sono2Data.M_HtsC06Sono2Row = c06sono2.M_HtsC06Sono2.Item(outputRow)

            ' The corporate number and the return kind both come from the sheet row and print in
            ' every mode.
            report.Text("WA-C060-000-Z-HOZIN-BAN", m.NHojinNumber)

            report.Text("WA-C060-000-Z-SHINKOKU", m.NShinokuKbn)

            ' Only the local reference is cleared; the row stays in c06sono2.
            m = Nothing

            ' Without customize info none of the submission date fields are written.
            If Not customInfo Is Nothing Then
                '提出年月日
                If String.IsNullOrEmpty(customInfo.TeishutsuEra) Then
                    ' An era that is Nothing or empty falls back to GetDefaultTeishutsuEra. Any
                    ' other text prints as given.
                    report.Text("WA-B000-000-TGG", GetDefaultTeishutsuEra)
                Else
                    report.Text("WA-B000-000-TGG", customInfo.TeishutsuEra)
                End If
                If 0 < customInfo.TeishutsuYear Then
                    ' Year 1 of an era prints as 元. A year, month or day of zero or less leaves
                    ' its field blank.
                    If customInfo.TeishutsuYear = 1 Then
                        report.Text("WA-B000-000-TYY", "元")
                    Else
                        ' Years 2 and above are formatted with "##" into a width of 2.
                        report.Text("WA-B000-000-TYY", RSetFormat(customInfo.TeishutsuYear, "##", 2))
                    End If
                End If
                If 0 < customInfo.TeishutsuMonth Then
                    report.Text("WA-B000-000-TMM", RSetFormat(customInfo.TeishutsuMonth, "##", 2))
                End If
                If 0 < customInfo.TeishutsuDay Then
                    report.Text("WA-B000-000-TDD", RSetFormat(customInfo.TeishutsuDay, "##", 2))
                End If
            End If


            ' The row is read again through m2 because m was set to Nothing above.
            Dim m2 As HtsC06Sono2Data.M_HtsC06Sono2Row = c06sono2.M_HtsC06Sono2.Item(outputRow)

            ' The destination tax office name prints on every path, before the e-Tax lookup.
            report.Text("WA-C060-000-ZEI-MEI", m2.NTeishutsuKenzeiName)

            'Ver11.15 電子管理番号、自動入力に対応
            If ReportCommonInfo.Instance.Etax Then
                ' Starts as Nothing so the Finally can tell whether the lookup returned a DataSet.
                Dim ds As DataSet = Nothing

                Try
                    ' The lookup gets the two e-Tax datasets, ZeimokuKbn and the row's prefecture
                    ' code. It reads table 0 of the result.
                    ds = GetOneEltaxTeishutsusaki(seimokuData, kanriData, ZeimokuKbn, m2.TodofukenCode)
                    ' A code is filled only when the row holds an empty string and exactly one
                    ' candidate is found; none or several leave it as it is. The value is written
                    ' into the row in c06sono2, so it is also what prints below.
                    If m2.EltaxChihoKokyoCode.Equals(String.Empty) AndAlso ds.Tables(0).Rows.Count = 1 Then
                        ' Only the "Code" column fills the local body code, and only the
                        ' "NarrowCode" column fills the tax office code below.
                        m2.NEltaxChihoKokyoCode = ds.Tables(0).Rows(0)("Code")
                    End If
                    If m2.EltaxZeimuJimushoCode.Equals(String.Empty) AndAlso ds.Tables(0).Rows.Count = 1 Then
                        m2.NEltaxZeimuJimushoCode = ds.Tables(0).Rows(0)("NarrowCode")
                    End If
                Finally
                    ' The lookup result is released even if the lookup or the fill throws.
                    If Not ds Is Nothing Then ds.Dispose()
                End Try

            End If

            ' Both codes print on every path. Off e-Tax they print as stored, with nothing filled
            ' in.
            report.Text("EltaxChihoKokyoCode", m2.EltaxChihoKokyoCode)
            report.Text("EltaxZeimuJimushoCode", m2.EltaxZeimuJimushoCode)

            ' As with m, only the reference is dropped.
            m2 = Nothing
        End Sub


#End Region

        ''' <summary>
        ''' Only OCR output drops the lower digits; otherwise the value comes back unchanged. Fix
        ''' truncates toward zero. With cut 1000, an amount of 123,456 becomes 123; with cut 100,
        ''' -1,550 becomes -15. Zero is returned as it is.
        ''' </summary>
        Private Function CutNumeric(objNumeric As Decimal, cut As Integer) As Decimal

            ' Values are divided as Decimal and then truncated. Only 100 and 1000 are passed here.
            ' Outside OCR the value returns untouched, whatever cut is.
            If ocrDHFlg AndAlso Not objNumeric = 0 Then
                objNumeric = Fix(objNumeric / cut)
            End If

            Return objNumeric

        End Function


        ''' <summary>
        ''' In OCR the column shrinks by the digits CutNumeric removed: OCRHosei(15, 3) gives 12 and
        ''' OCRHosei(15, 2) gives 13. Otherwise the full width of 15 is kept.
        ''' </summary>
        Private Function OCRHosei(base As Integer, hosei As Integer) As Integer
            '補正が必要
            If ocrDHFlg Then
                ' The width shrinks by the same count as the digits CutNumeric removed, so callers
                ' pass 3 with the 1000 cut and 2 with the 100 cut.
                Return base - hosei
            Else
                Return base
            End If
        End Function


        ''' <summary>
        ''' Outside OCR the amounts keep their full value, and the last zeroCount positions are
        ''' forced to print as digits. With "#############" (13 characters) and zeroCount 3, three
        ''' '#' are removed and '0' is padded back, which gives "##########000". In OCR the pattern
        ''' is returned unchanged, because CutNumeric has already dropped those digits.
        ''' </summary>
        Private Function FormatZeroHosei(format As String, zeroCount As Integer) As String
            If Not ocrDHFlg Then
                Dim length As Integer = format.Length
                ' With zeroCount 2 the 13-character pattern becomes "###########00". The length
                ' stays 13, and zeroCount must not exceed the pattern length.
                Return format.Remove(length - zeroCount, zeroCount).PadRight(length, "0"c)
            Else
                ' In OCR the pattern is returned unchanged, and only OCRHosei narrows the field.
                Return format
            End If
        End Function

        ''' <summary>
        ''' Applied only on non-OCR paper output, to the office and advisor names. Each character is
        ''' swapped for one other.
        ''' </summary>
        Private Function VerticalReplace(exception As String) As String
            ' 縦書き出力用に長音・括弧を置換
            exception = Replace(exception, "ー", "｜")
            ' Full-width and half-width parentheses map to the same two symbols. A half-width
            ' parenthesis becomes a 2-byte Shift_JIS character, but no byte test follows this
            ' call.
            exception = Replace(exception, "（", "∧")
            exception = Replace(exception, "）", "∨")
            exception = Replace(exception, ")", "∨")
            exception = Replace(exception, "(", "∧")

            Return exception
        End Function

    End Class
End Namespace
