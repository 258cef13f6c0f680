' Recomputes and saves one client's office (事業所) data. Execute loads every related table for the
' context's office and client into one DataSet, then merges in the caller's M_HtsJigyoshoInfo
' rows. jigyoshoSort reorders and renumbers those rows, and a fixed chain of rebuild steps and the
' HtsJigyoshoBunkatsuCalcLogic calculation run before the result is written back. The DataSet is
' the only state passed between steps: each step takes it and returns the one the next step uses,
' so the call order in Execute is the order of data changes. Saving replaces rows: in one
' transaction each update DAC deletes the client's rows and inserts the DataSet's, so all tables
' commit or roll back together.
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.6")> _
Partial Public Class HtsJigyoshoInfoClosingLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 申告区分(確定)
    ''' </summary>
    Private Const ShinkokuKbnKakutei As String = "0"

    ''' <summary>
    ''' 申告区分(修正)
    ''' </summary>
    Private Const ShinkokuKbnShusei As String = "1"

    ''' <summary>
    ''' 申告区分(中間)
    ''' </summary>
    Private Const ShinkokuKbnChukan As String = "2"

    ''' <summary>
    ''' 法人区分(一般)
    ''' </summary>
    Private Const HojinKbnHutsu As String = "0"

    ''' <summary>
    ''' 法人区分(公益)
    ''' </summary>
    Private Const HojinKbnKoeki As String = "1"

    ''' <summary>
    ''' 法人区分(協同)
    ''' </summary>
    Private Const HojinKbnKyodou As String = "2"

    ''' <summary>
    ''' 法人区分(特別)
    ''' </summary>
    Private Const HojinKbnTokubetsu As String = "3"

    ''' <summary>
    ''' 法人区分(医療)
    ''' </summary>
    Private Const HojinKbnIryo As String = "4"


    ''' <summary>
    ''' 精算区分(該当なし)
    ''' </summary>
    Private Const SeisanKbnGaitoNashi As String = "0"

    ''' <summary>
    ''' 精算区分(解散)
    ''' </summary>
    Private Const SeisanKbnKaisan As String = "1"

    ''' <summary>
    ''' 精算区分(清算)
    ''' </summary>
    Private Const SeisanKbnSeisan As String = "2"

    '''-----------------------------------------------------------------------------
    '''Summary:
    '''	処理実行
    ''' <param name="jigyoshoDs">受け取るデータセット</param>
    '''-----------------------------------------------------------------------------
    Public Sub Execute(ByVal UserContext As Global.Jalnorex.Pap05.Framework.Data.UserContextData, _
                       ByVal jigyoshoDs As DataSet)
        '取得
        Dim ds As DataSet = getDataSetFromDataBase(UserContext)
        ' The load list has no HtsJigyoshoInfoDac, so M_HtsJigyoshoInfo enters the pipeline only
        ' through this merge of the caller's table, and every later step reads the office list
        ' from it.
        ds.Merge(jigyoshoDs.Tables("M_HtsJigyoshoInfo"))

        '---------------------------------------------------------------------------------------
        '処理-----------------------------------------------------------------------------------
        '---------------------------------------------------------------------------------------
        '事業所情報ソート

        ds = jigyoshoSort(UserContext, ds)

        ' These rebuild steps run after jigyoshoSort, so they see the final JigyoshoNumber values
        ' 1..n; each receives the dataset returned by the step before it.
        ds = remakeM_HtsC06(UserContext, ds)
        ds = remakeM_HtsC06Sono2(UserContext, ds)
        ds = remakeM_HtsC06x14(UserContext, ds)
        ds = remakeM_HtsYoteiDofuken(UserContext, ds)
        ds = remakeM_HtsYoteiDofukenSono2(UserContext, ds)
        ds = remakeM_HtsYoteiDofukenSono2Jiyo(UserContext, ds)
        ds = remakeM_HtsC20Meisai(UserContext, ds)
        ds = remakeM_HtsC20x03(UserContext, ds)
        ds = remakeM_HtsC10(UserContext, ds)
        ds = remakeM_HtsC22x02Meisai(UserContext, ds)
        ds = remakeM_HtsJigyoListMeisai(UserContext, ds)
        ds = remakeM_HtsShityoListMeisai(UserContext, ds)
        ds = remakeM_HtsChihoBasicInfo(UserContext, ds)

        ' The split calculation runs after the per-table rebuilds and before the C07x02 and C20x04
        ' rebuilds below, which work on the dataset it returns.
        Dim ctl As New HtsJigyoshoBunkatsuCalcLogic
        ds = ctl.CalcControl(UserContext, ds)


        ds = RemakeM_HtsC07x02(UserContext, ds)     'W・Xヘッダー、ｗ･ｘ付表
        ds = RemakeM_HtsC07x02Sono1Meisai(UserContext, ds)
        ds = RemakeM_HtsC07x02Sono2Meisai(UserContext, ds)
        ds = RemakeM_HtsC07x02x02Meisai(UserContext, ds)

        ds = RemakeM_HtsC20x04Meisai(UserContext, ds)       'W･Xヘッダー、ｗ･ｘ付表
        ds = RemakeM_HtsC20x04x02Meisai(UserContext, ds)

        '更新
        updateToDataBase(UserContext, ds)

    End Sub
    '-----------------------------------------------------------------------------
    'Summary:
    'データベースからデータを取得する
    '-----------------------------------------------------------------------------
    Private Overloads Function getDataSetFromDataBase(ByVal UserContext As Global.Jalnorex.Pap05.Framework.Data.UserContextData) As DataSet
        ' Builds the working dataset by merging each load DAC's SelectInfo result for the
        ' context's office and client. DataSet.Merge matches tables by name and, where a primary
        ' key exists, rows by key, so overlapping results update rows instead of duplicating them.
        Dim list As IList = getDacList(True)
        Dim ds As DataSet
        ds = New DataSet
        For Each dacObj As Global.Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac In list
            ds.Merge(dacObj.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, UserContext.SubSystemVersion))
        Next

        '附帯テーブルをマージ
        Dim dac2 As Hts.DataAccess2025.HtsFukinitsuTaishoInfoDac = New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsFukinitsuTaishoInfoDac
        ' This table is read by office ID alone, not per client. It is not in the update list, so
        ' it is only read here.
        ds.Merge(dac2.SelectInfo(UserContext.JimushoID, UserContext.SubSystemVersion))

        '返却
        Return ds
    End Function

    '-----------------------------------------------------------------------------
    'Summary:
    'データベースへデータを更新する
    '-----------------------------------------------------------------------------
    Private Overloads Sub updateToDataBase(ByVal UserContext As Global.Jalnorex.Pap05.Framework.Data.UserContextData, _
                                           ByVal ds As DataSet)
        ' The update list adds HtsJigyoshoInfoDac and leaves out CmmKomonsakiInfoDac and
        ' HtsB010CommonDac, so those two loaded tables are read but not rewritten.
        Dim list As IList = getDacList(False)
        Dim conn As Data.SqlClient.SqlConnection = Nothing
        Dim tra As Data.SqlClient.SqlTransaction = Nothing

        Try
            conn = Global.Jalnorex.Pap05.Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()

            ' One transaction spans every DAC. A failure in any delete or insert therefore rolls
            ' back all tables, and the client's data is never left partly replaced.
            tra = conn.BeginTransaction

            For Each dac As Global.Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac In list
                ' A DAC whose TypeDataSetId is "CmmKomonsakiInfoData" is neither deleted nor
                ' inserted.
                If dac.TypeDataSetId = "CmmKomonsakiInfoData" Then
                    '処理無し
                Else

                    ' For each DAC, delete runs before insert: the client's stored rows are
                    ' removed, then InsertInfo writes from the dataset, so what is stored is
                    ' replaced rather than edited.
                    dac.DeleteInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, conn, tra, UserContext.SubSystemVersion)
                    dac.InsertInfo(ds, conn, tra, UserContext.SubSystemVersion, UserContext.User.UserID)
                End If
            Next
            tra.Commit()
        Catch ex As Exception
            ' tra is still Nothing if creating or opening the connection or beginning the
            ' transaction failed, so rollback runs only once a transaction exists. The caught
            ' exception is kept as the inner exception of the wrapper.
            If tra IsNot Nothing Then
                tra.Rollback()
            End If

            '例外をそのままスローするのはイケてない、とのことでPap05DBExceptionでラップ
            Throw New Global.Jalnorex.Pap05.Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' Runs on success and failure alike; conn is Nothing only when Connection.Create
            ' itself threw.
            If conn IsNot Nothing Then
                conn.Close()
                conn.Dispose()
            End If
        End Try
    End Sub

    '-----------------------------------------------------------------------------
    'Summary:
    '処理対象とするテーブルのDacをリストに詰めて返却する
    '<param name="selectDataKbn">取得時に使用するか、あるいは更新時に使用するかのDataセット区分</param>
    '-----------------------------------------------------------------------------
    Private Function getDacList(ByVal selectDataKbn As Boolean) As IList
        ' Each call returns new DAC instances; True gives the load list and False the update list.
        ' List order sets the order of SelectInfo merges and of the delete/insert pairs inside the
        ' transaction.
        Dim list As ArrayList = New ArrayList
        '●項目追加時
        '・１）複数事業所の対応が必要なテーブル

        If selectDataKbn = True Then   '取得時に使用するテーブル一覧

            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.CmmKomonsakiInfoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsBasicInfoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsB010CommonDac)        'H27.3.20対応
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsChihoBasicInfoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC06Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC06Sono2Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC06x14Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC07x02Dac)         ' W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC07x02Sono1MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC07x02Sono2MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC07x02x02MeisaiDac) 'W・X

            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC10xSeizoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC10xHiSeizoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20MeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20JigyoshoMeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20x04MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20x04x02MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC22x02Dac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC22x02MeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsYoteiDofukenDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsYoteiDofukenSono2Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsYoteiDofukenSono2JiyoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20x03Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20x03MeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsJigyoListMeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsShityoListMeisaiDac)
        Else      '更新時に使用するテーブル一覧
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsJigyoshoInfoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsBasicInfoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsChihoBasicInfoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC06Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC06Sono2Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC06x14Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC07x02Dac)         ' W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC07x02Sono1MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC07x02Sono2MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC07x02x02MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC10xSeizoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC10xHiSeizoDac)

            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20MeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20JigyoshoMeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20x04MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20x04x02MeisaiDac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC22x02Dac) 'W・X
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC22x02MeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsYoteiDofukenDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsYoteiDofukenSono2Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsYoteiDofukenSono2JiyoDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20x03Dac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsC20x03MeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsJigyoListMeisaiDac)
            list.Add(New Global.Jalnorex.Pap05.Hts.DataAccess2025.HtsShityoListMeisaiDac)

        End If
        Return list

    End Function


    '-----------------------------------------------------------------------------
    'Summary:
    'M_HtsJigyoshoInfoに分割情報を登録
    '-----------------------------------------------------------------------------
    Private Function jigyoshoSort(ByVal UserContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
        ' Rebuilds M_HtsJigyoshoInfo in display order. Rows are copied into a scratch dataset with
        ' four integer sort keys and ordered by sort1 (main office group first), sort2 (ordering
        ' by the 131 prefix), sort3 (grouping by municipality code) and sort4 (original position).
        ' Each row is then renumbered from 1, given fixed split defaults and copied back into the
        ' cleared ds table.
        Dim i As Int32
        Dim flg131 As Boolean
        Dim old1 As String
        Dim drv As DataRowView
        Dim nr As DataRow
        '件数がゼロの場合は処理をしない
        If ds.Tables("M_HtsJigyoshoInfo").Rows.Count <= 0 Then Return ds

        ' Work happens on a merged copy so the extra sort columns never reach ds.
        Dim wds As New DataSet
        'データコピー
        wds.Merge(ds.Tables("M_HtsJigyoshoInfo"))
        ' sort1 to sort4 start as DBNull on every row. NullReplace.NInt reads sort1 below because
        ' only the main office row has it set beforehand.
        wds.Tables("M_HtsJigyoshoInfo").Columns.Add("sort1", GetType(Int32))
        wds.Tables("M_HtsJigyoshoInfo").Columns.Add("sort2", GetType(Int32))
        wds.Tables("M_HtsJigyoshoInfo").Columns.Add("sort3", GetType(Int32))
        wds.Tables("M_HtsJigyoshoInfo").Columns.Add("sort4", GetType(Int32))
        Dim dv As DataView
        dv = wds.Tables("M_HtsJigyoshoInfo").DefaultView
        'グループのキー
        Dim sortKey1 As String

        sortKey1 = ""
        flg131 = False
        'sort1、2を設定する。
        dv.RowFilter = "Shurui = '0'"
        '本庁が見つからない場合は例外を発生する、ケースがある
        If dv.Count <= 0 Then
            ' When no row has Shurui "0", the first row becomes the main office. The view's
            ' RowFilter is live, so dv then contains that row and dv(0) below succeeds.
            wds.Tables("M_HtsJigyoshoInfo").Rows(0).Item("Shurui") = "0"
        End If
        ' The main office's first two code characters become the group key, and a "131" prefix
        ' sets flg131. Its sort1 of -1 sorts it ahead of every other row.
        sortKey1 = Left(NullReplace.NStr(dv(0)("ShichosonCode")), 2)
        If Left(NullReplace.NStr(dv(0)("ShichosonCode")), 3) = "131" Then
            flg131 = True
        End If
        dv(0)("sort1") = -1
        dv(0).EndEdit()

        i = 1
        'ループでsort
        Dim dr As DataRow
        ' Example with main code 131016 (sortKey1 "13", flg131 True): row 131024 gets sort1 0 and
        ' sort2 1, row 132012 gets sort1 0 and sort2 9, row 271004 gets sort1 27 and sort2 9, and
        ' a blank code gets sort1 999999.
        For Each dr In wds.Tables("M_HtsJigyoshoInfo").Rows
            If Left(NullReplace.NStr(dr("ShichosonCode")), 2) = sortKey1 Then
                If NullReplace.NInt(dr("sort1")) <> -1 Then
                    dr("sort1") = 0
                End If
            Else
                If NullReplace.NStr(dr("ShichosonCode")).Trim = "" Then     '空白は最下行にソートする
                    dr("sort1") = 999999
                Else
                    ' Non-blank codes must begin with two digits, since CInt converts that prefix.
                    dr("sort1") = CInt(Left(NullReplace.NStr(dr("ShichosonCode")), 2))
                End If
            End If

            If sortKey1.Equals("13") Then
                If flg131 Then
                    If Left(NullReplace.NStr(dr("ShichosonCode")), 3) = "131" Then
                        dr("sort2") = 1
                    Else
                        'H27.8テスト540
                        dr("sort2") = 9
                    End If
                Else
                    If Left(NullReplace.NStr(dr("ShichosonCode")), 3) = "131" Then
                        dr("sort2") = 1
                    Else
                        dr("sort2") = 0
                    End If
                End If
            Else
                'H27.8 DRで発覚
                dr("sort2") = 0
            End If
            ' sort4 keeps the original row order as the final tie-breaker.
            dr("sort4") = i
            i += 1
        Next
        ' The Shurui filter is still applied, so after this sort dv(0) is the row whose sort1 is
        ' -1, and old1 receives the main office's code.
        dv.Sort = "sort1, sort2, sort4"

        'ソートされた先頭の市町村コードで次の処理を分ける
        old1 = ""
        old1 = NullReplace.NStr(dv(0).Item("ShichosonCode"))


        ' With the filter cleared, the view is ordered by ShichosonCode alone. sort3 is not a sort
        ' key here, so writing it does not move rows while the index loop runs.
        dv.RowFilter = ""
        dv.Sort = "ShichosonCode"
        Dim flg3 As Boolean
        '設定
        i = 1
        flg3 = False
        'キーブレイク検索
        Dim idx As Integer
        For idx = 1 To dv.Count - 1              '先頭は処理済みのためスキップ
            ' VB gives AndAlso precedence over OrElse, so a row joins the previous row's group
            ' when the codes are equal, or when both begin with 131. Example: codes 011002,
            ' 011002, 131016, 131024, 271004 get sort3 2, 2, 4, 4, 5, because 3 is given to 131016
            ' and then overwritten when the 131 run starts.
            If NullReplace.NStr(dv(idx)("ShichosonCode")) = NullReplace.NStr(dv(idx - 1)("ShichosonCode")) OrElse Left(NullReplace.NStr(dv(idx)("ShichosonCode")), 3).Equals("131") AndAlso Left(NullReplace.NStr(dv(idx)("ShichosonCode")), 3) = Left(NullReplace.NStr(dv(idx - 1)("ShichosonCode")), 3) Then

                ' The first row of a run receives the new number retroactively, so every row in a
                ' run shares one sort3 value.
                If flg3 = False Then
                    flg3 = True
                    i += 1
                    dv(idx - 1).Item("sort3") = i
                End If
                dv(idx)("sort3") = i

            Else
                flg3 = False
                i += 1
                dv(idx)("sort3") = i
            End If

        Next
        ' Rows other than dv(0) that share the main office's exact code get sort3 -1, which puts
        ' them first within their sort1/sort2 group.
        For idx = 1 To dv.Count - 1
            If old1 = NullReplace.NStr(dv(idx).Item("ShichosonCode")) Then
                dv(idx)("sort3") = -1
            End If
        Next

        ' The first row in code order gets 0, replacing any value the loops gave it.
        dv(0).Item("sort3") = 0

        ' Constraints copied with the table are dropped on the scratch copy, so rewriting
        ' JigyoshoNumber one row at a time cannot fail on a constraint while values change.
        wds.Tables("M_HtsJigyoshoInfo").Constraints.Clear()
        dv.Sort = "sort1, sort2, sort3, sort4"
        ' ds's rows are removed outright and rebuilt in view order. Stored rows are replaced later
        ' by the delete-then-insert update.
        ds.Tables("M_HtsJigyoshoInfo").Rows.Clear()
        i = 1
        ' JigyoshoNumber and the other columns set in this loop are not sort keys, so the view
        ' order stays fixed while rows are edited.
        For Each drv In dv
            drv("JigyoshoNumber") = i
            i += 1

            ' The telephone value passes through normalizationTel, and an empty result is stored
            ' as DBNull.
            drv("Tel") = normalizationTel(NullReplace.NStr(drv("Tel")))

            If NullReplace.NStr(drv("Tel")) = "" Then
                drv("Tel") = DBNull.Value
            End If
            ' 分割情報：道府県・市町村へ分割納付(3)、賦課(1)、住民税の従業者数が法人税割の基準、東京都は特別区(2)・市町村(1)
            drv("BunkatsuNooSaki") = 3
            ' Hojinzeiwari and Tokubetsuku both take Juminzei through NDec. TokubetsuJiminZei is 2
            ' for codes beginning with 131 and 1 otherwise.
            drv("Fuka") = 1
            drv("Hojinzeiwari") = NullReplace.NDec(drv("Juminzei"))
            drv("Tokubetsuku") = NullReplace.NDec(drv("Juminzei"))
            drv("TokubetsuJiminZei") = If(Left(NullReplace.NStr(drv("ShichosonCode")), 3) = "131", 2, 1)
            ' The new row comes from ds's own table, which has no sort columns, so
            ' makeRowFromViewRow fills only ds's columns and sort1 to sort4 are left behind.
            nr = ds.Tables("M_HtsJigyoshoInfo").NewRow
            'データコピー
            nr = makeRowFromViewRow(nr, ds.Tables("M_HtsJigyoshoInfo").Columns, drv)
            ds.Tables("M_HtsJigyoshoInfo").Rows.Add(nr)
        Next


        ' Returns the same ds with its M_HtsJigyoshoInfo rows replaced; when that table had no
        ' rows, ds was returned unchanged at the start.
        Return ds
    End Function
    ''' <summary>
    ''' Returns tel unchanged, so the only change the caller makes to Tel is turning an empty string
    ''' into DBNull.
    ''' </summary>
    Private Function normalizationTel(ByVal tel As String) As String
        Return tel
    End Function
End Class
End Namespace
