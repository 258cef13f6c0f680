' Converts a client's HTS data set from the prior-year table layout to the 2018 layout, and brings
' data already on the 2018 layout up through two later in-year stages. The year-to-year path runs
' through the overridden ConvertTables, AddTables, RemoveTables and Convert2. ConvertTables sends
' each 2017 table through a per-table converter and gives it its 2018 name. Stage one
' (MatchTablesFrom1To2, then ConvertFrom1To2) adds columns, new tables and new detail rows, and
' stage two (ConvertFrom2To3) fills the era fields and writes the final stamp;
' MenuConvertController and Convert2 chain these two stages. Every converter changes a
' DataTable.Copy and returns it, so source tables keep their contents and the results can join a
' fresh DataSet, while the UpdateVersion stamp in M_HtsBasicInfo2018 decides which stages still
' have to run.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace

''' <summary>
''' 平成30年用HTS Convert処理クラス
''' </summary>
''' <remarks></remarks>
Public Class HtsConvert2018Logic
    Inherits HtsConvertBase

    ''' <summary>
    ''' Final stamp, written to UpdateVersion by ConvertHtsBasicInfoFrom2To3. RequireConvert and the
    ''' stage-one test in MenuConvertController both treat data carrying it as needing no further
    ''' stage.
    ''' </summary>
    Private Const ConvertedVersion As String = "20190501"
    ''' <summary>
    ''' Revision handed to IsRevisionCheck before stage two may run in MenuConvertController.
    ''' </summary>
    Private Const Revision As String = "30.1.60"

    ' 平成30年の1回目の取込
    Private Const ConvertedVersion30_1 As String = "20180901"
    ''' <summary>
    ''' This pair marks the first in-year stage. Revision30_1 gates stage one in
    ''' MenuConvertController, and ConvertedVersion30_1 is the stamp ConvertHtsBasicInfoFrom1To2
    ''' writes. Data carrying that stamp skips stage one but still fails the RequireConvert test, so
    ''' it goes on to stage two.
    ''' </summary>
    Private Const Revision30_1 As String = "30.1.0"

    ''' <summary>
    ''' 処理対象の過年度のバージョン格納値を返します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' The prior year handled by this class; ConvertTables passes it to
            ' HtsConvert2017Logic.Convert when the 2017 data must first be brought up to its own
            ' latest layout.
            Return 2017
        End Get
    End Property

    ''' <summary>
    ''' 変換後のバージョン格納値を返します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' The year after conversion, matching the 2018 suffix carried by every table this
            ' class creates or renames.
            Return 2018
        End Get
    End Property

    ''' <summary>
    ''' HTSファイル取込処理のメニューコンバートコントローラです。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn">true:半自動、false:自動</param>
    ''' <param name="originalData"></param>
    ''' <param name="updateVersion"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MenuConvertController( _
                    ByVal userContext As UserContextData, _
                    ByVal convertKbn As Boolean, _
                    ByVal originalData As DataSet, _
                    ByVal updateVersion As String, _
                    ByVal connection As SqlClient.SqlConnection, _
                    ByVal transaction As SqlClient.SqlTransaction) _
                As DataSet
        ' RequireUpdate records whether either stage ran. Only then is ConvertFlg set, so data
        ' that needed no stage comes back as the caller's own DataSet instance with nothing
        ' written to it.
        Dim RequireUpdate As Boolean = False
        Dim ConvertedDs As New DataSet


        ' Stage one runs only when the Revision30_1 check passes and the stored stamp is
        ' neither ConvertedVersion30_1 nor ConvertedVersion. The comparison is ordinal and
        ' case-sensitive. A Nothing updateVersion raises NullReferenceException here.
        If Me.IsRevisionCheck(userContext, Revision30_1) AndAlso Not updateVersion.Equals(ConvertedVersion30_1) _
            AndAlso Not updateVersion.Equals(ConvertedVersion) Then
            ' 平成30年の1回目のコンバート
            ConvertedDs = ConvertFrom1To2(userContext, convertKbn, originalData, connection, transaction)
            ' ConvertFrom1To2 builds a new DataSet, so from here on ConvertedDs no longer refers
            ' to originalData. This path does not call MatchTablesFrom1To2, so the tables enter
            ' ConvertTablesFrom1To2 with exactly the columns originalData already carries.
            RequireUpdate = True
        Else
            ' When stage one is skipped, the caller's set is passed on as it is. Both stages copy
            ' every table before changing it, so in no branch are originalData's own tables
            ' modified.
            ConvertedDs = originalData
        End If

        ' Stage two follows stage one in the same call, so data starting before the first in-year
        ' stamp passes through both. Trace, with both revision checks passing: a stamp equal to
        ' ConvertedVersion30_1 skips stage one, but RequireConvert returns True, so only stage two
        ' runs; a stamp equal to ConvertedVersion skips both stages and originalData itself is
        ' returned.
        If Me.IsRevisionCheck(userContext, Revision) AndAlso Me.RequireConvert(updateVersion) Then
            ' Versionが対象かをチェック
            ConvertedDs = ConvertFrom2To3(userContext, convertKbn, ConvertedDs, connection, transaction)
            RequireUpdate = True
        End If
        If RequireUpdate Then
            ' Marks every M_HtsBasicInfo2018 row of the result. That table must be present in
            ' ConvertedDs; both stages copy every table through, so it survives whenever it was in
            ' originalData.
            UpdateConvertFlg(userContext, convertKbn, ConvertedDs)
        End If
        Return ConvertedDs
    End Function

    ''' <summary>
    ''' 平成30年用へのコンバートが必要かを返します。
    ''' </summary>
    ''' <param name="updateVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        ' Ordinal, case-sensitive comparison with ConvertedVersion, so any other stamp,
        ' ConvertedVersion30_1 included, returns True. A Nothing argument raises
        ' NullReferenceException.
        Return Not updateVersion.Equals(ConvertedVersion)
    End Function

    ''' <summary>
    ''' 新規テーブルを追加して、既存のテーブルをコンバートします。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn"></param>
    ''' <param name="convertedData"></param>
    ''' <param name="originalData"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables( _
                            ByVal userContext As UserContextData, _
                            ByVal convertKbn As Boolean, _
                            ByVal convertedData As DataSet, _
                            ByVal originalData As DataSet, _
                            ByVal connection As SqlClient.SqlConnection, _
                            ByVal transaction As SqlClient.SqlTransaction)

        ' Only the first row of M_HtsBasicInfo2017 is inspected, so the table needs at least one
        ' row or the Rows(0) indexer throws. Any stamp other than exactly "20170901" sends the
        ' whole set through the prior-year converter before anything else happens here.
        If Not NStr(originalData.Tables("M_HtsBasicInfo2017").Rows(0).Item("UpdateVersion")).Equals("20170901") Then
            '20170901より古い場合

            Dim convertLogic As New HtsConvert2017Logic

            ' originalData is ByVal. Reassigning it switches only the later steps of this method
            ' to the set returned by HtsConvert2017Logic.Convert; the caller's variable still
            ' refers to the set it passed in.
            originalData = convertLogic.Convert( _
                                        userContext, _
                                        originalData, _
                                        convertKbn, _
                                        connection, _
                                        transaction, _
                                        Me.CurrentVersion)
        End If

        Dim convertedTable As DataTable = Nothing
        Dim sourceConditionalData As DataSet = New DataSet
        ' Snapshot of the 2017 B06x23 table for ConvertHtsB06x23xf1, taken after any prior-year
        ' update above. The columns that method reads are the same ones ConvertHtsB06x23 drops
        ' from its converted table, so they are read from this separate copy. DataSet.Merge with a
        ' table keeps the 2017 table name.
        sourceConditionalData.Merge(originalData.Tables("M_HtsB06x23x2017").Copy)

        ' Each source table yields exactly one table in convertedData. A table with no case below
        ' is copied with its data unchanged and only its name updated.
        For Each table As DataTable In originalData.Tables
            convertedTable = Nothing
            Select Case table.TableName
                Case "M_HtsBasicInfo2017"
                    convertedTable = ConvertHtsBasicInfo(table)
                Case "M_HtsB010Common2017"
                    convertedTable = ConvertHtsB010Common(table)
                Case "M_HtsB01x01x2017"
                    convertedTable = ConvertHtsB01x01(table)
                Case "M_HtsB01x02x2017"
                    convertedTable = ConvertHtsB01x02(table)
                Case "M_HtsB03x01x2017"
                    convertedTable = ConvertHtsB03x01(table)
                Case "M_HtsB04x2017"
                    convertedTable = ConvertHtsB04(table)
                Case "M_HtsB06x06x2017"
                    convertedTable = ConvertHtsB06x06(table)
                Case "M_HtsB06x09x2017"
                    convertedTable = ConvertHtsB06x09(table)
                Case "M_HtsB06x10x2017"
                    convertedTable = ConvertHtsB06x10(table)
                Case "M_HtsB06x12x2017"
                    ' The 2017 B06x12 tables go through the B06x13 converters. Their 2018 names
                    ' are set in the second Select Case below, after ReplaceVersion has produced
                    ' the default name.
                    convertedTable = ConvertHtsB06x13(table)
                Case "M_HtsB06x12Meisai2017"
                    convertedTable = ConvertHtsB06x13Meisai(table)
                Case "M_HtsB06x23x2017"
                    convertedTable = ConvertHtsB06x23(table)
                Case "M_HtsTokubetsuKojoMeisai2017"
                    convertedTable = ConvertHtsTokubetsuKojoMeisai(table)
                Case "M_HtsChokaKoseigakuMeisaiKei2017"
                    convertedTable = ConvertHtsChokaKoseigakuMeisaiKei(table)
                Case "M_HtsChokaKoseigakuMeisaiMeisai2017"
                    convertedTable = ConvertHtsChokaKoseigakuMeisaiMeisai(table)
                Case "M_HtsB07x01x2017"
                    convertedTable = ConvertHtsB07x01(table)
                Case "M_HtsB11x02x2017"
                    convertedTable = ConvertHtsB11x02(table)
                Case "M_HtsB12x13x2017"
                    convertedTable = ConvertHtsB12x13(table)
                Case "M_HtsB16x01Meisai2017"
                    convertedTable = ConvertHtsB16x01Meisai(table)
                Case "M_HtsB16x02Meisai2017"
                    convertedTable = ConvertHtsB16x02Meisai(table)
                Case "M_HtsB16x08x2017"
                    convertedTable = ConvertHtsB16x08(table)
                Case "M_HtsB12x13x2017"
                    convertedTable = ConvertHtsB12x13(table)
                Case "M_HtsNoufuListMeisai2017"
                    convertedTable = ConvertHtsNoufuListMeisai(table)
                Case "M_HtsChihoBasicInfo2017"
                    convertedTable = ConvertHtsChihoBasicInfo(table)
                Case "M_HtsJigyoListMeisai2017"
                    convertedTable = ConvertHtsJigyoListMeisai(table)
                Case Else
                    ' A copy is added rather than the table itself because a DataTable that
                    ' already belongs to originalData cannot join convertedData's collection;
                    ' Tables.Add would throw ArgumentException.
                    convertedTable = table.Copy
            End Select

            '必ず実行
            convertedTable.TableName = Me.ReplaceVersion(table.TableName)

            'テーブル名が変わる場合は、ここで上書き
            Select Case table.TableName
                ' Replaces the ReplaceVersion name for the two tables whose form number changes as
                ' well as the year. M_HtsB06x12x2017 ends up as M_HtsB06x13x2018, and its detail
                ' table follows the same pattern.
                Case "M_HtsB06x12x2017"
                    convertedTable.TableName = "M_HtsB06x13x2018"
                Case "M_HtsB06x12Meisai2017"
                    convertedTable.TableName = "M_HtsB06x13Meisai2018"
            End Select
            ' A second table with the same name raises DuplicateNameException here, so every
            ' source name must lead to a distinct 2018 name.
            convertedData.Tables.Add(convertedTable)
        Next

        ' Runs after the loop, so M_HtsB06x23xf1x2018 is added next to the converted tables with a
        ' single row built from the snapshot taken before the loop.
        ConvertHtsB06x23xf1(userContext, convertedData, sourceConditionalData)
    End Sub

    ''' <summary>
    ''' 新規追加するテーブルをデータセットに追加します。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn"></param>
    ''' <param name="convertedData"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables( _
                            ByVal userContext As UserContextData, _
                            ByVal convertKbn As Boolean, _
                            ByVal convertedData As DataSet, _
                            ByVal connection As SqlClient.SqlConnection, _
                            ByVal transaction As SqlClient.SqlTransaction)

        ' Both new tables get exactly one row: the client's JimushoID and NaibuID, one Boolean set
        ' to False, and DBNull in every other column.
        convertedData.Tables.Add(ConvertHtsB06x22(userContext))

        'M_HtsKeizokuKoyoshaCalc
        convertedData.Tables.Add(ConvertHtsKeizokuKoyoshaCalc(userContext))
    End Sub

    ''' <summary>
    ''' Removes the two named tables from the converted set. DataTableCollection.Remove with a name
    ''' throws ArgumentException when that name is absent, so both tables must be in convertedData
    ''' when this runs.
    ''' </summary>
    Protected Overrides Sub RemoveTables(ByVal userContext As Framework.Data.UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As System.Data.DataSet, ByVal connection As System.Data.SqlClient.SqlConnection, ByVal transaction As System.Data.SqlClient.SqlTransaction)
        convertedData.Tables.Remove("M_HtsB06x24x2018")
        convertedData.Tables.Remove("M_HtsB06x24Meisai2018")
    End Sub

    ''' <summary>
    ''' 平成29年の電子申告対応によるコンバート処理を行います。
    ''' </summary>
    ''' <param name="originalData"></param>
    ''' <param name="convertKbn">true:半自動、false:自動</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As Framework.Data.UserContextData, ByVal originalData As System.Data.DataSet, ByVal convertKbn As Boolean, ByVal connection As System.Data.SqlClient.SqlConnection, ByVal transaction As System.Data.SqlClient.SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As System.Data.DataSet
        ' Whether stage one still has to run is judged from M_HtsC06x05x06x02x2018. In this class
        ' that table is created only by AddTablesFrom1To2, and stage-one conversion always leaves
        ' it with exactly one row.
        Dim oldData As DataSet
        Dim convertedData As DataSet

        '平成29年の電子申告対応によるコンバート処理
        If oldVerUpdateFlg AndAlso Not IsNothing(originalData.Tables("M_HtsC06x05x06x02x2018")) Then
            oldData = originalData
        Else
            ' Otherwise the set is first matched to the stage-one schema: the listed tables gain
            ' columns, and three empty new tables are appended.
            oldData = MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If

        ' Zero rows means stage-one conversion has not run yet, because that conversion clears
        ' this table and adds one row. Example: straight after MatchTablesFrom1To2 the new table
        ' is empty, so ConvertFrom1To2 runs; a set that already holds the row goes straight to
        ' stage two.
        If oldData.Tables("M_HtsC06x05x06x02x2018").Rows.Count = 0 Then
            convertedData = ConvertFrom1To2(userContext, convertKbn, oldData, connection, transaction)
        Else
            convertedData = oldData
        End If

        ' Stage two runs with no condition on this path, unlike MenuConvertController, so the era
        ' fill and the ConvertedVersion stamp are applied whatever stamp the data carried.
        convertedData = ConvertFrom2To3(userContext, convertKbn, convertedData, connection, transaction)

        Return convertedData
    End Function


    ''' <summary>
    ''' M_HtsBasicInfoテーブルの列追加処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(ByVal originalTable As DataTable) As DataTable
        ' Adds six columns for the 2018 layout, gives every existing row defaults for them, and
        ' drops one column.
        Dim table As DataTable = originalTable.Copy

        table.Columns.Add("NofuNendoEra", GetType(Integer))
        table.Columns.Add("NokigenNyuryokushinai", GetType(Boolean))
        table.Columns.Add("ZaiUriageKbn", GetType(Boolean))
        table.Columns.Add("ZaiNozeiJutoKinKbn", GetType(Boolean))
        table.Columns.Add("TokuteiZeigakuKojoKiteiTekiyoKahi", GetType(Boolean))
        table.Columns.Add("ZaiNozeiJutoKinInitKbn", GetType(Boolean))

        For Each row As DataRow In table.Rows
            ' Intermediate stamp. If the in-year stages later run on this data, they overwrite it
            ' with ConvertedVersion30_1 and then ConvertedVersion.
            SetValue(row, "UpdateVersion", "20180601")

            '和暦期間のデフォルトは平成のため
            SetValue(row, "NofuNendoEra", 4)
            SetValue(row, "NokigenNyuryokushinai", False)

            ' The new flag columns get explicit values because adding a column to a table that
            ' already has rows leaves those rows DBNull in it.
            SetValue(row, "ZaiUriageKbn", True)
            SetValue(row, "ZaiNozeiJutoKinKbn", False)

            SetValue(row, "TokuteiZeigakuKojoKiteiTekiyoKahi", True)
            SetValue(row, "ZaiNozeiJutoKinInitKbn", False)
        Next

        ' RemoveColumns receives the names gathered here and removes them from the copy.
        Dim RemovedCol As New RemovedColumnCollection
        With RemovedCol
            .Add("KoyoZeiseiTekiyoKbn")
        End With
        RemoveColumns(table, RemovedCol)

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB010Commonテーブルの列追加処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB010Common(ByVal originalTable As DataTable) As DataTable
        ' Adds three columns. Only the Boolean one gets a value; the two String columns stay
        ' DBNull on existing rows.
        Dim table As DataTable = originalTable.Copy

        table.Columns.Add("ChihoHojinzeiKisaiFuyoKbn", GetType(Boolean))
        table.Columns.Add("KokunaiGensenJigyoSekininshaFurigana", GetType(String))
        table.Columns.Add("KokunaiGensenJigyoSekininshaName", GetType(String))

        For Each row As DataRow In table.Rows
            SetValue(row, "ChihoHojinzeiKisaiFuyoKbn", False)
        Next

        Return table

    End Function

    ''' <summary>
    ''' M_HtsB01x01テーブルの列追加処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01x01(ByVal originalTable As DataTable) As DataTable
        ' Adds four Decimal columns and leaves them DBNull; rows and other columns are unchanged.
        Dim table As DataTable = originalTable.Copy

        table.Columns.Add("ForeignShotokuKojoGaku", GetType(Decimal))
        table.Columns.Add("ForeignShotokuKojoKasoKeiriKojoKei", GetType(Decimal))
        table.Columns.Add("ChihoForeignShotokuKojoGaku", GetType(Decimal))
        table.Columns.Add("ChihoForeignShotokuKojoKasoKeiriKojoKei", GetType(Decimal))

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB01x02テーブルの列追加処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01x02(ByVal originalTable As DataTable) As DataTable
        ' Adds to the B01x02 table the same four Decimal columns as ConvertHtsB01x01 does, also
        ' left DBNull.
        Dim table As DataTable = originalTable.Copy

        table.Columns.Add("ForeignShotokuKojoGaku", GetType(Decimal))
        table.Columns.Add("ForeignShotokuKojoKasoKeiriKojoKei", GetType(Decimal))
        table.Columns.Add("ChihoForeignShotokuKojoGaku", GetType(Decimal))
        table.Columns.Add("ChihoForeignShotokuKojoKasoKeiriKojoKei", GetType(Decimal))

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB03x01テーブルの列追加処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable) As DataTable
        ' Adds two Decimal columns, left DBNull, and drops the ten columns listed below.
        Dim table As DataTable = originalTable.Copy

        table.Columns.Add("ForeignShotokuZeiGaku", GetType(Decimal))
        table.Columns.Add("HojinZeiTotal", GetType(Decimal))

        Dim RemovedCol As New RemovedColumnCollection
        With RemovedCol
            .Add("TokiJuminZeiPrintDelLineKbnLeft")
            .Add("TokiJuminZeiPrintDelLineKbnRight")
            .Add("TsumitateKishuPrintDelLineKbnLeft")
            .Add("TsumitateKishuPrintDelLineKbnRight")
            .Add("TeigakuKijunGakuPrintDelLineKbnLeft")
            .Add("TeigakuKijunGakuPrintDelLineKbnRight")
            .Add("ShotokuKokusaiSenryakuSonkinSannyuGaku")
            .Add("ShotokuKokusaiSenryakuEkikinSannyuGaku")
            .Add("ShotokuKijunGakuGakuPrintDelLineKbn1")
            .Add("ShotokuKijunGakuGakuPrintDelLineKbn2")
        End With
        RemoveColumns(table, RemovedCol)

        Return table

    End Function

    ''' <summary>
    ''' M_HtsB04テーブルの列追加処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB04(ByVal originalTable As DataTable) As DataTable
        ' Adds two Decimal columns, left DBNull on every existing row.
        Dim table As DataTable = originalTable.Copy

        table.Columns.Add("ForeignShotokuZeiSogaku", GetType(Decimal))
        table.Columns.Add("ForeignShotokuZeiShagaiKingaku", GetType(Decimal))

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB06x06テーブルの列削除処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x06(ByVal originalTable As DataTable) As DataTable
        ' Drops the three rate columns. Rows and all other columns are kept as they are.
        Dim table As DataTable = originalTable.Copy

        Dim RemovedCol As New RemovedColumnCollection

        With RemovedCol
            .Add("ZeigakuKojoRateOverBeforeH20170401")
            .Add("ZeigakuKojoRateUnderBeforeH20170401")
            .Add("ZeigakuKojoRateResultBeforeH20170401")
        End With

        RemoveColumns(table, RemovedCol)

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB06x09テーブルの列削除処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x09(ByVal originalTable As DataTable) As DataTable
        ' Drops the eleven columns listed below and changes nothing else.
        Dim table As DataTable = originalTable.Copy
        Dim RemovedCol As New RemovedColumnCollection

        With RemovedCol
            .Add("HikakuShikenKenkyuhi")
            .Add("Kijunshikenkenkyuhi")
            .Add("ShikenKenkyuhiZoukagaku")
            .Add("ShikenKenkyuhiZoukagakuRate")
            .Add("ShikenKenkyuhiZoukagakuRateKbn")
            .Add("ShikenKenkyuhiZoukagakuKojoRate")
            .Add("KenkyuhiZoukaKoujogendogaku")
            .Add("KenkyuhiZoukaKoujogendogakuKbn")
            .Add("KenkyuhiTokiZeigakuKijungaku")
            .Add("TokiSpecialKojogaku")
            .Add("TokiKojoKanogaku")
        End With
        RemoveColumns(table, RemovedCol)

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB06x10テーブルの列削除処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x10(ByVal originalTable As DataTable) As DataTable
        ' Drops a single column.
        Dim table As DataTable = originalTable.Copy
        Dim RemovedCol As New RemovedColumnCollection

        With RemovedCol
            .Add("ChoseiKijunShikenGaku")
        End With
        RemoveColumns(table, RemovedCol)

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB06x13のコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x13(ByVal originalTable As DataTable) As DataTable
        ' Receives the 2017 B06x12 table (see ConvertTables) and drops the thirteen columns listed
        ' below; its rows are kept as they are.
        Dim convertedTable As DataTable = originalTable.Copy
        Dim removedCol As New RemovedColumnCollection

        With removedCol
            .Add("TokuteiChushoKigyo")
            .Add("TokiTokuteiShutokuGakuTotal")
            .Add("TokiTokuteiShutokuGakuTotalKbn")
            .Add("TokiTokuteiKoujoLimitGaku")
            .Add("TokiTokuteiToukiZeiKijunGaku")
            .Add("TokiTokuteiTokiZeiKojoKanoGaku")
            .Add("TokiTokuteiZeiChokaKoseiGaku")
            .Add("TokiTokuteiTokiKojoGaku")
            .Add("YokukiChokaToukiShutokuTokuteiZenkiKurikoshi")
            .Add("YokukiChokaToukiShutokuTokuteiToukiKojo")
            .Add("YokukiChokaToukiShutokuTokuteiYokukiKurikoshi")
            .Add("YokukiChokaToukiShutokuTokuteiYokukiKurikoshiSoto")
            .Add("YokukiChokaTokiTotalYokukiKurikoshi")
        End With
        RemoveColumns(convertedTable, removedCol)

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsB06x13Meisaiのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x13Meisai(ByVal originalTable As DataTable) As DataTable
        ' Removes flagged rows, renumbers MeisaiID, then drops the flag column, in that order.
        Dim convertedTable As DataTable = originalTable.Copy
        Dim id As Integer = 0
        Dim removedCol As RemovedColumnCollection

        '特定設備等該当区分が1のデータを削除
        For index As Integer = convertedTable.Rows.Count - 1 To 0 Step -1
            If NBool(convertedTable.Rows(index).Item("TokuteiSetsubiGaitoKbn")) Then
                convertedTable.Rows.RemoveAt(index)
            End If
        Next

        'MeisaiIDを振り直します。
        For Each row As DataRow In convertedTable.Rows
            SetValue(row, "MeisaiID", id)
            id += 1
        Next

        ' The flag column is dropped only after the filter above, which reads it.
        removedCol = New RemovedColumnCollection
        With removedCol
            .Add("TokuteiSetsubiGaitoKbn")
        End With
        RemoveColumns(convertedTable, removedCol)

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsB06x23のコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x23(ByVal originalTable As DataTable) As DataTable
        ' Moves ten pre-change amounts to names ending in Before20180401, re-adds four of the
        ' freed names as empty columns, adds the new columns, and drops the columns that are
        ' carried into M_HtsB06x23xf1x2018.
        Dim convertedTable As DataTable = originalTable.Copy
        Dim removedCol As RemovedColumnCollection

        ' The renames must come before the Columns.Add calls below that reuse these names, since
        ' adding a name still in use throws DuplicateNameException. After this the old values
        ' exist only in the Before20180401 columns.
        convertedTable.Columns("KoyoshaKyuyoShikyuZokaKojogaku").ColumnName = "KoyoshaKyuyoShikyuZokaKojogakuBefore20180401"
        convertedTable.Columns("KoyoshaKyuyoShikyuZokagaku").ColumnName = "KoyoshaKyuyoShikyuZokagakuBefore20180401"
        convertedTable.Columns("HojinKojoLimit").ColumnName = "HojinKojoLimitBefore20180401"
        convertedTable.Columns("HojinKojoKasanKijungaku").ColumnName = "HojinKojoKasanKijungakuBefore20180401"
        convertedTable.Columns("HojinChushoIgaiKojoKasangaku").ColumnName = "HojinChushoIgaiKojoKasangakuBefore20180401"
        convertedTable.Columns("HojinChushoIgaiKojoLimit").ColumnName = "HojinChushoIgaiKojoLimitBefore20180401"
        convertedTable.Columns("HojinChushoKojoKasangaku").ColumnName = "HojinChushoKojoKasangakuBefore20180401"
        convertedTable.Columns("HojinChushoKojoLimit").ColumnName = "HojinChushoKojoLimitBefore20180401"
        convertedTable.Columns("HojinTokiKijungaku").ColumnName = "HojinTokiKijungakuBefore20180401"
        convertedTable.Columns("HojinTokizeiKojoKanogaku").ColumnName = "HojinTokizeiKojoKanogakuBefore20180401"

        ' New Decimal and Boolean columns for the 2018 layout. Apart from the two flags set below,
        ' they stay DBNull on existing rows.
        convertedTable.Columns.Add("KeizokuKoyoKyuyoShikyuGaku", GetType(Decimal))
        convertedTable.Columns.Add("KeizokuKoyoHikakuKyuyoShikyuGaku", GetType(Decimal))
        convertedTable.Columns.Add("KeizokuKoyoKyuyoShikyuZokaGaku", GetType(Decimal))
        convertedTable.Columns.Add("KeizokuKoyoKyuyoShikyuZokaRate", GetType(Decimal))
        convertedTable.Columns.Add("KeizokuKoyoKyuyoShikyuZokaRateKbn", GetType(Boolean))
        convertedTable.Columns.Add("KokunaiSetsubiToshiGaku", GetType(Decimal))
        convertedTable.Columns.Add("TokiShokyakuhiTotal", GetType(Decimal))
        convertedTable.Columns.Add("TokiShokyakuhiTotal90Per", GetType(Decimal))

        convertedTable.Columns.Add("KyoikuKunrenhi", GetType(Decimal))
        convertedTable.Columns.Add("HikakuKyoikuKunrenhi", GetType(Decimal))
        convertedTable.Columns.Add("KyoikuKunrenhiZokaGaku", GetType(Decimal))
        convertedTable.Columns.Add("KyoikuKunrenhiZokaRate", GetType(Decimal))
        convertedTable.Columns.Add("KyoikuKunrenhiZokaRateKbn", GetType(Boolean))

        ' These reuse names freed by the renames above, so they start empty instead of holding the
        ' earlier amounts.
        convertedTable.Columns.Add("KoyoshaKyuyoShikyuZokaKojogaku", GetType(Decimal))
        convertedTable.Columns.Add("KoyoshaKyuyoShikyuZokagaku", GetType(Decimal))

        convertedTable.Columns.Add("HojinZeigakuKojoLimitGakuOver", GetType(Decimal))
        convertedTable.Columns.Add("HojinZeigakuKojoLimitGakuUnder", GetType(Decimal))

        convertedTable.Columns.Add("HojinTokiKijungaku", GetType(Decimal))
        convertedTable.Columns.Add("HojinTokizeiKojoKanogaku", GetType(Decimal))
        convertedTable.Columns.Add("HojinTokizeiKojoKanogakuResult", GetType(Decimal))

        'デフォルト値
        For Each row As DataRow In convertedTable.Rows
            SetValue(row, "KeizokuKoyoKyuyoShikyuZokaRateKbn", False)
            SetValue(row, "KyoikuKunrenhiZokaRateKbn", False)
        Next

        ' These are the columns ConvertHtsB06x23xf1 copies from the snapshot into its own table,
        ' so they can be dropped from this copy.
        removedCol = New RemovedColumnCollection
        With removedCol
            .Add("HojinTokiKijungakuPrintDelLineKbnLeft")
            .Add("HojinTokiKijungakuPrintDelLineKbnRight")
            .Add("Sorei27JyoKeisanKbn")
            .Add("KijunJigyoNendoFrom")
            .Add("KijunJigyoNendoTo")
            .Add("KijunKokunaiKyuyoShikyugaku")
            .Add("KijunJigyoTsukisu")
            .Add("KijunKoyoshaKyuyoShikyugaku")
            .Add("KijunKoyoshaKyuyoShikyugakuCalcKbn")
            .Add("HikakuJigyoNendoFrom")
            .Add("HikakuJigyoNendoTo")
            .Add("HikakuKokunaiKyuyoShikyugaku")
            .Add("HikakuJigyoTsukisu")
            .Add("HikakuHikakuKoyoshaKyuyoShikyugaku")
            .Add("TekiyoNendoKokunaiKyuyoShikyugaku")
            .Add("TekiyoNendoHiHokenshaShikyugaku")
            .Add("TekiyoNendoKeizokuKoyoSeidoShikyugaku")
            .Add("TekiyoNendoKeizokuKoyoKyuyoShikyugaku")
            .Add("TekiyoNendoTsukibetsuShikyushaTotal")
            .Add("TekiyoNendoHeikinKyuyoShikyugaku")
            .Add("ZenJigyoNendoKokunaiKyuyoShikyugaku")
            .Add("ZenJigyoNendoHiHokenshaShikyugaku")
            .Add("ZenJigyoNendoKeizokuKoyoSeidoShikyugaku")
            .Add("ZenJigyoNendoKeizokuKoyoKyuyoShikyugaku")
            .Add("ZenJigyoNendoTsukibetsuShikyushaTotal")
            .Add("ZenJigyoNendoHeikinKyuyoShikyugaku")
            .Add("ZenJigyoNendoHeikinKyuyoShikyugakuKbn")
        End With
        RemoveColumns(convertedTable, removedCol)

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsB06x23xf1への登録
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x23xf1(ByVal userContext As Framework.Data.UserContextData, ByVal ds As System.Data.DataSet, ByVal convertConditionData As DataSet) As DataSet
        ' Adds the new table to ds and fills it with a single row. ds is changed in place, and the
        ' same instance is returned.
        ds.Tables.Add(AddTableHtsB06x23xf1)

        Dim convertedRow As DataRow
        Dim sourceConditionalRowB06x23 As DataRow

        ' Only the first row of the snapshot is used; a snapshot with no rows makes the Rows(0)
        ' indexer throw.
        sourceConditionalRowB06x23 = convertConditionData.Tables("M_HtsB06x23x2017").Rows(0)

        ' The row combines the client's JimushoID and NaibuID with twenty-five values copied from
        ' the snapshot, DBNull included. Columns of the new table that have no source here, such
        ' as HikakuKokunaiKyuyoShikyugakuSoto and the HikakuKyoiku group, stay DBNull.
        convertedRow = ds.Tables("M_HtsB06x23xf1x2018").NewRow
        SetValue(convertedRow, "JimushoID", userContext.JimushoID)
        SetValue(convertedRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertedRow, "Sorei27JyoKeisanKbn", sourceConditionalRowB06x23.Item("Sorei27JyoKeisanKbn"))
        SetValue(convertedRow, "KijunJigyoNendoFrom", sourceConditionalRowB06x23.Item("KijunJigyoNendoFrom"))
        SetValue(convertedRow, "KijunJigyoNendoTo", sourceConditionalRowB06x23.Item("KijunJigyoNendoTo"))
        SetValue(convertedRow, "KijunKokunaiKyuyoShikyugaku", sourceConditionalRowB06x23.Item("KijunKokunaiKyuyoShikyugaku"))
        SetValue(convertedRow, "KijunJigyoTsukisu", sourceConditionalRowB06x23.Item("KijunJigyoTsukisu"))
        SetValue(convertedRow, "KijunKoyoshaKyuyoShikyugaku", sourceConditionalRowB06x23.Item("KijunKoyoshaKyuyoShikyugaku"))
        SetValue(convertedRow, "KijunKoyoshaKyuyoShikyugakuCalcKbn", sourceConditionalRowB06x23.Item("KijunKoyoshaKyuyoShikyugakuCalcKbn"))
        SetValue(convertedRow, "HikakuJigyoNendoFrom", sourceConditionalRowB06x23.Item("HikakuJigyoNendoFrom"))
        SetValue(convertedRow, "HikakuJigyoNendoTo", sourceConditionalRowB06x23.Item("HikakuJigyoNendoTo"))
        SetValue(convertedRow, "HikakuKokunaiKyuyoShikyugaku", sourceConditionalRowB06x23.Item("HikakuKokunaiKyuyoShikyugaku"))
        SetValue(convertedRow, "HikakuJigyoTsukisu", sourceConditionalRowB06x23.Item("HikakuJigyoTsukisu"))
        SetValue(convertedRow, "HikakuHikakuKoyoshaKyuyoShikyugaku", sourceConditionalRowB06x23.Item("HikakuHikakuKoyoshaKyuyoShikyugaku"))
        SetValue(convertedRow, "TekiyoNendoKokunaiKyuyoShikyugaku", sourceConditionalRowB06x23.Item("TekiyoNendoKokunaiKyuyoShikyugaku"))
        SetValue(convertedRow, "TekiyoNendoHiHokenshaShikyugaku", sourceConditionalRowB06x23.Item("TekiyoNendoHiHokenshaShikyugaku"))
        SetValue(convertedRow, "TekiyoNendoKeizokuKoyoSeidoShikyugaku", sourceConditionalRowB06x23.Item("TekiyoNendoKeizokuKoyoSeidoShikyugaku"))
        SetValue(convertedRow, "TekiyoNendoKeizokuKoyoKyuyoShikyugaku", sourceConditionalRowB06x23.Item("TekiyoNendoKeizokuKoyoKyuyoShikyugaku"))
        SetValue(convertedRow, "TekiyoNendoTsukibetsuShikyushaTotal", sourceConditionalRowB06x23.Item("TekiyoNendoTsukibetsuShikyushaTotal"))
        SetValue(convertedRow, "TekiyoNendoHeikinKyuyoShikyugaku", sourceConditionalRowB06x23.Item("TekiyoNendoHeikinKyuyoShikyugaku"))
        SetValue(convertedRow, "ZenJigyoNendoKokunaiKyuyoShikyugaku", sourceConditionalRowB06x23.Item("ZenJigyoNendoKokunaiKyuyoShikyugaku"))
        SetValue(convertedRow, "ZenJigyoNendoHiHokenshaShikyugaku", sourceConditionalRowB06x23.Item("ZenJigyoNendoHiHokenshaShikyugaku"))
        SetValue(convertedRow, "ZenJigyoNendoKeizokuKoyoSeidoShikyugaku", sourceConditionalRowB06x23.Item("ZenJigyoNendoKeizokuKoyoSeidoShikyugaku"))
        SetValue(convertedRow, "ZenJigyoNendoKeizokuKoyoKyuyoShikyugaku", sourceConditionalRowB06x23.Item("ZenJigyoNendoKeizokuKoyoKyuyoShikyugaku"))
        SetValue(convertedRow, "ZenJigyoNendoTsukibetsuShikyushaTotal", sourceConditionalRowB06x23.Item("ZenJigyoNendoTsukibetsuShikyushaTotal"))
        SetValue(convertedRow, "ZenJigyoNendoHeikinKyuyoShikyugaku", sourceConditionalRowB06x23.Item("ZenJigyoNendoHeikinKyuyoShikyugaku"))
        SetValue(convertedRow, "ZenJigyoNendoHeikinKyuyoShikyugakuKbn", sourceConditionalRowB06x23.Item("ZenJigyoNendoHeikinKyuyoShikyugakuKbn"))

        ' NewRow only creates a row that is not yet in the table; it joins the table here.
        ds.Tables("M_HtsB06x23xf1x2018").Rows.Add(convertedRow)

        Return ds
    End Function

    ''' <summary>
    ''' M_HtsKeizokuKoyoshaCalcの新規テーブルを作成します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsKeizokuKoyoshaCalc(ByVal userContext As UserContextData) As DataTable
        ' Builds M_HtsKeizokuKoyoshaCalc2018 with one row: the client's IDs, the previous-year
        ' flag set to False, and DBNull in every other column.
        Dim table As DataTable = AddTableHtsKeizokuKoyoshaCalc()

        Dim row As DataRow = table.NewRow
        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)

        SetValue(row, "ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGakuKbn", False)

        table.Rows.Add(row)

        Return table
    End Function

    ''' <summary>
    ''' M_HtsTokubetsuKojoMeisaiのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsTokubetsuKojoMeisai(ByVal originalTable As DataTable) As DataTable
        ' Drops seven columns, moves a series of numbered columns up by one, moves the Dai5go
        ' amounts to Before30 names, and adds new columns with their flags.
        Dim convertedTable As DataTable = originalTable.Copy
        Dim removedCol As RemovedColumnCollection

        removedCol = New RemovedColumnCollection
        With removedCol
            .Add("Dai6goKojoKanogakuTokiTokutei")
            .Add("Dai6goChokaKoseigakuTokiTokutei")
            .Add("Dai16goKojoKanogakuKei")
            .Add("Dai16goChokaKoseigakuKei")
            .Add("Before28Dai14goKojoKanogakuToki")
            .Add("Before28Dai14goKojoKanogakuTokiKbn")
            .Add("Before28Dai14goChokaKoseigakuToki")
        End With
        RemoveColumns(convertedTable, removedCol)

        '以下は列名の変更
        convertedTable.Columns("Dai15goKojoKanogakuToki").ColumnName = "Dai16goKojoKanogakuToki"
        convertedTable.Columns("Dai15goChokaKoseigakuToki").ColumnName = "Dai16goChokaKoseigakuToki"
        convertedTable.Columns("Dai14goKojoKanogakuKei").ColumnName = "Dai15goKojoKanogakuKei"
        convertedTable.Columns("Dai14goChokaKoseigakuKei").ColumnName = "Dai15goChokaKoseigakuKei"
        convertedTable.Columns("Dai14goKojoKanogakuToki").ColumnName = "Dai15goKojoKanogakuToki"
        convertedTable.Columns("Dai14goChokaKoseigakuToki").ColumnName = "Dai15goChokaKoseigakuToki"

        convertedTable.Columns("Dai13goKojoKanogakuKei").ColumnName = "Dai14goKojoKanogakuKei"
        convertedTable.Columns("Dai13goChokaKoseigakuKei").ColumnName = "Dai14goChokaKoseigakuKei"
        convertedTable.Columns("Dai13goKojoKanogakuToki").ColumnName = "Dai14goKojoKanogakuToki"
        convertedTable.Columns("Dai13goChokaKoseigakuToki").ColumnName = "Dai14goChokaKoseigakuToki"

        convertedTable.Columns("Dai12goKojoKanogakuToki").ColumnName = "Dai13goKojoKanogakuToki"
        convertedTable.Columns("Dai12goChokaKoseigakuToki").ColumnName = "Dai13goChokaKoseigakuToki"

        convertedTable.Columns("Dai11goKojoKanogakuToki").ColumnName = "Dai12goKojoKanogakuToki"
        convertedTable.Columns("Dai11goChokaKoseigakuToki").ColumnName = "Dai12goChokaKoseigakuToki"

        convertedTable.Columns("Dai11goKojoKanogakuChihoToki").ColumnName = "Dai12goKojoKanogakuChihoToki"
        convertedTable.Columns("Dai11goChokaKoseigakuChihoToki").ColumnName = "Dai12goChokaKoseigakuChihoToki"

        convertedTable.Columns("Dai11goKojoKanogakuChihoTokuToki").ColumnName = "Dai12goKojoKanogakuChihoTokuToki"
        convertedTable.Columns("Dai11goChokaKoseigakuChihoTokuToki").ColumnName = "Dai12goChokaKoseigakuChihoTokuToki"

        convertedTable.Columns("Dai10goKojoKanogakuToki").ColumnName = "Dai11goKojoKanogakuToki"
        convertedTable.Columns("Dai10goChokaKoseigakuToki").ColumnName = "Dai11goChokaKoseigakuToki"

        convertedTable.Columns("Dai9go2KojoKanogakuToki").ColumnName = "Dai10goKojoKanogakuToki"
        convertedTable.Columns("Dai9go2ChokaKoseigakuToki").ColumnName = "Dai10goChokaKoseigakuToki"

        ' The Dai5go amounts move to Before30 names. Fresh, empty Dai5goKojoKanogakuToki and
        ' Dai5goChokaKoseigakuToki columns are added below, so the old values are not carried into
        ' the new Dai5go fields.
        convertedTable.Columns("Dai5goKojoKanogakuKei").ColumnName = "Before30Dai5goKojoKanogakuKei"
        convertedTable.Columns("Dai5goChokaKoseigakuKei").ColumnName = "Before30Dai5goChokaKoseigakuKei"

        convertedTable.Columns("Dai5goKojoKanogakuToki").ColumnName = "Before30Dai5goKojoKanogakuToki"
        convertedTable.Columns("Dai5goChokaKoseigakuToki").ColumnName = "Before30Dai5goChokaKoseigakuToki"


        convertedTable.Columns.Add("Dai5goKojoKanogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("Dai5goChokaKoseigakuToki", GetType(Decimal))

        ' The first three new flags are set to False on every row; Dai15goKojoKanogakuTokiKbn is
        ' derived in the loop.
        convertedTable.Columns.Add("Dai12goKojoKanogakuTokiKbn", GetType(Boolean))
        convertedTable.Columns.Add("Dai12goKojoKanogakuChihoTokiKbn", GetType(Boolean))
        convertedTable.Columns.Add("Dai12goKojoKanogakuChihoTokuTokiKbn", GetType(Boolean))
        convertedTable.Columns.Add("Dai15goKojoKanogakuTokiKbn", GetType(Boolean))

        ' The four Dai17go amount columns stay DBNull on existing rows.
        convertedTable.Columns.Add("Dai17goKojoKanogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("Dai17goChokaKoseigakuToki", GetType(Decimal))
        convertedTable.Columns.Add("Dai17go2KojoKanogakuToki", GetType(Decimal))
        convertedTable.Columns.Add("Dai17go2ChokaKoseigakuToki", GetType(Decimal))

        For Each row As DataRow In convertedTable.Rows
            '新規追加
            SetValue(row, "Dai12goKojoKanogakuTokiKbn", False)
            SetValue(row, "Dai12goKojoKanogakuChihoTokiKbn", False)
            SetValue(row, "Dai12goKojoKanogakuChihoTokuTokiKbn", False)

            ' At this point Dai15goKojoKanogakuToki holds the value stored as
            ' Dai14goKojoKanogakuToki before the renames. Example: a former Dai14go amount of 500
            ' sets the flag True, and 0 sets it False.
            If 0 <> NDec(row.Item("Dai15goKojoKanogakuToki")) Then
                SetValue(row, "Dai15goKojoKanogakuTokiKbn", True)
            Else
                SetValue(row, "Dai15goKojoKanogakuTokiKbn", False)
            End If

        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsChokaKoseigakuMeisaiKeiのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChokaKoseigakuMeisaiKei(ByVal originalTable As DataTable) As DataTable
        ' Applies to the totals table the same renumbering that ConvertHtsTokubetsuKojoMeisai
        ' applies to its Kei columns.
        Dim convertedTable As DataTable = originalTable.Copy
        Dim removedCol As RemovedColumnCollection

        ' Dai14go must be renamed before Dai13go takes its name; swapping these pairs would throw
        ' DuplicateNameException.
        convertedTable.Columns("Dai14goKojoKanogakuKei").ColumnName = "Dai15goKojoKanogakuKei"
        convertedTable.Columns("Dai14goChokaKoseigakuKei").ColumnName = "Dai15goChokaKoseigakuKei"
        convertedTable.Columns("Dai13goKojoKanogakuKei").ColumnName = "Dai14goKojoKanogakuKei"
        convertedTable.Columns("Dai13goChokaKoseigakuKei").ColumnName = "Dai14goChokaKoseigakuKei"

        convertedTable.Columns("Dai5goKojoKanogakuKei").ColumnName = "Before30Dai5goKojoKanogakuKei"
        convertedTable.Columns("Dai5goChokaKoseigakuKei").ColumnName = "Before30Dai5goChokaKoseigakuKei"


        ' No rename in this method uses the dropped Dai16go names, so this removal does not depend
        ' on the renames above.
        removedCol = New RemovedColumnCollection
        With removedCol
            .Add("Dai16goKojoKanogakuKei")
            .Add("Dai16goChokaKoseigakuKei")
        End With
        RemoveColumns(convertedTable, removedCol)

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsChokaKoseigakuMeisaiMeisaiのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChokaKoseigakuMeisaiMeisai(ByVal originalTable As DataTable) As DataTable
        ' Recodes MeisaiKbn, deletes rows coded "16", and derives three new flags for the rows
        ' that remain.
        Dim table As DataTable = originalTable.Copy
        Dim kbnFlg As Boolean = False

        table.Columns.Add("ZenkiKurikoshiJigyonendoFromKbn", GetType(Boolean))
        table.Columns.Add("ZenkiKurikoshiJigyonendoToKbn", GetType(Boolean))
        table.Columns.Add("ZenkiKurikoshiTokiKojoKanogakuKbn", GetType(Boolean))

        ' The loop runs backwards so that RemoveAt on a "16" row does not shift rows not yet
        ' visited.
        For index As Integer = table.Rows.Count - 1 To 0 Step -1
            Dim row As DataRow = table.Rows(index)
            kbnFlg = False

            ' Each row matches at most one case, so a code changes once: "13" becomes "14" and
            ' stays there, and only rows that started as "14" (now "15") set kbnFlg. Codes not
            ' listed keep their value and get all three flags False.
            Select Case NStr(row.Item("MeisaiKbn"))
                Case "05"
                    SetValue(row, "MeisaiKbn", "25")
                Case "13"
                    SetValue(row, "MeisaiKbn", "14")
                Case "14"
                    SetValue(row, "MeisaiKbn", "15")
                    kbnFlg = True
                Case "16"
                    table.Rows.RemoveAt(index)
                    ' Skipping the rest of the loop body keeps the flag code from touching a row
                    ' that has just left the table.
                    Continue For
            End Select

            ' The From flag needs a row recoded to "15", a ZenkiKurikoshiJigyonendoFrom that is
            ' not DBNull, and a nonzero ZenkiKurikoshiTokiKojoKanogaku. Example: From present, To
            ' DBNull and amount 300 give From True, To False and amount flag True.
            If kbnFlg AndAlso row.Item("ZenkiKurikoshiJigyonendoFrom") IsNot DBNull.Value _
                AndAlso NDec(row.Item("ZenkiKurikoshiTokiKojoKanogaku")) <> 0 Then

                SetValue(row, "ZenkiKurikoshiJigyonendoFromKbn", True)
            Else
                SetValue(row, "ZenkiKurikoshiJigyonendoFromKbn", False)
            End If

            ' Same rule as the From flag, applied to ZenkiKurikoshiJigyonendoTo.
            If kbnFlg AndAlso row.Item("ZenkiKurikoshiJigyonendoTo") IsNot DBNull.Value _
                AndAlso NDec(row.Item("ZenkiKurikoshiTokiKojoKanogaku")) <> 0 Then

                SetValue(row, "ZenkiKurikoshiJigyonendoToKbn", True)
            Else
                SetValue(row, "ZenkiKurikoshiJigyonendoToKbn", False)
            End If

            ' Depends only on the recode and the amount, not on either date.
            If kbnFlg AndAlso NDec(row.Item("ZenkiKurikoshiTokiKojoKanogaku")) <> 0 Then
                SetValue(row, "ZenkiKurikoshiTokiKojoKanogakuKbn", True)
            Else
                SetValue(row, "ZenkiKurikoshiTokiKojoKanogakuKbn", False)
            End If

        Next

        Return table
    End Function

    ''' <summary>
    ''' Builds the new M_HtsB06x22x2018 table for AddTables: one row with the client's IDs,
    ''' HojinTokiShotokuHojinzeigakuKbn set to False, and DBNull in all other columns.
    ''' </summary>
    Private Function ConvertHtsB06x22(ByVal userContext As UserContextData) As DataTable
        Dim table As DataTable = AddTableHtsB06x22()

        Dim row As DataRow = table.NewRow
        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)

        SetValue(row, "HojinTokiShotokuHojinzeigakuKbn", False)

        table.Rows.Add(row)

        Return table
    End Function

    ''' <summary>
    ''' M_HtsB07x01のコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB07x01(ByVal originalTable As DataTable) As DataTable
        ' Clears the override flag only where it is set and ShotokuKojoGendoWariaiKbn is "2";
        ' every other row keeps its values.
        Dim convertedTable As DataTable = originalTable.Copy

        For Each row As DataRow In convertedTable.Rows
            If NBool(row.Item("ShotokuKojoGendoWariaiKbnUwagakiKbn")) _
                AndAlso NStr(row.Item("ShotokuKojoGendoWariaiKbn")).Equals("2") Then

                SetValue(row, "ShotokuKojoGendoWariaiKbnUwagakiKbn", False)
            End If
        Next

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsB11x02のコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x02(ByVal originalTable As DataTable) As DataTable
        ' Adds one Integer column, left DBNull on existing rows.
        Dim convertedTable As DataTable = originalTable.Copy

        '新規追加列
        convertedTable.Columns.Add("KuriireLimitKijunLimitGakuBunshi", GetType(Integer))

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsB12x13のコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB12x13(ByVal originalTable As DataTable) As DataTable
        ' Drops a single column.
        Dim convertedTable As DataTable = originalTable.Copy
        Dim removedCol As RemovedColumnCollection

        removedCol = New RemovedColumnCollection
        With removedCol
            .Add("TokiEkikinCalcTokiTsukisu")
        End With

        RemoveColumns(convertedTable, removedCol)

        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsB16x01Meisaiのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x01Meisai(ByVal originalTable As DataTable) As DataTable
        ' Writes False to TekiyoKbn on every row. The column is not added here, so it must already
        ' exist in the 2017 table.
        Dim convertedTable As DataTable = originalTable.Copy
        For Each row As DataRow In convertedTable.Rows
            SetValue(row, "TekiyoKbn", False)
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsB16x02Meisaiのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x02Meisai(ByVal originalTable As DataTable) As DataTable
        ' Same as ConvertHtsB16x01Meisai, applied to the B16x02 detail table.
        Dim convertedTable As DataTable = originalTable.Copy
        For Each row As DataRow In convertedTable.Rows
            SetValue(row, "TekiyoKbn", False)
        Next
        Return convertedTable
    End Function


    ''' <summary>
    ''' M_HtsB16x08のコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x08(ByVal originalTable As DataTable) As DataTable
        ' Fills a DBNull RoundKbn with "0"; a value that is already present is written back
        ' unchanged.
        Dim convertedTable As DataTable = originalTable.Copy
        For Each row As DataRow In convertedTable.Rows
            If row.Item("RoundKbn") Is DBNull.Value Then
                SetValue(row, "RoundKbn", "0")
            Else
                SetValue(row, "RoundKbn", row.Item("RoundKbn"))
            End If
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsChihoBasicInfoのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChihoBasicInfo(ByVal originalTable As DataTable) As DataTable
        ' Sets KeiriSekininshaOutputKbn to "1" on every row, replacing whatever was stored.
        Dim convertedTable As DataTable = originalTable.Copy
        For Each row As DataRow In convertedTable.Rows
            SetValue(row, "KeiriSekininshaOutputKbn", "1")
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsNoufuListMeisaiのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsNoufuListMeisai(ByVal originalTable As DataTable) As DataTable
        ' For rows whose MeisaiID, read as a string, equals "04", clears the amount fields to
        ' DBNull and sets their Kbn flags to False; other rows are left as they are.
        Dim convertedTable As DataTable = originalTable.Copy
        For Each row As DataRow In convertedTable.Rows
            If NStr(row.Item("MeisaiID")).Equals("04") Then
                SetValue(row, "Nenzei", DBNull.Value)
                SetValue(row, "YoteichukanNofu", DBNull.Value)
                SetValue(row, "YoteichukanNofuKbn", False)
                SetValue(row, "ShinkokuNofuUp", DBNull.Value)
                SetValue(row, "ShinkokuNofuDown", DBNull.Value)
                SetValue(row, "ShinkokuNofuDownKbn", False)
                SetValue(row, "MikomiNofu", DBNull.Value)
                SetValue(row, "SashihikiNofuUp", DBNull.Value)
                SetValue(row, "SashihikiNofuUpKbn", False)
                SetValue(row, "SashihikiNofuDown", DBNull.Value)
                SetValue(row, "SashihikiNofuDownKbn", False)
                SetValue(row, "RaikiyoteiNofu", DBNull.Value)
                SetValue(row, "RaikiyoteiNofuKbn", False)
            End If
        Next
        Return convertedTable
    End Function

    ''' <summary>
    ''' M_HtsJigyoListMeisaiのコンバート処理
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsJigyoListMeisai(ByVal originalTable As DataTable) As DataTable
        ' Drops the nine columns named in the array below.
        Dim convertedTable As DataTable = originalTable.Copy
        Dim removedCol As RemovedColumnCollection
        Dim colName As String

        removedCol = New RemovedColumnCollection
        For Each colName In New String() {
                "KojyoNofuGaku",
                "KojyoChukanNofu",
                "KojyoShinkokuNofuUp",
                "KojyoShinkokuNofuDown",
                "KojyoMikomiNofu",
                "KojyoSashihikiNofuUp",
                "KojyoSashihikiNofuDown",
                "KojyoRaikiyoteiNofu",
                "KojyoRaikiyoteiNofuKbn"}
            removedCol.Add(colName)
        Next
        RemoveColumns(convertedTable, removedCol)

        Return convertedTable
    End Function

    ''' <summary>
    ''' 新規テーブル_M_HtsB06x22
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x22() As DataTable

        ' Schema for the new table. The name already carries the 2018 suffix because AddTables
        ' adds it directly, without passing through ReplaceVersion.
        Dim table As New DataTable("M_HtsB06x22x2018")
        table.Columns.Add("JimushoID", GetType(String))
        table.Columns.Add("NaibuID", GetType(Integer))
        table.Columns.Add("HojinTokiShutokugakuTotal", GetType(Decimal))
        table.Columns.Add("HojinTokuteiChushoKigyosha", GetType(Decimal))
        table.Columns.Add("HojinTokiKojoLimit", GetType(Decimal))
        table.Columns.Add("HojinTokiShotokuHojinzeigaku", GetType(Decimal))
        table.Columns.Add("HojinTokiShotokuHojinzeigakuKbn", GetType(Boolean))
        table.Columns.Add("HojinTokiKijungaku", GetType(Decimal))
        table.Columns.Add("HojinTokizeiKojoKanogaku", GetType(Decimal))
        table.Columns.Add("HojinTokiZeiChokaKoseigaku", GetType(Decimal))
        table.Columns.Add("HojinTokiSpecialKojogaku", GetType(Decimal))
        table.Columns.Add("HojinZenkiSashihikiKijunzangaku", GetType(Decimal))
        table.Columns.Add("HojinZenkiKurikoshiKojoLimitgaku", GetType(Decimal))
        table.Columns.Add("HojinZenkiTokikurikoshiKojoKanogaku", GetType(Decimal))
        table.Columns.Add("HojinZenkiZeiChokaKoseigaku", GetType(Decimal))
        table.Columns.Add("HojinZenkiSpecialKojogaku", GetType(Decimal))

        table.Columns.Add("HojinSpecialKojogaku", GetType(Decimal))

        table.Columns.Add("Yokuki1JigyoNendoFrom", GetType(Date))
        table.Columns.Add("Yokuki1JigyoNendoTo", GetType(Date))
        table.Columns.Add("Yokuki1ZenkiKurikoshigaku", GetType(Decimal))
        table.Columns.Add("Yokuki1TokiKojoKanogaku", GetType(Decimal))

        table.Columns.Add("Yokuki2JigyoNendoFrom", GetType(Date))
        table.Columns.Add("Yokuki2JigyoNendoTo", GetType(Date))
        table.Columns.Add("Yokuki2ZenkiKurikoshigaku", GetType(Decimal))
        table.Columns.Add("Yokuki2TokiKojoKanogaku", GetType(Decimal))
        table.Columns.Add("Yokuki2YokukiKurikoshigakuSoto", GetType(Decimal))
        table.Columns.Add("Yokuki2YokukiKurikoshigaku", GetType(Decimal))

        table.Columns.Add("YokukiSubTotalZenkiKurikoshigaku", GetType(Decimal))
        table.Columns.Add("YokukiSubTotalTokiKojoKanogaku", GetType(Decimal))
        table.Columns.Add("YokukiSubTotaYokukiKurikoshigaku", GetType(Decimal))

        table.Columns.Add("YokukiTokiZenkiKurikoshigaku", GetType(Decimal))
        table.Columns.Add("YokukiTokiTokiKojoKanogaku", GetType(Decimal))
        table.Columns.Add("YokukiTokiYokukiKurikoshigakuSoto", GetType(Decimal))
        table.Columns.Add("YokukiTokiYokukiKurikoshigaku", GetType(Decimal))

        table.Columns.Add("YokukiTotalYokukiKurikoshigaku", GetType(Decimal))

        table.Columns.Add("SetsubiGaiyo", GetType(String))
        ' RowVersion, LastUpdateUserID and LastUpdateTime are left DBNull by ConvertHtsB06x22.
        table.Columns.Add("RowVersion", GetType(Byte()))
        table.Columns.Add("LastUpdateUserID", GetType(String))
        table.Columns.Add("LastUpdateTime", GetType(Date))

        Return table

    End Function

    ''' <summary>
    ''' 新規テーブル_中小企業者等の機械特別償却又は法人税額の特別控除に関する明細書 雇用者給与等支給増加額割合（雇用者給与等の支給額が、継続雇用者給与等の支給額に占める割合）の計算
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x23xf1() As DataTable

        ' Schema filled by ConvertHtsB06x23xf1. The columns up to
        ' ZenJigyoNendoHeikinKyuyoShikyugakuKbn, apart from HikakuKokunaiKyuyoShikyugakuSoto,
        ' share their names with the columns dropped from the B06x23 table.
        Dim table As New DataTable("M_HtsB06x23xf1x2018")
        table.Columns.Add("JimushoID", GetType(String))
        table.Columns.Add("NaibuID", GetType(Integer))
        table.Columns.Add("Sorei27JyoKeisanKbn", GetType(Boolean))
        table.Columns.Add("KijunJigyoNendoFrom", GetType(Date))
        table.Columns.Add("KijunJigyoNendoTo", GetType(Date))
        table.Columns.Add("KijunKokunaiKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("KijunJigyoTsukisu", GetType(Integer))
        table.Columns.Add("KijunKoyoshaKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("KijunKoyoshaKyuyoShikyugakuCalcKbn", GetType(String))
        table.Columns.Add("HikakuJigyoNendoFrom", GetType(Date))
        table.Columns.Add("HikakuJigyoNendoTo", GetType(Date))
        table.Columns.Add("HikakuKokunaiKyuyoShikyugakuSoto", GetType(Decimal))
        table.Columns.Add("HikakuKokunaiKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        table.Columns.Add("HikakuHikakuKoyoshaKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("TekiyoNendoKokunaiKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("TekiyoNendoHiHokenshaShikyugaku", GetType(Decimal))
        table.Columns.Add("TekiyoNendoKeizokuKoyoSeidoShikyugaku", GetType(Decimal))
        table.Columns.Add("TekiyoNendoKeizokuKoyoKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("TekiyoNendoTsukibetsuShikyushaTotal", GetType(Integer))
        table.Columns.Add("TekiyoNendoHeikinKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKokunaiKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoHiHokenshaShikyugaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKeizokuKoyoSeidoShikyugaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKeizokuKoyoKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoTsukibetsuShikyushaTotal", GetType(Integer))
        table.Columns.Add("ZenJigyoNendoHeikinKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoHeikinKyuyoShikyugakuKbn", GetType(Boolean))
        'H29より追加
        '新規教育訓練費÷基準教育訓練費により求めた割合
        table.Columns.Add("HikakuKyoikuJigyoNendoFrom1", GetType(Date))
        table.Columns.Add("HikakuKyoikuJigyoNendoTo1", GetType(Date))
        table.Columns.Add("HikakuKyoikuKyoikuKunrenhi1", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoTsukisu1", GetType(Integer))
        table.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi1", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoNendoFrom2", GetType(Date))
        table.Columns.Add("HikakuKyoikuJigyoNendoTo2", GetType(Date))
        table.Columns.Add("HikakuKyoikuKyoikuKunrenhi2", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoTsukisu2", GetType(Integer))
        table.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi2", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoNendoFrom3", GetType(Date))
        table.Columns.Add("HikakuKyoikuJigyoNendoTo3", GetType(Date))
        table.Columns.Add("HikakuKyoikuKyoikuKunrenhi3", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoTsukisu3", GetType(Integer))
        table.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi3", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoNendoFrom4", GetType(Date))
        table.Columns.Add("HikakuKyoikuJigyoNendoTo4", GetType(Date))
        table.Columns.Add("HikakuKyoikuKyoikuKunrenhi4", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoTsukisu4", GetType(Integer))
        table.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi4", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuKunrenhi", GetType(Decimal))
        table.Columns.Add("RowVersion", GetType(Byte()))
        table.Columns.Add("LastUpdateUserID", GetType(String))
        table.Columns.Add("LastUpdateTime", GetType(Date))

        Return table

    End Function

    Private Function AddTableHtsKeizokuKoyoshaCalc() As DataTable
        ' Schema for ConvertHtsKeizokuKoyoshaCalc; all columns start empty, and that method fills
        ' three of them.
        Dim table As New DataTable("M_HtsKeizokuKoyoshaCalc2018")
        table.Columns.Add("JimushoID", GetType(String))
        table.Columns.Add("NaibuID", GetType(Integer))
        table.Columns.Add("TekiyoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("TekiyoKeizokuKoyoshaKingaku", GetType(Decimal))
        table.Columns.Add("TekiyoKeizokuKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoJigyoNendoFrom", GetType(Date))
        table.Columns.Add("ZenJigyoNendoJigyoNendoTo", GetType(Date))
        table.Columns.Add("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKeizokuKoyoshaKingaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGakuKbn", GetType(Boolean))
        table.Columns.Add("TokuteiKikanJigyoNendoFrom", GetType(Date))
        table.Columns.Add("TokuteiKikanJigyoNendoTo", GetType(Date))
        table.Columns.Add("TokuteiKikanKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("TokuteiKikanKeizokuKoyoshaKingaku", GetType(Decimal))
        table.Columns.Add("TokuteiKikanJigyoNendoTsukisu", GetType(Integer))
        table.Columns.Add("TokuteiKikanKeizokuKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("SonEkiGenkaShokyakuhi", GetType(Decimal))
        table.Columns.Add("TokubetsuShokyakuJumbikinTsumitateGaku", GetType(Decimal))
        table.Columns.Add("GenkaShokyakuhiTotal", GetType(Decimal))
        table.Columns.Add("RowVersion", GetType(Byte()))
        table.Columns.Add("LastUpdateUserID", GetType(String))
        table.Columns.Add("LastUpdateTime", GetType(Date))

        Return table

    End Function



    ''' <summary>
    ''' Stage-one schema matching: copies each table, adds columns to nine named tables, then
    ''' appends three new empty tables. No rows are changed here.
    ''' </summary>
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal connection As SqlClient.SqlConnection, _
                                         ByVal transaction As SqlClient.SqlTransaction) As DataSet
        Dim convertedData As New DataSet
        Dim convertedTable As DataTable

        For Each table As DataTable In originalData.Tables
            convertedTable = Nothing
            ' The copy is no longer part of originalData, so it can join convertedData below; the
            ' AddColumn helpers change this copy in place.
            convertedTable = table.Copy
            Select Case convertedTable.TableName
                Case "M_HtsBasicInfo2018"
                    convertedTable = AddColumnHtsBasicInfo(convertedTable)
                Case "M_HtsTokubetsuKojoMeisai2018"
                    convertedTable = AddColumnHtsTokubetsuKojoMeisai(convertedTable)
                Case "M_HtsChihoBasicInfo2018"
                    convertedTable = AddColumnHtsChihoBasicInfo(convertedTable)
                Case "M_HtsC06x2018"
                    convertedTable = AddColumnHtsC06(convertedTable)
                Case "M_HtsC06x05x03x2018"
                    convertedTable = AddColumnHtsC06x05x03(convertedTable)
                Case "M_HtsC20Meisai2018"
                    convertedTable = AddColumnHtsC20Meisai(convertedTable)
                Case "M_HtsY07x2018"
                    convertedTable = AddColumnHtsY07(convertedTable)
                Case "M_HtsC07x02Sono2Meisai2018"
                    convertedTable = AddColumnHtsC07x02Sono2Meisai(convertedTable)
                Case "M_HtsC20x03x2018"
                    convertedTable = AddColumnHtsC20x03(convertedTable)
            End Select
            ' Tables without a case pass through as plain copies under their existing names.
            convertedData.Tables.Add(convertedTable)
        Next

        '過去データの有無に関わらず新しく追加されるテーブルの事を考慮
        AddTablesFrom1To2(convertedData)

        Return convertedData
    End Function

    ''' <summary>
    ''' Fills a new DataSet through ConvertTablesFrom1To2; originalData's own tables are only read
    ''' and copied.
    ''' </summary>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlClient.SqlConnection, _
                                     ByVal transaction As SqlClient.SqlTransaction) As DataSet
        Dim convertedData As New DataSet

        ConvertTablesFrom1To2(userContext, convertKbn, convertedData, originalData, connection, transaction)

        Return convertedData
    End Function


    ''' <summary>
    ''' 電子申告対応コンバートロジックの対応バージョンの1回目
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn"></param>
    ''' <param name="convertedData"></param>
    ''' <param name="originalData"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks>全てのコンバート関連ロジックはこの関数でコール</remarks>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal convertedData As DataSet, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlClient.SqlConnection, _
                                     ByVal transaction As SqlClient.SqlTransaction)

        Dim convertedTable As DataTable = Nothing
        Dim sourceConditionalData As DataSet = New DataSet
        ' Snapshot of M_HtsB06x23x2018 for ConvertHtsBasicInfoFrom1To2. The table must exist,
        ' because the indexer returns Nothing for a missing name and calling Copy on that would
        ' throw.
        sourceConditionalData.Merge(originalData.Tables("M_HtsB06x23x2018").Copy)

        ' Table names already carry 2018 and are kept. Each listed table is converted on its copy,
        ' and any other table is added as an unchanged copy.
        For Each table As DataTable In originalData.Tables
            convertedTable = Nothing
            convertedTable = table.Copy
            Select Case table.TableName
                Case "M_HtsBasicInfo2018"
                    convertedTable = ConvertHtsBasicInfoFrom1To2(convertedTable, sourceConditionalData)
                Case "M_HtsB06x24x2018"
                    convertedTable = ConvertHtsB06x24From1To2(userContext, convertedTable)
                Case "M_HtsTokubetsuKojoMeisai2018"
                    convertedTable = ConvertHtsTokubetsuKojoMeisaiFrom1To2(convertedTable)
                Case "M_HtsB06x29x2018"
                    convertedTable = ConvertHtsB06x29From1To2(userContext, convertedTable)
                Case "M_HtsB07x01Meisai2018"
                    convertedTable = ConvertHtsB07x01MeisaiFrom1To2(userContext, convertedTable)
                Case "M_HtsB07x02Meisai2018"
                    convertedTable = ConvertHtsB07x02MeisaiFrom1To2(userContext, convertedTable)
                Case "M_HtsB07x03Meisai2018"
                    convertedTable = ConvertHtsB07x03MeisaiFrom1To2(userContext, convertedTable)
                Case "M_HtsChihoBasicInfo2018"
                    convertedTable = ConvertHtsChihoBasicInfoFrom1To2(convertedTable)
                Case "M_HtsC06x02x03Meisai2018"
                    convertedTable = ConvertHtsC06x02x03MeisaiFrom1To2(userContext, convertedTable)
                Case "M_HtsC06x05x06x02x2018"
                    convertedTable = ConvertHtsC06x05x06x02From1To2(userContext, convertedTable)
                Case "M_HtsC06x09Meisai2018"
                    convertedTable = ConvertHtsC06x09MeisaiFrom1To2(userContext, convertedTable)
                Case "M_HtsC06x11Meisai2018"
                    convertedTable = ConvertHtsC06x11MeisaiFrom1To2(userContext, convertedTable)
                Case "M_HtsC07x02Sono2Meisai2018"
                    convertedTable = ConvertHtsC07x02Sono2MeisaiFrom1To2(convertedTable)
            End Select
            convertedData.Tables.Add(convertedTable)
        Next
    End Sub

    ''' <summary>
    ''' コンバートによって新しく増えるテーブルを追加するコードをこの関数内で作成する。
    ''' </summary>
    ''' <param name="convertedData"></param>
    ''' <remarks></remarks>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)
        ' Appends three empty tables. When stage-one conversion later runs,
        ' ConvertHtsB06x24From1To2, ConvertHtsB06x29From1To2 and ConvertHtsC06x05x06x02From1To2
        ' give each of them one row. A name already present in convertedData makes Tables.Add
        ' throw DuplicateNameException.
        convertedData.Tables.Add(AddTableHtsB06x24)
        convertedData.Tables.Add(AddTableHtsB06x29)
        convertedData.Tables.Add(AddTableHtsC06x05x06x02)
    End Sub


    ''' <summary>
    ''' 新規テーブル_雇用者給与等支給増加額控除額の計算 中小企業者のみ控除適用の場合に計算する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x24() As DataTable

        ' Schema for the new B06x24 table; it starts empty, and ConvertHtsB06x24From1To2 gives it
        ' its one row.
        Dim table As New DataTable("M_HtsB06x24x2018")
        table.Columns.Add("JimushoID", GetType(String))
        table.Columns.Add("NaibuID", GetType(Integer))
        table.Columns.Add("ShikyuZokaKoyoshaKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("HikakuKoyoShaKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("ShikyuZokaKoyoshaKyuyoZokagaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoHikakuKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuZokaGaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuZokaRate", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuZokaRateKbn", GetType(Boolean))
        table.Columns.Add("KyoikuKunrenhi", GetType(Decimal))
        table.Columns.Add("ChushoHikakuKyoikuKunrenhi", GetType(Decimal))
        table.Columns.Add("KyoikuKunrenhiZokaGaku", GetType(Decimal))
        table.Columns.Add("KyoikuKunrenhiZokaRate", GetType(Decimal))
        table.Columns.Add("KyoikuKunrenhiZokaRateKbn", GetType(Boolean))
        table.Columns.Add("KoyoshaKyuyoShikyuZokaKojogaku", GetType(Decimal))
        table.Columns.Add("KoyoshaKyuyoShikyuZokagaku", GetType(Decimal))
        table.Columns.Add("HojinZeigakuKojoLimitGakuOver", GetType(Decimal))
        table.Columns.Add("KeieiryokuKojoYokenKbn", GetType(Boolean))
        table.Columns.Add("HojinZeigakuKojoLimitGakuUnder", GetType(Decimal))

        table.Columns.Add("HojinZeigakuKojoLimit", GetType(Decimal))
        table.Columns.Add("HojinShotokuHojinzeigaku", GetType(Decimal))
        table.Columns.Add("HojinShotokuHojinzeigakuKbn", GetType(Boolean))
        table.Columns.Add("HojinTokiKijungaku", GetType(Decimal))
        table.Columns.Add("HojinTokizeiKojoKanogakuResult", GetType(Decimal))
        table.Columns.Add("HojinZeiChokaKoseigaku", GetType(Decimal))
        table.Columns.Add("HojinSpecialKojogaku", GetType(Decimal))

        table.Columns.Add("HikakuJigyoNendoFrom", GetType(Date))
        table.Columns.Add("HikakuJigyoNendoTo", GetType(Date))
        table.Columns.Add("HikakuKokunaiKyuyoShikyugakuSoto", GetType(Decimal))
        table.Columns.Add("HikakuKokunaiKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        table.Columns.Add("HikakuHikakuKoyoshaKyuyoShikyugaku", GetType(Decimal))

        table.Columns.Add("TekiyoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("TekiyoKeizokuKoyoshaKingaku", GetType(Decimal))
        table.Columns.Add("TekiyoKeizokuKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoJigyoNendoFrom", GetType(Date))
        table.Columns.Add("ZenJigyoNendoJigyoNendoTo", GetType(Date))
        table.Columns.Add("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKeizokuKoyoshaKingaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGakuKbn", GetType(Boolean))
        table.Columns.Add("TokuteiKikanJigyoNendoFrom", GetType(Date))
        table.Columns.Add("TokuteiKikanJigyoNendoTo", GetType(Date))
        table.Columns.Add("TokuteiKikanKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("TokuteiKikanKeizokuKoyoshaKingaku", GetType(Decimal))
        table.Columns.Add("TokuteiKikanJigyoNendoTsukisu", GetType(Integer))
        table.Columns.Add("TokuteiKikanKeizokuKoyoshaKyuyoShikyuGaku", GetType(Decimal))

        'H29より追加
        '新規教育訓練費÷基準教育訓練費により求めた割合
        table.Columns.Add("HikakuKyoikuJigyoNendoFrom1", GetType(Date))
        table.Columns.Add("HikakuKyoikuJigyoNendoTo1", GetType(Date))
        table.Columns.Add("HikakuKyoikuKyoikuKunrenhi1", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoTsukisu1", GetType(Integer))
        table.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi1", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoNendoFrom2", GetType(Date))
        table.Columns.Add("HikakuKyoikuJigyoNendoTo2", GetType(Date))
        table.Columns.Add("HikakuKyoikuKyoikuKunrenhi2", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuJigyoTsukisu2", GetType(Integer))
        table.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi2", GetType(Decimal))
        table.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", GetType(Decimal))

        table.Columns.Add("ChushokigyoHikakuKyoikuKunrenhi", GetType(Decimal))

        table.Columns.Add("RowVersion", GetType(Byte()))
        table.Columns.Add("LastUpdateUserID", GetType(String))
        table.Columns.Add("LastUpdateTime", GetType(Date))

        Return table

    End Function

    ''' <summary>
    ''' 新規テーブル_所得拡大促進税制又は法人税額の特別控除に関する明細書の一部に追加された計算
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x29() As DataTable

        ' Schema for the new B06x29 table, which ConvertHtsB06x29From1To2 fills with one row.
        Dim table As New DataTable("M_HtsB06x29x2018")
        table.Columns.Add("JimushoID", GetType(String))
        table.Columns.Add("NaibuID", GetType(Integer))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoHikakuKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoTekiyoYoken", GetType(Boolean))
        table.Columns.Add("TokiShokyakuSogaku", GetType(Decimal))
        table.Columns.Add("TokiShokyakuSogakuSotogaku", GetType(Decimal))
        table.Columns.Add("KokunaisetsubiTekiyoYoken", GetType(Boolean))
        table.Columns.Add("KijunShotokuKingaku", GetType(Decimal))
        table.Columns.Add("ZenJigyonendoKijunShotokuKingakuKei", GetType(Decimal))
        table.Columns.Add("ShotokuKingakuTekiyoYoken", GetType(Boolean))
        table.Columns.Add("TekiyoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("RowVersion", GetType(Byte()))
        table.Columns.Add("LastUpdateUserID", GetType(String))
        table.Columns.Add("LastUpdateTime", GetType(Date))

        Return table

    End Function

    Private Function AddTableHtsC06x05x06x02() As DataTable

        ' Schema for the table Convert2 uses as its stage-one marker;
        ' ConvertHtsC06x05x06x02From1To2 fills it with one row.
        Dim table As New DataTable("M_HtsC06x05x06x02x2018")
        table.Columns.Add("JimushoID", GetType(String))
        table.Columns.Add("NaibuID", GetType(Integer))
        table.Columns.Add("KoyoshaKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("HikakuKoyoshaKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("KojoTaishogaku", GetType(Decimal))
        table.Columns.Add("HikakuJigyoNendoFrom", GetType(Date))
        table.Columns.Add("HikakuJigyoNendoTo", GetType(Date))
        table.Columns.Add("HikakuKokunaiKyuyoShikyugakuSoto", GetType(Decimal))
        table.Columns.Add("HikakuKokunaiKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        table.Columns.Add("HikakuHikakuKoyoshaKyuyoShikyugaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoHikakuKyuyoShikyuGaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuZokaGaku", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuZokaRate", GetType(Decimal))
        table.Columns.Add("KeizokuKoyoKyuyoShikyuZokaRateKbn", GetType(Boolean))
        table.Columns.Add("KokunaiSetsubiToshiGaku", GetType(Decimal))
        table.Columns.Add("TokiShokyakuhiTotal", GetType(Decimal))
        table.Columns.Add("TokiShokyakuhiTotal90Per", GetType(Decimal))
        table.Columns.Add("RodoshaHakenHoshuKyuyogaku", GetType(Decimal))
        table.Columns.Add("RodoshaHakenHoshuKyuyogakuTotal", GetType(Decimal))
        table.Columns.Add("RodoshaHakenHakensakiShiharaiKigakuTotal", GetType(Decimal))
        table.Columns.Add("RodoshaHakenShogaku", GetType(Decimal))
        table.Columns.Add("RodoshaHakenKojogaku", GetType(Decimal))

        table.Columns.Add("HikazeiShotokukazeiJigyogaku", GetType(Decimal))
        table.Columns.Add("HikazeiKojogaku", GetType(Decimal))
        table.Columns.Add("HikazeiKojogakuKbn", GetType(Boolean))
        table.Columns.Add("HikazeiShotokukazeiJyugyoshasu", GetType(Integer))
        table.Columns.Add("HikazeiJyugyoshasu", GetType(Integer))
        table.Columns.Add("KoyoAnteiShuekiHaibungaku", GetType(Decimal))
        table.Columns.Add("KoyoAnteiKoyoAnteiKojogaku", GetType(Decimal))
        table.Columns.Add("KoyoAnteiKojogakuChoseiRateBunshi", GetType(Decimal))
        table.Columns.Add("KoyoAnteiKojogakuChoseiRateBunbo", GetType(Decimal))
        table.Columns.Add("FukakachiKojogaku", GetType(Decimal))
        table.Columns.Add("FukakachiKojogakuKbn", GetType(Boolean))
        table.Columns.Add("RowVersion", GetType(Byte()))
        table.Columns.Add("LastUpdateUserID", GetType(String))
        table.Columns.Add("LastUpdateTime", GetType(Date))

        Return table

    End Function

    ''' <summary>
    ''' Each AddColumn helper adds to the table it receives and returns the same instance.
    ''' Columns.Add throws DuplicateNameException if the column already exists, so each helper can
    ''' run only once on a given table.
    ''' </summary>
    Private Function AddColumnHtsBasicInfo(ByVal convertTable As DataTable) As DataTable

        convertTable.Columns.Add("KokunaiSetsubiToshiGaku", GetType(Decimal))

        Return convertTable
    End Function

    Private Function AddColumnHtsTokubetsuKojoMeisai(ByVal convertTable As DataTable) As DataTable

        convertTable.Columns.Add("Dai17goKojoKanogakuTokiKbn", GetType(Boolean))

        Return convertTable
    End Function

    Private Function AddColumnHtsChihoBasicInfo(ByVal convertTable As DataTable) As DataTable

        convertTable.Columns.Add("DofukenYoteiChoiceKbn", GetType(Boolean))

        Return convertTable
    End Function

    Private Function AddColumnHtsC06(ByVal convertTable As DataTable) As DataTable

        convertTable.Columns.Add("ForeignShotokuKojoGaku", GetType(Decimal))

        Return convertTable
    End Function


    Private Function AddColumnHtsC06x05x03(ByVal convertTable As DataTable) As DataTable

        convertTable.Columns.Add("KojinNenkinGaku", GetType(Decimal))

        Return convertTable
    End Function

    Private Function AddColumnHtsC20Meisai(ByVal convertTable As DataTable) As DataTable

        convertTable.Columns.Add("ForeignShotokuKojoGaku", GetType(Decimal))

        Return convertTable
    End Function

    Private Function AddColumnHtsY07(ByVal convertTable As DataTable) As DataTable

        convertTable.Columns.Add("ForeignShotokuKojoGaku", GetType(Decimal))

        Return convertTable
    End Function

    Private Function AddColumnHtsC07x02Sono2Meisai(ByVal convertTable As DataTable) As DataTable

        ' Both flags stay DBNull until ConvertHtsC07x02Sono2MeisaiFrom1To2 sets them to False.
        convertTable.Columns.Add("TodofukenHojinzeiWarigakuKbn", GetType(Boolean))
        convertTable.Columns.Add("ShichosonHojinzeiWarigakuKbn", GetType(Boolean))

        Return convertTable
    End Function

    Private Function AddColumnHtsC20x03(ByVal convertTable As DataTable) As DataTable

        convertTable.Columns.Add("ZennenMeisaiForeignShotokuKojoGaku", GetType(Decimal))

        Return convertTable
    End Function

    Private Function ConvertHtsBasicInfoFrom1To2(ByVal convertTable As DataTable, _
                                                ByVal convertConditionData As DataSet) As DataTable
        ' Only the first row of the snapshot is used, and a snapshot with no rows makes Rows(0)
        ' throw. Every BasicInfo row gets that row's KokunaiSetsubiToshiGaku and the
        ' ConvertedVersion30_1 stamp.
        Dim conditionRow As DataRow = convertConditionData.Tables("M_HtsB06x23x2018").Rows(0)

        For Each row As DataRow In convertTable.Rows
            SetValue(row, "UpdateVersion", ConvertedVersion30_1)
            SetValue(row, "KokunaiSetsubiToshiGaku", conditionRow.Item("KokunaiSetsubiToshiGaku"))
        Next

        Return convertTable
    End Function

    Private Function ConvertHtsB06x24From1To2(ByVal userContext As UserContextData, _
                                              ByVal convertTable As DataTable) As DataTable
        '過去データを全消去して１行だけ編集対象年度データを登録する
        convertTable.Rows.Clear()

        ' Rows.Clear above drops every stored row, so the table ends with exactly this one row
        ' holding the client's IDs and five flags set to False.
        Dim row As DataRow = convertTable.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)

        '基本にないチェック項目は安全にデフォルト(オフ)にしておく
        SetValue(row, "KeizokuKoyoKyuyoShikyuZokaRateKbn", False)
        SetValue(row, "KyoikuKunrenhiZokaRateKbn", False)
        SetValue(row, "KeieiryokuKojoYokenKbn", False)
        SetValue(row, "HojinShotokuHojinzeigakuKbn", False)
        SetValue(row, "ZenJigyoNendoKeizokuKoyoshaKyuyoShikyuGakuKbn", False)

        convertTable.Rows.Add(row)

        Return convertTable
    End Function

    Private Function ConvertHtsTokubetsuKojoMeisaiFrom1To2(ByVal convertTable As DataTable) As DataTable
        For Each oldRow As DataRow In convertTable.Rows
            If NDec(oldRow.Item("Dai17goKojoKanogakuToki")) = 0 Then
                SetValue(oldRow, "Dai17goKojoKanogakuTokiKbn", False)
            Else
                SetValue(oldRow, "Dai17goKojoKanogakuTokiKbn", True)
            End If
        Next

        Return convertTable
    End Function

    Private Function ConvertHtsB06x29From1To2(ByVal userContext As UserContextData, _
                                              ByVal convertTable As DataTable) As DataTable
        '過去データを全消去して１行だけ編集対象年度データを登録する
        convertTable.Rows.Clear()

        ' Same clear-and-insert as ConvertHtsB06x24From1To2, with the three requirement flags set
        ' to False.
        Dim row As DataRow = convertTable.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)

        '基本にないチェック項目は安全にデフォルト(オフ)にしておく
        SetValue(row, "KeizokuKoyoTekiyoYoken", False)
        SetValue(row, "KokunaisetsubiTekiyoYoken", False)
        SetValue(row, "ShotokuKingakuTekiyoYoken", False)

        convertTable.Rows.Add(row)

        Return convertTable
    End Function

    Private Function ConvertHtsB07x01MeisaiFrom1To2(ByVal userContext As UserContextData, _
                                                    ByVal convertTable As DataTable) As DataTable
        Dim newRow As DataRow
        ' Select returns an array of the rows with MeisaiID above 0, highest first. Because the
        ' array is fixed, changing MeisaiID in the loop does not alter which rows are visited.
        Dim rows() As DataRow = convertTable.Select("0 < MeisaiID", "MeisaiID DESC")

        '項目を全体的に移動
        For Each row As DataRow In rows
            ' Going from the highest ID down, each row moves into a slot already vacated, so at no
            ' step do two rows share a MeisaiID. Example: IDs 0, 1, 2 become 0, 2, 3, and the new
            ' row takes 1.
            SetValue(row, "MeisaiID", NInt(row.Item("MeisaiID")) + 1)
        Next

        '新しいデータを追加
        newRow = convertTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        ' The new row takes ID 1, which the shift has just freed; a row with MeisaiID 0 is never
        ' selected and keeps its place.
        SetValue(newRow, "MeisaiID", 1)

        '基本にないチェック項目は安全にデフォルト(オフ)にしておく
        SetValue(newRow, "AoiroSaigaiKojoMisaiAoiroKbn", False)
        SetValue(newRow, "AoiroSaigaiKojoMisaiSaigaiKbn", False)

        ' The two flags are set on the new row only; the shifted rows keep their stored values.
        convertTable.Rows.Add(newRow)

        Return convertTable
    End Function

    Private Function ConvertHtsB07x02MeisaiFrom1To2(ByVal userContext As UserContextData, _
                                               ByVal convertTable As DataTable) As DataTable
        Dim newRow As DataRow
        ' Same shift-and-insert as ConvertHtsB07x01MeisaiFrom1To2, with no flags set on the new
        ' row.
        Dim rows() As DataRow = convertTable.Select("0 < MeisaiID", "MeisaiID DESC")

        '項目を全体的に移動
        For Each row As DataRow In rows
            SetValue(row, "MeisaiID", NInt(row.Item("MeisaiID")) + 1)
        Next

        '新しいデータを追加
        newRow = convertTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 1)

        convertTable.Rows.Add(newRow)

        Return convertTable
    End Function

    Private Function ConvertHtsB07x03MeisaiFrom1To2(ByVal userContext As UserContextData, _
                                                    ByVal convertTable As DataTable) As DataTable
        Dim newRow As DataRow
        ' Same shift-and-insert as ConvertHtsB07x01MeisaiFrom1To2, with no flags set on the new
        ' row.
        Dim rows() As DataRow = convertTable.Select("0 < MeisaiID", "MeisaiID DESC")

        '項目を全体的に移動
        For Each row As DataRow In rows
            SetValue(row, "MeisaiID", NInt(row.Item("MeisaiID")) + 1)
        Next

        '新しいデータを追加
        newRow = convertTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 1)

        convertTable.Rows.Add(newRow)

        Return convertTable
    End Function

    Private Function ConvertHtsChihoBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        For Each row As DataRow In convertTable.Rows
            ' Sets the column added by AddColumnHtsChihoBasicInfo to False on every row.
            SetValue(row, "DofukenYoteiChoiceKbn", False)
        Next

        Return convertTable
    End Function

    Private Function ConvertHtsC06x02x03MeisaiFrom1To2(ByVal userContext As UserContextData, _
                                                    ByVal convertTable As DataTable) As DataTable
        Dim newRow As DataRow
        ' Same shift-and-insert as ConvertHtsB07x01MeisaiFrom1To2, with no flags set on the new
        ' row.
        Dim rows() As DataRow = convertTable.Select("0 < MeisaiID", "MeisaiID DESC")

        '項目を全体的に移動
        For Each row As DataRow In rows
            SetValue(row, "MeisaiID", NInt(row.Item("MeisaiID")) + 1)
        Next

        '新しいデータを追加
        newRow = convertTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 1)

        convertTable.Rows.Add(newRow)

        Return convertTable
    End Function

    Private Function ConvertHtsC06x05x06x02From1To2(ByVal userContext As UserContextData, _
                                                   ByVal convertTable As DataTable) As DataTable
        '過去データを全消去して１行だけ編集対象年度データを登録する
        convertTable.Rows.Clear()

        ' After the clear above, this is the only row, and that single row is what makes Convert2
        ' skip stage one for this data later.
        Dim row As DataRow = convertTable.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)

        '基本にないチェック項目は安全にデフォルト(オフ)にしておく
        SetValue(row, "KeizokuKoyoKyuyoShikyuZokaRateKbn", False)
        SetValue(row, "HikazeiKojogakuKbn", False)
        SetValue(row, "FukakachiKojogakuKbn", False)

        convertTable.Rows.Add(row)

        Return convertTable
    End Function

    Private Function ConvertHtsC06x09MeisaiFrom1To2(ByVal userContext As UserContextData, _
                                                   ByVal convertTable As DataTable) As DataTable
        Dim newRow As DataRow
        ' Same shift-and-insert as ConvertHtsB07x01MeisaiFrom1To2; four Booleans on the new row
        ' are set to False below.
        Dim rows() As DataRow = convertTable.Select("0 < MeisaiID", "MeisaiID DESC")

        '項目を全体的に移動
        For Each row As DataRow In rows
            SetValue(row, "MeisaiID", NInt(row.Item("MeisaiID")) + 1)
        Next

        '新しいデータを追加
        newRow = convertTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 1)

        '基本にないチェック項目は安全にデフォルト(オフ)にしておく
        SetValue(newRow, "KessonKingakuTou", False)
        SetValue(newRow, "SaigaiSonshitsuKin", False)
        SetValue(newRow, "ToukiKojoGakuKbn", False)
        SetValue(newRow, "YokukiKurikoshiGakuKbn", False)

        convertTable.Rows.Add(newRow)

        Return convertTable
    End Function

    Private Function ConvertHtsC06x11MeisaiFrom1To2(ByVal userContext As UserContextData, _
                                                   ByVal convertTable As DataTable) As DataTable
        Dim newRow As DataRow
        ' Same shift-and-insert as ConvertHtsB07x01MeisaiFrom1To2, with no flags set on the new
        ' row.
        Dim rows() As DataRow = convertTable.Select("0 < MeisaiID", "MeisaiID DESC")

        '項目を全体的に移動
        For Each row As DataRow In rows
            SetValue(row, "MeisaiID", NInt(row.Item("MeisaiID")) + 1)
        Next

        '新しいデータを追加
        newRow = convertTable.NewRow
        SetValue(newRow, "JimushoID", userContext.JimushoID)
        SetValue(newRow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(newRow, "MeisaiID", 1)

        convertTable.Rows.Add(newRow)

        Return convertTable
    End Function

    Private Function ConvertHtsC07x02Sono2MeisaiFrom1To2(ByVal convertTable As DataTable) As DataTable
        ' Gives both columns added by AddColumnHtsC07x02Sono2Meisai the value False on every row.
        For Each row As DataRow In convertTable.Rows
            SetValue(row, "TodofukenHojinzeiWarigakuKbn", False)
            SetValue(row, "ShichosonHojinzeiWarigakuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' 変換処理を行います。
    ''' </summary>
    ''' <param name="convertKbn">true:半自動、false:自動</param>
    ''' <param name="originalData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertFrom2To3(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlClient.SqlConnection, _
                                     ByVal transaction As SqlClient.SqlTransaction) As DataSet

        ' Fills a new DataSet, so originalData's tables are only read and copied.
        Dim convertedData As New DataSet
        ConvertTablesFrom2To3(userContext, convertKbn, convertedData, originalData, connection, transaction)

        Return convertedData
    End Function

    ''' <summary>
    ''' 2→3のコンバートデータ生成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn"></param>
    ''' <param name="convertedData"></param>
    ''' <param name="originalData"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks></remarks>
    Private Sub ConvertTablesFrom2To3(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal convertedData As DataSet, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlClient.SqlConnection, _
                                     ByVal transaction As SqlClient.SqlTransaction)
        Dim tmpData As New DataSet
        Dim convertdTable As DataTable = Nothing

        For Each table As DataTable In originalData.Tables
            convertdTable = Nothing
            convertdTable = table.Copy
            ' Only M_HtsBasicInfo2018 is changed in stage two; every other table is added as an
            ' unchanged copy under the same name.
            Select Case table.TableName
                Case "M_HtsBasicInfo2018"
                    convertdTable = ConvertHtsBasicInfoFrom2To3(userContext, convertdTable, tmpData)
            End Select
            convertedData.Tables.Add(convertdTable)
        Next

    End Sub

    ''' <summary>
    ''' HtsBasicInfoの2→3コンバート
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <param name="convertConditionData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfoFrom2To3(ByVal userContext As UserContextData, ByVal convertTable As DataTable, ByVal convertConditionData As DataSet) As DataTable

        Dim row As DataRow
        Dim datetmp As DateUtil
        Dim yearTmp As JapaneseEra

        For Each row In convertTable.Rows
            ' Rows with NofuNendoKbn set keep their stored era and year. Any other row takes the
            ' era number and year that DateUtil.ToJapaneseEra gives for the client's ToJigyoNendo.
            If Not NBool(row.Item("NofuNendoKbn")) Then
                datetmp = New DateUtil
                yearTmp = datetmp.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
                SetValue(row, "NofuNendoEra", yearTmp.EraNumber)
                SetValue(row, "NofuNendo", yearTmp.Year)
            End If

            ' Every row gets ConvertedVersion, the value for which RequireConvert returns False.
            SetValue(row, "UpdateVersion", ConvertedVersion)

        Next

        Return convertTable
    End Function

    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal convertedData As DataSet)

        Dim row As DataRow
        ' The table must be present, because the Tables indexer returns Nothing for a missing
        ' name. Every row is marked, whatever its other values.
        For Each row In convertedData.Tables("M_HtsBasicInfo2018").Rows

            SetValue(row, "ConvertFlg", True)

        Next
    End Sub

End Class
