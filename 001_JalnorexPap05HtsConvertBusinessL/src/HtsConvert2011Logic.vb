Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports System.Data.SqlClient

''' <summary>
''' 電子申告提出版2010年度→電子申告提出版2011年度へのコンバートを行うクラス.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.6.0")> Public Class HtsConvert2011Logic
    Inherits HtsConvertBase

#Region "定数定義"
    ''' <summary>変換バージョン</summary>
    Private Const ConvertedVersion As String = "20120320"
    ''' <summary>対応Revision(該当する帳票のパッケージバージョン)</summary>
    Private Const Revision As String = "23.4.0"
    ''' <summary>変換バージョン23.3.x対応</summary>
    Private Const ConvertedVersion23_3 As String = "20111201"
    ''' <summary>対応Revision(該当する帳票のパッケージバージョン)</summary>
    Private Const Revision23_3 As String = "23.3.0"

    ''' <summary>変換バージョン23.2.x対応</summary>
    Private Const ConvertedVersion23_2 As String = "20110920"
    ''' <summary>対応Revision(該当する帳票のパッケージバージョン)</summary>
    Private Const Revision23_2 As String = "23.2.0"

    ''' <summary>変換バージョン23.1.x対応</summary>
    Private Const ConvertedVersion23_1 As String = "20110720"
    ''' <summary>対応Revision(該当する帳票のパッケージバージョン)</summary>
    Private Const Revision23_1 As String = "23.1.0"
#End Region

#Region "変換対象の年度取得"
    ''' <summary>
    ''' 変換元の年度を取得します.
    ''' </summary>
    ''' <value>変換元の年度</value>
    ''' <returns>変換元の年度</returns>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' CurrentVersion is the fiscal year this class converts from. ConvertTables passes
            ' it to the 2010 conversion.
            Return 2010
        End Get
    End Property

    ''' <summary>
    ''' 変換先の年度を取得します.
    ''' </summary>
    ''' <value>変換先の年度</value>
    ''' <returns>変換先の年度</returns>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            Return 2011
        End Get
    End Property
#End Region

#Region "23.1からの変換制御関数"
    ''' <summary>
    ''' コンバートを行います.
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="convertKbn">変換区分(True=処理中実施、False=ログイン、またはローカルコンバート実施)</param>
    ''' <param name="originalData">変換前のデータ</param>
    ''' <param name="updateVersion">現在のアップデートバージョン</param>
    ''' <returns>変換後のデータ</returns>
    Public Function MenuConvertController(ByVal userContext As UserContextData, _
                                        ByVal convertKbn As Boolean, _
                                        ByVal originalData As DataSet, _
                                        ByVal updateVersion As String, _
                                        ByVal connection As SqlConnection, _
                                        ByVal transaction As SqlTransaction) As DataSet
        ' Holds the DataSet passed from step to step. After the If/Else below it refers either to
        ' the caller's originalData or to the new DataSet returned by the last step that ran.
        ' Unlike Convert2, this controller calls only the ConvertFrom steps and never the
        ' MatchTables passes, so the tables and columns those steps write come from the input as
        ' given.
        Dim originalDataFrom4To5 As DataSet = Nothing
        ' Starts False and becomes True once any one of the four steps runs. It decides only
        ' whether UpdateConvertFlg is called, not which DataSet is returned.
        Dim convertControleted As Boolean = False

        'version23.1.0 => version23.1.xへのバージョンアップ処理
        originalDataFrom4To5 = New DataSet()
        ' Each step runs only when IsRevisionCheck passes for its revision and updateVersion
        ' is neither that step's own stamp nor a later step's. The steps run in a fixed order,
        ' each taking the previous step's output, so later steps always see tables and columns
        ' added earlier.
        ' updateVersion must not be Nothing, because Equals is called on it.
        If IsRevisionCheck(userContext, HtsConvert2011Logic.Revision23_1) AndAlso _
           Not updateVersion.Equals(HtsConvert2011Logic.ConvertedVersion23_1) AndAlso _
           Not updateVersion.Equals(HtsConvert2011Logic.ConvertedVersion23_2) AndAlso _
           Not updateVersion.Equals(HtsConvert2011Logic.ConvertedVersion23_3) AndAlso _
           Me.RequireConvert(updateVersion) Then
            ' The first step reads the caller's originalData and returns a new DataSet. When
            ' the step is skipped, the Else branch passes the same instance on, so later steps
            ' may build on the caller's own object.
            originalDataFrom4To5 = Me.ConvertFrom1To2(userContext, convertKbn, originalData, connection, transaction)
            ' Worked example, assuming IsRevisionCheck passes: updateVersion "20110920"
            ' (ConvertedVersion23_2) skips this step and the 23.2 step, then runs the 23.3 and
            ' 23.4 steps. "20120320" (ConvertedVersion) skips all four because RequireConvert
            ' returns False, so nothing is flagged.
            convertControleted = True
        Else
            ' No copy is made here. If a later step runs, it reads this same instance and returns
            ' a DataSet of its own.
            originalDataFrom4To5 = originalData
        End If


        'version23.1.x => version23.2.xへのバージョンアップ処理
        If IsRevisionCheck(userContext, HtsConvert2011Logic.Revision23_2) AndAlso _
           Not updateVersion.Equals(HtsConvert2011Logic.ConvertedVersion23_2) AndAlso _
           Not updateVersion.Equals(HtsConvert2011Logic.ConvertedVersion23_3) AndAlso _
           Me.RequireConvert(updateVersion) Then
            ' The input is the 23.1 step's result, or the caller's DataSet when that step was
            ' skipped. In ConvertFrom2To3, each ImportRow case reads a source table such as
            ' M_HtsB06x11x2011 from this input whenever its target table is present.
            originalDataFrom4To5 = Me.ConvertFrom2To3(userContext, convertKbn, originalDataFrom4To5, connection, transaction)
            convertControleted = True
        End If

        'version23.2.x => version23.3.xへのバージョンアップ処理
        If IsRevisionCheck(userContext, HtsConvert2011Logic.Revision23_3) AndAlso _
           Not updateVersion.Equals(HtsConvert2011Logic.ConvertedVersion23_3) AndAlso _
           Me.RequireConvert(updateVersion) Then
            ' Of the three intermediate stamps, only ConvertedVersion23_3 stops this step. Data
            ' stamped 23_1 or 23_2 reaches it, as does any other value RequireConvert accepts.
            originalDataFrom4To5 = Me.ConvertFrom3To4(userContext, convertKbn, originalDataFrom4To5, connection, transaction)
            convertControleted = True
        End If

        'version23.3.x以降 => version23.4.xへのバージョンアップ処理
        If IsRevisionCheck(userContext, HtsConvert2011Logic.Revision) AndAlso _
           Me.RequireConvert(updateVersion) Then
            ' This step has no stamp test beyond RequireConvert. Every updateVersion other than
            ' ConvertedVersion reaches it when IsRevisionCheck passes for Revision, and
            ' ConvertHtsBasicInfoFrom4To5 then writes ConvertedVersion into UpdateVersion.
            originalDataFrom4To5 = Me.ConvertFrom4To5(userContext, convertKbn, originalDataFrom4To5, connection, transaction)
            convertControleted = True
        End If

        ' ConvertFlg is set only when at least one step ran. Data that skipped every step
        ' comes back untouched, with no flag.
        If convertControleted Then
            ' The flag is written into the same DataSet that is returned next, so the caller
            ' receives it together with the converted rows.
            Me.UpdateConvertFlg(userContext, convertKbn, originalDataFrom4To5, connection, transaction)
        End If

        Return originalDataFrom4To5
    End Function

    ''' <summary>
    ''' 対象の年度間でコンバートが必要かを返します.
    ''' </summary>
    ''' <param name="updateVersion">現在のアップデートバージョン</param>
    ''' <returns>コンバートが必要かの結果</returns>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        ' True for every updateVersion other than ConvertedVersion. updateVersion must not be
        ' Nothing.
        Return (Not updateVersion.Equals(HtsConvert2011Logic.ConvertedVersion))
    End Function
#End Region

#Region "コンバート制御関数"
    ''' <summary>
    ''' 対象の年度間でテーブルのコンバートを行う処理関数.
    ''' </summary>
    ''' <remarks>
    ''' 各年度の変換用のテーブルが作成されているので、繰り返し処理を行う.<br/>
    ''' テーブル毎の処理は、個別定義関数を呼び出す処理としている.
    ''' </remarks>
    ''' <param name="convertedData">コンバートされたデータ</param>
    ''' <param name="originalData">変換前のデータ</param>
    ''' <param name="connection">SQL接続クラス</param>
    ''' <param name="transaction">SQLトランザクション</param>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal convertedData As DataSet, _
                                          ByVal originalData As DataSet, _
                                          ByVal connection As SqlConnection, _
                                          ByVal transaction As SqlTransaction)
        '' HtsConvert2010Logic.Convert を呼び出す前に CheckUpdateVersion を呼び出すことにより
        '' HtsConvert2010Logic.Convert では変換が行われないため
        '' originalData(Hts2010) の UpdateVersion を確認して HtsConvert2010Logic.Convert を呼び出す事が必要
        If NStr(originalData.Tables("M_HtsBasicInfo2010").Rows(0)("UpdateVersion")).Equals("20101001") = False Then
            ' The test above reads Rows(0) of M_HtsBasicInfo2010, so that table needs at least one
            ' row even when the 2010 conversion is not required.
            Dim logic As New HtsConvert2010Logic
            ' Only the local parameter is reassigned. Everything after this point, including
            ' the table loop, reads the returned DataSet.
            originalData = logic.Convert(userContext, originalData, convertKbn, connection, transaction, Me.CurrentVersion)
        End If

        ' conditionData collects separate copies of four 2010 tables plus the client info. The
        ' per-table conversions read their cross-table values from it, not from the tables being
        ' rebuilt in the loop.
        Dim conditionData As New DataSet
        Dim dac As New HtsConvertDac
        Dim convertTable As DataTable
        ' Here GetKomonsakiInfo gets Nothing for connection and transaction, while
        ' ConvertTablesFrom2To3 passes the caller's. The last argument is 0 in both calls.
        Dim komonsakiInfo As DataSet = dac.GetKomonsakiInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '作業用D/Sのマージ
        conditionData.Merge(originalData.Tables("M_HtsBeppyoAutoTenki2010").Copy)
        ' The merged tables keep their 2010 names inside conditionData, and the conversion
        ' functions below look them up by those names.
        conditionData.Merge(originalData.Tables("M_HtsJigyoshoInfo2010").Copy)
        conditionData.Merge(originalData.Tables("M_HtsB010Common2010").Copy)
        conditionData.Merge(originalData.Tables("M_HtsB14x02x2010").Copy)
        ' M_CmmKomonsakiInfo supplies RiyoshaID. The C06, C20 and Y07 conversions look up
        ' eLTAX codes only when RiyoshaID is not blank.
        conditionData.Merge(komonsakiInfo.Tables("M_CmmKomonsakiInfo").Copy)

        '各テーブル処理
        For Each table As DataTable In originalData.Tables
            convertTable = Nothing

            ' Every branch builds its result from table.Copy. The tables of originalData are read
            ' but never altered, so the For Each over originalData.Tables is not disturbed.
            Select Case table.TableName
                Case "M_HtsBasicInfo2010"
                    ' The BasicInfo conversion reads Rows(0) of the B14x02 and B010Common
                    ' copies, so both copies must contain at least one row.
                    convertTable = ConvertHtsBasicInfo(table, conditionData)

                Case "M_HtsJigyoshoInfo2010"
                    convertTable = ConvertHtsJigyoshoInfo(table)

                ' Drops HiEiriHojinKbn and FutsuHojinKbn from the output. Their values reach the
                ' 2011 data only through the BasicInfo flags computed from conditionData.
                Case "M_HtsB010Common2010"
                    convertTable = ConvertHtsB010Common(table)

                Case "M_HtsB01x01x2010"
                    convertTable = ConvertHtsB01x01(table)

                Case "M_HtsB04x2010"
                    convertTable = ConvertHtsB04(table)

                ' The Kasan and Genzan conversions differ only in the ShotokuCalcKagenKbn filter
                ' ('0' or '1') and in the column they match and flag.
                Case "M_HtsB04KasanMeisai2010"
                    convertTable = ConvertHtsB04KasanMeisai(table, conditionData)

                Case "M_HtsB04GenzanMeisai2010"
                    convertTable = ConvertHtsB04GenzanMeisai(table, conditionData)

                Case "M_HtsB05x01Meisai2010"
                    convertTable = ConvertHtsB05x01Meisai(table, conditionData)

                Case "M_HtsB06x01x2010"
                    convertTable = ConvertHtsB06x01(table)

                Case "M_HtsB07x01x2010"
                    convertTable = ConvertHtsB07x01(table, conditionData)

                ' The output loses KoekiSelectKbn, and the new KoekiNinteiTokuteiKbn is always
                ' False. The old selection survives only through the HojinKbn handling in
                ' ConvertHtsBasicInfo.
                Case "M_HtsB14x02x2010"
                    convertTable = ConvertHtsB14x02(table)

                Case "M_HtsB14x02Meisai2010"
                    convertTable = ConvertHtsB14x02Meisai(table)

                Case "M_HtsB16x01Meisai2010"
                    convertTable = ConvertHtsB16x01Meisai(table)

                Case "M_HtsB16x02Meisai2010"
                    convertTable = ConvertHtsB16x02Meisai(table)

                Case "M_HtsB16x04Meisai2010"
                    convertTable = ConvertHtsB16x04Meisai(table)

                ' C06, C20Meisai, Y07 and C20x03 call GetZeimuJimushoCode once for every row they
                ' hold when RiyoshaID is not blank, so these cases can query the database once per
                ' row.
                Case "M_HtsC06x2010"
                    convertTable = ConvertHtsC06(table, conditionData)

                Case "M_HtsC20Meisai2010"
                    convertTable = ConvertHtsC20Meisai(table, conditionData)

                Case "M_HtsY07x2010"
                    convertTable = ConvertHtsY07(table, conditionData)

                Case "M_HtsC20x03x2010"
                    convertTable = ConvertHtsC20x03(table, conditionData)

                Case Else
                    ' Tables with no special handling are copied unchanged. Every table,
                    ' handled or not, is then renamed below.
                    convertTable = table.Copy

            End Select

            ' Every converted table takes the name that ReplaceVersion returns for it, so the
            ' result holds only renamed tables.
            convertTable.TableName = Me.ReplaceVersion(table.TableName)
            ' DataTableCollection.Add throws when convertedData already holds a table of the same
            ' name, so ReplaceVersion must give each source table a distinct name.
            convertedData.Tables.Add(convertTable)
        Next
    End Sub

    ''' <summary>
    ''' 対象の年度間でテーブルの追加を行う処理関数.
    ''' </summary>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)

        ' Only one table is added for this year change, and it carries one default row.
        convertedData.Tables.Add(Me.AddTableHtsTekiyogakuMeisaiKyotsu(userContext))

    End Sub

    ''' <summary>
    ''' 対象の年度間でテーブルの削除を行う処理関数.
    ''' </summary>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal convertedData As DataSet, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction)

    End Sub
#End Region

#Region "23.1.x以降の変換処理"
    ''' <summary>
    ''' 対象の年度間でデータのコンバートを行います.
    ''' </summary>
    ''' <param name="originalData">変換前のデータ</param>
    ''' <param name="connection">SQL接続クラス</param>
    ''' <param name="transaction">SQLトランザクション</param>
    ''' <returns>変換後のデータ</returns>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, _
                                ByVal originalData As DataSet, _
                                ByVal convertKbn As Boolean, _
                                ByVal connection As SqlConnection, _
                                ByVal transaction As SqlTransaction, _
                                ByVal oldVerUpdateFlg As Boolean) As DataSet
        ' Each of the four stages pairs a matching pass, which copies tables and adds schema
        ' (MatchTablesFromXToY), with a data pass (ConvertFromXToY). Each pass is skipped when a
        ' marker in the data shows it was done before, except the last data pass, which always
        ' runs.
        Dim tempData As DataSet = Nothing

        'version23.1.0 => version23.2.0へのバージョンアップ処理
        If oldVerUpdateFlg AndAlso Not IsNothing(originalData.Tables("M_HtsShinsaiKampuSeikyu2011")) Then
            ' With oldVerUpdateFlg True and M_HtsShinsaiKampuSeikyu2011 already present, the table
            ' set is treated as already matched, and tempData is the caller's DataSet itself.
            tempData = originalData
        Else
            ' In every other case the matching pass copies all tables and appends the two Shinsai
            ' tables with no rows, which makes the row-count test below true. Tables(name) returns
            ' Nothing for an absent name, and the IsNothing test above depends on that.
            tempData = Me.MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If

        ' An empty M_HtsShinsaiKampuSeikyu2011 marks data not yet converted to 23.2, because
        ' ConvertFrom1To2 always leaves two rows in it. A rerun on converted data therefore
        ' skips this step.
        If tempData.Tables("M_HtsShinsaiKampuSeikyu2011").Rows.Count = 0 Then
            tempData = Me.ConvertFrom1To2(userContext, convertKbn, tempData, connection, transaction)
        End If

        'version23.2.x => version23.3.0へのバージョンアップ処理
        If Not oldVerUpdateFlg OrElse IsNothing(tempData.Tables("M_HtsB06x26x2011")) Then
            ' When oldVerUpdateFlg is False this pass always runs. When it is True, the pass runs
            ' only if M_HtsB06x26x2011 is absent, because AddTablesFrom2To3 is what creates that
            ' table.
            tempData = Me.MatchTablesFrom2To3(userContext, convertKbn, tempData, connection, transaction)
        End If

        ' ConvertFrom2To3 always leaves exactly one row in M_HtsB06x26x2011, so a row count of
        ' zero means this step has not run yet.
        If tempData.Tables("M_HtsB06x26x2011").Rows.Count = 0 Then
            tempData = Me.ConvertFrom2To3(userContext, convertKbn, tempData, connection, transaction)
        End If

        'version23.3.0 => version23.4.0へのバージョンアップ処理
        If Not oldVerUpdateFlg OrElse _
            IsNothing(tempData.Tables("M_HtsChihoBasicInfo2011").Columns("KokusaiSenryakuSpecialKojoGaku")) Then
            ' Columns(name) returns Nothing for an absent column, so this test finds data without
            ' the 23.3 columns. AddColumnHtsChihoBasicInfo is the only place in this class that
            ' adds them.
            tempData = Me.MatchTablesFrom3To4(userContext, convertKbn, tempData, connection, transaction)
        End If

        ' Rows(0) assumes M_HtsChihoBasicInfo2011 has at least one row. A DBNull flag means
        ' ConvertFrom3To4 has not yet set it to False.
        If IsDBNull(tempData.Tables("M_HtsChihoBasicInfo2011").Rows(0)("KokusaiSenryakuSpecialKojoGakuKbn")) Then
            tempData = Me.ConvertFrom3To4(userContext, convertKbn, tempData, connection, transaction)
        End If

        'version23.4.0 または version23.4.xへのバージョンアップ処理
        If Not oldVerUpdateFlg OrElse _
            IsNothing(tempData.Tables("M_HtsB06x27x2011").Columns("Shinsai17Jo2Dai2or3KoKojoKanogakuKei")) Then
            ' The marker is the first of the six columns that AddColumnHtsB06x27 adds. This test
            ' reads M_HtsB06x27x2011, so that table, created by AddTablesFrom2To3, must be present
            ' when oldVerUpdateFlg is True.
            tempData = Me.MatchTablesFrom4To5(userContext, convertKbn, tempData, connection, transaction)
        End If

        ' The final step runs on every call. ConvertHtsB06x27MeisaiFrom4To5 first removes any
        ' existing "30" rows, so repeating it still leaves exactly four of them.
        Return Me.ConvertFrom4To5(userContext, convertKbn, tempData, connection, transaction)
    End Function

#Region "各テーブル毎のコンバート"
    ''' <summary>
    ''' HtsBasicInfo2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsBasicInfo2010のデータ</param>
    ''' <returns>HtsBasicInfo2011の変換データ</returns>
    Private Function ConvertHtsBasicInfo(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' The copy gains three Boolean flags that start DBNull. The loop gives every row one of
        ' the value sets below, plus the two values written after the branches.
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("FutsuHojinIppanShadanKbn", GetType(Boolean))
        convertTable.Columns.Add("KoekiHojinKoekiShadanKbn", GetType(Boolean))
        convertTable.Columns.Add("KoekiHojinIppanShadanKbn", GetType(Boolean))


        ' Despite its name, this is filled from FutsuHojinKbn of B010Common, not from a B14x02
        ' column. ConvertHtsB14x02 sets B14x02's own KoekiNinteiTokuteiKbn to False separately.
        Dim koekiNinteiTokuteiKbn As Boolean
        ' Only Rows(0) of the B14x02 and B010Common copies is read, so one set of condition values
        ' applies to every BasicInfo row.
        Dim koekiSelectKbn As String = NStr(convertConditionData.Tables("M_HtsB14x02x2010").Rows(0)("KoekiSelectKbn"))
        Dim hiEiriHojinKbn As Boolean = NBool(convertConditionData.Tables("M_HtsB010Common2010").Rows(0)("HiEiriHojinKbn"))
        Dim hojinKbn As String

        koekiNinteiTokuteiKbn = NBool(convertConditionData.Tables("M_HtsB010Common2010").Rows(0)("FutsuHojinKbn"))

        ' The branches are checked in order and the first match wins. For example, HojinKbn
        ' "0" with KoekiSelectKbn "1" takes the second branch and becomes HojinKbn "1" with
        ' only KoekiHojinKoekiShadanKbn True, even when HiEiriHojinKbn is also True.
        For Each convertRow As DataRow In convertTable.Rows
            ' Worked examples: HojinKbn "1" with KoekiSelectKbn "0" gives only
            ' KoekiHojinIppanShadanKbn True. HojinKbn "0" with KoekiSelectKbn neither "0" nor "1",
            ' HiEiriHojinKbn False and FutsuHojinKbn True gives only FutsuHojinIppanShadanKbn True
            ' and leaves HojinKbn "0". HojinKbn "1" with KoekiSelectKbn "1" falls to Else, and all
            ' three flags are False.
            hojinKbn = NStr(convertRow("HojinKbn"))
            If hojinKbn.Equals("1") AndAlso koekiSelectKbn.Equals("0") Then
                '公益で一般
                SetValue(convertRow, "FutsuHojinIppanShadanKbn", False)
                SetValue(convertRow, "KoekiHojinKoekiShadanKbn", False)
                SetValue(convertRow, "KoekiHojinIppanShadanKbn", True)

            ElseIf hojinKbn.Equals("0") AndAlso koekiSelectKbn.Equals("1") Then
                '普通で公益・認定
                SetValue(convertRow, "FutsuHojinIppanShadanKbn", False)
                SetValue(convertRow, "KoekiHojinKoekiShadanKbn", True)
                SetValue(convertRow, "KoekiHojinIppanShadanKbn", False)
                ' This row moves from HojinKbn "0" to "1", so the remaining branches, which
                ' test for "0", cannot also apply to it.
                SetValue(convertRow, "HojinKbn", "1")

            ElseIf hojinKbn.Equals("0") AndAlso hiEiriHojinKbn Then
                '非営利・一般
                SetValue(convertRow, "FutsuHojinIppanShadanKbn", False)
                SetValue(convertRow, "KoekiHojinKoekiShadanKbn", False)
                SetValue(convertRow, "KoekiHojinIppanShadanKbn", True)
                ' As in the previous branch, HojinKbn becomes "1". The flags set here are those of
                ' the first branch, not the second.
                SetValue(convertRow, "HojinKbn", "1")

            ElseIf hojinKbn.Equals("0") AndAlso koekiNinteiTokuteiKbn Then
                '普通で公益（特定）
                SetValue(convertRow, "FutsuHojinIppanShadanKbn", True)
                ' HojinKbn stays "0" here. This is the only branch that sets
                ' FutsuHojinIppanShadanKbn True.
                SetValue(convertRow, "KoekiHojinKoekiShadanKbn", False)
                SetValue(convertRow, "KoekiHojinIppanShadanKbn", False)

            Else
                ' Else covers HojinKbn "1" without KoekiSelectKbn "0", HojinKbn "0" with none of
                ' the three conditions met, and any other HojinKbn value.
                SetValue(convertRow, "FutsuHojinIppanShadanKbn", False)
                SetValue(convertRow, "KoekiHojinKoekiShadanKbn", False)
                SetValue(convertRow, "KoekiHojinIppanShadanKbn", False)
            End If
            ' These two values are written to every row whichever branch was taken.
            SetValue(convertRow, "JigyoZeiritsuHenkoFlg", True) '事業税率変更区分
            ' "20110601" equals none of this class's version constants. If this stamp is what
            ' MenuConvertController later receives as updateVersion, it passes every stamp test
            ' there.
            SetValue(convertRow, "UpdateVersion", "20110601")
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsJigyoshoInfo2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsJigyoshoInfo2010のデータ</param>
    ''' <returns>HtsJigyoshoInfo2011の変換データ</returns>
    Private Function ConvertHtsJigyoshoInfo(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy
        Dim dataRows() As DataRow
        Dim convertedTodofuken As String = String.Empty

        '項目追加
        convertTable.Columns.Add("ShuJigyoshoKbn", GetType(Boolean))

        ' Select returns references to rows of the copy, so SetValue below writes into the
        ' returned table while the table's own row order stays unchanged. Example: rows (A,2),
        ' (B,1), (A,1) sort to (A,1) True, (A,2) False, (B,1) True.
        dataRows = convertTable.Select(Nothing, "Todoufuken, JigyoshoNumber")

        For Each convertRow As DataRow In dataRows
            ' A prefecture gets ShuJigyoshoKbn True only on the first row of its sorted group.
            ' Any later row with the same prefecture gets False.
            If Not convertedTodofuken.Equals(NStr(convertRow("Todoufuken"))) Then
                SetValue(convertRow, "ShuJigyoshoKbn", True)
                convertedTodofuken = (NStr(convertRow("Todoufuken")))
            Else
                SetValue(convertRow, "ShuJigyoshoKbn", False)
            End If

        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB010Common2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB010Common2010のデータ</param>
    ''' <returns>HtsB010Common2011の変換データ</returns>
    Private Function ConvertHtsB010Common(ByVal originalTable As DataTable) As DataTable
        ' Two columns are removed and one flag is added. The flag is set to False on every row,
        ' and no value from the removed columns is carried over.
        Dim convertTable As DataTable = originalTable.Copy
        Dim removedColumns As New RemovedColumnCollection
        removedColumns.Add("HiEiriHojinKbn")
        removedColumns.Add("FutsuHojinKbn")
        ' These columns are removed only from the output copy. ConvertHtsBasicInfo still reads
        ' them from the conditionData copy taken earlier.
        Me.RemoveColumns(convertTable, removedColumns)    '項目削除

        '項目追加
        convertTable.Columns.Add("TekiyogakuTeishutsuKbn", GetType(Boolean))

        '設定値変換()
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "TekiyogakuTeishutsuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB01x01x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB01x01x2010のデータ</param>
    ''' <returns>HtsB01x01x2011の変換データ</returns>
    Private Function ConvertHtsB01x01(ByVal originalTable As DataTable) As DataTable
        ' Adds one Boolean flag and sets it to False on every row. An empty table only gains the
        ' column.
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("ShotokuZeiKampuGakuKbn", GetType(Boolean))

        '設定値変換()
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "ShotokuZeiKampuGakuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB04x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB04x2010のデータ</param>
    ''' <returns>HtsB04x2011の変換データ</returns>
    Private Function ConvertHtsB04(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("SashihikiTotalSogakuSotogaki", GetType(Decimal))
        convertTable.Columns.Add("SashihikiTotalShagaiKingakuSotogakiKbn", GetType(Boolean))
        convertTable.Columns.Add("SashihikiTotalShagaiKingakuKbn", GetType(Boolean))
        convertTable.Columns.Add("ShotokuKingakuShagaiKingakuSotogakiKbn", GetType(Boolean))
        convertTable.Columns.Add("ShotokuKingakuShagaiKingakuiKbn", GetType(Boolean))

        '設定値変換()
        For Each convertRow As DataRow In convertTable.Rows
            ' SashihikiTotalSogakuSotogaki is Decimal and stays DBNull. Only the four Boolean
            ' flags get False.
            SetValue(convertRow, "SashihikiTotalShagaiKingakuSotogakiKbn", False)
            SetValue(convertRow, "SashihikiTotalShagaiKingakuKbn", False)
            SetValue(convertRow, "ShotokuKingakuShagaiKingakuSotogakiKbn", False)
            SetValue(convertRow, "ShotokuKingakuShagaiKingakuiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB04KasanMeisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB04KasanMeisai2010のデータ</param>
    ''' <param name="convertConditionData">コンバート前データ</param>
    ''' <returns>HtsB04KasanMeisai2011の変換データ</returns>
    Private Function ConvertHtsB04KasanMeisai(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Rows start with KasanMeisaiTenkiKbn False. The flag becomes True only on a row whose
        ' KasanMeisaiKbn equals the ShotokuCalcName of an M_HtsBeppyoAutoTenki2010 row with
        ' TenkiKbn True and ShotokuCalcKagenKbn '0'.
        Dim convertTable As DataTable = originalTable.Copy
        Dim foundRows() As DataRow
        Dim beppyoAutoTenkiFoundRows() As DataRow
        ' ArrayList.IndexOf compares strings with Equals, so two names that differ only in letter
        ' case count as different.
        Dim enteredList As New ArrayList

        '項目追加
        convertTable.Columns.Add("KasanMeisaiTenkiKbn", GetType(Boolean))

        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "KasanMeisaiTenkiKbn", False)
        Next

        '設定値作成
        beppyoAutoTenkiFoundRows = convertConditionData.Tables("M_HtsBeppyoAutoTenki2010").Select("TenkiKbn = True AND ShotokuCalcKagenKbn = '0'")

        For Each beppyoAutoTenki As DataRow In beppyoAutoTenkiFoundRows
            Dim shotokuCalcName As String = NStr(beppyoAutoTenki("ShotokuCalcName"))
            ' enteredList makes each ShotokuCalcName count once. Even when several rows share
            ' that KasanMeisaiKbn, only the first match receives the flag.
            If enteredList.IndexOf(shotokuCalcName) = -1 Then
                ' Worked example: auto-transfer names X, X, Y against KasanMeisaiKbn rows X, X, Z
                ' flag only the first X row. Y matches nothing, and Z stays False.
                foundRows = convertTable.Select(String.Format("KasanMeisaiKbn = '{0}'", shotokuCalcName))
                If 0 < foundRows.Length Then
                    ' Only the first matching row gets the flag. All other rows keep the False
                    ' set above.
                    SetValue(foundRows(0), "KasanMeisaiTenkiKbn", True)
                End If

                ' The name is recorded even when no row matched, so a repeated name is not
                ' searched a second time.
                enteredList.Add(shotokuCalcName)
            End If
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB04GenzanMeisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB04GenzanMeisai2010のデータ</param>
    ''' <param name="convertConditionData">コンバート前データ</param>
    ''' <returns>HtsB04GenzanMeisai2011の変換データ</returns>
    Private Function ConvertHtsB04GenzanMeisai(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Same scheme as ConvertHtsB04KasanMeisai, but it filters on ShotokuCalcKagenKbn '1' and
        ' matches and flags GenzanMeisaiKbn and GenzanMeisaiTenkiKbn.
        Dim convertTable As DataTable = originalTable.Copy
        Dim foundRows() As DataRow
        Dim beppyoAutoTenkiFoundRows() As DataRow
        Dim enteredList As New ArrayList

        '項目追加
        convertTable.Columns.Add("GenzanMeisaiTenkiKbn", GetType(Boolean))

        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "GenzanMeisaiTenkiKbn", False)
        Next

        '設定値作成
        beppyoAutoTenkiFoundRows = convertConditionData.Tables("M_HtsBeppyoAutoTenki2010").Select("TenkiKbn = True AND ShotokuCalcKagenKbn = '1'")

        For Each beppyoAutoTenki As DataRow In beppyoAutoTenkiFoundRows
            Dim shotokuCalcName As String = NStr(beppyoAutoTenki("ShotokuCalcName"))
            ' Each ShotokuCalcName is handled once, and only the first GenzanMeisaiKbn match
            ' is flagged True.
            If enteredList.IndexOf(shotokuCalcName) = -1 Then
                foundRows = convertTable.Select(String.Format("GenzanMeisaiKbn = '{0}'", shotokuCalcName))
                If 0 < foundRows.Length Then
                    SetValue(foundRows(0), "GenzanMeisaiTenkiKbn", True)
                End If

                ' Recorded whether or not a row matched, as in the Kasan version.
                enteredList.Add(shotokuCalcName)
            End If
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB05x01Meisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB05x01Meisai2010のデータ</param>
    ''' <param name="convertConditionData">コンバート前データ</param>
    ''' <returns>HtsB05x01Meisai2011の変換データ</returns>
    Private Function ConvertHtsB05x01Meisai(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' TenkiKbn is added with no value, so every row holds DBNull in it.
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("TenkiKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB06x01x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB06x01x2010のデータ</param>
    ''' <returns>HtsB06x01x2011の変換データ</returns>
    Private Function ConvertHtsB06x01(ByVal originalTable As DataTable) As DataTable
        ' KojoShotokuTotalUchi is added and left DBNull on every row.
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("KojoShotokuTotalUchi", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB07x01x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB07x01x2010のデータ</param>
    ''' <param name="convertConditionData">作業用のHts関連データ</param>
    ''' <returns>HtsB07x01x2011の変換データ</returns>
    Private Function ConvertHtsB07x01(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Twenty-one columns are added. The loop sets the four Boolean flags to False, and the
        ' Decimal amounts stay DBNull. TokiSaigaiKurimodoshiGaku, added here, is the value
        ' ConvertHtsB07x01From1To2 later tests to set TokiSaigaiKurimodoshiGakuKbn.
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("TokiSaigaiKojoMisumiKessonGakuKbn", GetType(Boolean))
        convertTable.Columns.Add("TokiSaigaiKurimodoshiGaku", GetType(Decimal))
        convertTable.Columns.Add("TokiAoiroKojoMisumiKessonGakuKbn", GetType(Boolean))
        convertTable.Columns.Add("MesshitsuTanaoroshiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("MesshitsuKoteiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("MesshitsuTotalSoto", GetType(Decimal))
        convertTable.Columns.Add("KaifukuTanaoroshiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("KaifukuKoteiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("KaifukuTotalSoto", GetType(Decimal))
        convertTable.Columns.Add("SaigaiSonshitsuSubTotalTanaoroshiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("SaigaiSonshitsuSubTotalKoteiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("SaigaiSonshitsuSoTotalSoto", GetType(Decimal))
        convertTable.Columns.Add("SaigaiSonshitsuSoTotalSotoKbn", GetType(Boolean))
        convertTable.Columns.Add("HokenTanaoroshiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("HokenKoteiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("HokenTotalSoto", GetType(Decimal))
        convertTable.Columns.Add("SashihikiTanaoroshiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("SashihikiKoteiGakuSoto", GetType(Decimal))
        convertTable.Columns.Add("SashihikiTotalSoto", GetType(Decimal))
        convertTable.Columns.Add("SashihikiTotalSotoKbn", GetType(Boolean))
        convertTable.Columns.Add("KurikoshiKojoSonshitsuTotalSoto", GetType(Decimal))

        '設定値変換()
        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "TokiSaigaiKojoMisumiKessonGakuKbn", False)
            SetValue(convertRow, "TokiAoiroKojoMisumiKessonGakuKbn", False)
            SetValue(convertRow, "SaigaiSonshitsuSoTotalSotoKbn", False)
            SetValue(convertRow, "SashihikiTotalSotoKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB14x02x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB14x02x2010のデータ</param>
    ''' <returns>HtsB14x02x2011の変換データ</returns>
    Private Function ConvertHtsB14x02(ByVal originalTable As DataTable) As DataTable
        ' KoekiSelectKbn leaves the output here, but ConvertHtsBasicInfo reads it from the
        ' conditionData copy, which still has the column.
        Dim convertTable As DataTable = originalTable.Copy
        Dim removedColumns As New RemovedColumnCollection
        removedColumns.Add("KoekiSelectKbn")
        Me.RemoveColumns(convertTable, removedColumns)    '項目削除

        '項目追加
        convertTable.Columns.Add("KoekiNinteiTokuteiKbn", GetType(Boolean))

        '設定値変換()
        For Each convertRow As DataRow In convertTable.Rows
            ' Every row gets False whatever its removed KoekiSelectKbn held.
            SetValue(convertRow, "KoekiNinteiTokuteiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB14x02Meisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB14x02Meisai2010のデータ</param>
    ''' <returns>HtsB14x02Meisai2011の変換データ</returns>
    Private Function ConvertHtsB14x02Meisai(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("SohoGaitoKbn", GetType(Boolean))

        '設定値変換()
        For Each convertRow As DataRow In convertTable.Rows
            ' SohoGaitoKbn is True only when MeisaiKbn is "1". Every other value gets False.
            If NStr(convertRow("MeisaiKbn")) = "1" Then
                SetValue(convertRow, "SohoGaitoKbn", True)
            Else
                SetValue(convertRow, "SohoGaitoKbn", False)
            End If
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB16x01Meisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB16x01Meisai2010のデータ</param>
    ''' <returns>HtsB16x01Meisai2011の変換データ</returns>
    Private Function ConvertHtsB16x01Meisai(ByVal originalTable As DataTable) As DataTable
        ' KubunNumber (String) and TekiyoMeisaiID (Integer) are added with no values. The same
        ' pair goes into the B16x02 and B16x04 detail tables, and the 23.2 matching pass later
        ' adds KubunNumberSub to the B16x01 and B16x02 details.
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("KubunNumber", GetType(String))
        convertTable.Columns.Add("TekiyoMeisaiID", GetType(Integer))

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB16x02Meisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB16x02Meisai2010のデータ</param>
    ''' <returns>HtsB16x02Meisai2011の変換データ</returns>
    Private Function ConvertHtsB16x02Meisai(ByVal originalTable As DataTable) As DataTable
        ' Same two columns as ConvertHtsB16x01Meisai, left DBNull.
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("KubunNumber", GetType(String))
        convertTable.Columns.Add("TekiyoMeisaiID", GetType(Integer))

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB16x04Meisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsB16x04Meisai2010のデータ</param>
    ''' <returns>HtsB16x04Meisai2011の変換データ</returns>
    Private Function ConvertHtsB16x04Meisai(ByVal originalTable As DataTable) As DataTable
        ' Same two columns again, left DBNull.
        Dim convertTable As DataTable = originalTable.Copy

        '項目追加
        convertTable.Columns.Add("KubunNumber", GetType(String))
        convertTable.Columns.Add("TekiyoMeisaiID", GetType(Integer))

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsC06x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsC06x2010のデータ</param>
    ''' <param name="convertConditionData">コンバート前データ</param>
    ''' <returns>HtsC06x2011の変換データ</returns>
    Private Function ConvertHtsC06(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Copies the table, adds the two Eltax code columns, and for each row refreshes the Shiten
        ' and Honten address columns from M_HtsJigyoshoInfo2010 in conditionData.
        Dim convertTable As DataTable = originalTable.Copy
        Dim convertDac As New HtsConvertDac
        Dim zeimuJimushoCodeDataSet As DataSet
        Dim jigyoshoAddress As String
        Dim shitenAddress As String
        ' Stays Nothing when no row has Shurui '0'. That Nothing is then what every row's Honten
        ' columns receive through Midb2.
        Dim honutenAddress As String
        Dim foundRows() As DataRow
        Dim honutenJigyosho() As DataRow

        '項目追加
        convertTable.Columns.Add("EltaxChihoKokyoCode", GetType(String))
        convertTable.Columns.Add("EltaxZeimuJimushoCode", GetType(String))

        '事業所番号＝０を抽出
        honutenJigyosho = convertConditionData.Tables("M_HtsJigyoshoInfo2010").Select("Shurui = '0'")

        ' Select is given no sort order here, so only the first Shurui '0' row it returns is used.
        If 0 < honutenJigyosho.Length Then
            ' TrimEnd removes trailing padding from the prefecture and municipality before the
            ' parts are joined. For example, "Tokyo " + "Minato " + "1-2-3" becomes
            ' "TokyoMinato1-2-3".
            honutenAddress = NStr(honutenJigyosho(0)("Todoufuken")).TrimEnd + NStr(honutenJigyosho(0)("Shichoson")).TrimEnd + NStr(honutenJigyosho(0)("Address"))
        End If

        ' CStr and CInt are applied directly to JimushoID and NaibuID, so those fields must hold
        ' values, not DBNull. The table name spelled M_CmmKomonsakiinfo finds M_CmmKomonsakiInfo,
        ' because DataSet table-name lookup ignores case when only one table matches.
        For Each convertRow As DataRow In convertTable.Rows
            ' The tax-office lookup runs only when RiyoshaID is not blank. Otherwise both
            ' Eltax columns stay DBNull.
            If NStr(convertConditionData.Tables("M_CmmKomonsakiinfo").Rows(0)("RiyoshaID")).Trim <> "" Then
                '地方公共団体コード、税務署コードセット
                zeimuJimushoCodeDataSet = convertDac.GetZeimuJimushoCode(CStr(convertRow("JimushoID")), _
                                                                         CInt(convertRow("NaibuID")), _
                                                                         NStr(convertRow("TeishutsuKenzeiName")), _
                                                                         NStr(convertRow("TodofukenName")), _
                                                                         String.Empty, "102")
                ' Only the first row of the lookup result is used. When the result is Nothing
                ' or empty, the Eltax columns are left unset.
                If Not zeimuJimushoCodeDataSet Is Nothing AndAlso 0 < zeimuJimushoCodeDataSet.Tables(0).Rows.Count Then
                    ' The first table of the lookup result must contain ChihoKokyoCode and
                    ' ZeimuJimushoCode columns.
                    Dim zeimuJimushoCode As DataRow = zeimuJimushoCodeDataSet.Tables(0).Rows(0)
                    SetValue(convertRow, "EltaxChihoKokyoCode", zeimuJimushoCode("ChihoKokyoCode"))
                    SetValue(convertRow, "EltaxZeimuJimushoCode", zeimuJimushoCode("ZeimuJimushoCode"))
                End If
            End If

            ' Reset for each row, so a row with no matching office gets Nothing rather than the
            ' address found for the previous row.
            jigyoshoAddress = Nothing
            shitenAddress = String.Format("Todoufuken = '{0}'", convertRow("TodofukenName"))
            ' The branch address comes from the office in the same prefecture (matched by
            ' name) with the lowest JigyoshoNumber.
            foundRows = convertConditionData.Tables("M_HtsJigyoshoInfo2010").Select(shitenAddress, "JigyoshoNumber")

            If 0 < foundRows.Length Then
                jigyoshoAddress = NStr(foundRows(0)("Todoufuken")).TrimEnd + NStr(foundRows(0)("Shichoson")).TrimEnd + NStr(foundRows(0)("Address"))
            End If

            ' When ShitenAddressKbn is True, the stored ShitenAddress is kept. The
            ' JigyosyoRendo copy below is refreshed in every case.
            If Not NBool(convertRow("ShitenAddressKbn")) Then
                ' Midb2 with a length of 60 limits the address written into C06.
                SetValue(convertRow, "ShitenAddress", Midb2(jigyoshoAddress, 1, 60).Value)   '事業所の所在地（支店所在地を設定する）
            End If
            ' Worked example: with ShitenAddressKbn True, a stored ShitenAddress "X" stays "X"
            ' while ShitenAddressJigyosyoRendo takes the first office's joined address. With the
            ' flag False, both columns get that address.
            SetValue(convertRow, "ShitenAddressJigyosyoRendo", Midb2(jigyoshoAddress, 1, 60).Value)   '事業所の所在地_事業所連動

            ' The same rule applies to the head office: HontenAddress is overwritten only when
            ' HontenAddressKbn is False, and the Rendo column is always written.
            If Not NBool(convertRow("HontenAddressKbn")) Then
                SetValue(convertRow, "HontenAddress", Midb2(honutenAddress, 1, 60).Value)    '事業所の所在地（本店事業所住所を設定する）
            End If
            SetValue(convertRow, "HontenAddressJigyosyoRendo", Midb2(honutenAddress, 1, 60).Value)    '事業所の所在地_事業所連動
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsC20Meisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsC20Meisai2010のデータ</param>
    ''' <param name="convertConditionData">コンバート前データ</param>
    ''' <returns>HtsC20Meisai2011の変換データ</returns>
    Private Function ConvertHtsC20Meisai(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Follows ConvertHtsC06, but it adds four Nofu columns, finds the office by ShichosonCode,
        ' and passes TeishutsusakiName and ShichosonName to the lookup.
        Dim convertTable As DataTable = originalTable.Copy
        Dim convertDac As New HtsConvertDac
        Dim zeimuJimushoCodeDataSet As DataSet
        Dim jigyoshoAddress As String
        Dim shitenAddress As String
        Dim honutenAddress As String
        Dim foundRows() As DataRow
        Dim honutenJigyosho() As DataRow

        '項目追加
        convertTable.Columns.Add("EltaxChihoKokyoCode", GetType(String))
        convertTable.Columns.Add("EltaxZeimuJimushoCode", GetType(String))
        '[Ista]【2011】【23.5】F691
        convertTable.Columns.Add("NofuShikuchosonCode", GetType(String))
        convertTable.Columns.Add("NofuShikuchosonCodeKbn", GetType(Boolean))
        convertTable.Columns.Add("NofuShichosonName", GetType(String))
        convertTable.Columns.Add("NofuShichosonNameKbn", GetType(Boolean))
        '[Iend]【2011】【23.5】F691

        '事業所番号＝０を抽出
        honutenJigyosho = convertConditionData.Tables("M_HtsJigyoshoInfo2010").Select("Shurui = '0'")

        If 0 < honutenJigyosho.Length Then
            honutenAddress = NStr(honutenJigyosho(0)("Todoufuken")).TrimEnd + NStr(honutenJigyosho(0)("Shichoson")).TrimEnd + NStr(honutenJigyosho(0)("Address"))
        End If

        For Each convertRow As DataRow In convertTable.Rows
            ' Same lookup as in C06, except that this form passes TeishutsusakiName and
            ' ShichosonName and uses "504" as the last argument, not "102".
            If NStr(convertConditionData.Tables("M_CmmKomonsakiinfo").Rows(0)("RiyoshaID")).Trim <> "" Then
                '地方公共団体コード、税務署コードセット
                zeimuJimushoCodeDataSet = convertDac.GetZeimuJimushoCode(CStr(convertRow("JimushoID")), _
                                                                         CInt(convertRow("NaibuID")), _
                                                                         NStr(convertRow("TeishutsusakiName")), _
                                                                         NStr(convertRow("TodofukenName")), _
                                                                         NStr(convertRow("ShichosonName")), _
                                                                         "504")
                If Not zeimuJimushoCodeDataSet Is Nothing AndAlso 0 < zeimuJimushoCodeDataSet.Tables(0).Rows.Count Then
                    Dim zeimuJimushoCode As DataRow = zeimuJimushoCodeDataSet.Tables(0).Rows(0)
                    SetValue(convertRow, "EltaxChihoKokyoCode", zeimuJimushoCode("ChihoKokyoCode"))
                    SetValue(convertRow, "EltaxZeimuJimushoCode", zeimuJimushoCode("ZeimuJimushoCode"))
                End If
            End If

            ' C20 finds its branch office by municipality code (ShikuchosonCode against
            ' ShichosonCode), not by prefecture name as C06 and Y07 do.
            jigyoshoAddress = Nothing
            ' Example: ShikuchosonCode "001" selects offices whose ShichosonCode is "001" and
            ' takes the one with the lowest JigyoshoNumber.
            shitenAddress = String.Format("ShichosonCode = '{0}'", convertRow("ShikuchosonCode"))
            foundRows = convertConditionData.Tables("M_HtsJigyoshoInfo2010").Select(shitenAddress, "JigyoshoNumber")

            If 0 < foundRows.Length Then
                jigyoshoAddress = NStr(foundRows(0)("Todoufuken")).TrimEnd + NStr(foundRows(0)("Shichoson")).TrimEnd + NStr(foundRows(0)("Address"))
            End If

            If Not NBool(convertRow("ShitenAddressKbn")) Then
                ' This form is limited to a Midb2 length of 48, not the 60 used for C06 and
                ' Y07.
                SetValue(convertRow, "ShitenAddress", Midb2(jigyoshoAddress, 1, 48).Value)   '事業所の所在地（支店所在地を設定する）
            End If
            SetValue(convertRow, "ShitenAddressJigyosyoRendo", Midb2(jigyoshoAddress, 1, 48).Value)   '事業所の所在地（支店所在地を設定する）

            If Not NBool(convertRow("HontenAddressKbn")) Then
                SetValue(convertRow, "HontenAddress", Midb2(honutenAddress, 1, 48).Value)    '事業所の所在地（本店所在地を設定する）
            End If
            SetValue(convertRow, "HontenAddressJigyosyoRendo", Midb2(honutenAddress, 1, 48).Value)    '事業所の所在地（本店所在地を設定する）

            '[Ista]【2011】【23.5】F691
            SetValue(convertRow, "NofuShikuchosonCode", convertRow("ShikuchosonCode"))     '納付市区町村コード
            ' NofuShikuchosonCode and NofuShichosonName start as copies of the row's own
            ' ShikuchosonCode and ShichosonName, and both Kbn flags start False. Example:
            ' ShikuchosonCode "001" gives NofuShikuchosonCode "001".
            SetValue(convertRow, "NofuShikuchosonCodeKbn", False)    '納付市区町村区分
            SetValue(convertRow, "NofuShichosonName", convertRow("ShichosonName"))     '納付市町村名
            SetValue(convertRow, "NofuShichosonNameKbn", False)    '納付市町村名区分
            '[Iend]【2011】【23.5】F691
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsY07x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsY07x2010のデータ</param>
    ''' <param name="convertConditionData">コンバート前データ</param>
    ''' <returns>HtsY07x2011の変換データ</returns>
    Private Function ConvertHtsY07(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        Dim convertTable As DataTable = originalTable.Copy
        Dim convertDac As New HtsConvertDac
        Dim zeimuJimushoCodeDataSet As DataSet
        Dim jigyoshoAddress As String
        Dim shitenAddress As String
        Dim honutenAddress As String
        Dim foundRows() As DataRow
        Dim honutenJigyosho() As DataRow

        '項目追加
        convertTable.Columns.Add("EltaxChihoKokyoCode", GetType(String))
        convertTable.Columns.Add("EltaxZeimuJimushoCode", GetType(String))

        '事業所番号＝０を抽出
        honutenJigyosho = convertConditionData.Tables("M_HtsJigyoshoInfo2010").Select("Shurui = '0'")

        If 0 < honutenJigyosho.Length Then
            honutenAddress = NStr(honutenJigyosho(0)("Todoufuken")).TrimEnd + NStr(honutenJigyosho(0)("Shichoson")).TrimEnd + NStr(honutenJigyosho(0)("Address"))
        End If

        For Each convertRow As DataRow In convertTable.Rows
            ' RiyoshaID is read again for every row, always from the single first client row.
            If NStr(convertConditionData.Tables("M_CmmKomonsakiinfo").Rows(0)("RiyoshaID")).Trim <> "" Then
                '地方公共団体コード、税務署コードセット
                zeimuJimushoCodeDataSet = convertDac.GetZeimuJimushoCode(CStr(convertRow("JimushoID")), _
                                                                         CInt(convertRow("NaibuID")), _
                                                                         NStr(convertRow("TeishutsuKenzeiName")), _
                                                                         NStr(convertRow("TodofukenName")), _
                                                                         String.Empty, _
                                                                         "102")
                If Not zeimuJimushoCodeDataSet Is Nothing AndAlso 0 < zeimuJimushoCodeDataSet.Tables(0).Rows.Count Then
                    Dim zeimuJimushoCode As DataRow = zeimuJimushoCodeDataSet.Tables(0).Rows(0)
                    SetValue(convertRow, "EltaxChihoKokyoCode", zeimuJimushoCode("ChihoKokyoCode"))
                    SetValue(convertRow, "EltaxZeimuJimushoCode", zeimuJimushoCode("ZeimuJimushoCode"))
                End If
            End If

            ' Y07 uses the same prefecture-name lookup as C06. It writes to the columns
            ' spelled SheitenAddress.
            jigyoshoAddress = Nothing
            shitenAddress = String.Format("Todoufuken = '{0}'", convertRow("TodofukenName"))
            foundRows = convertConditionData.Tables("M_HtsJigyoshoInfo2010").Select(shitenAddress, "JigyoshoNumber")

            If 0 < foundRows.Length Then
                jigyoshoAddress = NStr(foundRows(0)("Todoufuken")).TrimEnd + NStr(foundRows(0)("Shichoson")).TrimEnd + NStr(foundRows(0)("Address"))
            End If

            If Not NBool(convertRow("ShitenAddressKbn")) Then
                SetValue(convertRow, "SheitenAddress", Midb2(jigyoshoAddress, 1, 60).Value)
            End If
            SetValue(convertRow, "SheitenAddressJigyosyoRendo", Midb2(jigyoshoAddress, 1, 60).Value)

            If Not NBool(convertRow("HontenAddressKbn")) Then
                SetValue(convertRow, "HontenAddress", Midb2(honutenAddress, 1, 60).Value)
            End If
            SetValue(convertRow, "HontenAddressJigyosyoRendo", Midb2(honutenAddress, 1, 60).Value)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsC20x03x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsC20x03x2010のデータ</param>
    ''' <param name="convertConditionData">コンバート前データ</param>
    ''' <returns>HtsC20x03x2011の変換データ</returns>
    Private Function ConvertHtsC20x03(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        ' Same logic as ConvertHtsC20Meisai, applied to M_HtsC20x03x2010 with the same "504"
        ' lookup, ShichosonCode match, 48 limit and Nofu columns.
        Dim convertTable As DataTable = originalTable.Copy
        Dim convertDac As New HtsConvertDac
        Dim zeimuJimushoCodeDataSet As DataSet
        Dim jigyoshoAddress As String
        Dim shitenAddress As String
        Dim honutenAddress As String
        Dim foundRows() As DataRow
        Dim honutenJigyosho() As DataRow

        '項目追加
        convertTable.Columns.Add("EltaxChihoKokyoCode", GetType(String))
        convertTable.Columns.Add("EltaxZeimuJimushoCode", GetType(String))
        '[Ista]【2011】【23.5】F691
        convertTable.Columns.Add("NofuShikuchosonCode", GetType(String))
        convertTable.Columns.Add("NofuShikuchosonCodeKbn", GetType(Boolean))
        convertTable.Columns.Add("NofuShichosonName", GetType(String))
        convertTable.Columns.Add("NofuShichosonNameKbn", GetType(Boolean))
        '[Iend]【2011】【23.5】F691

        '事業所番号＝０を抽出
        honutenJigyosho = convertConditionData.Tables("M_HtsJigyoshoInfo2010").Select("Shurui = '0'")

        If 0 < honutenJigyosho.Length Then
            honutenAddress = NStr(honutenJigyosho(0)("Todoufuken")).TrimEnd + NStr(honutenJigyosho(0)("Shichoson")).TrimEnd + NStr(honutenJigyosho(0)("Address"))
        End If

        For Each convertRow As DataRow In convertTable.Rows
            If NStr(convertConditionData.Tables("M_CmmKomonsakiinfo").Rows(0)("RiyoshaID")).Trim <> "" Then
                '地方公共団体コード、税務署コードセット
                zeimuJimushoCodeDataSet = convertDac.GetZeimuJimushoCode(CStr(convertRow("JimushoID")), _
                                                                         CInt(convertRow("NaibuID")), _
                                                                         NStr(convertRow("TeishutsusakiName")), _
                                                                         NStr(convertRow("TodofukenName")), _
                                                                         NStr(convertRow("ShichosonName")), _
                                                                         "504")
                If Not zeimuJimushoCodeDataSet Is Nothing AndAlso 0 < zeimuJimushoCodeDataSet.Tables(0).Rows.Count Then
                    Dim zeimuJimushoCode As DataRow = zeimuJimushoCodeDataSet.Tables(0).Rows(0)
                    SetValue(convertRow, "EltaxChihoKokyoCode", zeimuJimushoCode("ChihoKokyoCode"))
                    SetValue(convertRow, "EltaxZeimuJimushoCode", zeimuJimushoCode("ZeimuJimushoCode"))
                End If
            End If

            ' Same municipality-code lookup and 48 limit as M_HtsC20Meisai2010.
            jigyoshoAddress = Nothing
            shitenAddress = String.Format("ShichosonCode = '{0}'", convertRow("ShikuchosonCode"))
            foundRows = convertConditionData.Tables("M_HtsJigyoshoInfo2010").Select(shitenAddress, "JigyoshoNumber")

            If 0 < foundRows.Length Then
                jigyoshoAddress = NStr(foundRows(0)("Todoufuken")).TrimEnd + NStr(foundRows(0)("Shichoson")).TrimEnd + NStr(foundRows(0)("Address"))
            End If

            If Not NBool(convertRow("ShitenAddressKbn")) Then
                SetValue(convertRow, "ShitenAddress", Midb2(jigyoshoAddress, 1, 48).Value)   '事業所の所在地（支店所在地を設定する）
            End If
            SetValue(convertRow, "ShitenAddressJigyosyoRendo", Midb2(jigyoshoAddress, 1, 48).Value)   '事業所の所在地（支店所在地を設定する）

            If Not NBool(convertRow("HontenAddressKbn")) Then
                SetValue(convertRow, "HontenAddress", Midb2(honutenAddress, 1, 48).Value)    '事業所の所在地（本店所在地を設定する）
            End If
            SetValue(convertRow, "HontenAddressJigyosyoRendo", Midb2(honutenAddress, 1, 48).Value)    '事業所の所在地（本店所在地を設定する）

            '[Ista]【2011】【23.5】F691
            SetValue(convertRow, "NofuShikuchosonCode", convertRow("ShikuchosonCode"))     '納付市区町村コード
            ' Both Nofu flags start False, as in ConvertHtsC20Meisai.
            SetValue(convertRow, "NofuShikuchosonCodeKbn", False)    '納付市区町村区分
            SetValue(convertRow, "NofuShichosonName", convertRow("ShichosonName"))     '納付市町村名
            SetValue(convertRow, "NofuShichosonNameKbn", False)    '納付市町村名区分
            '[Iend]【2011】【23.5】F691
        Next

        Return convertTable
    End Function

#Region "追加テーブルのコンバート"
    ''' <summary>
    ''' HtsTekiyogakuMeisaiKyotsu2011用のコンバート処理を行います.
    ''' </summary>
    ''' <returns>HtsTekiyogakuMeisaiKyotsu2011用のコンバート処理</returns>
    Private Function AddTableHtsTekiyogakuMeisaiKyotsu(ByVal userContext As UserContextData) As DataTable
        ' Builds M_HtsTekiyogakuMeisaiKyotsu2011 from scratch rather than from a 2010 table, so
        ' its whole schema is fixed here.
        Dim newTable As DataTable = New DataTable("M_HtsTekiyogakuMeisaiKyotsu2011")

        '項目定義
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("TeishutsuKbn", GetType(String))
        newTable.Columns.Add("GyoshuNumber", GetType(String))
        newTable.Columns.Add("Jigyoshumoku", GetType(String))
        newTable.Columns.Add("JigyoshumokuKbn", GetType(Boolean))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(Date))

        ' The new table gets exactly one default row for the current office and client.
        Dim newRow As DataRow = newTable.NewRow()

        '登録値
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        ' TeishutsuKbn defaults to "0" and JigyoshumokuKbn to False. The other data columns are
        ' DBNull.
        SetValue(newRow, "TeishutsuKbn", "0")
        SetValue(newRow, "GyoshuNumber", DBNull.Value)
        SetValue(newRow, "Jigyoshumoku", DBNull.Value)
        SetValue(newRow, "JigyoshumokuKbn", False)
        SetValue(newRow, "RowVersion", DBNull.Value)
        SetValue(newRow, "LastUpdateUserID", DBNull.Value)
        SetValue(newRow, "LastUpdateTime", DBNull.Value)

        newTable.Rows.Add(newRow)

        Return newTable
    End Function
#End Region
#End Region
#End Region

#Region "バージョン23.1.x対応"
#Region "内部関数"

#Region "バージョン23.0.x 非対応データ対策"

    ''' <summary>
    ''' バージョンアップ前後で必要なテーブルのコンバートを行います.
    ''' </summary>
    ''' <param name="originalData">変換前のデータ</param>
    ''' <param name="connection">SQL接続クラス</param>
    ''' <param name="transaction">SQLトランザクション</param>
    ''' <returns>変換後のデータ</returns>
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction) As DataSet
        ' Every table is copied because a DataTable can belong to only one DataSet, and adding an
        ' original table to tempData would throw.
        Dim tempData As DataSet = New DataSet()
        Dim convertTable As DataTable

        '各テーブル処理
        For Each originalTable As DataTable In originalData.Tables
            convertTable = Nothing

            convertTable = originalTable.Copy

            Select Case convertTable.TableName
                ' Skipped when the input has no M_HtsB07x01x2011; that table is then simply not
                ' reshaped.
                Case "M_HtsB07x01x2011"
                    ' This adds only the flag column. ConvertHtsB07x01From1To2 fills it in
                    ' later.
                    convertTable = Me.AddColumnHtsB07x01(convertTable)

            End Select

            tempData.Tables.Add(convertTable)
        Next

        ' The two new tables start empty. ConvertFrom1To2 fills them, and Convert2 treats the
        ' empty state as "not yet converted".
        AddTablesFrom1To2(tempData)

        Return tempData
    End Function

    ''' <summary>
    ''' 23.1.x以降への変換処理を行います.
    ''' </summary>
    ''' <returns>23.1.xの変換データ</returns>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlConnection, _
                                     ByVal transaction As SqlTransaction) As DataSet
        Dim tempData As DataSet = New DataSet()

        ' ConvertFrom1To2 copies every table into a new DataSet and leaves originalData
        ' unchanged, so callers must use the return value.
        Me.ConvertTablesFrom1To2(userContext, convertKbn, tempData, originalData, connection, transaction)

        Return tempData
    End Function

    ''' <summary>
    '''  対象の年度間でコンバートを行う処理関数.
    ''' </summary>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal originalData As DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)

        Dim convertTable As DataTable

        '各テーブル処理
        For Each originalTable As DataTable In originalData.Tables
            convertTable = Nothing

            convertTable = originalTable.Copy

            ' The Cases dispatch on the source table name. Tables with no Case pass through as
            ' plain copies.
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2011"
                    convertTable = Me.ConvertHtsBasicInfoFrom1To2(convertTable)

                Case "M_HtsB07x01x2011"
                    convertTable = Me.ConvertHtsB07x01From1To2(convertTable)

                ' The Shinsai tables get their rows here, so ConvertFrom1To2 fills them only if
                ' MatchTablesFrom1To2 or the input already created them.
                Case "M_HtsShinsaiKampuSeikyu2011"
                    convertTable = Me.AddRowsHtsShinsaiKampuSeikyu(userContext, convertTable)

                Case "M_HtsShinsaiKurimodoshi2011"
                    convertTable = Me.AddRowsHtsShinsaiKurimodoshi(userContext, convertTable)

            End Select

            convertedData.Tables.Add(convertTable)
        Next
    End Sub

    ''' <summary>
    ''' 対象の年度間でテーブルの追加を行う処理関数.
    ''' </summary>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)
        'バージョンアップ前後で必要なテーブルの追加を行う.
        convertedData.Tables.Add(Me.AddTableHtsShinsaiKampuSeikyu())
        ' Both tables have a schema but no rows. AddRowsHtsShinsaiKampuSeikyu and
        ' AddRowsHtsShinsaiKurimodoshi fill them during ConvertFrom1To2.
        convertedData.Tables.Add(Me.AddTableHtsShinsaiKurimodoshi())
    End Sub

#End Region

#Region "各テーブル毎のコンバート"
    ''' <summary>
    ''' HtsB07x01x2011用に必要な項目追加を行います.
    ''' </summary>
    ''' <returns>HtsB07x01x2011用のコンバート処理</returns>
    Private Function AddColumnHtsB07x01(ByVal convertTable As DataTable) As DataTable
        '項目追加
        convertTable.Columns.Add("TokiSaigaiKurimodoshiGakuKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsShinsaiKampuSeikyu2011用のコンバート処理を行います.
    ''' </summary>
    Private Function AddTableHtsShinsaiKampuSeikyu() As DataTable
        ' AddRowsHtsShinsaiKampuSeikyu writes a value to every column listed here, so the two
        ' lists go together.
        Dim newTable As DataTable = New DataTable("M_HtsShinsaiKampuSeikyu2011")

        '項目定義
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        ' MeisaiID is a String column, although AddRowsHtsShinsaiKampuSeikyu fills it from the
        ' integers 1 and 2.
        newTable.Columns.Add("MeisaiID", GetType(String))
        newTable.Columns.Add("RenrakusakiZipCode", GetType(String))
        newTable.Columns.Add("RenrakusakiZipCodeKbn", GetType(Boolean))
        newTable.Columns.Add("RenrakusakiAddress1", GetType(String))
        newTable.Columns.Add("RenrakusakiAddress1Kbn", GetType(Boolean))
        newTable.Columns.Add("RenrakusakiAddress2", GetType(String))
        newTable.Columns.Add("RenrakusakiAddress2Kbn", GetType(Boolean))
        newTable.Columns.Add("RenrakusakiTel", GetType(String))
        newTable.Columns.Add("RenrakusakiTelKbn", GetType(Boolean))
        newTable.Columns.Add("KampuJigyoNendoFrom", GetType(Date))
        newTable.Columns.Add("KampuJigyoNendoTo", GetType(Date))
        newTable.Columns.Add("SonshitsuKingaku", GetType(Decimal))
        newTable.Columns.Add("DojoSonshitsuKingaku", GetType(Decimal))
        newTable.Columns.Add("ShotokuKingaku", GetType(Decimal))
        newTable.Columns.Add("KiKurimodoshiKingaku", GetType(Decimal))
        newTable.Columns.Add("SashihikiShotokuKingaku", GetType(Decimal))
        newTable.Columns.Add("KakuteiHojinZeigaku", GetType(Decimal))
        newTable.Columns.Add("KasoKeiriKojoZeigaku", GetType(Decimal))
        newTable.Columns.Add("KojoZeigaku", GetType(Decimal))
        newTable.Columns.Add("ShitoHitokuZeigaku", GetType(Decimal))
        newTable.Columns.Add("TochiJotoZeigaku", GetType(Decimal))
        newTable.Columns.Add("RenketsuShoninZeigaku", GetType(Decimal))
        newTable.Columns.Add("HojinZeigaku", GetType(Decimal))
        newTable.Columns.Add("KiKampuZeigaku", GetType(Decimal))
        newTable.Columns.Add("SashihikiHojinZeigaku", GetType(Decimal))
        newTable.Columns.Add("KampuKingaku", GetType(Decimal))
        newTable.Columns.Add("LimitDate", GetType(Date))
        newTable.Columns.Add("ShinkokushoDate", GetType(Date))
        newTable.Columns.Add("KampuKinyuBankName", GetType(String))
        newTable.Columns.Add("KampuKinyuBankKbn", GetType(String))
        newTable.Columns.Add("KampuKinyuShitenName", GetType(String))
        newTable.Columns.Add("KampuKinyuShitenKbn", GetType(String))
        newTable.Columns.Add("KampuKinyuYokinShurui", GetType(String))
        newTable.Columns.Add("KampuKinyuKozaNumber", GetType(String))
        newTable.Columns.Add("KampuKinyuYuchoSign", GetType(String))
        newTable.Columns.Add("KampuKinyuYuchoNumber", GetType(String))
        newTable.Columns.Add("KampuKinyuYubinName", GetType(String))
        newTable.Columns.Add("ToshoKampuKingaku", GetType(Decimal))
        newTable.Columns.Add("ToshoDate", GetType(Date))
        newTable.Columns.Add("ShuseiDate", GetType(Date))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return newTable
    End Function

    ''' <summary>
    ''' HtsShinsaiKurimodoshi2011用のコンバート処理を行います.
    ''' </summary>
    Private Function AddTableHtsShinsaiKurimodoshi() As DataTable
        ' Schema for M_HtsShinsaiKurimodoshi2011. AddRowsHtsShinsaiKurimodoshi writes every column
        ' listed here.
        Dim newTable As DataTable = New DataTable("M_HtsShinsaiKurimodoshi2011")

        '項目定義
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("SonshitsuKingaku", GetType(Decimal))
        newTable.Columns.Add("NinenKaishiSonshitsuKingaku", GetType(Decimal))
        newTable.Columns.Add("KampuJigyoNendoFrom1", GetType(Date))
        newTable.Columns.Add("KampuJigyoNendoTo1", GetType(Date))
        newTable.Columns.Add("SonshitsuKingaku1", GetType(Decimal))
        newTable.Columns.Add("KampuJigyoNendoFrom2", GetType(Date))
        newTable.Columns.Add("KampuJigyoNendoTo2", GetType(Date))
        newTable.Columns.Add("SonshitsuKingaku2", GetType(Decimal))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return newTable
    End Function

#Region "ShinsaiKampuSeikyu2011用データのコンバート"
    ''' <summary>
    ''' HtsShinsaiKampuSeikyu2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsShinsaiKampuSeikyu2011のデータ</param>
    ''' <returns>HtsShinsaiKampuSeikyu2011の変換データ</returns>
    Private Function AddRowsHtsShinsaiKampuSeikyu(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()
        ' In VB, addRows(1) declares an upper bound of 1, so the loop below creates two rows.
        Dim addRows(1) As DataRow
        Dim cntX As Integer

        ' Any existing rows are discarded, so the table always ends with exactly two rows,
        ' MeisaiID 1 and 2. Convert2 relies on this non-zero count to tell that this step has
        ' already run.
        If 0 < convertTable.Rows.Count Then
            convertTable.Rows.Clear()
        End If

        '2レコード作成
        For cntX = 0 To addRows.Length - 1
            ' NewRow takes the table's schema, but the row joins the table only at Rows.Add below.
            addRows(cntX) = convertTable.NewRow

            SetValue(addRows(cntX), "JimushoID", userContext.JimushoID)
            SetValue(addRows(cntX), "NaibuID", userContext.Komonsaki.NaibuID)
            ' cntX values 0 and 1 give MeisaiID 1 and 2.
            SetValue(addRows(cntX), "MeisaiID", cntX + 1)
            SetValue(addRows(cntX), "RenrakusakiZipCode", DBNull.Value)
            SetValue(addRows(cntX), "RenrakusakiZipCodeKbn", False)
            SetValue(addRows(cntX), "RenrakusakiAddress1", DBNull.Value)
            SetValue(addRows(cntX), "RenrakusakiAddress1Kbn", False)
            SetValue(addRows(cntX), "RenrakusakiAddress2", DBNull.Value)
            SetValue(addRows(cntX), "RenrakusakiAddress2Kbn", False)
            SetValue(addRows(cntX), "RenrakusakiTel", DBNull.Value)
            SetValue(addRows(cntX), "RenrakusakiTelKbn", False)
            SetValue(addRows(cntX), "KampuJigyoNendoFrom", DBNull.Value)
            SetValue(addRows(cntX), "KampuJigyoNendoTo", DBNull.Value)
            SetValue(addRows(cntX), "SonshitsuKingaku", DBNull.Value)
            SetValue(addRows(cntX), "DojoSonshitsuKingaku", DBNull.Value)
            SetValue(addRows(cntX), "ShotokuKingaku", DBNull.Value)
            SetValue(addRows(cntX), "KiKurimodoshiKingaku", DBNull.Value)
            SetValue(addRows(cntX), "SashihikiShotokuKingaku", DBNull.Value)
            SetValue(addRows(cntX), "KakuteiHojinZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "KasoKeiriKojoZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "KojoZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "ShitoHitokuZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "TochiJotoZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "RenketsuShoninZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "HojinZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "KiKampuZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "SashihikiHojinZeigaku", DBNull.Value)
            SetValue(addRows(cntX), "KampuKingaku", DBNull.Value)
            SetValue(addRows(cntX), "LimitDate", DBNull.Value)
            SetValue(addRows(cntX), "ShinkokushoDate", DBNull.Value)
            SetValue(addRows(cntX), "KampuKinyuBankName", DBNull.Value)
            ' Each row starts with KampuKinyuBankKbn "1" and KampuKinyuShitenKbn "2", both stored
            ' in String columns.
            SetValue(addRows(cntX), "KampuKinyuBankKbn", "1")
            SetValue(addRows(cntX), "KampuKinyuShitenName", DBNull.Value)
            SetValue(addRows(cntX), "KampuKinyuShitenKbn", "2")
            SetValue(addRows(cntX), "KampuKinyuYokinShurui", DBNull.Value)
            SetValue(addRows(cntX), "KampuKinyuKozaNumber", DBNull.Value)
            SetValue(addRows(cntX), "KampuKinyuYuchoSign", DBNull.Value)
            SetValue(addRows(cntX), "KampuKinyuYuchoNumber", DBNull.Value)
            SetValue(addRows(cntX), "KampuKinyuYubinName", DBNull.Value)
            SetValue(addRows(cntX), "ToshoKampuKingaku", DBNull.Value)
            SetValue(addRows(cntX), "ToshoDate", DBNull.Value)
            SetValue(addRows(cntX), "ShuseiDate", DBNull.Value)
            SetValue(addRows(cntX), "RowVersion", DBNull.Value)
            SetValue(addRows(cntX), "LastUpdateUserID", DBNull.Value)
            SetValue(addRows(cntX), "LastUpdateTime", DBNull.Value)

            convertTable.Rows.Add(addRows(cntX))
        Next cntX

        Return convertTable
    End Function

    ''' <summary>
    ''' ShinsaiKurimodoshi2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="originalTable">HtsShinsaiKurimodoshi2011のデータ</param>
    ''' <returns>HtsShinsaiKurimodoshi2011の変換データ</returns>
    Private Function AddRowsHtsShinsaiKurimodoshi(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()
        Dim addRow As DataRow

        ' Any existing rows are discarded and replaced by one default row, so rerunning this
        ' step leaves one row.
        If 0 < convertTable.Rows.Count Then
            convertTable.Rows.Clear()
        End If

        'コンバートレコード作成
        addRow = convertTable.NewRow()

        ' Only JimushoID and NaibuID get real values. Every amount and date column is DBNull.
        SetValue(addRow, "JimushoID", userContext.JimushoID)
        SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(addRow, "SonshitsuKingaku", DBNull.Value)
        SetValue(addRow, "NinenKaishiSonshitsuKingaku", DBNull.Value)
        SetValue(addRow, "KampuJigyoNendoFrom1", DBNull.Value)
        SetValue(addRow, "KampuJigyoNendoTo1", DBNull.Value)
        SetValue(addRow, "SonshitsuKingaku1", DBNull.Value)
        SetValue(addRow, "KampuJigyoNendoFrom2", DBNull.Value)
        SetValue(addRow, "KampuJigyoNendoTo2", DBNull.Value)
        SetValue(addRow, "SonshitsuKingaku2", DBNull.Value)
        SetValue(addRow, "RowVersion", DBNull.Value)
        SetValue(addRow, "LastUpdateUserID", DBNull.Value)
        SetValue(addRow, "LastUpdateTime", DBNull.Value)

        convertTable.Rows.Add(addRow)

        Return convertTable
    End Function
#End Region

#Region "23.1.x用のコンバート"
    ''' <summary>
    ''' HtsBasicInfo2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsBasicInfo2011のデータ</param>
    ''' <returns>HtsBasicInfo2011の変換データ</returns>
    Private Function ConvertHtsBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        'UpdateVersion書き換え
        For Each convertRow As DataRow In convertTable.Rows
            ' Stamping ConvertedVersion23_1 lets the controller's version test skip this step
            ' next time.
            SetValue(convertRow, "UpdateVersion", ConvertedVersion23_1)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB07x01x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsB07x01x2011のデータ</param>
    ''' <returns>HtsB07x01x2011の変換データ</returns>
    Private Function ConvertHtsB07x01From1To2(ByVal convertTable As DataTable) As DataTable
        ' Examples: TokiSaigaiKurimodoshiGaku 250000 sets the flag True, and 0 sets it False.
        For Each convertRow As DataRow In convertTable.Rows
            ' The flag is True only when TokiSaigaiKurimodoshiGaku is non-zero. The column is
            ' added by AddColumnHtsB07x01, so the matching pass must run before this
            ' conversion.
            If Not NDec(convertRow("TokiSaigaiKurimodoshiGaku")) = 0 Then
                SetValue(convertRow, "TokiSaigaiKurimodoshiGakuKbn", True)
            Else
                SetValue(convertRow, "TokiSaigaiKurimodoshiGakuKbn", False)
            End If
        Next

        Return convertTable
    End Function
#End Region

#End Region
#End Region
#End Region

#Region "バージョン23.2.x対応"

#Region "内部関数"

#Region "バージョンアップ前後で必要なテーブルのコンバートを行います."
    ''' <summary>
    ''' バージョンアップ前後で必要なテーブルのコンバートを行います.
    ''' </summary>
    ''' <param name="originalData">変換前のデータ</param>
    ''' <param name="connection">SQL接続クラス</param>
    ''' <param name="transaction">SQLトランザクション</param>
    ''' <returns>変換後のデータ</returns>
    Private Function MatchTablesFrom2To3(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction) As DataSet
        ' Copies every table, adds columns to the ten tables named in the Cases, and then appends
        ' the 23.2 tables through AddTablesFrom2To3.
        Dim tempData As DataSet = New DataSet()
        Dim convertTable As DataTable

        '各テーブル処理
        For Each originalTable As DataTable In originalData.Tables
            convertTable = Nothing

            convertTable = originalTable.Copy

            Select Case convertTable.TableName
                ' Zenkikijungaku, added here, is filled later by ConvertHtsBasicInfoFrom2To3.
                Case "M_HtsBasicInfo2011"
                    convertTable = Me.AddColumnHtsBasicInfo(convertTable)

                Case "M_HtsB02x2011"
                    convertTable = Me.AddColumnHtsB02(convertTable)

                Case "M_HtsB03x01x2011"
                    convertTable = Me.AddColumnHtsB03x01(convertTable)

                Case "M_HtsB04x2011"
                    convertTable = Me.AddColumnHtsB04(convertTable)

                Case "M_HtsB07x02x2011"
                    convertTable = Me.AddColumnHtsB07x02(convertTable)

                Case "M_HtsB16x01x2011"
                    convertTable = Me.AddColumnHtsB16x01(convertTable)

                Case "M_HtsB16x01Meisai2011"
                    convertTable = Me.AddColumnHtsB16x01Meisai(convertTable)

                Case "M_HtsB16x02x2011"
                    convertTable = Me.AddColumnHtsB16x02(convertTable)

                Case "M_HtsB16x02Meisai2011"
                    convertTable = Me.AddColumnHtsB16x02Meisai(convertTable)

                Case "M_HtsTekiyogakuMeisaiMeisai2011"
                    convertTable = Me.AddColumnHtsTekiyogakuMeisaiMeisai(convertTable)

            End Select

            tempData.Tables.Add(convertTable)
        Next

        ' The clones take their schemas from tables already copied into tempData, so the
        ' source tables (for example M_HtsB06x11x2011) must exist in the input.
        AddTablesFrom2To3(tempData)

        Return tempData
    End Function

    ''' <summary>
    ''' 23.2.x以降への変換処理を行います.
    ''' </summary>
    Private Function ConvertFrom2To3(ByVal userContext As UserContextData, _
                                        ByVal convertKbn As Boolean, _
                                        ByVal originalData As DataSet, _
                                        ByVal connection As SqlConnection, _
                                        ByVal transaction As SqlTransaction) As DataSet
        Dim tempData As DataSet = New DataSet()

        Me.ConvertTablesFrom2To3(userContext, convertKbn, tempData, originalData, connection, transaction)

        Return tempData
    End Function

    ''' <summary>
    '''  対象の年度間でコンバートを行う処理関数.
    ''' </summary>
    Private Sub ConvertTablesFrom2To3(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal originalData As DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)

        Dim convertTable As DataTable
        Dim convertDac As New HtsConvertDac
        ' Client info and trading results are read inside the caller's connection and
        ' transaction. Only ConvertHtsBasicInfoFrom2To3 uses them, and both are disposed after
        ' the loop.
        Dim komonsakiInfo As DataSet = convertDac.GetKomonsakiInfo(userContext.JimushoID, _
                                                                   userContext.Komonsaki.NaibuID, _
                                                                   connection, transaction, 0)
        Dim komonsakiEigyoSeiseki As DataSet = convertDac.GetKomonsakiEigyoSeiseki(userContext.JimushoID, _
                                                                                   userContext.Komonsaki.NaibuID, _
                                                                                   connection, transaction, 0)
        ' Only the local DAC reference is dropped; the two DataSets it returned stay in use.
        convertDac = Nothing


        '各テーブル処理
        For Each orgTable As DataTable In originalData.Tables
            convertTable = Nothing

            convertTable = orgTable.Copy

            Select Case orgTable.TableName
                Case "M_HtsBasicInfo2011"
                    convertTable = Me.ConvertHtsBasicInfoFrom2To3(convertTable, komonsakiInfo, komonsakiEigyoSeiseki)

                ' Rows of M_HtsB06x11x2011 from the input replace whatever the new table held. The
                ' six ImportRow cases pair 12 with 11, 12Meisai with 11Meisai, 15 with 14,
                ' 15xMeisai with 14xMeisai, 22 with 21, and 22Meisai with 21Meisai.
                Case "M_HtsB06x12x2011"
                    '変換処理無し　後続の処理により設定する
                    convertTable = Me.ImportRow(convertTable, originalData.Tables("M_HtsB06x11x2011"))

                Case "M_HtsB06x12Meisai2011"
                    '変換処理無し　後続の処理により設定する
                    convertTable = Me.ImportRow(convertTable, originalData.Tables("M_HtsB06x11Meisai2011"))

                Case "M_HtsB06x15x2011"
                    '変換処理無し　後続の処理により設定する
                    convertTable = Me.ImportRow(convertTable, originalData.Tables("M_HtsB06x14x2011"))

                Case "M_HtsB06x15xMeisai2011"
                    '変換処理無し　後続の処理により設定する
                    convertTable = Me.ImportRow(convertTable, originalData.Tables("M_HtsB06x14xMeisai2011"))

                Case "M_HtsB06x22x2011"
                    '変換処理無し　後続の処理により設定する
                    convertTable = Me.ImportRow(convertTable, originalData.Tables("M_HtsB06x21x2011"))

                Case "M_HtsB06x22Meisai2011"
                    '変換処理無し　後続の処理により設定する
                    convertTable = Me.ImportRow(convertTable, originalData.Tables("M_HtsB06x21Meisai2011"))

                Case "M_HtsB06x26x2011"
                    convertTable = Me.ConvertHtsB06x26From2To3(userContext, convertTable)

                Case "M_HtsB06x27x2011"
                    ' B06x27 is rebuilt from the B06x24 rows of the input, with the numbered
                    ' items shifted. See ConvertHtsB06x27From2To3.
                    convertTable = Me.ConvertHtsB06x27From2To3(convertTable, originalData.Tables("M_HtsB06x24x2011"))

                ' The detail rows come from M_HtsB06x24Meisai2011 of the input and are then
                ' renumbered; see ConvertHtsB06x27MeisaiFrom2To3.
                Case "M_HtsB06x27Meisai2011"
                    convertTable = Me.ConvertHtsB06x27MeisaiFrom2To3(userContext, convertTable, originalData.Tables("M_HtsB06x24Meisai2011"))

            End Select

            convertedData.Tables.Add(convertTable)
        Next

        ' Disposed only after the loop, because ConvertHtsBasicInfoFrom2To3 reads both DataSets
        ' while the loop runs.
        komonsakiInfo.Dispose()
        komonsakiInfo = Nothing
        komonsakiEigyoSeiseki.Dispose()
        komonsakiEigyoSeiseki = Nothing
    End Sub

    ''' <summary>
    ''' 対象の年度間でテーブルの追加を行う処理関数.
    ''' </summary>
    Private Sub AddTablesFrom2To3(ByVal convertedData As DataSet)
        'バージョンアップ前後で必要なテーブルの追加を行う.
        convertedData.Tables.Add(Me.CloneTable(convertedData.Tables("M_HtsB06x11x2011"), "M_HtsB06x12x2011"))
        ' Each CloneTable copies only the schema of a table already in convertedData. The new
        ' tables have no rows until ConvertTablesFrom2To3 imports them.
        convertedData.Tables.Add(Me.CloneTable(convertedData.Tables("M_HtsB06x11Meisai2011"), "M_HtsB06x12Meisai2011"))
        convertedData.Tables.Add(Me.CloneTable(convertedData.Tables("M_HtsB06x14x2011"), "M_HtsB06x15x2011"))
        convertedData.Tables.Add(Me.CloneTable(convertedData.Tables("M_HtsB06x14xMeisai2011"), "M_HtsB06x15xMeisai2011"))
        convertedData.Tables.Add(Me.CloneTable(convertedData.Tables("M_HtsB06x21x2011"), "M_HtsB06x22x2011"))
        convertedData.Tables.Add(Me.CloneTable(convertedData.Tables("M_HtsB06x21Meisai2011"), "M_HtsB06x22Meisai2011"))

        ' B06x26 and B06x27 are built from fixed column lists rather than clones. Their rows come
        ' from ConvertHtsB06x26From2To3 and ConvertHtsB06x27From2To3.
        convertedData.Tables.Add(Me.AddTableHtsB06x26())

        convertedData.Tables.Add(Me.AddTableHtsB06x27())
        ' M_HtsB06x27Meisai2011 shares the M_HtsB06x24Meisai2011 schema, which lets ImportRow
        ' copy the old detail rows into it.
        convertedData.Tables.Add(Me.CloneTable(convertedData.Tables("M_HtsB06x24Meisai2011"), "M_HtsB06x27Meisai2011"))
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' HtsB06x26x2011用のテーブルを作成します.
    ''' </summary>
    ''' <returns>HtsB06x26x2011用のテーブル</returns>
    Private Function AddTableHtsB06x26() As DataTable
        Dim newTable As DataTable = New DataTable("M_HtsB06x26x2011")

        '項目定義
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("KijunTekiyoNendoKoyoshasu", GetType(Integer))
        newTable.Columns.Add("KijunMaejigyoNendoKoyoshasu", GetType(Integer))
        newTable.Columns.Add("KijunKoyoshasu", GetType(Integer))
        newTable.Columns.Add("KijunKoyoshaWariai", GetType(Decimal))
        newTable.Columns.Add("KijunKoyoshaWariaiKbn", GetType(Boolean))
        newTable.Columns.Add("KyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("HikakuKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("HojinSpecialZeigakuGendogaku", GetType(Decimal))
        newTable.Columns.Add("HojinSpecialTokiShotokuHojinzei", GetType(Decimal))
        newTable.Columns.Add("HojinSpecialTokiZeigakuKijun", GetType(Decimal))
        newTable.Columns.Add("KijungakuPrintDelLineKbnLeft", GetType(Boolean))
        newTable.Columns.Add("KijungakuPrintDelLineKbnRight", GetType(Boolean))
        newTable.Columns.Add("HojinSpecialTokiZeigakuKanogaku", GetType(Decimal))
        newTable.Columns.Add("HojinSpecialHojinChokaKoseigaku", GetType(Decimal))
        newTable.Columns.Add("HojinSpecialHojinSpecialKojogaku", GetType(Decimal))
        newTable.Columns.Add("HikakuKyuyoJigyonendoFrom1", GetType(Date))
        newTable.Columns.Add("HikakuKyuyoJigyonendoTo1", GetType(Date))
        newTable.Columns.Add("HikakuKyuyoKyuyoShikyugaku1", GetType(Decimal))
        newTable.Columns.Add("HikakuKyuyoJigyonendoTsukisu1", GetType(Integer))
        newTable.Columns.Add("HikakuKyuyoKaiteiKyuyoShikyugaku1", GetType(Decimal))
        newTable.Columns.Add("HikakuKyuyoJigyonendoFrom2", GetType(Date))
        newTable.Columns.Add("HikakuKyuyoJigyonendoTo2", GetType(Date))
        newTable.Columns.Add("HikakuKyuyoKyuyoShikyugaku2", GetType(Decimal))
        newTable.Columns.Add("HikakuKyuyoJigyonendoTsukisu2", GetType(Integer))
        newTable.Columns.Add("HikakuKyuyoKaiteiKyuyoShikyugaku2", GetType(Decimal))
        newTable.Columns.Add("HikakuKyuyoKaiteiKyuyoShikyugakuKei", GetType(Decimal))
        newTable.Columns.Add("TekiyoNenndo1YearKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("HikakuKyuyoShikyugakuCmp", GetType(Decimal))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return newTable
    End Function

    ''' <summary>
    ''' HtsB06x27x2011用のテーブルを作成します.
    ''' </summary>
    ''' <returns>HtsB06x27x2011用のテーブル</returns>
    Private Function AddTableHtsB06x27() As DataTable
        ' Columns run from Dai1go to Dai11go plus the KyuDai9go set, the slots that
        ' ConvertHtsB06x27From2To3 fills from the B06x24 numbering.
        Dim newTable As DataTable = New DataTable("M_HtsB06x27x2011")

        '項目定義
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("TokiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("TokiHojinzeigaku", GetType(Decimal))
        newTable.Columns.Add("TokubetsuKojogaku", GetType(Decimal))
        newTable.Columns.Add("HojinzeigakuChokagaku", GetType(Decimal))
        newTable.Columns.Add("Dai1goKojoKanogakuSogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai1goChokaKoseigakuSogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai1goKojoKanogakuTokuKei", GetType(Decimal))
        newTable.Columns.Add("Dai1goChokaKoseigakuTokuKei", GetType(Decimal))
        newTable.Columns.Add("Dai1goKojoKanogakuSogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai1goChokaKoseigakuSogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai1goKojoKanogakuTokuToki", GetType(Decimal))
        newTable.Columns.Add("Dai1goChokaKoseigakuTokuToki", GetType(Decimal))
        newTable.Columns.Add("Dai2goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai2goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai2goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai2goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai3goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai3goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai4goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai4goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai4goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai4goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai5goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai5goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai5goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai5goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai6goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai6goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai6goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai6goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai7goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai7goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai7goKojoKanogakuToki1", GetType(Decimal))
        newTable.Columns.Add("Dai7goChokaKoseigakuToki1", GetType(Decimal))
        newTable.Columns.Add("Dai7goKojoKanogakuToki2", GetType(Decimal))
        newTable.Columns.Add("Dai7goChokaKoseigakuToki2", GetType(Decimal))
        newTable.Columns.Add("Dai8goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai8goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai8goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai8goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai9goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai9goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai9goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai9goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai10goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai10goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai10goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai10goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai11goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("Dai11goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("KyuDai9goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("KyuDai9goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("KyuDai9goKojoKanogakuToki", GetType(Decimal))
        newTable.Columns.Add("KyuDai9goChokaKoseigakuToki", GetType(Decimal))
        newTable.Columns.Add("TotalKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("TotalChokaKoseigaku", GetType(Decimal))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(Date))

        Return newTable
    End Function

#Region "各テーブル毎のコンバート"
    ''' <summary>
    ''' Adds the Decimal Zenkikijungaku to the BasicInfo table; ConvertHtsBasicInfoFrom2To3 fills
    ''' it.
    ''' </summary>
    Private Function AddColumnHtsBasicInfo(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("Zenkikijungaku", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds KimatsuKabushikiSuUchi (Decimal) and KimatsuGiketsukenSuUchi (Integer), both left
    ''' DBNull.
    ''' </summary>
    Private Function AddColumnHtsB02(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KimatsuKabushikiSuUchi", GetType(Decimal))
        convertTable.Columns.Add("KimatsuGiketsukenSuUchi", GetType(Integer))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds four Decimal amount columns and leaves them DBNull.
    ''' </summary>
    Private Function AddColumnHtsB03x01(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("ShotokuKokusaiSenryakuSonkinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("ShotokuKokusaiSenryakuEkikinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("ShotokuNinteiKenkyuSonkinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("ShotokuNinteiKenkyuEkikinSannyuGaku", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds four Decimal columns and leaves them DBNull.
    ''' </summary>
    Private Function AddColumnHtsB04(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KokusaiSenryakuSonkinEkikinSogaku", GetType(Decimal))
        convertTable.Columns.Add("KokusaiSenryakuSonkinEkikinShagaiKingaku", GetType(Decimal))
        convertTable.Columns.Add("NinteiKenkyuSonkinEkikinSogaku", GetType(Decimal))
        convertTable.Columns.Add("NinteiKenkyuSonkinEkikinShagaiKingaku", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds OtherSaiseiShihonTotal and leaves it DBNull.
    ''' </summary>
    Private Function AddColumnHtsB07x02(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("OtherSaiseiShihonTotal", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' The B16x01 and B16x02 headers and their detail tables all gain SashihikiShutokuGakuUchi. The
    ''' detail tables also gain KubunNumberSub.
    ''' </summary>
    Private Function AddColumnHtsB16x01(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("SashihikiShutokuGakuUchi", GetType(Decimal))

        Return convertTable
    End Function

    Private Function AddColumnHtsB16x01Meisai(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("SashihikiShutokuGakuUchi", GetType(Decimal))
        convertTable.Columns.Add("KubunNumberSub", GetType(Integer))

        Return convertTable
    End Function

    Private Function AddColumnHtsB16x02(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("SashihikiShutokuGakuUchi", GetType(Decimal))

        Return convertTable
    End Function

    Private Function AddColumnHtsB16x02Meisai(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("SashihikiShutokuGakuUchi", GetType(Decimal))
        convertTable.Columns.Add("KubunNumberSub", GetType(Integer))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds TekiyojokoJoMae and KubunNumberSub. Like every AddColumn helper here, it sets no
    ''' values.
    ''' </summary>
    Private Function AddColumnHtsTekiyogakuMeisaiMeisai(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("TekiyojokoJoMae", GetType(String))
        convertTable.Columns.Add("KubunNumberSub", GetType(Integer))

        Return convertTable
    End Function
#End Region

#Region "各テーブル毎のコンバート"
    ''' <summary>
    ''' HtsBasicInfo2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsBasicInfo2011のデータ</param>
    ''' <returns>HtsBasicInfo2011の変換データ</returns>
    Private Function ConvertHtsBasicInfoFrom2To3(ByVal convertTable As DataTable, _
                                                 ByVal komonsakiInfo As DataSet, _
                                                 ByVal eigyoSeiseki As DataSet) As DataTable
        Dim dataRows() As DataRow
        Dim tsukisuCalc As Integer   '月数算出

        For Each convertRow As DataRow In convertTable.Rows
            ' The previous-period base amount is calculated only when HojinKbn is "0" or "4"
            ' and SeisanHojinKbn is "0". All other rows keep Zenkikijungaku as DBNull, but
            ' still get the new version stamp.
            If NStr(convertRow("HojinKbn")).Equals("0") OrElse NStr(convertRow("HojinKbn")).Equals("4") Then
                ' The previous period is found by Kisu. For example, client Kisu 15 selects the
                ' M_CmmKomonsakiEigyoSeiseki row with Kisu 14, and only the first match is used.
                If NStr(convertRow("SeisanHojinKbn")).Equals("0") Then
                    '清算法人でない場合
                    dataRows = eigyoSeiseki.Tables("M_CmmKomonsakiEigyoSeiseki").Select( _
                                    String.Format("Kisu = {0}", NInt(komonsakiInfo.Tables("M_CmmKomonsakiInfo").Rows(0)("Kisu")) - 1))

                    ' Both period dates must be present. Without them there is no month count,
                    ' and Zenkikijungaku stays unset.
                    If 0 < dataRows.Length AndAlso Not dataRows(0)("KishuHiduke") Is DBNull.Value _
                      AndAlso Not dataRows(0)("KimatsuHiduke") Is DBNull.Value Then
                        tsukisuCalc = TsukisuUtil.TsukisuCalcUp(CDate(dataRows(0)("KishuHiduke")), CDate(dataRows(0)("KimatsuHiduke")))

                        ' Skipping a zero month count avoids dividing by zero.
                        If tsukisuCalc <> 0 Then
                            ' The previous tax is divided by the period's month count (to 10
                            ' places) and multiplied by 6, then rounded down and passed to
                            ' CutDecimal with bounds of ±9,999,999,999,999. For example,
                            ' 1,200,000 over 12 months gives 100,000 a month and 600,000 for
                            ' six months.
                            convertRow("Zenkikijungaku") = DecimalUtil.CutDecimal(Framework.Library.Math.RoundDown(Framework.Library.Math.Divide(NDec(dataRows(0)("HojinzeiShotokuzei")), _
                                                            CDec(tsukisuCalc), 10) * 6D, -2), 9999999999999D, -9999999999999D)
                        End If
                    End If
                End If
            End If

            ' Every row is stamped with ConvertedVersion23_2, including rows that did not get
            ' a base amount.
            SetValue(convertRow, "UpdateVersion", ConvertedVersion23_2)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB06x26x2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsB06x26x2011のデータ</param>
    ''' <returns>HtsB06x26x2011の変換データ</returns>
    Private Function ConvertHtsB06x26From2To3(ByVal userContext As UserContextData, _
                                              ByVal convertTable As DataTable) As DataTable
        Dim convertRow As DataRow

        ' The table is reset to a single default row. Convert2 uses a non-zero row count here
        ' as the sign that the 23.2→23.3 step has been done.
        convertTable.Rows.Clear()

        ' Only the identity columns and the three Boolean flags get values. Every amount column
        ' stays DBNull.
        convertRow = convertTable.NewRow()
        SetValue(convertRow, "JimushoID", userContext.JimushoID)
        SetValue(convertRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertRow, "KijunKoyoshaWariaiKbn", False)
        SetValue(convertRow, "KijungakuPrintDelLineKbnLeft", False)
        SetValue(convertRow, "KijungakuPrintDelLineKbnRight", False)

        convertTable.Rows.Add(convertRow)

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB06x27x2011用のコンバート処理を行います.
    ''' </summary>
    Private Function ConvertHtsB06x27From2To3(ByVal convertTable As DataTable, _
                                              ByVal originalTable As DataTable) As DataTable
        Dim convertRow As DataRow

        ' Any existing rows are dropped, and one B06x27 row is built for each B06x24 row.
        ' Columns not copied below stay DBNull.
        convertTable.Rows.Clear()

        ' Example: two B06x24 rows give two B06x27 rows, and an empty B06x24 leaves B06x27 empty.
        For Each srcRow As DataRow In originalTable.Rows()
            convertRow = convertTable.NewRow()

            SetValue(convertRow, "JimushoID", srcRow("JimushoID"))
            SetValue(convertRow, "NaibuID", srcRow("NaibuID"))
            ' Of the Kojo amounts, only three are carried: Dai4go, Dai7go into Dai8go, and Dai8go
            ' into Dai9go. The other copied values are Choka amounts.
            SetValue(convertRow, "TokiHojinzeigaku", srcRow("TokiHojinzeigaku"))
            ' Items 1 to 4 keep their numbers. From item 5 onward each old item moves up one:
            ' 5→6, 6 (1 and 2)→7 (1 and 2), 7→8, 8→9. The old item 9 goes into the KyuDai9go
            ' column.
            SetValue(convertRow, "Dai1goChokaKoseigakuSogakuToki", srcRow("Dai1goChokaKoseigakuSogakuToki"))
            SetValue(convertRow, "Dai1goChokaKoseigakuTokuToki", srcRow("Dai1goChokaKoseigakuTokuToki"))
            SetValue(convertRow, "Dai2goChokaKoseigakuToki", srcRow("Dai2goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai3goChokaKoseigakuToki", srcRow("Dai3goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai4goKojoKanogakuToki", srcRow("Dai4goKojoKanogakuToki"))
            SetValue(convertRow, "Dai4goChokaKoseigakuToki", srcRow("Dai4goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai6goChokaKoseigakuToki", srcRow("Dai5goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai7goChokaKoseigakuToki1", srcRow("Dai6goChokaKoseigakuToki1"))
            SetValue(convertRow, "Dai7goChokaKoseigakuToki2", srcRow("Dai6goChokaKoseigakuToki2"))
            SetValue(convertRow, "Dai8goKojoKanogakuToki", srcRow("Dai7goKojoKanogakuToki"))
            SetValue(convertRow, "Dai8goChokaKoseigakuToki", srcRow("Dai7goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai9goKojoKanogakuToki", srcRow("Dai8goKojoKanogakuToki"))
            SetValue(convertRow, "Dai9goChokaKoseigakuToki", srcRow("Dai8goChokaKoseigakuToki"))
            SetValue(convertRow, "KyuDai9goChokaKoseigakuToki", srcRow("Dai9goChokaKoseigakuToki"))

            convertTable.Rows.Add(convertRow)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB06x27Meisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsB06x27Meisai2011のデータ</param>
    ''' <param name="originalTable">HtsB06x24Meisai2011のデータ</param>
    ''' <returns>HtsB06x27Meisai2011の変換データ</returns>
    Private Function ConvertHtsB06x27MeisaiFrom2To3(ByVal userContext As UserContextData, _
                                                    ByVal convertTable As DataTable, _
                                                    ByVal originalTable As DataTable) As DataTable
        Dim addRow As DataRow
        Dim addMeisaiKbn As String
        Dim cntY As Integer
        Dim dataMeisaiKbn As String

        'レコード消去・取込
        convertTable = Me.ImportRow(convertTable, originalTable)

        '明細区分桁数合わせ
        For Each convertRow As DataRow In convertTable.Rows
            ' Codes are compared as text, so "05" does not match "5". It goes to the padding
            ' branch and stays "05".
            dataMeisaiKbn = NStr(convertRow("MeisaiKbn"))

            ' The detail codes move with the column shift in ConvertHtsB06x27From2To3: old
            ' 5→"06", 6→"07", 7→"08", 8→"09", and old 9→"19".
            If dataMeisaiKbn = "5" Then
                convertRow("MeisaiKbn") = "06"
            ElseIf dataMeisaiKbn = "6" Then
                convertRow("MeisaiKbn") = "07"
            ElseIf dataMeisaiKbn = "7" Then
                convertRow("MeisaiKbn") = "08"
            ElseIf dataMeisaiKbn = "8" Then
                convertRow("MeisaiKbn") = "09"
            ElseIf dataMeisaiKbn = "9" Then
                convertRow("MeisaiKbn") = "19"
            Else
                ' Any other code is padded to two digits. For example, "1" becomes "01", and
                ' "12" stays as it is.
                convertRow("MeisaiKbn") = NStr(convertRow("MeisaiKbn")).PadLeft(2, "0"c)
            End If
        Next

        ' "05" and "10" are left free by the renumbering above. Each gets two empty rows, with
        ' MeisaiID 0 and 1.
        Dim addMeisaiKbns() As String = {"05", "10"}

        'レコード追加
        For Each addMeisaiKbn In addMeisaiKbns
            For cntY = 0 To 1
                addRow = convertTable.NewRow()
                SetValue(addRow, "JimushoID", userContext.JimushoID)
                SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
                SetValue(addRow, "MeisaiKbn", addMeisaiKbn)
                ' MeisaiID here runs 0 and 1, while AddRowsHtsShinsaiKampuSeikyu numbers its rows
                ' from 1.
                SetValue(addRow, "MeisaiID", cntY)

                convertTable.Rows.Add(addRow)
            Next cntY
        Next addMeisaiKbn

        Return convertTable
    End Function
#End Region
#End Region

#Region "バージョン23.3.x対応"
#Region "内部関数"
    ''' <summary>
    ''' 対象の年度間でテーブルのコンバートを行う処理関数.
    ''' </summary>
    ''' <param name="originalData">変換前のデータ</param>
    ''' <param name="connection">SQL接続クラス</param>
    ''' <param name="transaction">SQLトランザクション</param>
    ''' <returns>変換後のデータ</returns>
    Private Function MatchTablesFrom3To4(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction) As DataSet
        ' Copies every table and adds the two Kokusai columns to M_HtsChihoBasicInfo2011. No table
        ' is added or removed in this stage.
        Dim tempData As DataSet = New DataSet()
        Dim convertTable As DataTable

        '各テーブル処理
        For Each originalTable As DataTable In originalData.Tables
            convertTable = Nothing

            convertTable = originalTable.Copy

            Select Case convertTable.TableName
                Case "M_HtsChihoBasicInfo2011"
                    ' Convert2 checks for this column to decide whether the 23.3 matching pass
                    ' has already run.
                    convertTable = Me.AddColumnHtsChihoBasicInfo(convertTable)

            End Select

            tempData.Tables.Add(convertTable)
        Next

        Return tempData
    End Function

    ''' <summary>
    ''' 23.3.x以降への変換処理を行います.
    ''' </summary>
    ''' <returns>23.3.xの変換データ</returns>
    Private Function ConvertFrom3To4(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlConnection, _
                                     ByVal transaction As SqlTransaction) As DataSet
        Dim tempData As DataSet = New DataSet()

        Me.ConvertTablesFrom3To4(userContext, convertKbn, tempData, originalData, connection, transaction)

        Return tempData
    End Function

    ''' <summary>
    '''  対象の年度間でコンバートを行う処理関数.
    ''' </summary>
    Private Sub ConvertTablesFrom3To4(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal originalData As DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)

        Dim convertTable As DataTable

        '各テーブル処理
        For Each originalTable As DataTable In originalData.Tables
            convertTable = Nothing

            convertTable = originalTable.Copy

            ' Only BasicInfo and ChihoBasicInfo are changed. All other tables are copied as they
            ' are.
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2011"
                    convertTable = Me.ConvertHtsBasicInfoFrom3To4(convertTable)

                Case "M_HtsChihoBasicInfo2011"
                    convertTable = Me.ConvertHtsChihoBasicInfoFrom3To4(convertTable)

            End Select

            convertedData.Tables.Add(convertTable)
        Next
    End Sub
#End Region

#Region "各テーブル毎のコンバート"
    ''' <summary>
    ''' Adds KokusaiSenryakuSpecialKojoGaku (Decimal) and its Boolean flag. Both start DBNull until
    ''' ConvertHtsChihoBasicInfoFrom3To4 fills the flag.
    ''' </summary>
    Private Function AddColumnHtsChihoBasicInfo(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("KokusaiSenryakuSpecialKojoGaku", GetType(Decimal))
        convertTable.Columns.Add("KokusaiSenryakuSpecialKojoGakuKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsBasicInfo2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsBasicInfo2011のデータ</param>
    ''' <returns>HtsBasicInfo2011の変換データ</returns>
    Private Function ConvertHtsBasicInfoFrom3To4(ByVal convertTable As DataTable) As DataTable
        'UpdateVersion書き換え
        For Each convertRow As DataRow In convertTable.Rows
            ' Stamping ConvertedVersion23_3 lets the controller's version test skip this step
            ' next time.
            SetValue(convertRow, "UpdateVersion", ConvertedVersion23_3)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsChihoBasicInfo2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsChihoBasicInfo2011のデータ</param>
    ''' <returns>HtsChihoBasicInfo2011の変換データ</returns>
    Private Function ConvertHtsChihoBasicInfoFrom3To4(ByVal convertTable As DataTable) As DataTable
        For Each convertRow As DataRow In convertTable.Rows
            ' Setting the flag to False, instead of leaving DBNull, is the marker Convert2
            ' reads to skip ConvertFrom3To4.
            SetValue(convertRow, "KokusaiSenryakuSpecialKojoGakuKbn", False)
        Next

        Return convertTable
    End Function
#End Region
#End Region

#Region "バージョン23.4.x対応"

#Region "内部関数"

    ''' <summary>
    ''' 対象の年度間でテーブルのコンバートを行う処理関数.
    ''' </summary>
    ''' <param name="originalData">変換前のデータ</param>
    ''' <param name="connection">SQL接続クラス</param>
    ''' <param name="transaction">SQLトランザクション</param>
    ''' <returns>変換後のデータ</returns>
    Private Function MatchTablesFrom4To5(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction) As DataSet
        ' Copies every table and reshapes only M_HtsB06x27x2011.
        Dim tempData As DataSet = New DataSet()
        Dim convertTable As DataTable

        '各テーブル処理
        For Each originalTable As DataTable In originalData.Tables
            convertTable = Nothing

            convertTable = originalTable.Copy

            Select Case convertTable.TableName
                Case "M_HtsB06x27x2011"
                    ' Adding these columns a second time would throw, which is why Convert2
                    ' runs this pass only while Shinsai17Jo2Dai2or3KoKojoKanogakuKei is
                    ' missing.
                    convertTable = Me.AddColumnHtsB06x27(convertTable)

            End Select

            tempData.Tables.Add(convertTable)
        Next

        Return tempData
    End Function

    ''' <summary>
    ''' 23.4.x以降への変換処理を行います.
    ''' </summary>
    ''' <returns>23.4.xの変換データ</returns>
    Private Function ConvertFrom4To5(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlConnection, _
                                     ByVal transaction As SqlTransaction) As DataSet
        Dim tempData As DataSet = New DataSet()

        Me.ConvertTablesFrom4To5(userContext, convertKbn, tempData, originalData, connection, transaction)

        Return tempData
    End Function


    ''' <summary>
    '''  対象の年度間でコンバートを行う処理関数.
    ''' </summary>
    Private Sub ConvertTablesFrom4To5(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal originalData As DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)

        Dim convertTable As DataTable

        '各テーブル処理
        For Each originalTable As DataTable In originalData.Tables
            convertTable = Nothing

            convertTable = originalTable.Copy

            ' BasicInfo gets the final version stamp and the B06x27 details get four new rows. All
            ' other tables pass through as copies.
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2011"
                    convertTable = Me.ConvertHtsBasicInfoFrom4To5(convertTable)

                Case "M_HtsB06x27Meisai2011"
                    convertTable = Me.ConvertHtsB06x27MeisaiFrom4To5(userContext, convertTable)

            End Select

            convertedData.Tables.Add(convertTable)
        Next
    End Sub

#End Region


#Region "各テーブル毎のコンバート"

    ''' <summary>
    ''' Six Decimal columns, all left DBNull.
    ''' </summary>
    Private Function AddColumnHtsB06x27(ByVal convertTable As DataTable) As DataTable
        convertTable.Columns.Add("Shinsai17Jo2Dai2or3KoKojoKanogakuKei", GetType(Decimal))
        convertTable.Columns.Add("Shinsai17Jo2Dai2or3KoChokaKoseigakuKei", GetType(Decimal))
        convertTable.Columns.Add("Shinsai17Jo2Dai2or3KoKojoKanogakuToki", GetType(Decimal))
        convertTable.Columns.Add("Shinsai17Jo2Dai2or3KoChokaKoseigakuToki", GetType(Decimal))
        convertTable.Columns.Add("Shinsai17Jo3Dai1KoKojoKanogakuToki", GetType(Decimal))
        convertTable.Columns.Add("Shinsai17Jo3Dai1KoChokaKoseigakuToki", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsBasicInfo2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsBasicInfo2011のデータ</param>
    ''' <returns>HtsBasicInfo2011の変換データ</returns>
    Private Function ConvertHtsBasicInfoFrom4To5(ByVal convertTable As DataTable) As DataTable
        'UpdateVersion書き換え
        For Each convertRow As DataRow In convertTable.Rows
            ' ConvertedVersion is the value RequireConvert compares against, so data stamped
            ' here is not converted again.
            SetValue(convertRow, "UpdateVersion", ConvertedVersion)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' HtsB06x27Meisai2011用のコンバート処理を行います.
    ''' </summary>
    ''' <param name="convertTable">HtsB06x27Meisai2011のデータ</param>
    ''' <returns>HtsB06x27Meisai2011の変換データ</returns>
    Private Function ConvertHtsB06x27MeisaiFrom4To5(ByVal userContext As UserContextData, _
                                                    ByVal convertTable As DataTable) As DataTable
        Dim addRow As DataRow
        Dim cntY As Integer
        Dim deleteRows() As DataRow

        ' The matching rows are copied into an array first, so that removing them does not
        ' change the collection while it is being walked.
        deleteRows = (From r As DataRow In convertTable.AsEnumerable() _
                          Where NStr(r("MeisaiKbn")) = "30").ToArray()

        ' Removing every existing "30" row before adding new ones means the table always ends
        ' with exactly four "30" rows, however many times this runs.
        For Each deleteRow As DataRow In deleteRows
            ' Rows.Remove detaches the row outright, as Delete followed by AcceptChanges would, so
            ' no Deleted "30" rows remain in the returned table.
            convertTable.Rows.Remove(deleteRow)
        Next

        ' Four empty "30" rows are added, with MeisaiID 0 to 3.
        For cntY = 0 To 3
            addRow = convertTable.NewRow()
            SetValue(addRow, "JimushoID", userContext.JimushoID)
            SetValue(addRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(addRow, "MeisaiKbn", "30")
            SetValue(addRow, "MeisaiID", cntY)

            convertTable.Rows.Add(addRow)
        Next cntY

        Return convertTable
    End Function

#End Region

#End Region

#Region "変換フラグの更新を行う"
    ''' <summary>
    ''' 変換フラグの更新を行う.
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="convertKbn">変換区分(True=処理中実施、False=ログイン、またはローカルコンバート実施)</param>
    ''' <param name="convertedData">変換後データ</param>
    ''' <param name="connection">SQL接続クラス</param>
    ''' <param name="transaction">SQLトランザクション</param>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, _
                                ByVal convertKbn As Boolean, _
                                ByVal convertedData As DataSet, _
                                ByVal connection As SqlConnection, _
                                ByVal transaction As SqlTransaction)
        ' ConvertFlg is set on every M_HtsBasicInfo2011 row. This table must be present in the
        ' converted data.
        For Each convertRow As DataRow In convertedData.Tables("M_HtsBasicInfo2011").Rows
            ' Only ConvertFlg is touched. UpdateVersion keeps whatever stamp the step functions
            ' wrote.
            SetValue(convertRow, "ConvertFlg", True)
        Next
    End Sub
#End Region

#Region "共通関数"
    ''' <summary>
    ''' テーブルの構造を複製し、テーブル名を設定します.
    ''' </summary>
    ''' <param name="table">複製元のテーブル</param>
    ''' <param name="name">複製後のテーブル名</param>
    ''' <returns>複製したテーブル</returns>
    Private Function CloneTable(ByVal table As DataTable, ByVal name As String) As DataTable
        ' Clone copies the columns and constraints but no rows.
        Dim clonedTable As DataTable = table.Clone()

        ' Renaming the clone lets it sit in the same DataSet as its source, because two tables
        ' there cannot share a name.
        clonedTable.TableName = name

        Return clonedTable
    End Function

    ''' <summary>
    ''' テーブルのレコードを消去し、元テーブルのレコードを取り込みます.
    ''' </summary>
    ''' <param name="convertTable">取込先のテーブル</param>
    ''' <param name="originalTable">取込元のテーブル</param>
    ''' <returns>取込後のテーブル</returns>
    Private Function ImportRow(ByVal convertTable As DataTable, ByVal originalTable As DataTable) As DataTable
        ' Existing rows are cleared first, so the result contains exactly the rows of
        ' originalTable.
        convertTable.Rows.Clear()

        For Each originalRow As DataRow In originalTable.Rows
            ' ImportRow copies the row's values, including its original and current versions and
            ' its RowState, into columns of the same name in the target table.
            convertTable.ImportRow(originalRow)
        Next

        Return convertTable
    End Function
#End Region

End Class
