' Loads, in one batched query per call, the tables that the print output reads for the JimushoID
' and NaibuID held in the user context. Each public method fills a list of IHtsDac objects, asks
' each one for its SelectSQL text and TypeDataSetId, and passes them all to the inherited
' ExecBatchSelect with the same two parameters. SelectGroupData then merges each result table into
' the matching typed data set of an HtsIkkatsuPrintOutData. SelectData instead names each result
' table through a lookup that AddBatchSelectList fills in step with its DAC list, and hands the
' whole DataSet to the report data. Both methods turn any failure into a Pap05DBException.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 一括出力用Dacクラス
    ''' </summary>
    <ClassVersionAttribute("11.4.6")> _
    Public Class HtsIkkatsuPrintOutDac
        Inherits DacBase


        ''' <summary>
        ''' Fills an HtsIkkatsuPrintOutData from one batch run. Every DAC in the list gives one
        ''' statement, and the result table of that statement is merged into the data set that
        ''' returnData.FindDataset returns for the same TypeDataSetId. Rows are matched to targets
        ''' by id and not by position, so the order of the Add calls below does not decide where
        ''' rows land. A new entry only works if HtsIkkatsuPrintOutData can find a data set for its
        ''' id.
        ''' </summary>
        Public Function SelectGroupData(ByVal userContext As UserContextData) As HtsIkkatsuPrintOutData

            ' The Try also covers building the DAC list and calling SelectSQL. A failure while
            ' constructing any DAC or generating its SQL is therefore reported as the same
            ' Pap05DBException as a database error.
            Try

                ' The result object is created before the query, so its typed data sets already
                ' exist when the merge loop looks them up. Rows reach it only in that final loop,
                ' so if anything throws, no partly filled object is returned.
                Dim returnData As New HtsIkkatsuPrintOutData
                'SQL実行用データモデル（DacBase.DacBaseSQLListクラスの配列）
                Dim dataSetIdList As List(Of IHtsDac) = New List(Of IHtsDac)(128)

                'マスタテーブル用
                dataSetIdList.Add(New CmmKomonsakiInfoDac)
                ' This list only records which DACs take part. Each entry later yields exactly one
                ' statement in the batch and one merged table, so adding or removing an Add line
                ' is all it takes to include or drop a table in this method.
                dataSetIdList.Add(New CmmJimushoInfoDac)
                dataSetIdList.Add(New HtsB010CommonDac)
                dataSetIdList.Add(New HtsB02Dac)

                dataSetIdList.Add(New HtsB05x01fDac)   '別表4付表

                '別表5(-)
                dataSetIdList.Add(New HtsB06x01Dac)
                dataSetIdList.Add(New HtsB06x02Dac)
                dataSetIdList.Add(New HtsB06x02x02Dac)
                dataSetIdList.Add(New HtsB06x03Dac)
                dataSetIdList.Add(New HtsB06x03fx01Dac)    '別表7付表1
                dataSetIdList.Add(New HtsB06x04Dac)
                dataSetIdList.Add(New HtsB06x09Dac)
                dataSetIdList.Add(New HtsB06x12Dac)
                dataSetIdList.Add(New HtsB06x15Dac)
                dataSetIdList.Add(New HtsB06x15MeisaiDac)
                dataSetIdList.Add(New HtsB06x23Dac)
                dataSetIdList.Add(New HtsB06x23MeisaiDac)
                dataSetIdList.Add(New HtsB06x24Dac)
                dataSetIdList.Add(New HtsB06x24f1Dac)    '別表10付表1
                dataSetIdList.Add(New HtsB06x24f1MeisaiDac)
                ' Entries marked スコープ外 are queried and merged exactly like every other entry. The
                ' marker has no effect on what this method does.
                dataSetIdList.Add(New HtsTokubetsuKojoMeisaiDac)    'スコープ外

                dataSetIdList.Add(New HtsChokaKoseigakuMeisaiDac)   'スコープ外

                dataSetIdList.Add(New HtsB07x01Dac)      '別表６
                dataSetIdList.Add(New HtsB07x03Dac)      '別表６付表
                dataSetIdList.Add(New HtsB07x04Dac)      '別表６付表2

                dataSetIdList.Add(New HtsB08x01Dac)    '別表7

                '別表8(-)
                dataSetIdList.Add(New HtsB10x08Dac)    '別表8-4
                dataSetIdList.Add(New HtsB10x08MeisaiDac)

                '別表10(-)
                dataSetIdList.Add(New HtsB11x01Dac)    '別表10
                dataSetIdList.Add(New HtsB11x01x02Dac)    '別表10（2）
                dataSetIdList.Add(New HtsB11x02Dac)    '別表11

                '別表12(-)
                dataSetIdList.Add(New HtsB14x02Dac)    '別表12付表２
                dataSetIdList.Add(New HtsB14x06Dac)    '別表12付表6
                dataSetIdList.Add(New HtsB14x09Dac)    '別表12付表9
                dataSetIdList.Add(New HtsB15Dac)               '別表13

                '別表14(-)
                dataSetIdList.Add(New HtsB16x01Dac)    '別表14（2）
                dataSetIdList.Add(New HtsB16x02Dac)    '別表14（3）
                dataSetIdList.Add(New HtsB16x04Dac)    '別表14（5）
                dataSetIdList.Add(New HtsB16x06Dac)    '別表14（7）
                dataSetIdList.Add(New HtsB16x07Dac)    '別表14（8）
                dataSetIdList.Add(New HtsB16x08Dac)    '別表14（9）
                dataSetIdList.Add(New HtsB16x10Dac)    '別表14（11）
                dataSetIdList.Add(New HtsB16x10MeisaiDac)

                ' These DACs run in the same batch as the schedule DACs, so their rows come from
                ' the same execution and the same JimushoID and NaibuID values.
                dataSetIdList.Add(New HtsBasicInfoDac)
                dataSetIdList.Add(New HtsWordProcessorOutputInfoDac)

                dataSetIdList.Add(New HtsWB06x05x02Dac)    '別表５(一)付表５(2)
                dataSetIdList.Add(New HtsWB06x22Dac)       '別表5付表17

                dataSetIdList.Add(New HtsWB08x02Dac) '別表７（3）
                dataSetIdList.Add(New HtsWB09x01Dac)                           '別表8-2
                dataSetIdList.Add(New HtsWB09x02Dac)                           '別表8-4
                dataSetIdList.Add(New HtsWB10x06Dac)         '別表９
                dataSetIdList.Add(New HtsWB12x13Dac)    '別表11

                dataSetIdList.Add(New HtsWB13x01Dac)    '別表13（13-1）
                dataSetIdList.Add(New HtsWB13x02Dac)    '別表13（13-2）
                dataSetIdList.Add(New HtsWB13x03Dac)    '別表13（13-3）
                dataSetIdList.Add(New HtsWB13x04Dac)    '別表13（13-4）
                dataSetIdList.Add(New HtsWB13x05Dac)    '別表13（13-5）

                dataSetIdList.Add(New HtsWB16x09Dac)    '別表14（9）付表7
                dataSetIdList.Add(New HtsWB17x04Dac)    '別表15（17-4）

                '別表18(-)
                dataSetIdList.Add(New HtsC06Dac)
                dataSetIdList.Add(New HtsC06Sono2Dac)
                dataSetIdList.Add(New HtsC06x02x05Dac)
                dataSetIdList.Add(New HtsC06x04x03Dac)
                dataSetIdList.Add(New HtsC06x05Dac)
                dataSetIdList.Add(New HtsC06x05x02Dac)
                dataSetIdList.Add(New HtsC06x05x02x02Dac)    '別表18(五)付表１(2)
                dataSetIdList.Add(New HtsC06x05x02x03Dac)    '別表18(五)付表１(3)
                dataSetIdList.Add(New HtsC06x05x02x04Dac)    '別表18(五)付表１(4)
                dataSetIdList.Add(New HtsC06x05x03Dac)    '別表18(五)付表２
                dataSetIdList.Add(New HtsC06x05x03x02Dac)   '別表18(五)付表２(2)
                dataSetIdList.Add(New HtsC06x05x04Dac)
                dataSetIdList.Add(New HtsC06x05x05Dac)
                dataSetIdList.Add(New HtsC06x05x06x03Dac)     ' スコープ外
                dataSetIdList.Add(New HtsC06x06Dac)   'スコープ外
                dataSetIdList.Add(New HtsC06x09Dac)   'スコープ外
                dataSetIdList.Add(New HtsC06x11Dac)   ' スコープ外
                dataSetIdList.Add(New HtsC06x11MeisaiDac)

                ' Each header and Meisai DAC here has its own TypeDataSetId and so its own target
                ' data set. The merge keeps them in separate tables and does not join them.
                dataSetIdList.Add(New HtsC07x02Dac)
                dataSetIdList.Add(New HtsC07x02MeisaiDac)
                dataSetIdList.Add(New HtsC07x02Sono1MeisaiDac)
                dataSetIdList.Add(New HtsC07x02Sono2MeisaiDac)
                dataSetIdList.Add(New HtsC07x02x01Dac)
                dataSetIdList.Add(New HtsC07x02x01MeisaiDac)
                dataSetIdList.Add(New HtsC07x02x02Dac)
                dataSetIdList.Add(New HtsC07x02x02MeisaiDac)    'スコープ外

                dataSetIdList.Add(New HtsC20MeisaiDac)
                dataSetIdList.Add(New HtsC20x03MeisaiDac)
                dataSetIdList.Add(New HtsC20x04MeisaiDac)
                dataSetIdList.Add(New HtsC20x04x02Dac)      'スコープ外
                dataSetIdList.Add(New HtsC20x04x02MeisaiDac)
                dataSetIdList.Add(New HtsChihoBasicInfoDac)
                dataSetIdList.Add(New HtsWC07x03Dac)
                dataSetIdList.Add(New HtsWC20x05Dac)    '別表20（5）
                dataSetIdList.Add(New HtsJigyoshoInfoDac)
                dataSetIdList.Add(New HtsY06x04x03Dac)     '五の２付表４(3)
                dataSetIdList.Add(New HtsKampuSeikyushoDac)
                dataSetIdList.Add(New HtsKomokuGuideDac)

                'スコープ外
                dataSetIdList.Add(New HtsSaigaiSonshitsuDac)
                dataSetIdList.Add(New HtsSaigaiSonkinDac)
                dataSetIdList.Add(New HtsSaigaiEkikinDac)
                dataSetIdList.Add(New HtsSaigaiKampuSeikyuDac)

                ' This is the last registration. The loops below walk whatever the list holds, so
                ' an entry added here needs no other change in this method.
                dataSetIdList.Add(New HtsIryoHojinKeisanshoDac)        '医療法人の新型コロナウイルス感染症対応 収入減少計算書


                'DacBase.DacBaseSQLListクラスの配列を作成
                Dim batchList As New List(Of DacBase.DacBaseSQLList)(dataSetIdList.Capacity)
                ' batchList is sized from Capacity, not Count. With the 128 given above it starts
                ' with 128 slots whatever the number of DACs, and a List grows on its own if more
                ' entries are added, so the figure only affects initial allocation.
                For Each dataSetInfo In dataSetIdList
                    Dim sqlInfo As New DacBase.DacBaseSQLList
                    ' SelectSQL is called once per DAC, and its text is sent as CommandType.Text.
                    ' The only parameters supplied to the whole batch are the two added below.
                    sqlInfo.sql = dataSetInfo.SelectSQL()
                    ' datasetID names the table that this statement fills in the returned DataSet.
                    ' The merge loop reads the same TypeDataSetId back, and this is what pairs
                    ' each result table with its target.
                    sqlInfo.datasetID = dataSetInfo.TypeDataSetId
                    batchList.Add(sqlInfo)
                Next

                'パラメータ情報作成（30,40の項目から作成）
                Dim _prm As New DacBase.ParameterCollection
                ' One parameter collection is shared by every statement in the batch. Its values
                ' come from the caller's context, so results are limited to that JimushoID. If
                ' userContext.Komonsaki is Nothing, reading NaibuID throws, and the catch below
                ' reports that failure as a Pap05DBException.
                _prm.Add("@JimushoID", userContext.JimushoID)
                ' NaibuID is read from the Komonsaki object in the context, not from the context
                ' itself. Callers must set Komonsaki before calling either method.
                _prm.Add("@NaibuID", userContext.Komonsaki.NaibuID)

                'SQL実行
                Dim _ds As DataSet = ExecBatchSelect(System.Data.CommandType.Text, batchList, _prm, userContext.SubSystemVersion)

                ' _ds now holds one table per statement, each named by the datasetID given above.
                ' Each DAC's table is looked up by name. DataTableCollection returns Nothing for
                ' an unknown name, so the merge depends on _ds having a table named after each
                ' TypeDataSetId.
                For Each dataSetInfo In dataSetIdList
                    ' Only the first table of each target data set receives rows. DataTable.Merge
                    ' adds the incoming rows to that existing typed table. Where the table has a
                    ' primary key, a row with a key already present replaces the stored values,
                    ' and columns missing from the target are added to it.
                    returnData.FindDataset(dataSetInfo.TypeDataSetId).Tables(0).Merge(_ds.Tables(dataSetInfo.TypeDataSetId))
                Next

                ' At this point every target named by the list has been merged. Data sets in
                ' HtsIkkatsuPrintOutData that no DAC here refers to stay as they were created.
                Return returnData

            Catch ex As Exception
                ' Every exception, from the database, the list or the merge, becomes a
                ' Pap05DBException carrying the original as its inner exception. Callers see only
                ' this type, and the real cause is in InnerException.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try

        End Function


        ''' <summary>
        ''' 帳票印刷データを取得する
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <returns>帳票印刷データ</returns>
        Public Function SelectData(ByVal userContext As UserContextData) As HtsReportResultData

            ' Collects the report printing data in one DataSet. Each AddBatchSelectList call
            ' registers a DAC and records the typed table name that its TypeDataSetId maps to. The
            ' batch names each result table by that table name, and the resulting DataSet is
            ' attached to returnData.HtsPrintEditClass rather than merged table by table as in
            ' SelectGroupData.
            Try

                ' returnData gets its data only through the single assignment after the query. On
                ' any failure it is discarded and the wrapped exception propagates instead.
                Dim returnData As New HtsReportResultData
                'SQL実行用データモデル（DacBase.DacBaseSQLListクラスの配列）
                Dim dataSetIdList As List(Of IHtsDac) = New List(Of IHtsDac)(256)
                '2014.06.26 テーブル紐づけ情報を作成し、IDで管理するように変更
                Dim tableList As Dictionary(Of String, String) = New Dictionary(Of String, String)(dataSetIdList.Capacity)

                'マスタテーブル用
                AddBatchSelectList(dataSetIdList, New CmmKomonsakiInfoDac, tableList, New CmmKomonsakiInfoData().M_CmmKomonsakiInfo.TableName)
                ' Each call builds a typed data object only to read the TableName of its table,
                ' and then discards the object. The recorded name is whatever that typed table
                ' declares, so renaming a table in a data class changes the name of the result
                ' table here without any edit to this file.
                AddBatchSelectList(dataSetIdList, New CmmJimushoInfoDac, tableList, New CmmJimushoInfoData().M_CmmJimushoInfo.TableName)

                ' Like every call here, this one adds to the DAC list and to tableList at once.
                ' The two collections must stay in step, or the lookup in the statement loop
                ' fails.
                AddBatchSelectList(dataSetIdList, New CmmKomonsakiShoriKbnDac, tableList, New CmmKomonsakiShoriKbnData().M_CmmKomonsakiShoriKbn.TableName) 'IHTS#249 対応

                '一括出力共通処理区分のDAC追加
                AddBatchSelectList(dataSetIdList, New HtsB010CommonDac, tableList, New HtsB010CommonData().M_HtsB010Common.TableName)

                ' Only AddBatchSelectList is used in this method, never dataSetIdList.Add. A DAC
                ' added directly would have no tableList entry, and
                ' tableList(dataSetInfo.TypeDataSetId) would then throw KeyNotFoundException.
                AddBatchSelectList(dataSetIdList, New HtsB01Dac, tableList, New HtsB01Data().M_HtsB01.TableName)        '別表１

                ' Meisai DACs appear next to their header DACs, sometimes before and sometimes
                ' after. Every result is reached by name, so their relative order has no effect on
                ' which table gets which rows.
                AddBatchSelectList(dataSetIdList, New HtsB02MeisaiDac, tableList, New HtsB02MeisaiData().M_HtsB02Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB02Dac, tableList, New HtsB02Data().M_HtsB02.TableName)

                AddBatchSelectList(dataSetIdList, New HtsB03x01Dac, tableList, New HtsB03x01Data().M_HtsB03x01.TableName)     '別表３付表

                ' Two DACs of different classes may not report the same TypeDataSetId. The second
                ' tableList.Add would throw ArgumentException, and the whole call would end in a
                ' Pap05DBException before any SQL runs.
                AddBatchSelectList(dataSetIdList, New HtsB04GenzanMeisaiDac, tableList, New HtsB04GenzanMeisaiData().M_HtsB04GenzanMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB04KasanMeisaiDac, tableList, New HtsB04KasanMeisaiData().M_HtsB04KasanMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB04Dac, tableList, New HtsB04Data().M_HtsB04.TableName)    '別表4

                AddBatchSelectList(dataSetIdList, New HtsB05x01MeisaiDac, tableList, New HtsB05x01MeisaiData().M_HtsB05x01Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB05x01Dac, tableList, New HtsB05x01Data().M_HtsB05x01.TableName)     '別表５
                AddBatchSelectList(dataSetIdList, New HtsB05x01fDac, tableList, New HtsB05x01fData().M_HtsB05x01f.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB05x01fMeisaiDac, tableList, New HtsB05x01fMeisaiData().M_HtsB05x01fMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB05x02Dac, tableList, New HtsB05x02Data().M_HtsB05x02.TableName)     '別表５（２）

                AddBatchSelectList(dataSetIdList, New HtsB06x01KambenMeisaiDac, tableList, New HtsB06x01KambenMeisaiData().M_HtsB06x01KambenMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB06x01KobetsuMeisaiDac, tableList, New HtsB06x01KobetsuMeisaiData().M_HtsB06x01KobetsuMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB06x01OtherMeisaiDac, tableList, New HtsB06x01OtherMeisaiData().M_HtsB06x01OtherMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB06x01Dac, tableList, New HtsB06x01Data().M_HtsB06x01.TableName)     '別表６(一)
                AddBatchSelectList(dataSetIdList, New HtsB06x02Dac, tableList, New HtsB06x02Data().M_HtsB06x02.TableName)     '別表６(二)
                AddBatchSelectList(dataSetIdList, New HtsB06x02KasanMeisaiDac, tableList, New HtsB06x02KasanMeisaiData().M_HtsB06x02KasanMeisai.TableName)   '別表６(二)明細
                AddBatchSelectList(dataSetIdList, New HtsB06x02GenzanMeisaiDac, tableList, New HtsB06x02GenzanMeisaiData().M_HtsB06x02GenzanMeisai.TableName)   '別表６(二)明細
                AddBatchSelectList(dataSetIdList, New HtsB06x02x02Dac, tableList, New HtsB06x02x02Data().M_HtsB06x02x02.TableName)   '別表７付表一
                AddBatchSelectList(dataSetIdList, New HtsB06x03Dac, tableList, New HtsB06x03Data().M_HtsB06x03.TableName)     '別表６（三）
                AddBatchSelectList(dataSetIdList, New HtsB06x03MeisaiDac, tableList, New HtsB06x03MeisaiData().M_HtsB06x03Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB06x03fx01Dac, tableList, New HtsB06x03fx01Data().M_HtsB06x03fx01.TableName)     '別表7付表1
                AddBatchSelectList(dataSetIdList, New HtsB06x03fx01MeisaiDac, tableList, New HtsB06x03fx01MeisaiData().M_HtsB06x03fx01Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB06x04Dac, tableList, New HtsB06x04Data().M_HtsB06x04.TableName)     '別表６（４）
                AddBatchSelectList(dataSetIdList, New HtsB06x04MeisaiDac, tableList, New HtsB06x04MeisaiData().M_HtsB06x04Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB06x07Dac, tableList, New HtsB06x07Data().M_HtsB06x07.TableName)     '別表６(7)
                AddBatchSelectList(dataSetIdList, New HtsB06x09Dac, tableList, New HtsB06x09Data().M_HtsB06x09.TableName)     '別表6(9)
                AddBatchSelectList(dataSetIdList, New HtsB06x10Dac, tableList, New HtsB06x10Data().M_HtsB06x10.TableName)     '別表6の2
                AddBatchSelectList(dataSetIdList, New HtsB06x11Dac, tableList, New HtsB06x11Data().M_HtsB06x11.TableName)          '別表6の3
                ' Entries marked スコープ外 are registered and queried like every other entry. Nothing
                ' in this method skips them.
                AddBatchSelectList(dataSetIdList, New HtsB06x11xShikenMeisaiDac, tableList, New HtsB06x11xShikenMeisaiData().M_HtsB06x11xShikenMeisai.TableName)    'スコープ外
                AddBatchSelectList(dataSetIdList, New HtsB06x11xUriageMeisaiDac, tableList, New HtsB06x11xUriageMeisaiData().M_HtsB06x11xUriageMeisai.TableName)    'スコープ外
                AddBatchSelectList(dataSetIdList, New HtsB06x12Dac, tableList, New HtsB06x12Data().M_HtsB06x12.TableName)     '別表6（12）
                AddBatchSelectList(dataSetIdList, New HtsB06x12Meisai2Dac, tableList, New HtsB06x12Meisai2Data().M_HtsB06x12Meisai2.TableName)    '別表6（12）
                AddBatchSelectList(dataSetIdList, New HtsB06x15Dac, tableList, New HtsB06x15Data().M_HtsB06x15.TableName)     '別表6（15）
                AddBatchSelectList(dataSetIdList, New HtsB06x15MeisaiDac, tableList, New HtsB06x15MeisaiData().M_HtsB06x15Meisai.TableName)    '別表6（15）
                AddBatchSelectList(dataSetIdList, New HtsB06x23Dac, tableList, New HtsB06x23Data().M_HtsB06x23.TableName)     '別表6（23）
                AddBatchSelectList(dataSetIdList, New HtsB06x23MeisaiDac, tableList, New HtsB06x23MeisaiData().M_HtsB06x23Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB06x24Dac, tableList, New HtsB06x24Data().M_HtsB06x24.TableName)     '別表6（24）
                AddBatchSelectList(dataSetIdList, New HtsB06x24f1Dac, tableList, New HtsB06x24f1Data().M_HtsB06x24f1.TableName)     '別表10付表1
                AddBatchSelectList(dataSetIdList, New HtsB06x24f1MeisaiDac, tableList, New HtsB06x24f1MeisaiData().M_HtsB06x24f1Meisai.TableName)     '別表10付表1
                AddBatchSelectList(dataSetIdList, New HtsTokubetsuKojoMeisaiDac, tableList, New HtsTokubetsuKojoMeisaiData().M_HtsTokubetsuKojoMeisai.TableName)    '別表11(17)
                AddBatchSelectList(dataSetIdList, New HtsChokaKoseigakuMeisaiDac, tableList, New HtsChokaKoseigakuMeisaiData().M_HtsChokaKoseigakuMeisai.TableName)     '別表下部・長短調整小計
                AddBatchSelectList(dataSetIdList, New HtsB07x01MeisaiDac, tableList, New HtsB07x01MeisaiData().M_HtsB07x01Meisai.TableName)     '別表付表６(一)
                AddBatchSelectList(dataSetIdList, New HtsB07x01Dac, tableList, New HtsB07x01Data().M_HtsB07x01.TableName)     '別表６
                AddBatchSelectList(dataSetIdList, New HtsB07x03MeisaiDac, tableList, New HtsB07x03MeisaiData().M_HtsB07x03Meisai.TableName)     '別表６(三)
                AddBatchSelectList(dataSetIdList, New HtsB07x03Dac, tableList, New HtsB07x03Data().M_HtsB07x03.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB07x04MeisaiDac, tableList, New HtsB07x04MeisaiData().M_HtsB07x04Meisai.TableName)    '別表付表 ６（五）
                AddBatchSelectList(dataSetIdList, New HtsB07x04Dac, tableList, New HtsB07x04Data().M_HtsB07x04.TableName)
                ' Each Meisai DAC in this group is a separate registration with its own id and
                ' table name. They produce separate tables in the DataSet and are not combined
                ' here.
                AddBatchSelectList(dataSetIdList, New HtsB08x01RenketsuMeisaiDac, tableList, New HtsB08x01RenketsuMeisaiData().M_HtsB08x01RenketsuMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB08x01KankeiMeisaiDac, tableList, New HtsB08x01KankeiMeisaiData().M_HtsB08x01KankeiMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB08x01OtherMeisaiDac, tableList, New HtsB08x01OtherMeisaiData().M_HtsB08x01OtherMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB08x01HishihaiMeisaiDac, tableList, New HtsB08x01HishihaiMeisaiData().M_HtsB08x01HishihaiMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB08x01Dac, tableList, New HtsB08x01Data().M_HtsB08x01.TableName)          '別表7

                AddBatchSelectList(dataSetIdList, New HtsB10x08Dac, tableList, New HtsB10x08Data().M_HtsB10x08.TableName)     '別表8-4
                AddBatchSelectList(dataSetIdList, New HtsB10x08MeisaiDac, tableList, New HtsB10x08MeisaiData().M_HtsB10x08Meisai.TableName)    '別表8-4付表1

                ' The order of registration is also the order of the statements in the batch,
                ' because batchList follows the list. The result table names come from tableList,
                ' not from positions.
                AddBatchSelectList(dataSetIdList, New HtsB11x01MeisaiDac, tableList, New HtsB11x01MeisaiData().M_HtsB11x01Meisai.TableName)     '別表10_付表１
                AddBatchSelectList(dataSetIdList, New HtsB11x01x02MeisaiDac, tableList, New HtsB11x01x02MeisaiData().M_HtsB11x01x02Meisai.TableName)  '別表10（2)付表１
                AddBatchSelectList(dataSetIdList, New HtsB11x01x02Dac, tableList, New HtsB11x01x02Data().M_HtsB11x01x02.TableName)     '別表10(2)
                AddBatchSelectList(dataSetIdList, New HtsB11x01Dac, tableList, New HtsB11x01Data().M_HtsB11x01.TableName)     '別表10
                AddBatchSelectList(dataSetIdList, New HtsB11x02Dac, tableList, New HtsB11x02Data().M_HtsB11x02.TableName)     '別表11

                AddBatchSelectList(dataSetIdList, New HtsB14x02Dac, tableList, New HtsB14x02Data().M_HtsB14x02.TableName)     '別表付表12-2
                AddBatchSelectList(dataSetIdList, New HtsB14x02MeisaiDac, tableList, New HtsB14x02MeisaiData().M_HtsB14x02Meisai.TableName)    '別表付表12-2
                AddBatchSelectList(dataSetIdList, New HtsB14x06Dac, tableList, New HtsB14x06Data().M_HtsB14x06.TableName)     '別表付表12-6
                AddBatchSelectList(dataSetIdList, New HtsB14x06MeisaiDac, tableList, New HtsB14x06MeisaiData().M_HtsB14x06Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsB14x09Dac, tableList, New HtsB14x09Data().M_HtsB14x09.TableName)     '別表付表12-9
                AddBatchSelectList(dataSetIdList, New HtsB15MeisaiDac, tableList, New HtsB15MeisaiData().M_HtsB15Meisai.TableName)     '別表明細
                AddBatchSelectList(dataSetIdList, New HtsB15Dac, tableList, New HtsB15Data().M_HtsB15.TableName)     '別表13

                AddBatchSelectList(dataSetIdList, New HtsB16x01MeisaiDac, tableList, New HtsB16x01MeisaiData().M_HtsB16x01Meisai.TableName)    '別表（14）2 付表
                AddBatchSelectList(dataSetIdList, New HtsB16x01Dac, tableList, New HtsB16x01Data().M_HtsB16x01.TableName)     '別表14(2)
                AddBatchSelectList(dataSetIdList, New HtsB16x02MeisaiDac, tableList, New HtsB16x02MeisaiData().M_HtsB16x02Meisai.TableName)    '別表（14）3 付表
                AddBatchSelectList(dataSetIdList, New HtsB16x02Dac, tableList, New HtsB16x02Data().M_HtsB16x02.TableName)     '別表14(3)
                AddBatchSelectList(dataSetIdList, New HtsB16x04MeisaiDac, tableList, New HtsB16x04MeisaiData().M_HtsB16x04Meisai.TableName)    '別表（14）5 付表
                AddBatchSelectList(dataSetIdList, New HtsB16x04Dac, tableList, New HtsB16x04Data().M_HtsB16x04.TableName)     '別表14(5)
                AddBatchSelectList(dataSetIdList, New HtsB16x06IchijiMeisaiDac, tableList, New HtsB16x06IchijiMeisaiData().M_HtsB16x06IchijiMeisai.TableName)     '別表（14）7 付表　一時貸付金（土地等）
                AddBatchSelectList(dataSetIdList, New HtsB16x06KintoMeisaiDac, tableList, New HtsB16x06KintoMeisaiData().M_HtsB16x06KintoMeisai.TableName)     '別表（14）7 付表　金銭等
                AddBatchSelectList(dataSetIdList, New HtsB16x06Dac, tableList, New HtsB16x06Data().M_HtsB16x06.TableName)     '別表14(7)
                AddBatchSelectList(dataSetIdList, New HtsB16x07Dac, tableList, New HtsB16x07Data().M_HtsB16x07.TableName)     '別表14(8)
                AddBatchSelectList(dataSetIdList, New HtsB16x07MeisaiDac, tableList, New HtsB16x07MeisaiData().M_HtsB16x07Meisai.TableName)    '別表（14）8 付表
                AddBatchSelectList(dataSetIdList, New HtsB16x08Dac, tableList, New HtsB16x08Data().M_HtsB16x08.TableName)     '別表14(9)
                AddBatchSelectList(dataSetIdList, New HtsB16x10Dac, tableList, New HtsB16x10Data().M_HtsB16x10.TableName)     '14-11
                AddBatchSelectList(dataSetIdList, New HtsB16x10MeisaiDac, tableList, New HtsB16x10MeisaiData().M_HtsB16x10Meisai.TableName)   '14-11ー付表1

                ' Non-schedule DACs share the same batch and parameters as the schedule DACs, so
                ' all tables in the returned DataSet reflect one query run.
                AddBatchSelectList(dataSetIdList, New HtsBasicInfoDac, tableList, New HtsBasicInfoData().M_HtsBasicInfo.TableName)     '基本情報
                AddBatchSelectList(dataSetIdList, New HtsJigyoshoInfoDac, tableList, New HtsJigyoshoInfoData().M_HtsJigyoshoInfo.TableName)
                ' No link is made between tables at this point. Whatever ties these tables to the
                ' schedule tables is left to the code that reads HtsPrintEditDataSet.
                AddBatchSelectList(dataSetIdList, New HtsBeppyoRelationDac, tableList, New HtsBeppyoRelationData().M_HtsBeppyoRelation.TableName)
                AddBatchSelectList(dataSetIdList, New HtsBeppyoAutoTenkiDac, tableList, New HtsBeppyoAutoTenkiData().M_HtsBeppyoAutoTenki.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWordProcessorOutputInfoDac, tableList, New HtsWordProcessorOutputInfoData().M_HtsWordProcessorOutputInfo.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB06x05x02Dac, tableList, New HtsWB06x05x02Data().M_HtsWB06x05x02.TableName)     '別表５（一）
                AddBatchSelectList(dataSetIdList, New HtsWB06x22Dac, tableList, New HtsWB06x22Data().M_HtsWB06x22.TableName)      '別表６（十八）
                AddBatchSelectList(dataSetIdList, New HtsWB09x01Dac, tableList, New HtsWB09x01Data().M_HtsWB09x01.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB09x02Dac, tableList, New HtsWB09x02Data().M_HtsWB09x02.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB08x02Dac, tableList, New HtsWB08x02Data().M_HtsWB08x02.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB10x06Dac, tableList, New HtsWB10x06Data().M_HtsWB10x06.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB12x13Dac, tableList, New HtsWB12x13Data().M_HtsWB12x13.TableName)

                AddBatchSelectList(dataSetIdList, New HtsWB13x01Dac, tableList, New HtsWB13x01Data().M_HtsWB13x01.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB13x02Dac, tableList, New HtsWB13x02Data().M_HtsWB13x02.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB13x03Dac, tableList, New HtsWB13x03Data().M_HtsWB13x03.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB13x04Dac, tableList, New HtsWB13x04Data().M_HtsWB13x04.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB13x05Dac, tableList, New HtsWB13x05Data().M_HtsWB13x05.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB16x09Dac, tableList, New HtsWB16x09Data().M_HtsWB16x09.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWB17x04Dac, tableList, New HtsWB17x04Data().M_HtsWB17x04.TableName)

                '別表18(-)
                AddBatchSelectList(dataSetIdList, New HtsC06Dac, tableList, New HtsC06Data().M_HtsC06.TableName)     '別表18(1)付表1
                AddBatchSelectList(dataSetIdList, New HtsC06Sono2Dac, tableList, New HtsC06Sono2Data().M_HtsC06Sono2.TableName)     '別表18(1)
                AddBatchSelectList(dataSetIdList, New HtsC06x02x05Dac, tableList, New HtsC06x02x05Data().M_HtsC06x02x05.TableName)     '別表18(1)jt
                AddBatchSelectList(dataSetIdList, New HtsC06x02x05MeisaiDac, tableList, New HtsC06x02x05MeisaiData().M_HtsC06x02x05Meisai.TableName)    '別表18(1)付表1_付表
                AddBatchSelectList(dataSetIdList, New HtsC06x04x03Dac, tableList, New HtsC06x04x03Data().M_HtsC06x04x03.TableName)    '別表18(4)付表3
                AddBatchSelectList(dataSetIdList, New HtsC06x05x02x02Dac, tableList, New HtsC06x05x02x02Data().M_HtsC06x05x02x02.TableName)  '別表18(五)付表１(2)
                AddBatchSelectList(dataSetIdList, New HtsC06x05x02x03Dac, tableList, New HtsC06x05x02x03Data().M_HtsC06x05x02x03.TableName)  '別表18(五)付表１(3)
                AddBatchSelectList(dataSetIdList, New HtsC06x05x02x04ToukiMeisaiDac, tableList, New HtsC06x05x02x04ToukiMeisaiData().M_HtsC06x05x02x04ToukiMeisai.TableName)  '別表18(5)3の2_付表１(4)
                AddBatchSelectList(dataSetIdList, New HtsC06x05x02x04Dac, tableList, New HtsC06x05x02x04Data().M_HtsC06x05x02x04.TableName)  '別表18(五)付表１(4)
                AddBatchSelectList(dataSetIdList, New HtsC06x05x02x04ZenkiMeisaiDac, tableList, New HtsC06x05x02x04ZenkiMeisaiData().M_HtsC06x05x02x04ZenkiMeisai.TableName)  '別表18(5)3の2_付表１(4)
                AddBatchSelectList(dataSetIdList, New HtsC06x05x02Dac, tableList, New HtsC06x05x02Data().M_HtsC06x05x02.TableName)      '別表18(五)付表１
                AddBatchSelectList(dataSetIdList, New HtsC06x05x03MeisaiDac, tableList, New HtsC06x05x03MeisaiData().M_HtsC06x05x03Meisai.TableName)    '別表18(五)付表１
                AddBatchSelectList(dataSetIdList, New HtsC06x05x03x02HakenMeisaiDac, tableList, New HtsC06x05x03x02HakenMeisaiData().M_HtsC06x05x03x02HakenMeisai.TableName)    '別表18(五)付表２(2)
                AddBatchSelectList(dataSetIdList, New HtsC06x05x03x02HihakenMeisaiDac, tableList, New HtsC06x05x03x02HihakenMeisaiData().M_HtsC06x05x03x02HihakenMeisai.TableName)    '別表18(五)付表２(2)
                AddBatchSelectList(dataSetIdList, New HtsC06x05x03x02Dac, tableList, New HtsC06x05x03x02Data().M_HtsC06x05x03x02.TableName)      '別表10(1)の2付表２
                AddBatchSelectList(dataSetIdList, New HtsC06x05x03Dac, tableList, New HtsC06x05x03Data().M_HtsC06x05x03.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC06x05x04ShiharaiMeisaiDac, tableList, New HtsC06x05x04ShiharaiMeisaiData().M_HtsC06x05x04ShiharaiMeisai.TableName)   '別表18(5)4_付表2 支払い
                AddBatchSelectList(dataSetIdList, New HtsC06x05x04UketoriMeisaiDac, tableList, New HtsC06x05x04UketoriMeisaiData().M_HtsC06x05x04UketoriMeisai.TableName)   '別表18(5)4_付表2 受取
                AddBatchSelectList(dataSetIdList, New HtsC06x05x04Dac, tableList, New HtsC06x05x04Data().M_HtsC06x05x04.TableName)  '別表18(5)4
                AddBatchSelectList(dataSetIdList, New HtsC06x05x05ShiharaiMeisaiDac, tableList, New HtsC06x05x05ShiharaiMeisaiData().M_HtsC06x05x05ShiharaiMeisai.TableName)   '別表18(5)5_付表3 支払い
                AddBatchSelectList(dataSetIdList, New HtsC06x05x05Dac, tableList, New HtsC06x05x05Data().M_HtsC06x05x05.TableName)   '別表18(5)5
                AddBatchSelectList(dataSetIdList, New HtsC06x05x05UketoriMeisaiDac, tableList, New HtsC06x05x05UketoriMeisaiData().M_HtsC06x05x05UketoriMeisai.TableName)   '別表18(5)5_付表3 受取
                AddBatchSelectList(dataSetIdList, New HtsC06x05x06x03Dac, tableList, New HtsC06x05x06x03Data().M_HtsC06x05x06x03.TableName)   '別表18(5)6_付表4
                ' The header DAC for this group is registered after its Meisai DACs. This is
                ' allowed because lookups are by name and registration order only sets statement
                ' order.
                AddBatchSelectList(dataSetIdList, New HtsC06x05Dac, tableList, New HtsC06x05Data().M_HtsC06x05.TableName) ' 別表18（五）
                AddBatchSelectList(dataSetIdList, New HtsC06x06Dac, tableList, New HtsC06x06Data().M_HtsC06x06.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC06x06ShunyuMeisaiDac, tableList, New HtsC06x06ShunyuMeisaiData().M_HtsC06x06ShunyuMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC06x06KojoMeisaiDac, tableList, New HtsC06x06KojoMeisaiData().M_HtsC06x06KojoMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC06x09MeisaiDac, tableList, New HtsC06x09MeisaiData().M_HtsC06x09Meisai.TableName)  '別表18(9)_付表
                AddBatchSelectList(dataSetIdList, New HtsC06x09Dac, tableList, New HtsC06x09Data().M_HtsC06x09.TableName)  '別表18(9)
                AddBatchSelectList(dataSetIdList, New HtsC06x11Dac, tableList, New HtsC06x11Data().M_HtsC06x11.TableName)  '別表１８（十一）
                AddBatchSelectList(dataSetIdList, New HtsC06x11MeisaiDac, tableList, New HtsC06x11MeisaiData().M_HtsC06x11Meisai.TableName)  '別表１８（十一）付表１
                AddBatchSelectList(dataSetIdList, New HtsC06x14Dac, tableList, New HtsC06x14Data().M_HtsC06x14.TableName)      '別表18(14)
                AddBatchSelectList(dataSetIdList, New HtsC07x02Dac, tableList, New HtsC07x02Data().M_HtsC07x02.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC07x02MeisaiDac, tableList, New HtsC07x02MeisaiData().M_HtsC07x02Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC07x02Sono1MeisaiDac, tableList, New HtsC07x02Sono1MeisaiData().M_HtsC07x02Sono1Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC07x02Sono2MeisaiDac, tableList, New HtsC07x02Sono2MeisaiData().M_HtsC07x02Sono2Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC07x02x01Dac, tableList, New HtsC07x02x01Data().M_HtsC07x02x01.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC07x02x01MeisaiDac, tableList, New HtsC07x02x01MeisaiData().M_HtsC07x02x01Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC07x02x02Dac, tableList, New HtsC07x02x02Data().M_HtsC07x02x02.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC07x02x02MeisaiDac, tableList, New HtsC07x02x02MeisaiData().M_HtsC07x02x02Meisai.TableName)    'スコープ外

                ' Even when several DACs here share a prefix, each still needs its own distinct
                ' TypeDataSetId, because tableList allows one entry per id.
                AddBatchSelectList(dataSetIdList, New HtsC10Dac, tableList, New HtsC10Data().M_HtsC10.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC10xSeizoDac, tableList, New HtsC10xSeizoData().M_HtsC10xSeizo.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC10xHiSeizoDac, tableList, New HtsC10xHiSeizoData().M_HtsC10xHiSeizo.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC20JigyoshoMeisaiDac, tableList, New HtsC20JigyoshoMeisaiData().M_HtsC20JigyoshoMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC20MeisaiDac, tableList, New HtsC20MeisaiData().M_HtsC20Meisai.TableName)

                AddBatchSelectList(dataSetIdList, New HtsC22x02Dac, tableList, New HtsC22x02Data().M_HtsC22x02.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC22x02MeisaiDac, tableList, New HtsC22x02MeisaiData().M_HtsC22x02Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsChihoBasicInfoDac, tableList, New HtsChihoBasicInfoData().M_HtsChihoBasicInfo.TableName)
                ' This common-schema DAC takes part in the same batch, so its statement also
                ' receives only @JimushoID and @NaibuID.
                AddBatchSelectList(dataSetIdList, New CmmKomonsakiKeiriTantoshaDac, tableList, New CmmKomonsakiKeiriTantoshaData().M_CmmKomonsakiKeiriTantosha.TableName)
                AddBatchSelectList(dataSetIdList, New HtsYoteiDofukenDac, tableList, New HtsYoteiDofukenData().M_HtsYoteiDofuken.TableName)
                AddBatchSelectList(dataSetIdList, New HtsYoteiDofukenSono2Dac, tableList, New HtsYoteiDofukenSono2Data().M_HtsYoteiDofukenSono2.TableName)
                AddBatchSelectList(dataSetIdList, New HtsYoteiDofukenSono2JiyoDac, tableList, New HtsYoteiDofukenSono2JiyoData().M_HtsYoteiDofukenSono2Jiyo.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC20x03Dac, tableList, New HtsC20x03Data().M_HtsC20x03.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC20x03MeisaiDac, tableList, New HtsC20x03MeisaiData().M_HtsC20x03Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC20x04MeisaiDac, tableList, New HtsC20x04MeisaiData().M_HtsC20x04Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC20x04x02Dac, tableList, New HtsC20x04x02Data().M_HtsC20x04x02.TableName)
                AddBatchSelectList(dataSetIdList, New HtsC20x04x02MeisaiDac, tableList, New HtsC20x04x02MeisaiData().M_HtsC20x04x02Meisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWC07x03Dac, tableList, New HtsWC07x03Data().M_HtsWC07x03.TableName)
                AddBatchSelectList(dataSetIdList, New HtsWC20x05Dac, tableList, New HtsWC20x05Data().M_HtsWC20x05.TableName)
                ' List and ListMeisai pairs are registered as two entries and come back as two
                ' tables.
                AddBatchSelectList(dataSetIdList, New HtsJigyoListDac, tableList, New HtsJigyoListData().M_HtsJigyoList.TableName)
                AddBatchSelectList(dataSetIdList, New HtsJigyoListMeisaiDac, tableList, New HtsJigyoListMeisaiData().M_HtsJigyoListMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsNoufuListDac, tableList, New HtsNoufuListData().M_HtsNoufuList.TableName)
                AddBatchSelectList(dataSetIdList, New HtsNoufuListMeisaiDac, tableList, New HtsNoufuListMeisaiData().M_HtsNoufuListMeisai.TableName)

                AddBatchSelectList(dataSetIdList, New HtsShityoListDac, tableList, New HtsShityoListData().M_HtsShityoList.TableName)
                AddBatchSelectList(dataSetIdList, New HtsShityoListMeisaiDac, tableList, New HtsShityoListMeisaiData().M_HtsShityoListMeisai.TableName)

                AddBatchSelectList(dataSetIdList, New HtsY06x04x03Dac, tableList, New HtsY06x04x03Data().M_HtsY06x04x03.TableName)
                AddBatchSelectList(dataSetIdList, New HtsKampuSeikyushoDac, tableList, New HtsKampuSeikyushoData().M_HtsKampuSeikyusho.TableName)      '別表

                ' These DACs follow the same rules as the rest. The comments describe the content,
                ' not any change in how they are loaded.
                AddBatchSelectList(dataSetIdList, New HtsTekiyogakuMeisaiKyotsuDac, tableList, New HtsTekiyogakuMeisaiKyotsuData().M_HtsTekiyogakuMeisaiKyotsu.TableName)        ' 摘要欄 明細内容
                AddBatchSelectList(dataSetIdList, New HtsTekiyogakuMeisaiMeisaiDac, tableList, New HtsTekiyogakuMeisaiMeisaiData().M_HtsTekiyogakuMeisaiMeisai.TableName)  ' 摘要欄

                AddBatchSelectList(dataSetIdList, New HtsKomokuGuideDac, tableList, New HtsKomokuGuideData().M_HtsKomokuGuide.TableName)
                ' The Saigai DACs, including the Common variant, each need a distinct id. Adding
                ' another one with a reused id would trip the duplicate check in tableList.
                AddBatchSelectList(dataSetIdList, New HtsSaigaiSonshitsuDac, tableList, New HtsSaigaiSonshitsuData().M_HtsSaigaiSonshitsu.TableName)
                AddBatchSelectList(dataSetIdList, New HtsSaigaiSonshitsuMeisaiDac, tableList, New HtsSaigaiSonshitsuMeisaiData().M_HtsSaigaiSonshitsuMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsSaigaiSonkinDac, tableList, New HtsSaigaiSonkinData().M_HtsSaigaiSonkin.TableName)
                AddBatchSelectList(dataSetIdList, New HtsSaigaiSonkinMeisaiDac, tableList, New HtsSaigaiSonkinMeisaiData().M_HtsSaigaiSonkinMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsSaigaiEkikinDac, tableList, New HtsSaigaiEkikinData().M_HtsSaigaiEkikin.TableName)
                AddBatchSelectList(dataSetIdList, New HtsSaigaiEkikinMeisaiDac, tableList, New HtsSaigaiEkikinMeisaiData().M_HtsSaigaiEkikinMeisai.TableName)
                AddBatchSelectList(dataSetIdList, New HtsSaigaiKampuSeikyuCommonDac, tableList, New HtsSaigaiKampuSeikyuCommonData().M_HtsSaigaiKampuSeikyuCommon.TableName)
                AddBatchSelectList(dataSetIdList, New HtsSaigaiKampuSeikyuDac, tableList, New HtsSaigaiKampuSeikyuData().M_HtsSaigaiKampuSeikyu.TableName)
                AddBatchSelectList(dataSetIdList, New HtsSaigaiKessonDac, tableList, New HtsSaigaiKessonData().M_HtsSaigaiKesson.TableName)
                ' This is the last registration. The loop below sees everything added through
                ' AddBatchSelectList above, in the same order.
                AddBatchSelectList(dataSetIdList, New HtsIryoHojinKeisanshoDac, tableList, New HtsIryoHojinKeisanshoData().M_HtsIryoHojinKeisansho.TableName)        '医療法人の新型コロナウイルス感染症対応 収入減少計算書


                'DacBase.DacBaseSQLListクラスの配列を作成
                Dim batchList As New List(Of DacBase.DacBaseSQLList)(dataSetIdList.Capacity)
                ' batchList starts with the list's capacity of 256, not its count. This only sets
                ' initial storage, because a List grows if more entries are added.
                For Each dataSetInfo In dataSetIdList
                    Dim sqlInfo As New DacBase.DacBaseSQLList
                    sqlInfo.sql = dataSetInfo.SelectSQL()
                    ' datasetID is set to the typed table name stored in tableList, not to the
                    ' TypeDataSetId as in SelectGroupData. For CmmJimushoInfoDac, the result table
                    ' in _ds is named New CmmJimushoInfoData().M_CmmJimushoInfo.TableName.
                    sqlInfo.datasetID = tableList(dataSetInfo.TypeDataSetId)
                    ' One DacBaseSQLList is added per registered DAC. The batch therefore has
                    ' exactly as many statements as AddBatchSelectList calls.
                    batchList.Add(sqlInfo)
                Next

                'パラメータ情報作成（30,40の項目から作成）
                Dim _prm As New DacBase.ParameterCollection
                ' These are the same two parameters as in SelectGroupData, bound once for every
                ' statement. If Komonsaki is Nothing, this line throws, and the catch below
                ' reports it as a Pap05DBException.
                _prm.Add("@JimushoID", userContext.JimushoID)
                _prm.Add("@NaibuID", userContext.Komonsaki.NaibuID)


                'SQL実行
                Dim _ds As DataSet = ExecBatchSelect(System.Data.CommandType.Text, batchList, _prm, userContext.SubSystemVersion)

                '複数テーブルを取得しているDacは再構築が必要
                returnData.HtsPrintEditClass.HtsPrintEditDataSet = _ds

                ' _ds goes to the caller whole, with no Merge. Its tables carry the schema
                ' produced by the queries and the names taken from tableList. Any code that reads
                ' HtsPrintEditDataSet must look tables up by those TableName values.
                Return returnData

            Catch ex As Exception
                ' This wraps exceptions the same way as SelectGroupData. That includes a
                ' duplicate-id ArgumentException or a KeyNotFoundException from the registration
                ' steps, with the original kept as the inner exception.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try

        End Function

        ''' <summary>
        ''' Registers one DAC. It appends the DAC to the list that the statement loop walks, and it
        ''' maps the DAC's TypeDataSetId to addTableName so that the statement loop can name the
        ''' result table. The parameter named batchList holds the DAC list, not the SQL list.
        ''' </summary>
        Private Sub AddBatchSelectList(ByVal batchList As List(Of IHtsDac), ByVal dac As IHtsDac, ByVal tableList As Dictionary(Of String, String), ByVal addTableName As String)
            ' The DAC is appended before the dictionary entry is added. If the next line throws on
            ' a duplicate id, the list already holds the DAC, but SelectData abandons both
            ' collections when the exception propagates.
            batchList.Add(dac)
            ' Dictionary.Add rejects a key that is already present. Each TypeDataSetId can
            ' therefore be registered only once per SelectData call, and reusing one throws
            ' ArgumentException.
            tableList.Add(dac.TypeDataSetId, addTableName)
        End Sub

    End Class


End Namespace
