Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' Business logic for return print output and basic-info storage. Reads and writes go through
    ''' the HTS data access classes. This class only opens the connection and transaction for the
    ''' basic-info save, and EditData only copies tables.
    ''' </summary>
    <ClassVersion("11.4.4")>
    Public Class HtsShinkokushoHojinOutputBusinessLogic
        Inherits Framework.BusinessLogic.BusinessLogicBase

        ''' <summary>
        ''' GetData帳票出力データを返す
        ''' </summary>
        ''' <param name="userContext">ログインユーザの認証データクラス（事業所ID・ログインID）</param>
        ''' <returns>帳票出力データテーブル</returns>
        Public Function GetData(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData) As Jalnorex.Pap05.Hts.Data2025.HtsReportResultData
            ' The whole print data set comes from one SelectData call keyed by the user context.
            ' Nothing is filtered or reshaped here, so changes to what GetData returns belong in
            ' the DAC.
            Dim omoteDac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsShinkokushoHojinOutputDac
            ' The DAC is created fresh for each call, and the class declares no fields, so
            ' GetData, SetBasicInfoData, GetBasicInfoData and EditData share no state between
            ' calls. Each call depends only on its arguments and the database.
            Return omoteDac.SelectData(userContext)
        End Function

        ''' <summary>SetBasicInfoDataHtsBasicInfoテーブルにデータを保存する</summary>
        ''' <param name="userContext">ログインユーザの認証データクラス</param>
        ''' <param name="basicInfoData">HTS基本情報データクラス</param>
        ''' <remarks>2013/02/07 中同協対応</remarks>
        Public Sub SetBasicInfoData( _
                                    ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, _
                                    ByVal basicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData)
            ' The Using block disposes the connection even when the delete, insert or commit
            ' throws, so no connection stays open on failure.
            Using connection As SqlClient.SqlConnection = Framework.DataAccess.Connection.Create("Pap05DB")
                ' This DAC instance holds no connection of its own in this method. The connection
                ' and transaction are passed into each DeleteInfo and InsertInfo call, so the
                ' DAC's work lands on the connection opened here.
                Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsBasicInfoDac
                ' The connection is opened before BeginTransaction because
                ' SqlConnection.BeginTransaction requires an open connection. Swapping these two
                ' lines would make the save fail before anything is deleted.
                connection.Open()
                ' Delete and insert share this transaction. If InsertInfo throws, Commit is never
                ' reached, and disposing the uncommitted SqlTransaction rolls it back. The
                ' previously stored basic info therefore survives instead of being left deleted.
                Using transaction As SqlClient.SqlTransaction = connection.BeginTransaction
                    ' The delete must come first. It clears the stored rows for this office and
                    ' client (JimushoID, Komonsaki.NaibuID) so the insert replaces them rather
                    ' than adding to them. The delete keys come from userContext, but the insert
                    ' writes whatever rows basicInfoData holds, so callers must pass data for the
                    ' same office and client.
                    dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connection, transaction, userContext.SubSystemVersion)
                    ' InsertInfo gets the same connection, transaction and SubSystemVersion that
                    ' DeleteInfo received, so both steps see the same version and the same unit of
                    ' work. The final empty string is passed through as written.
                    dac.InsertInfo(basicInfoData, connection, transaction, userContext.SubSystemVersion, "")
                    ' The replacement becomes visible only at Commit. Any new write step must go
                    ' inside this block and before this line to be part of the same unit.
                    transaction.Commit()
                End Using
                ' Close is reached only after a successful commit. On any exception, control skips
                ' this line and the outer Using disposes the connection instead, so both paths
                ' release it.
                connection.Close()
                ' Clearing the local reference changes nothing about the save. The connection and
                ' transaction were already handled by the Using blocks above.
                dac = Nothing
            End Using
        End Sub

        ''' <summary>GetBasicInfoData中同協よりダウンロードした基本情報を取得する。</summary>
        ''' <param name="userContext">ログインユーザの認証データクラス</param>
        ''' <returns>HTS基本情報データクラス</returns>
        ''' <remarks>2013/02/06 中同協対応</remarks>
        Public Function GetBasicInfoData(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData _
                                         ) As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
            ' The read is keyed by JimushoID and Komonsaki.NaibuID from the user context, the same
            ' pair SetBasicInfoData deletes by. For the same context, this method reads the rows
            ' the last save wrote.
            Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsBasicInfoDac
            ' The set starts empty. If SelectInfo finds no rows for the office and client, the
            ' caller still gets a non-null HtsBasicInfoData whose tables have no rows, and should
            ' test row counts rather than the reference.
            Dim data As New Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
            ' No connection or transaction is handed over, so this read is not part of any save
            ' transaction. Merging into a new HtsBasicInfoData gives the caller the typed set,
            ' whatever set type SelectInfo returns.
            data.Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion))
            ' The returned set is separate from whatever SelectInfo returned, because Merge copied
            ' its rows into this new instance.
            Return data
        End Function

        ''' <summary>EditData帳票出力編集データを返す</summary>
        ''' <param name="userContext">ログインユーザの認証データクラス（事業所ID・ログインID）</param>
        ''' <param name="data">帳票結果データテーブル</param>
        ''' <returns>帳票出力データテーブル</returns>
        ''' <remarks>2013/02/07 中同協対応</remarks>
        Public Function EditData(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, _
                                 ByVal data As Jalnorex.Pap05.Hts.Data2025.HtsReportResultData.HtsPrintResultData _
                                 ) As Jalnorex.Pap05.Hts.Data2025.HtsReportResultData

            ' A failure in any copy, such as a result set that is Nothing or has no tables, leaves
            ' the method through the Catch. The caller never receives a partly filled resultData.
            Try
                ' A new HtsReportResultData is built for each call, and the input data is only
                ' read. Every entry below takes Tables(0) of a source set and stores its Copy, so
                ' any later tables in a source set are not carried over.
                Dim resultData As Jalnorex.Pap05.Hts.Data2025.HtsReportResultData = New Jalnorex.Pap05.Hts.Data2025.HtsReportResultData

                '共通
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmJimushoInfoData") = data.CmmJimushoInfoResultData.Tables(0).Copy
                ' The client info table is stored under its own key next to the office table. Code
                ' reading resultData must use these exact key strings to find each table.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmKomonsakiInfoData") = data.CmmKomonsakiInfoResultData.Tables(0).Copy
                ' Like the entries around it, this copy assumes CmmKomonsakiShoriKbnResultData
                ' holds at least one table. An empty set raises an exception from Tables(0) and
                ' aborts the whole edit.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("CmmKomonsakiShoriKbnData") = data.CmmKomonsakiShoriKbnResultData.Tables(0).Copy
                ' The basic info read by GetBasicInfoData has its own entry in the result set,
                ' HtsBasicInfoResultData. Its first table is copied here under HtsBasicInfoData.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsBasicInfoData") = data.HtsBasicInfoResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsBeppyoRelationData") = data.HtsBeppyoRelationResultData.Tables(0).Copy
                ' The auto-transfer table follows the same Tables(0).Copy pattern as its
                ' neighbours. Adding a similar table means adding one more line of this form with
                ' a new key.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsBeppyoAutoTenkiData") = data.HtsBeppyoAutoTenkiResultData.Tables(0).Copy  ''4.6.1自動転記対応(別表2以外の改修)
                ' The key HtsJigyoshoInfoData is formed from the property
                ' HtsJigyoshoInfoResultData by the usual rule of dropping Result.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsJigyoshoInfoData") = data.HtsJigyoshoInfoResultData.Tables(0).Copy  ''4.6.1自動転記対応(別表2以外の改修)
                ' The source here is HtsKomokuGuide, not a ResultData property like its
                ' neighbours.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsKomokuGuideData") = data.HtsKomokuGuide.Tables(0).Copy
                ' This common table is keyed HtsB010CommonData from HtsB010CommonResultData. The
                ' source and key keep the same number sequence, so renaming one side alone would
                ' break lookups by key.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB010CommonData") = data.HtsB010CommonResultData.Tables(0).Copy
                '別表１
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB01Data") = data.HtsB01ResultData.Tables(0).Copy
                ' From here on, most schedules come as a main table plus one or more Meisai
                ' tables. Each is copied separately, and no link between them is rebuilt here. For
                ' example, HtsB02Data and HtsB02MeisaiData are two independent copies.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB02Data") = data.HtsB02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB02MeisaiData") = data.HtsB02MeisaiResultData.Tables(0).Copy
                ' Schedule numbers use x as a separator in both property and key, so
                ' HtsB03x01ResultData becomes HtsB03x01Data.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB03x01Data") = data.HtsB03x01ResultData.Tables(0).Copy
                '別表２
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB04Data") = data.HtsB04ResultData.Tables(0).Copy
                ' Kasan and Genzan detail tables for HtsB04 are copied as two separate entries
                ' under distinct keys, following the main HtsB04Data entry.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB04KasanMeisaiData") = data.HtsB04KasanMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB04GenzanMeisaiData") = data.HtsB04GenzanMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB05x01Data") = data.HtsB05x01ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB05x01MeisaiData") = data.HtsB05x01MeisaiResultData.Tables(0).Copy
                ' The f-suffixed names, such as HtsB05x01f and HtsB05x01fMeisai, keep the f in the
                ' key exactly as in the property name.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB05x01fData") = data.HtsB05x01fResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB05x01fMeisaiData") = data.HtsB05x01fMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB05x02Data") = data.HtsB05x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x01Data") = data.HtsB06x01ResultData.Tables(0).Copy
                ' HtsB06x01 contributes three detail tables, Kobetsu, Kamben and Other, alongside
                ' its main table, each under its own key.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x01KobetsuMeisaiData") = data.HtsB06x01KobetsuMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x01KambenMeisaiData") = data.HtsB06x01KambenMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x01OtherMeisaiData") = data.HtsB06x01OtherMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x02Data") = data.HtsB06x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x02KasanMeisaiData") = data.HtsB06x02KasanMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x02GenzanMeisaiData") = data.HtsB06x02GenzanMeisaiResultData.Tables(0).Copy
                ' HtsB06x02x02Data uses two x-separated number parts and is distinct from
                ' HtsB06x02Data above. Mixing up the two keys would overwrite or misplace a table.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x02x02Data") = data.HtsB06x02x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x03Data") = data.HtsB06x03ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x03MeisaiData") = data.HtsB06x03MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x03fx01Data") = data.HtsB06x03fx01ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x03fx01MeisaiData") = data.HtsB06x03fx01MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x04Data") = data.HtsB06x04ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x04MeisaiData") = data.HtsB06x04MeisaiResultData.Tables(0).Copy
                ' These two detail tables carry no schedule number in their names, but they are
                ' copied the same way as the numbered ones.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsTokubetsuKojoMeisaiData") = data.HtsTokubetsuKojoMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsChokaKoseigakuMeisaiData") = data.HtsChokaKoseigakuMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x07Data") = data.HtsB06x07ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x09Data") = data.HtsB06x09ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x10Data") = data.HtsB06x10ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x11Data") = data.HtsB06x11ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x11xShikenMeisaiData") = data.HtsB06x11xShikenMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x11xUriageMeisaiData") = data.HtsB06x11xUriageMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x12Data") = data.HtsB06x12ResultData.Tables(0).Copy
                ' The key HtsB06x12Meisai2Data keeps the 2 from HtsB06x12Meisai2ResultData. There
                ' is no plain HtsB06x12MeisaiData entry alongside it.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x12Meisai2Data") = data.HtsB06x12Meisai2ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x15Data") = data.HtsB06x15ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x15MeisaiData") = data.HtsB06x15MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x23Data") = data.HtsB06x23ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x23MeisaiData") = data.HtsB06x23MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x24Data") = data.HtsB06x24ResultData.Tables(0).Copy
                ' HtsB06x24f1 keeps f1 in both property and key, and its detail table follows as
                ' HtsB06x24f1MeisaiData.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x24f1Data") = data.HtsB06x24f1ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB06x24f1MeisaiData") = data.HtsB06x24f1MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB07x01Data") = data.HtsB07x01ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB07x01MeisaiData") = data.HtsB07x01MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB07x03Data") = data.HtsB07x03ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB07x03MeisaiData") = data.HtsB07x03MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB07x04Data") = data.HtsB07x04ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB07x04MeisaiData") = data.HtsB07x04MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB08x01Data") = data.HtsB08x01ResultData.Tables(0).Copy
                ' HtsB08x01 has four detail tables: Renketsu, Kankei, Other and the HiShihai entry
                ' below. Each comes from its own result property.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB08x01RenketsuMeisaiData") = data.HtsB08x01RenketsuMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB08x01KankeiMeisaiData") = data.HtsB08x01KankeiMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB08x01OtherMeisaiData") = data.HtsB08x01OtherMeisaiResultData.Tables(0).Copy
                ' The key spells Hishihai with a lower-case s, while the source property is
                ' HiShihai. Keys are kept exactly as written, not derived from the property names.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB08x01HishihaiMeisaiData") = data.HtsB08x01HiShihaiMeisaiResultData.Tables(0).Copy
                ' The numbered schedules continue with HtsB10x08, copied in the same
                ' main-then-detail order.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB10x08Data") = data.HtsB10x08ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB10x08MeisaiData") = data.HtsB10x08MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB11x01Data") = data.HtsB11x01ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB11x01MeisaiData") = data.HtsB11x01MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB11x01x02Data") = data.HtsB11x01x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB11x01x02MeisaiData") = data.HtsB11x01x02MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB11x02Data") = data.HtsB11x02ResultData.Tables(0).Copy
                ' The order of these assignments does not affect the result, since each one reads
                ' a different source and writes a different key.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB14x02Data") = data.HtsB14x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB14x02MeisaiData") = data.HtsB14x02MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB14x06Data") = data.HtsB14x06ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB14x06MeisaiData") = data.HtsB14x06MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB14x09Data") = data.HtsB14x09ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB15Data") = data.HtsB15ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB15MeisaiData") = data.HtsB15MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x01Data") = data.HtsB16x01ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x01MeisaiData") = data.HtsB16x01MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x02Data") = data.HtsB16x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x02MeisaiData") = data.HtsB16x02MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x04Data") = data.HtsB16x04ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x04MeisaiData") = data.HtsB16x04MeisaiResultData.Tables(0).Copy
                ' For HtsB16x06 the two detail tables are stored before the main HtsB16x06Data.
                ' This works because the entries are independent copies, not linked tables.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x06KintoMeisaiData") = data.HtsB16x06KintoMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x06IchijiMeisaiData") = data.HtsB16x06IchijiMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x06Data") = data.HtsB16x06ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x07Data") = data.HtsB16x07ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x07MeisaiData") = data.HtsB16x07MeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x08Data") = data.HtsB16x08ResultData.Tables(0).Copy

                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x10Data") = data.HtsB16x10ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsB16x10MeisaiData") = data.HtsB16x10MeisaiResultData.Tables(0).Copy
                ' The Saigai group pairs each main table with a Meisai table: Sonshitsu, Sonkin
                ' and Ekikin. Keys again drop Result from the property name.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiSonshitsuData") = data.HtsSaigaiSonshitsuResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiSonshitsuMeisaiData") = data.HtsSaigaiSonshitsuMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiSonkinData") = data.HtsSaigaiSonkinResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiSonkinMeisaiData") = data.HtsSaigaiSonkinMeisaiResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiEkikinData") = data.HtsSaigaiEkikinResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiEkikinMeisaiData") = data.HtsSaigaiEkikinMeisaiResultData.Tables(0).Copy
                ' HtsKampuSeikyushoData sits among the Saigai entries but has no Saigai prefix.
                ' Its key is still formed by the usual rule.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsKampuSeikyushoData") = data.HtsKampuSeikyushoResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiKampuSeikyuCommonData") = data.HtsSaigaiKampuSeikyuCommonResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiKampuSeikyuData") = data.HtsSaigaiKampuSeikyuResultData.Tables(0).Copy
                ' HtsSaigaiKessonData has no Meisai partner in this list and is copied alone.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsSaigaiKessonData") = data.HtsSaigaiKessonResultData.Tables(0).Copy
                ' These two sources are read from properties without the ResultData suffix, unlike
                ' the neighbouring entries.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsTekiyogakuMeisaiKyotsuData") = data.HtsTekiyogakuMeisaiKyotsuData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsTekiyogakuMeisaiMeisaiData") = data.HtsTekiyogakuMeisaiMeisaiData.Tables(0).Copy
                ' This entry returns to the ResultData naming. HtsNoufuListMeisaiResultData is
                ' stored as HtsNoufuListMeisaiData.
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsNoufuListMeisaiData") = data.HtsNoufuListMeisaiResultData.Tables(0).Copy
                ''至急対応 20141219
                'WB
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB06x05x02Data") = data.HtsWB06x05x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB06x22Data") = data.HtsWB06x22ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB08x02Data") = data.HtsWB08x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB09x01Data") = data.HtsWB09x01ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB09x02Data") = data.HtsWB09x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB10x06Data") = data.HtsWB10x06ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB12x13Data") = data.HtsWB12x13ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB13x01Data") = data.HtsWB13x01ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB13x02Data") = data.HtsWB13x02ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB13x03Data") = data.HtsWB13x03ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB13x04Data") = data.HtsWB13x04ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB13x05Data") = data.HtsWB13x05ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB16x09Data") = data.HtsWB16x09ResultData.Tables(0).Copy
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsWB17x04Data") = data.HtsWB17x04ResultData.Tables(0).Copy
                ''4.6.1 2014/6/27 軽減税率
                resultData.HtsPrintEditClass.HtsPrintEditDataTable("HtsC07x02Data") = data.HtsC07x02ResultData.Tables(0).Copy
                ' Reaching this line means every copy above succeeded, so the caller receives the
                ' fully built set.
                Return resultData

            Catch ex As Exception

                ' The caught exception is passed on to the caller. Nothing is logged, retried or
                ' replaced with a default result here.
                Throw ex

            End Try

        End Function

    End Class


End Namespace
