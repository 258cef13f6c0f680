' Carries a corporate client's tax data over into its next processing year. ExecTransfer runs
' everything on one connection and transaction. It reads the settings flag and builds next-year
' data with CreateNextNendoData, which recalculates the data, re-keys it to the new internal ID
' and rebuilds Y06x04x03 from C06x04x03. It then updates the new client's business-results row,
' copies B07x01 fiscal-year dates into the C06x09 and C06x02x05 details, recalculates under the
' new ID and inserts the result. State passes between steps through the fields MyUserContext,
' Komon, NewNaibuID and NewKomon, each set by ExecTransfer before it is read. Both calculation
' passes temporarily repoint the caller's context at another internal ID and fiscal year, then put
' the saved values back.
Option Explicit On 
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports System.Data
Imports System.Linq


Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 法人・地方 処理年度更新ロジッククラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("11.4.9")>
    Partial Public Class HtsTransferHojinLogic

#Region "Const"

        ''' <summary>
        ''' Name of the table looked up in the settings DataSet passed to ExecTransfer; only its
        ''' first row is read.
        ''' </summary>
        Private Const SETTEING_TABLE_NAME As String = "HOJIN.TBL"

        ''' <summary>法人区分が普通法人</summary>
        Private Const HojinKbnFutsu As String = "0"
        ''' <summary>法人区分が公益社團法人</summary>
        Private Const HojinKbnKoeki As String = "1"
        ''' <summary>法人区分が医療法人</summary>
        Private Const HojinKbnIryo As String = "4"

        ' 清算中區分
        ''' <summary>清算中区分が清算中ではない</summary>
        Private Const SeisanKbnNashi As String = "0"
        ''' <summary>清算中区分が「開始の日以後　清算中」</summary>
        Private Const SeisanKbnKaisan As String = "1"
        ''' <summary>清算中区分が「自[　年　月]至[　年　月]　清算中」</summary>
        Private Const SeisanKbnSeisan As String = "2"

        ''' <summary>公告者の処理種類区分が申立書(会社)決算項目の取扱い変更</summary>
        Private Const KubunNumber187 As String = "00187"

#End Region

#Region "Field"

        ''' <summary>HOJIN.TBLより取得した引継ぎ設定を保持します。</summary>
        Private mKbnTransferShijiHojin As Boolean

        ''' <summary>ログインユーザ情報</summary>
        Private mMyUserContext As UserContextData
        ''' <summary>移行前年度</summary>
        Private mBeforeTransData As HtsTransferHojinLogicResultData
        ''' <summary>処理年度月数の繰上げをする設定１を参照するカラム</summary>
        Private mJigyoNendoTsukiRoundUp As Integer
        ''' <summary>移行、移行不能処理対象の公告者情報</summary>
        Private mKomon As KomonsakiSelectData
        ''' <summary>作成する公告者の内部ID</summary>
        Private mNewNaibuID As Integer
        ''' <summary>引継後公告者情報</summary>
        Private mNewKomon As KomonsakiSelectData

        Private mZurashiMaeMesaiData As HtsB06x03MeisaiData

        ''' <summary>
        ''' 引継後初年度
        ''' </summary>
        ''' <remarks></remarks>
        Private NEW_BEPPYO_NENDO As Date

        ''' <summary>旧年度期首日</summary>
        Private HANTEI_KIJUNBI As Date


#End Region

#Region "Property"

        ''' <summary>
        ''' Carry-over flag taken from the settings table; it is False whenever that table is absent
        ''' or empty.
        ''' </summary>
        Private Property KbnTransferShijiHojin() As Boolean
            Get
                Return mKbnTransferShijiHojin
            End Get
            Set(ByVal value As Boolean)
                mKbnTransferShijiHojin = value
            End Set
        End Property

        Private Property MyUserContext() As UserContextData
            Get
                Return mMyUserContext
            End Get
            Set(ByVal value As UserContextData)
                mMyUserContext = value
            End Set
        End Property

        Private Property Komon() As KomonsakiSelectData
            Get
                Return mKomon
            End Get
            Set(ByVal value As KomonsakiSelectData)
                mKomon = value
            End Set
        End Property

        Private Property NewNaibuID() As Integer
            Get
                Return mNewNaibuID
            End Get
            Set(ByVal value As Integer)
                mNewNaibuID = value
            End Set
        End Property

        Private Property NewKomon() As KomonsakiSelectData
            Get
                Return mNewKomon
            End Get
            Set(ByVal value As KomonsakiSelectData)
                mNewKomon = value
            End Set
        End Property

        Private Property JigyoNendoTsukiRoundUp() As Integer
            Get
                Return mJigyoNendoTsukiRoundUp
            End Get
            Set(ByVal value As Integer)
                mJigyoNendoTsukiRoundUp = value
            End Set
        End Property

#End Region

#Region "Public"

        ''' <summary>
        ''' Order matters here. Komon and NewNaibuID must be set before CreateNextNendoData reads
        ''' them, and NewKomon must be set before the second calculation pass reads its fiscal-year
        ''' dates. All database work uses the caller's con and trans, so commit or rollback stays
        ''' with the caller.
        ''' </summary>
        Public Function ExecTransfer(ByVal user As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction _
                                    , ByVal komon As KomonsakiSelectData, ByVal newID As Integer _
                                    , ByVal Setting As DataSet) As TransferResultData

            Dim ReturnValue As New TransferResultData

            Try
                'Transfer共用属性に値を設定
                MyUserContext = user
                Me.Komon = komon
                NewNaibuID = newID

                ' Must run before any step that could depend on KbnTransferShijiHojin.
                Call SetTransferSettingInfo(Setting)

                '次年度データの作成
                Dim nextNendoData As HtsTransferHojinLogicResultData = Me.CreateNextNendoData(con, trans)

                ' Context for the old client's internal ID, rebuilt from the database rather than
                ' taken from the caller, so its Komonsaki fiscal years come from the stored rows.
                Dim uContext As UserContextData = CreatUserContextData(user, komon, komon.NaibuID, con, trans)

                Dim dac As New HtsTransferHojinLogicDac

                'オリジナルデータ取得
                mBeforeTransData = dac.SelectData(uContext, con, trans)

                ' The round-up setting is taken from the first basic-info row of the pre-transfer
                ' data; an empty basic-info table makes this index throw and ends the transfer
                ' through the Catch below.
                JigyoNendoTsukiRoundUp = mBeforeTransData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp

                ' Same construction for the new internal ID; its Komonsaki supplies the
                ' fiscal-year range the next-year calculation must use.
                Dim uNewContext As UserContextData = CreatUserContextData(user, komon, newID, con, trans)

                ' The next-year data object is updated in place by the following steps: business
                ' results, the two date copies, clearing and the rate-master switch.
                NewKomon = uNewContext.Komonsaki
                ' 営業成績表類更新
                UpdateCmmKomonsakiEigyoSeiseki(uContext, uNewContext, con, trans, nextNendoData)

                'B07x01明細の事業年度をC06x09明細に設定する
                TenkiJigyoNendoDateB07x01MeisaiToC06x09Meisai(nextNendoData)
                ' B07x01明細の事業年度をC06x02x05明細に設定する
                TenkiJigyoNendoDateB07x01MeisaiToC06x02x05Meisai(nextNendoData)

                ' 計算処理用の項目をクリア
                nextNendoData = ClearAllTable(nextNendoData)

                ' 計算用の税率マスタを更新
                nextNendoData = dac.ChangeNextNendoZeiritsuData(uNewContext, nextNendoData, con, trans)

                ' A fresh set of calculators repeats the chain used in CreateNextNendoData, now on
                ' data already re-keyed, cleared and switched to next-year rates.
                Dim noLimit As New HtsAllNoLimitCheckCalcLogic
                Dim y06x04x03 As New HtsY06x04x03CalcLogic
                Dim yotei As New HtsYoteiDofukenCalcLogic
                Dim yoteii As New HtsYoteiDofukenSono2CalcLogic
                Dim y20x03 As New HtsY20x03CalcLogic
                Dim limitCheckLogic As New HtsLimitCheckLogic

                Dim lContext As New Framework.Data.UserContextData

                ' Saved so the Finally block can put the caller's Komonsaki back even if a
                ' calculation throws.
                Dim tempNaibuID As Integer = user.Komonsaki.NaibuID
                Dim tempftjn As Date = user.Komonsaki.FromJigyoNendo
                Dim tempttjn As Date = user.Komonsaki.ToJigyoNendo

                Try
                ' lContext is assigned user, so the three assignments below act on the Komonsaki
                ' that user also exposes; the calculators are handed user and therefore see the
                ' new ID and dates.
                lContext = user
                'ロジックの対象被転記年度をTransData.Komonsaki.NaibuIDでなく、DBに今決算期（次期）のレコードがない状態でも計算仕様に従った計算がされるようにする
                lContext.Komonsaki.NaibuID = newID
                lContext.Komonsaki.FromJigyoNendo = NewKomon.FromJigyoNendo
                lContext.Komonsaki.ToJigyoNendo = NewKomon.ToJigyoNendo

                ' Each calculator takes and returns a DataSet, so the output of one step is the
                ' input of the next; the order of the chain is the order of dependence.
                Dim CalcData As DataSet = noLimit.CalcControl(user, nextNendoData.ToDataSet)
                ' All計算用 
                CalcData = y06x04x03.CalcControl(user, CalcData)

                ' -------------------------------------
                ' 予定納税充当額（道府県民税・事業税）の引継ぎ対応
                ' -------------------------------------
                '補助項目などに値を保持する必要はないため、計算用コンテキストはコピーでOK
                CalcData = yotei.CalcControl(user, CalcData)
                ' -------------------------------------
                ' 予定納税（その2）― 道府県民税の計算
                ' -------------------------------------
                CalcData = yoteii.CalcControl(user, CalcData)
                'Y20x03合計の計算を行う
                CalcData = y20x03.CalcControl(user, CalcData)

                ' --------------------
                ' 1円チェック計算 
                ' --------------------
                CalcData = limitCheckLogic.HtsAllLimitCheck(user, CalcData)
                ' Writes the calculated DataSet back into the typed result before it is inserted.
                nextNendoData.FromDataSet(CalcData)

                Finally
                ' The restores run in Finally, so the caller's context is left as it came in
                ' whether or not the calculation succeeds.
                user.Komonsaki.NaibuID = tempNaibuID
                user.Komonsaki.FromJigyoNendo = tempftjn
                user.Komonsaki.ToJigyoNendo = tempttjn
                End Try

                '移行後データを登録する
                Dim insertDac As New HtsTransferHojinLogicDac
                ' The insert uses user, which by this point again carries the caller's original
                ' internal ID and fiscal years.
                insertDac.InsertData(user, nextNendoData, con, trans)

                ReturnValue.Code = 0

                ' The pre-transfer data is released only on the success path.
                If Not mBeforeTransData Is Nothing Then
                    mBeforeTransData.Dispose()
                End If
            Catch ex As Exception
                ReturnValue.Code = 1
                ReturnValue.Message = "法人・地方 処理年度更新処理に失敗しました" & vbNewLine & ex.Message
                ' The original exception is kept as the inner exception of the Pap05DBException
                ' thrown to the caller.
                Throw New Pap05DBException("法人地方 処理年度更新処理に失敗しました", ex)
            End Try

            Return ReturnValue
        End Function

        ''' <summary>
        ''' 設定ファイルより必要な情報を取得
        ''' </summary>
        ''' <param name="setting"></param>
        ''' <remarks></remarks>
        Private Sub SetTransferSettingInfo(ByVal setting As DataSet)
            ' 設定マスタが無い場合
            If setting Is Nothing OrElse setting.Tables(SETTEING_TABLE_NAME) Is Nothing OrElse setting.Tables(SETTEING_TABLE_NAME).Rows.Count = 0 Then
                ' A missing DataSet, a missing HOJIN.TBL table or a table with no rows all leave
                ' the flag off.
                KbnTransferShijiHojin = False
            Else
                Dim dr As DataRow = setting.Tables(SETTEING_TABLE_NAME).Rows(0)

                ' NullReplace.NBool turns the column value into a Boolean; only the first row
                ' counts.
                KbnTransferShijiHojin = NullReplace.NBool(dr("KbnTransferShijiHojin"))
            End If
        End Sub


        ''' <summary>
        ''' Builds a standalone context for the given internal ID. Login-related fields are copied
        ''' from uContext, fiscal-year and closing-day data come from the database, and selection
        ''' fields come from komon.
        ''' </summary>
        Private Function CreatUserContextData(ByVal uContext As UserContextData, ByVal komon As KomonsakiSelectData, ByVal naibuId As Integer, ByVal con As SqlConnection, ByVal trans As SqlTransaction) As UserContextData

            Dim lUserContextData As New UserContextData

            lUserContextData.IsEtax = uContext.IsEtax
            lUserContextData.IsKanendo = uContext.IsKanendo
            lUserContextData.JimushoID = uContext.JimushoID
            lUserContextData.SubSystemID = uContext.SubSystemID
            lUserContextData.SubSystemVersion = uContext.SubSystemVersion
            lUserContextData.User = uContext.User

            Dim dac As New CmmKomonsakiInfoDac
            Dim tmpInfoData As New CmmKomonsakiInfoData
            ' Row 0 of both lookups is used, so each internal ID must have an info row and a
            ' processing-class row, or the indexing below throws.
            tmpInfoData.Merge(dac.SelectInfo(uContext.JimushoID, naibuId, con, trans, uContext.SubSystemVersion))

            Dim dacb As New CmmKomonsakiShoriKbnDac
            Dim tmpShoriKbnData As New CmmKomonsakiShoriKbnData
            tmpShoriKbnData.Merge(dacb.SelectInfo(uContext.JimushoID, naibuId, con, trans, uContext.SubSystemVersion))

            Dim cmmKomData As New KomonsakiSelectData
            cmmKomData.NaibuID = naibuId
            cmmKomData.KomonsakiID = tmpInfoData.M_CmmKomonsakiInfo(0).KomonsakiID
            cmmKomData.Name = tmpInfoData.M_CmmKomonsakiInfo(0).KomonsakiName
            ' Basic fiscal years come from the client info table, while processing fiscal years
            ' come from the processing-class table; the two pairs can differ.
            cmmKomData.FromBasicJigyoNendo = tmpInfoData.M_CmmKomonsakiInfo(0).FromJigyoNendo
            cmmKomData.FromJigyoNendo = tmpShoriKbnData.M_CmmKomonsakiShoriKbn(0).FromJigyoNendo

            cmmKomData.ToBasicJigyoNendo = tmpInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo
            cmmKomData.ToJigyoNendo = tmpShoriKbnData.M_CmmKomonsakiShoriKbn(0).ToJigyoNendo

            cmmKomData.ShimebiDay = tmpInfoData.M_CmmKomonsakiInfo(0).ShimebiDay
            cmmKomData.ShimebiMonth = tmpInfoData.M_CmmKomonsakiInfo(0).ShimebiMonth

            ' These selection attributes are not stored per internal ID, so the old and new
            ' contexts both take them from the komon argument.
            cmmKomData.BusinessKbn = komon.BusinessKbn
            cmmKomData.GroupNumber = komon.GroupNumber
            cmmKomData.IsKomonsakiChange = komon.IsKomonsakiChange
            cmmKomData.Kubun = komon.Kubun
            cmmKomData.MultiSelect = komon.MultiSelect

            lUserContextData.Komonsaki = cmmKomData
            ' Values have already been copied into plain properties, so the temporary DataSets can
            ' be disposed before returning.
            tmpInfoData.Dispose()
            tmpInfoData = Nothing

            tmpShoriKbnData.Dispose()
            tmpShoriKbnData = Nothing

            Return lUserContextData
        End Function

#End Region

        ''' <summary>
        ''' 移行後決算期内のデータを作成します。
        ''' </summary>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        Private Function CreateNextNendoData(ByVal con As SqlConnection, ByVal trans As SqlTransaction) As HtsTransferHojinLogicResultData

            ' Reads the current year's data under the old internal ID, recalculates it and turns
            ' it into next-year data keyed to NewNaibuID.
            Dim dac As New HtsTransferHojinLogicDac

            ' MyUserContext is the caller's context object, so its internal ID and fiscal years
            ' are swapped to the old client's for the read and calculation, then restored
            ' afterwards.
            Dim temp As Integer = MyUserContext.Komonsaki.NaibuID
            MyUserContext.Komonsaki.NaibuID = Komon.NaibuID
            Dim tempData As HtsTransferHojinLogicResultData = dac.SelectData(MyUserContext, con, trans)

            Dim noLimit As New HtsAllNoLimitCheckCalcLogic
            Dim y06x04x03 As New HtsY06x04x03CalcLogic
            Dim yotei As New HtsYoteiDofukenCalcLogic
            Dim yoteii As New HtsYoteiDofukenSono2CalcLogic
            Dim y20x03 As New HtsY20x03CalcLogic
            Dim limitCheckLogic As New HtsLimitCheckLogic

            Dim tempftjn As DateTime = MyUserContext.Komonsaki.FromJigyoNendo
            Dim tempttjn As DateTime = MyUserContext.Komonsaki.ToJigyoNendo

            MyUserContext.Komonsaki.FromJigyoNendo = Komon.FromJigyoNendo
            MyUserContext.Komonsaki.ToJigyoNendo = Komon.ToJigyoNendo

            ' Same calculator chain as in ExecTransfer, each step taking the DataSet returned by
            ' the previous one.
            Dim CalcData As DataSet = noLimit.CalcControl(MyUserContext, tempData.ToDataSet)
            ' All計算用 
            CalcData = y06x04x03.CalcControl(MyUserContext, CalcData)

            ' -------------------------------------
            ' 予定納税充当額（道府県民税・事業税）の引継ぎ対応
            ' -------------------------------------
            '補助項目などに値を保持する必要はないため、計算用コンテキストはコピーでOK
            CalcData = yotei.CalcControl(MyUserContext, CalcData)
            ' -------------------------------------
            ' 予定納税（その2）― 道府県民税の計算
            ' -------------------------------------
            CalcData = yoteii.CalcControl(MyUserContext, CalcData)
            'Y20x03合計の計算を行う
            CalcData = y20x03.CalcControl(MyUserContext, CalcData)

            ' --------------------
            ' 1円チェック計算 
            ' --------------------
            CalcData = limitCheckLogic.HtsAllLimitCheck(MyUserContext, CalcData)

            tempData.FromDataSet(CalcData)

            ' Restores the fiscal years and then the internal ID saved before the read.
            MyUserContext.Komonsaki.FromJigyoNendo = tempftjn
            MyUserContext.Komonsaki.ToJigyoNendo = tempttjn

            MyUserContext.Komonsaki.NaibuID = temp

            ' Converted to a DataSet so every table can be walked generically; the typed object is
            ' disposed once the copy exists.
            Dim nextNendoData As DataSet = tempData.ToDataSet
            tempData.Dispose()

            'オリジナルから複製してきたデータに内部IDを旧決算期の物ではなく引継ぎ後の内部IDに変更する

            For Each table As DataTable In nextNendoData.Tables
                Select Case table.TableName
                    ' Guide and tax-rate master tables are not keyed per client, so their NaibuID
                    ' is left alone; every other table must have a NaibuID column, or the
                    ' assignment throws.
                    Case "M_HtsKomokuGuide", "M_CmmZeiritsuShiHojin", "M_CmmZeiritsuShiKinto", "M_CmmZeiritsuKenHojin", _
                         "M_CmmZeiritsuKenKinto", "M_CmmZeiritsuTokubetsukuKinto", "M_CmmZeiritsuGaikeiGai", "M_CmmZeiritsuGaikei", _
                         "M_CmmKintoGuideInfo", "M_HtsFukinitsuTaishoInfo"

                    Case Else
                        For Each dr As DataRow In table.Rows
                            dr("NaibuID") = Me.NewNaibuID
                        Next
                End Select
            Next

            'Y06x04x03のデータをクリアし、C06x04x03の行を複製する
            tempData = New HtsTransferHojinLogicResultData
            ' A new typed result is filled from the re-keyed DataSet so the Y06x04x03 table can be
            ' replaced.
            tempData.FromDataSet(nextNendoData)
            ' Y06x04x03 is emptied and refilled with one copy of each C06x04x03 row. ItemArray
            ' copying assumes both tables have the same columns in the same order; for example,
            ' three C06x04x03 rows give exactly three Y06x04x03 rows.
            tempData.HtsY06x04x03Data.Clear()

            For Each row As HtsC06x04x03Data.M_HtsC06x04x03Row In tempData.HtsC06x04x03Data.M_HtsC06x04x03
                Dim ynewrow As HtsY06x04x03Data.M_HtsY06x04x03Row = tempData.HtsY06x04x03Data.M_HtsY06x04x03.NewM_HtsY06x04x03Row
                ynewrow.ItemArray = row.ItemArray
                tempData.HtsY06x04x03Data.M_HtsY06x04x03.AddM_HtsY06x04x03Row(ynewrow)
            Next

            Return tempData

        End Function

        ''' <summary>
        ''' 顧問先の営業成績を引継ぎます
        ''' </summary>
        ''' <param name="oldContext">移行前データコンテキスト</param>
        ''' <param name="newContext">移行後データコンテキスト</param>
        ''' <param name="con">接続オブジェクト</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="dataTransfer">移行後データ</param>
        ''' <remarks></remarks>
        Private Sub UpdateCmmKomonsakiEigyoSeiseki(ByVal oldContext As UserContextData, ByVal newContext As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal dataTransfer As HtsTransferHojinLogicResultData)

            ' Stores the finished year's tax figures on the new client's business-results row for
            ' the matching term number.
            Dim dac As New CmmKomonsakiInfoDac

            'ここでは旧決算期（1期後）の期数が必要
            '+1ずれているため1期後の期数を得る
            Dim tmpInfoData As New CmmKomonsakiInfoData
            tmpInfoData.Merge(dac.SelectInfo(oldContext.JimushoID, oldContext.Komonsaki.NaibuID, con, trans, oldContext.SubSystemVersion))
            dac = Nothing
            ' Term number read from the old internal ID's info row; the code comments note it is
            ' already one ahead.
            Dim ProductKisu As Integer = tmpInfoData.M_CmmKomonsakiInfo(0).Kisu

            tmpInfoData.Dispose()
            tmpInfoData = Nothing

            ' A term number of 0 means there is nothing to update, so the method ends before
            ' touching the results table.
            If ProductKisu = 0 Then Exit Sub

            Dim dacEigyo As New CmmKomonsakiEigyoSeisekiDac

            Dim dtNewEigyoSeiseki As CmmKomonsakiEigyoSeisekiData
            dtNewEigyoSeiseki = New CmmKomonsakiEigyoSeisekiData
            dtNewEigyoSeiseki.Merge(dacEigyo.SelectInfo(newContext.JimushoID, newContext.Komonsaki.NaibuID, con, trans, newContext.SubSystemVersion))

            ' For example, a term number of 5 gives the filter "Kisu = 5".
            Dim where As String = String.Format("Kisu = {0}", ProductKisu)
            ' The first matching row is taken; if no row has that term number, indexing the empty
            ' result throws and the transfer fails through ExecTransfer's Catch.
            Dim oldRow As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow = CType(dtNewEigyoSeiseki.M_CmmKomonsakiEigyoSeiseki.Select(where)(0), CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow)

            Dim hnkb As String = dataTransfer.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn

            Dim kskbh As Boolean = dataTransfer.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn

            Dim fskbh As Boolean = dataTransfer.HtsBasicInfoData.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn

            ' Values come from the next-year data passed in, which still holds the figures carried
            ' over from the finished year.
            oldRow.NKazeiShotoku = dataTransfer.HtsB01Data.M_HtsB01(0).NShotokuGaku
            ' NullReplace.NDec makes null amounts count as 0. For example, rows 01:100, 07:30 and
            ' 11:20 give 100 here and 30 as Jigyozei below.
            oldRow.HojinzeiShotokuzei = dataTransfer.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Where(Function(x) _
                 x.MeisaiID <> "07" AndAlso x.MeisaiID <> "11" _
                 ).Sum(Function(x) NullReplace.NDec(x.NNenzei))

            oldRow.Jigyozei = dataTransfer.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Where(Function(x) _
                x.MeisaiID = "07" _
                ).Sum(Function(x) NullReplace.NDec(x.NNenzei))

            ' Juminzei is set to null first, then accumulated from the rows picked by the MeisaiID
            ' filter built next.
            oldRow.SetJuminzeiNull()

            where = String.Format("MeisaiID = {0} OR MeisaiID = {1}", "07", "11")

            Dim juminrows() As DataRow = dataTransfer.HtsNoufuListMeisaiData.M_HtsNoufuListMeisai.Select(where)
            For i As Integer = 0 To juminrows.Length - 1
                oldRow.Juminzei += NullReplace.NDec(CType(juminrows(i), HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow).NNenzei)
            Next

            oldRow.NKurikoshiKessonkin = dataTransfer.HtsB01Data.M_HtsB01(0).NYokukiKurikoshiKesson

            ' The whole dataset is written back with the new context's version and user ID; only
            ' the row changed above has new values.
            dacEigyo.UpdateInfoForTransfer(dtNewEigyoSeiseki, con, trans, newContext.SubSystemVersion, newContext.User.UserID)
            dtNewEigyoSeiseki.Dispose()
            dtNewEigyoSeiseki = Nothing
            dacEigyo = Nothing

        End Sub

        ''' <summary>
        ''' B07x01明細の事業年度をC06x09明細に引継ぎます
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub TenkiJigyoNendoDateB07x01MeisaiToC06x09Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            Dim b07x01 As HtsB07x01MeisaiData = transdata.HtsB07x01MeisaiData
            Dim c06x09 As HtsC06x09MeisaiData = transdata.HtsC06x09MeisaiData


            Dim c06x09to As List(Of HtsC06x09MeisaiData.M_HtsC06x09MeisaiRow)

            ' JigyoYoshikiKbn values "0" and "1" are handled as separate groups, and each group is
            ' paired with B07x01 from its first row.
            Dim shukeikb() As String = {"0", "1"}
            For Each str As String In shukeikb

                'c06x09toをシークエンスでなくリスト型とする
                c06x09to = (From row In c06x09.M_HtsC06x09Meisai Where row.JigyoYoshikiKbn = str Order By row.MeisaiID).ToList

                ' If a group has more rows than B07x01 has, indexing B07x01 throws; extra B07x01
                ' rows are simply not used.
                For i As Integer = 0 To c06x09to.Count - 1

                    c06x09to(i).NJigyoNendoDateFrom = b07x01.M_HtsB07x01Meisai(i).NJigyoNendoDateFrom
                    c06x09to(i).NJigyoNendoDateTo = b07x01.M_HtsB07x01Meisai(i).NJigyoNendoDateTo

                Next

            Next

        End Sub

        ''' <summary>
        ''' 納税管理のB07x01からC06x02x05の明細データにデータ引継ぎ
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub TenkiJigyoNendoDateB07x01MeisaiToC06x02x05Meisai(ByVal transdata As HtsTransferHojinLogicResultData)
            Dim b07x01 As HtsB07x01MeisaiData = transdata.HtsB07x01MeisaiData
            Dim c06x02x05 As HtsC06x02x05MeisaiData = transdata.HtsC06x02x05MeisaiData

            ' Dates are copied by position: C06x02x05 row i takes B07x01 row i, in table order,
            ' with no sorting or key matching. B07x01 must therefore have at least as many rows as
            ' C06x02x05.
            For i As Integer = 0 To c06x02x05.M_HtsC06x02x05Meisai.Count - 1

                c06x02x05.M_HtsC06x02x05Meisai(i).NJigyoNendoFrom = b07x01.M_HtsB07x01Meisai(i).NJigyoNendoDateFrom
                c06x02x05.M_HtsC06x02x05Meisai(i).NJigyoNendoTo = b07x01.M_HtsB07x01Meisai(i).NJigyoNendoDateTo

            Next

        End Sub
    End Class

End Namespace
