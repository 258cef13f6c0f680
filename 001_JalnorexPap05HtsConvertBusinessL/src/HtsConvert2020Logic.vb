Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data

''' <summary>
''' Provides the 2019-to-2020 step to HtsConvertBase through the overridden version properties and
''' the ConvertTables, AddTables, RemoveTables and Convert2 members. The public
''' MenuConvertController and RequireConvert serve the later in-year revisions on their own, reading
''' and writing only tables whose names already end in 2020.
''' </summary>
Public Class HtsConvert2020Logic
    Inherits HtsConvertBase

#Region "Constant"
    ''' <summary>
    ''' Stamp written to UpdateVersion of M_HtsBasicInfo2020 by step 2. RequireConvert2nd skips
    ''' step 2 when the stored stamp equals this string or ConvertedVersionLatest exactly.
    ''' </summary>
    Private Const ConvertedVersion2nd As String = "20200801"
    ''' <summary>
    ''' Stamp value for the third step. It holds the same string as ConvertedVersionLatest, and the
    ''' stamp checks in this class compare against ConvertedVersionLatest. The two values have to
    ''' stay equal, or a set finished by step 3 would still be reported as needing conversion.
    ''' </summary>
    Private Const ConvertedVersion3rd As String = "20200901"
    ''' <summary>
    ''' Final stamp, written by ConvertDataHtsBasicInfoFrom2To3. RequireConvert and
    ''' RequireConvert3rd return False only for an exact ordinal match with this string. A stored
    ''' value with trailing blanks, such as "20200901 ", therefore counts as not yet converted and
    ''' would run step 3 again.
    ''' </summary>
    Private Const ConvertedVersionLatest As String = "20200901"
    ''' <summary>
    ''' Revision string passed to IsRevisionCheck to gate step 2 in MenuConvertController. The gates
    ''' for step 2 and step 3 are tested independently, so step 3 can still run when this check
    ''' refuses step 2.
    ''' </summary>
    Private Const Revision2nd As String = "32.1.0"
    ''' <summary>
    ''' Revision string passed to IsRevisionCheck to gate step 3. When it fails,
    ''' MenuConvertController leaves the set as step 2 produced it, or unchanged if step 2 also did
    ''' not run.
    ''' </summary>
    Private Const Revision3rd As String = "32.2.0"
#End Region

#Region "Member Variables"
    ''' <summary>
    ''' 2019 tables that have no counterpart in 2020. RenameTableName never renames them, so they
    ''' enter the converted set under these exact 2019 names, and RemoveTables removes them by the
    ''' same names. DataTableCollection.Remove(String) throws ArgumentException when a name is
    ''' absent, so both tables must be in the set RemoveTables receives.
    ''' </summary>
    Private ReadOnly m_deleteTableNameList20200601 As String() = New String() {
        "M_HtsB06x10Meisai2019",
        "M_HtsB06x11x2019"
    }
    ''' <summary>
    ''' Explicit 2019-to-2020 name map for tables whose number shifts between years. For example,
    ''' M_HtsB06x12x2019 becomes M_HtsB06x10x2020, not M_HtsB06x12x2020. Names that are in neither
    ''' this map nor the delete list go through ReplaceVersion. Targets must not clash with any
    ''' other table's 2020 name, because Tables.Add in ConvertTables throws DuplicateNameException
    ''' on a repeated name. The delete-listed M_HtsB06x11x2019 is never renamed, so it cannot occupy
    ''' M_HtsB06x11x2020, which this map gives to M_HtsB06x10x2019.
    ''' </summary>
    Private ReadOnly m_renameTableList20200601 As New Dictionary(Of String, String) From {
        {"M_HtsB06x10x2019", "M_HtsB06x11x2020"},
        {"M_HtsB06x10Meisai2x2019", "M_HtsB06x11Meisai2x2020"},
        {"M_HtsB06x12x2019", "M_HtsB06x10x2020"},
        {"M_HtsB06x12xUriageMeisai2019", "M_HtsB06x10xUriageMeisai2020"},
        {"M_HtsB06x12xShikenMeisai2019", "M_HtsB06x10xShikenMeisai2020"},
        {"M_HtsB06x15x2019", "M_HtsB06x14x2020"},
        {"M_HtsB06x15Meisai2019", "M_HtsB06x14Meisai2020"},
        {"M_HtsB06x23x2019", "M_HtsB06x22x2020"},
        {"M_HtsB06x23Meisai2019", "M_HtsB06x22Meisai2020"},
        {"M_HtsB06x24x2019", "M_HtsB06x23x2020"},
        {"M_HtsB06x24Meisai2019", "M_HtsB06x23Meisai2020"},
        {"M_HtsB06x25x2019", "M_HtsB06x24x2020"},
        {"M_HtsB06x26x2019", "M_HtsB06x25x2020"},
        {"M_HtsB10x06x2019", "M_HtsB10x07x2020"},
        {"M_HtsB10x06Meisai2019", "M_HtsB10x07Meisai2020"}
    }
#End Region

#Region "Implement Base Property, Method"

    ''' <summary>
    ''' コンバートする現バージョン
    ''' </summary>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' Passed as Me.CurrentVersion to HtsConvert2019Logic.Convert in ConvertTables. Every
            ' table name this step reads carries the 2019 suffix.
            Return 2019
        End Get
    End Property

    ''' <summary>
    ''' コンバート後のバージョン
    ''' </summary>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' The tables produced by this step carry the 2020 suffix. Those are the only names
            ' Convert2 and MenuConvertController work with.
            Return 2020
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Applies this year's later revisions to data already in the 2020 layout. Each step runs
    ''' only when IsRevisionCheck passes for its revision and the stored stamp shows that step
    ''' has not yet run. updateVersion is read once from the caller, so the stamp step 2 writes
    ''' does not change the step 3 decision. Example: "20200601" with both revisions passing
    ''' runs step 2, then step 3, and ends stamped "20200901"; "20200801" skips step 2 and runs
    ''' only step 3. This path calls the data steps without ReDefineTableFrom1To2 or
    ''' ReDefineTableFrom2To3, so the tables each step fills must already exist in originalData.
    ''' </summary>
    Public Function MenuConvertController(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal originalData As DataSet, ByVal updateVersion As String, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction) As DataSet
        ' Set by either step. UpdateConvertFlg runs only when at least one step actually
        ' converted, so a set that is already up to date comes back with its ConvertFlg untouched.
        Dim convertOccur As Boolean = False
        Dim convertedData As DataSet = Nothing

        ' AndAlso short-circuits, so RequireConvert2nd is evaluated only after the revision check
        ' passes. updateVersion must not be Nothing once a check passes, because the Require
        ' methods call Equals on it as an instance method, which throws NullReferenceException on
        ' Nothing.
        If IsRevisionCheck(userContext, Revision2nd) AndAlso
           RequireConvert2nd(updateVersion) Then
            ' ConvertFrom1To2 builds a new DataSet from table copies, so the caller's originalData
            ' and its tables are not modified by step 2.
            convertedData = ConvertFrom1To2(userContext, originalData)
            convertOccur = True
        Else
            ' With step 2 skipped, step 3 receives the caller's own DataSet reference.
            ' ConvertFrom2To3 still copies each table before changing it, so the caller's tables
            ' stay as they were.
            convertedData = originalData
        End If

        If IsRevisionCheck(userContext, Revision3rd) AndAlso
           RequireConvert3rd(updateVersion) Then
            ' Step 3 consumes step 2's result when step 2 ran. A set stamped "20200601" therefore
            ' ends with both the step 2 default rows and the step 3 default rows, and with the
            ' step 3 stamp.
            convertedData = ConvertFrom2To3(userContext, convertedData)
            convertOccur = True
        End If

        If convertOccur Then
            ' UpdateConvertFlg edits the rows of M_HtsBasicInfo2020 in convertedData in place.
            ' Whenever a step ran, convertedData is a DataSet newly built by that step, so the
            ' flag is never written into originalData.
            UpdateConvertFlg(userContext, convertKbn, convertedData)
        End If

        ' When neither step ran, this returns originalData itself, not a copy. Callers that change
        ' the result are then changing their own input.
        Return convertedData
    End Function

    ''' <summary>
    ''' Public check for whether any later step remains. It returns False only when the stored stamp
    ''' is exactly "20200901". Unlike RequireConvert2nd it ignores "20200801", so that stamp reports
    ''' True because step 3 is still pending. updateVersion must not be Nothing.
    ''' </summary>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        Return Not updateVersion.Equals(ConvertedVersionLatest)
    End Function

    ''' <summary>
    ''' True for every stamp other than "20200801" and the final stamp, including "20200601"
    ''' written by the base conversion.
    ''' </summary>
    Private Function RequireConvert2nd(ByVal updateVersion As String) As Boolean
        ' Example: "20200801" gives Not (True OrElse False) = False, so step 2 is skipped.
        ' "20190901" matches neither constant and gives True.
        Return Not (updateVersion.Equals(ConvertedVersion2nd) OrElse updateVersion.Equals(ConvertedVersionLatest))
    End Function

    ''' <summary>
    ''' Same test as RequireConvert. Any stamp other than exactly "20200901", including "20200601"
    ''' from the yearly step and "20200801" from step 2, lets step 3 run.
    ''' </summary>
    Private Function RequireConvert3rd(ByVal updateVersion As String) As Boolean
        Return Not updateVersion.Equals(ConvertedVersionLatest)
    End Function

#Region "Implement Base Property, Method"

    ''' <summary>
    ''' テーブルの生成およびコピーを行います
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertKbn">コンバート区分（True:認定更新、False:税額再計算）</param>
    ''' <param name="convertedData">コンバート後データセット</param>
    ''' <param name="originalData">コンバート対象データセット</param>
    ''' <param name="connection">SqlConnection</param>
    ''' <param name="transaction">SqlTransaction</param>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, convertKbn As Boolean, ByVal convertedData As DataSet, ByVal originalData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)
        ' Only the first row's stamp is read, so M_HtsBasicInfo2019 must exist and hold at least
        ' one row. The name indexer returns Nothing for a missing table, and Rows(0) throws
        ' IndexOutOfRangeException on an empty one. Any stamp other than exactly "20190901" sends
        ' the whole set through HtsConvert2019Logic.Convert before this loop reads the 2019 table
        ' names.
        If Not NStr(originalData.Tables("M_HtsBasicInfo2019").Rows(0)("UpdateVersion")).Equals("20190901") Then
            Dim hsc2019 As New HtsConvert2019Logic
            ' Reassigning the ByVal parameter changes only this method's local reference. The
            ' caller's variable still points at the set it passed in, while the loop below
            ' iterates the set returned by the 2019 logic.
            originalData = hsc2019.Convert(userContext, originalData, convertKbn, connection, transaction, Me.CurrentVersion)
        End If

        ' Each 2019 table is handled once: converted or copied, renamed, then added to
        ' convertedData. The delete-listed tables are also copied and added here, under their
        ' unchanged 2019 names, and are taken out afterwards by RemoveTables.
        For Each tbl As DataTable In originalData.Tables
            Dim targetTable As DataTable = Nothing
            ' 特定のテーブルは別処理
            Select Case tbl.TableName
                Case "M_HtsBasicInfo2019"
                    ' The basic info converter is the only one here that needs userContext, for
                    ' its date-based flag and nothing else.
                    targetTable = ConvertHtsBasicInfo(userContext, tbl)
                Case "M_HtsB03x01x2019"
                    targetTable = ConvertHtsB03x01(tbl)
                Case "M_HtsB04x2019"
                    targetTable = ConvertHtsB04(tbl)
                Case "M_HtsB06x01KambenMeisai2019"
                    targetTable = ConvertHtsB06x01KambenMeisai(tbl)
                Case "M_HtsTokubetsuKojoMeisai2019"
                    targetTable = ConvertHtsTokubetsuKojoMeisai(tbl)
                Case "M_HtsB06x08x2019"
                    targetTable = ConvertHtsB06x08(tbl)
                ' The 2019 table M_HtsB06x15Meisai2019 is handled by ConvertHtsB06x14Meisai
                ' because m_renameTableList20200601 maps it to M_HtsB06x14Meisai2020. The
                ' converter is named after the target table, not the source.
                Case "M_HtsB06x15Meisai2019"
                    targetTable = ConvertHtsB06x14Meisai(tbl)
                Case Else
                    ' The copy is required because a DataTable can belong to only one DataSet at a
                    ' time; adding tbl itself to convertedData would throw ArgumentException.
                    ' Every converter above also starts from a copy, so the source set stays
                    ' unchanged.
                    targetTable = tbl.Copy()
            End Select

            ' RenameTableName changes the name on the table it receives and returns that same
            ' object.
            targetTable = RenameTableName(targetTable)
            ' convertedData is the caller's set and is filled in place. Tables.Add throws
            ' DuplicateNameException if the new name is already in it, so the rename map and
            ' ReplaceVersion must give each table a distinct name.
            convertedData.Tables.Add(targetTable)
        Next
    End Sub

    ''' <summary>
    ''' テーブルの追加
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertKbn">コンバート区分（True:認定更新、False:税額再計算）</param>
    ''' <param name="convertedData">coneverdDataset</param>
    ''' <param name="connection">SqlConnection</param>
    ''' <param name="transaction">SqlTransaction</param>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)

    End Sub

    ''' <summary>
    ''' テーブルの削除
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertKbn">コンバート区分（True:認定更新、False:税額再計算）</param>
    ''' <param name="convertedData">coneverdDataset</param>
    ''' <param name="connection">SqlConnection</param>
    ''' <param name="transaction">SqlTransaction</param>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, convertKbn As Boolean, ByVal convertedData As DataSet, ByVal connection As SqlConnection, ByVal transaction As SqlTransaction)
        ' The tables must already be in convertedData under their 2019 names, which
        ' RenameTableName keeps for them. If this ran on a set without them, Remove would throw
        ' ArgumentException on the first missing name.
        Dim tableName As String
        For Each tableName In m_deleteTableNameList20200601
            ' Remove detaches the table by name and discards its rows from the set. Nothing else
            ' in this class reads those rows afterwards.
            convertedData.Tables.Remove(tableName)
        Next
    End Sub

    ''' <summary>
    ''' Drops M_HtsC06x05x07x2020 during the step 3 schema change. Only ReDefineTableFrom2To3 calls
    ''' this, on its newly built set and after the two new tables are added. Remove throws
    ''' ArgumentException if the table is missing, so the incoming 2020 data must contain it.
    ''' </summary>
    Private Sub RemoveTableFrom2To3(ByVal convertedData As DataSet)
        convertedData.Tables.Remove("M_HtsC06x05x07x2020")
    End Sub

    ''' <summary>
    ''' Runs both later revisions after the yearly step, each as a schema part followed by a data
    ''' part. oldVerUpdateFlg lets data that already has a revision's tables skip its schema part,
    ''' and each data part runs only while its marker table is empty. Example: oldVerUpdateFlg True,
    ''' and the input has M_HtsWordProcessorOutputInfo2020 with rows but no M_HtsWC07x03x2020. The
    ''' input is kept as is and step 2 data is skipped. The step 3 tables are then created, and the
    ''' step 3 data fills them.
    ''' </summary>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, ByVal originalData As DataSet, convertKbn As Boolean, connection As SqlConnection, transaction As SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As DataSet
        Dim result As DataSet = Nothing

        ' With oldVerUpdateFlg False the schema part always runs. ReDefineTableFrom1To2 appends
        ' M_HtsWordProcessorOutputInfo2020 and the fourteen report tables to a merged copy, so in
        ' that case the input must not already contain them, or Tables.Add throws
        ' DuplicateNameException.
        If oldVerUpdateFlg AndAlso originalData.Tables.Contains("M_HtsWordProcessorOutputInfo2020") Then
            result = originalData
        Else
            result = ReDefineTableFrom1To2(originalData)
        End If

        ' An empty output-info table marks the step 2 data as not yet written. ConvertFrom1To2
        ' appends fourteen output-info rows unconditionally, so calling it on a table that already
        ' has rows would add a second set of them.
        If result.Tables("M_HtsWordProcessorOutputInfo2020").Rows.Count = 0 Then
            result = ConvertFrom1To2(userContext, result)
        End If

        ' This tests originalData, not result. The step 3 table can be in result only if it came
        ' with the input, because neither step 2 call above creates it.
        If oldVerUpdateFlg AndAlso originalData.Tables.Contains("M_HtsWC07x03x2020") Then
            ' Leaves result unchanged, since the step 3 tables are already present.
            result = result
        Else
            ' Builds a new set in which seven tables are reshaped, two empty report tables are
            ' added and M_HtsC06x05x07x2020 is removed.
            result = ReDefineTableFrom2To3(result)
        End If

        ' As with step 2, step 3 data is filled only when M_HtsWC07x03x2020 is empty. Each fill
        ' stamps "20200901", sets SashihikiShutokuGakuKbn to False on every row, and appends two
        ' output info rows plus one default row to each of the two new report tables.
        If result.Tables("M_HtsWC07x03x2020").Rows.Count = 0 Then
            result = ConvertFrom2To3(userContext, result)
        End If

        ' The result is originalData itself only when both schema parts were skipped and both
        ' marker tables already held rows. In every other case it is a newly built DataSet.
        Return result
    End Function

#End Region

#Region "HtsBasicInfo"

    ''' <summary>
    ''' HtsBasicInfoの各列をコンバートします
    ''' </summary>
    ''' <param name="originalTable">コンバート元テーブル</param>
    ''' <returns>コンバート後テーブル</returns>
    Private Function ConvertHtsBasicInfo(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Works on a copy, so the 2019 table in the source set keeps its values and schema.
        Dim convertedTable As DataTable = originalTable.Copy()
        ' Each name in this list becomes a Boolean column. Copied rows hold DBNull there until the
        ' loop below writes a value.
        Dim addingByteList As String() = New String() {"NewCoronaKigenEnchoKbn"}
        For Each columnName As String In addingByteList
            convertedTable.Columns.Add(columnName, GetType(Boolean))
        Next

        ''事業所税関連対応（2020年版で追加）
        Dim JigyoZeiritsuHenkoFlg3 As Boolean = If(#10/1/2019# <= userContext.Komonsaki.FromJigyoNendo, False, True)

        For Each convertedRow As DataRow In convertedTable.Rows
            ' The old bit is read before the next line clears it. Swapping the two lines would
            ' copy the cleared value into the new column instead of the stored flag. NBool turns
            ' the stored value into a Boolean.
            Dim bufNewCoronaKigenEnchoKbn = NBool(convertedRow("ReserveBitField1"))
            ' Once cleared, ReserveBitField1 holds nothing in the 2020 data; its former value
            ' lives only in NewCoronaKigenEnchoKbn.
            SetValue(convertedRow, "ReserveBitField1", DBNull.Value)
            ' "20200601" marks output of the yearly step. RequireConvert2nd and RequireConvert3rd
            ' both return True for it, so MenuConvertController will run both later steps on data
            ' fresh from this conversion.
            SetValue(convertedRow, "UpdateVersion", "20200601")

            ''事業所税関連対応（2020年版で追加）
            SetValue(convertedRow, "JigyoZeiritsuHenkoFlg3", JigyoZeiritsuHenkoFlg3)

            ' Each row gets its own carried-over flag, while the JigyoZeiritsuHenkoFlg3 value
            ' written above is the same for all rows.
            SetValue(convertedRow, "NewCoronaKigenEnchoKbn", bufNewCoronaKigenEnchoKbn)
        Next

        Return convertedTable
    End Function

#End Region

#Region "HtsB06x01KambenMeisai"


    ''' <summary>
    ''' Adds one Boolean column and writes False into every copied row, so no 2019 row carries
    ''' DBNull there. An empty table gets the column and no rows.
    ''' </summary>
    Private Function ConvertHtsB06x01KambenMeisai(ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy
        convertedTable.Columns.Add("SashihikiGamponTsukiwariKbn", GetType(Boolean))
        For Each convertedRow As DataRow In convertedTable.Rows
            ' Writing False explicitly is what separates this flag from the decimal columns added
            ' elsewhere in this step, which are left as DBNull.
            SetValue(convertedRow, "SashihikiGamponTsukiwariKbn", False)
        Next
        Return convertedTable
    End Function

#End Region

#Region "B06x14Meisai"

    ''' <summary>
    ''' Receives the 2019 table M_HtsB06x15Meisai2019 (see its case in ConvertTables) and adds
    ''' KaiteiShutokuGakuUwagakiKbn as False on every row. The rename to M_HtsB06x14Meisai2020
    ''' happens afterwards in RenameTableName.
    ''' </summary>
    Private Function ConvertHtsB06x14Meisai(ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy
        convertedTable.Columns.Add("KaiteiShutokuGakuUwagakiKbn", GetType(Boolean))
        For Each convertedRow As DataRow In convertedTable.Rows
            SetValue(convertedRow, "KaiteiShutokuGakuUwagakiKbn", False)
        Next
        Return convertedTable
    End Function

#End Region

#Region "HtsB03x01x2019"


    ''' <summary>
    ''' Adds five Decimal columns and one Boolean column. Only the Boolean gets a value, so existing
    ''' rows hold DBNull in all five amounts and False in the flag.
    ''' </summary>
    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable) As DataTable
        Dim ConvertedTable As DataTable = originalTable.Copy
        Dim newColumnList As String() = New String() {
            "RenketsuHonjinHaitoTokiShiharaigaku",
            "RenketsuHonjinHaitoTokiUketorigaku",
            "OtherHojinChoboGenzangaku",
            "ShotokSpecialKanjokuriireSonkinSannyugaku",
            "ShotokSpecialKanjoTorikuzushiEkikinSannyugaku"
        }
        For Each columnName As String In newColumnList
            ConvertedTable.Columns.Add(columnName, GetType(Decimal))
        Next
        ' Added after the amount columns, so it sits last among the new columns of this table.
        ConvertedTable.Columns.Add("TokiRyuhoShotokuKinKbn", GetType(Boolean))
        For Each convertedRow As DataRow In ConvertedTable.Rows
            SetValue(convertedRow, "TokiRyuhoShotokuKinKbn", False)
        Next
        Return ConvertedTable
    End Function

#End Region

#Region "HtsB04x2019"

    ''' <summary>
    ''' Adds two Decimal columns and writes nothing, so copied rows hold DBNull in both.
    ''' </summary>
    Private Function ConvertHtsB04(ByVal originalTable As DataTable) As DataTable
        Dim ConvertedTable As DataTable = originalTable.Copy

        Dim newColumnList As String() = New String() {
            "SpecialKanjokuriireSonkinSannyugakuSogaku",
            "SpecialKanjokuriireSonkinSannyugakuShagaiKingaku"
        }
        For Each columnName As String In newColumnList
            ConvertedTable.Columns.Add(columnName, GetType(Decimal))
        Next

        Return ConvertedTable
    End Function

#End Region

#Region "HtsTokubetsuKojoMeisai"

    ''' <summary>
    ''' Replaces four columns with two new Decimal ones. RemoveColumns from HtsConvertBase runs
    ''' first, then the additions. Values in the removed columns are not carried into the new ones,
    ''' which start as DBNull on every copied row.
    ''' </summary>
    Private Function ConvertHtsTokubetsuKojoMeisai(ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy

        'phase 0 remove

        Dim removedTargetFields As String() = New String() {
            "HeikinUriageShikenkenkyuhiKojoKanogakuToki",
            "HeikinUriageShikenkenkyuhiChokaKoseigakuToki",
            "EnergySetsubiKojoKanogakuToki",
            "EnergySetsubiChokaKoseigakuToki"
        }
        ' RemovedColumnCollection and RemoveColumns come from HtsConvertBase. Here the collection
        ' only gathers the names, and RemoveColumns applies them to the copy.
        Dim removedColumnCollection As New HtsConvertBase.RemovedColumnCollection
        For Each columnName As String In removedTargetFields
            removedColumnCollection.Add(columnName)
        Next
        ' After this call the copy no longer has the four listed columns; the original table still
        ' does.
        RemoveColumns(convertedTable, removedColumnCollection)

        'phase 1

        Dim newColumnList As String() = New String() {
            "NinteiKodoJohoSetsubiKojoKanogakuToki",
            "NinteiKodoJohoSetsubiChokaKoseigakuToki"
        }

        ' The new names do not overlap the removed ones. Columns.Add throws DuplicateNameException
        ' on an existing name, so reusing a removed name would require the removal to run first,
        ' as it does here.
        For Each columnName As String In newColumnList
            convertedTable.Columns.Add(columnName, GetType(Decimal))
        Next

        'phase 2 not require
        Return convertedTable
    End Function

#End Region

#Region "B06x08"

    ''' <summary>
    ''' Drops three columns from the copy and adds none, so their values do not reach the 2020
    ''' table.
    ''' </summary>
    Private Function ConvertHtsB06x08(ByVal originalTable As DataTable) As DataTable
        Dim convertedTable As DataTable = originalTable.Copy
        Dim logiclFieldListForDelete As String() = New String() {
            "ZeigakuKojoRateOver",
            "ZeigakuKojoRateUnder",
            "ZeigakuKojoRateResult"
        }
        Dim removedColumnCollection As New HtsConvertBase.RemovedColumnCollection
        For Each columnName As String In logiclFieldListForDelete
            removedColumnCollection.Add(columnName)
        Next
        ' RemoveColumns acts on the copy; the 2019 source table keeps all three columns.
        RemoveColumns(convertedTable, removedColumnCollection)

        Return convertedTable
    End Function

#End Region

#Region "Table Name "

    ''' <summary>
    ''' テーブル名に含まれる年度を1加算されたバージョンのテーブル名にする。
    ''' </summary>
    Private Function RenameTableName(ByVal convertedTable As DataTable) As DataTable
        Dim tableName As String = convertedTable.TableName
        ' Three outcomes in priority order. Delete-listed names stay as they are, mapped names
        ' take their target from m_renameTableList20200601, and every other name goes through
        ' ReplaceVersion. Example: M_HtsB06x11x2019 stays as it is, M_HtsB06x12x2019 becomes
        ' M_HtsB06x10x2020, and M_HtsBasicInfo2019 is left to ReplaceVersion. The lookups are
        ' exact and case-sensitive.
        If m_deleteTableNameList20200601.Contains(tableName) Then

        ElseIf m_renameTableList20200601.Keys.Contains(tableName) Then
            ' Item throws KeyNotFoundException for a missing key, but the Contains test above
            ' means the key is present.
            convertedTable.TableName = m_renameTableList20200601.Item(tableName)
        Else
            convertedTable.TableName = ReplaceVersion(tableName)
        End If
        Return convertedTable
    End Function

#End Region

#Region "Convert2"

    ''' <summary>
    ''' Merge into an empty DataSet copies every table, its schema and its rows from originalData.
    ''' The fifteen tables appended by AddTablesFrom1To2 therefore go into the new set only, never
    ''' into the caller's set.
    ''' </summary>
    Private Function ReDefineTableFrom1To2(ByVal originalData As DataSet) As DataSet
        Dim result As New DataSet
        ' Merge keeps the source rows' RowState. The copied tables are therefore not accepted
        ' here; ConvertDataFrom1To2 does that later.
        result.Merge(originalData)
        AddTablesFrom1To2(result)
        Return result
    End Function

    ''' <summary>
    ''' Single entry for the step 2 data part, used by both MenuConvertController and Convert2.
    ''' </summary>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet
        Return ConvertDataFrom1To2(userContext, originalData)
    End Function

    ''' <summary>
    ''' Builds a new set table by table. Each table is copied; the basic info table, the output-info
    ''' table and the fourteen report tables get their step 2 data. Each copy then has AcceptChanges
    ''' called before it is added. Tables not named in a case pass through as plain copies.
    ''' </summary>
    Private Function ConvertDataFrom1To2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet
        Dim result As New DataSet
        Dim targetTable As DataTable = Nothing
        Dim replaceTableName As Dictionary(Of String, String) = Nothing

        For Each originalTable As DataTable In originalData.Tables
            targetTable = originalTable.Copy()
            ' Cases use 2020 names, so this expects data already in the 2020 layout with the step
            ' 2 tables present. A report table that is missing is never visited and gets no
            ' default row, while its output-info row is still added.
            Select Case originalTable.TableName
                Case "M_HtsBasicInfo2020"
                    targetTable = ConvertDataHtsBasicInfoFrom1To2(userContext, targetTable)
                Case "M_HtsWordProcessorOutputInfo2020"
                    targetTable = ConvertDataHtsWordProcessorOutputInfoFrom1To2(userContext, targetTable)
                Case "M_HtsWB06x21x2020",
                 "M_HtsWB08x02x2020",
                 "M_HtsWB09x01x2020",
                 "M_HtsWB09x02x2020",
                 "M_HtsWB10x05x2020",
                 "M_HtsWB13x01x2020",
                 "M_HtsWB13x02x2020",
                 "M_HtsWB13x03x2020",
                 "M_HtsWB13x04x2020",
                 "M_HtsWB13x05x2020",
                 "M_HtsWB13x08x2020",
                 "M_HtsWB16x09x2020",
                 "M_HtsWB17x04x2020",
                 "M_HtsWB17x04Maex2020"
                    ' Each of the fourteen report tables gets exactly one default row. These names
                    ' must stay in step with the tables built by AddTablesFrom1To2 and with the
                    ' class names listed in ConvertDataHtsWordProcessorOutputInfoFrom1To2.
                    targetTable = ConvertDataHtsWordProcessorReportFrom1To2(userContext, targetTable)
            End Select
            ' AcceptChanges sets every row, including the rows just added, to RowState Unchanged.
            ' Anything that later selects Added or Modified rows from this set will not see the
            ' new defaults or the new stamp as changes.
            targetTable.AcceptChanges()
            ' The copy is added rather than originalTable, because a DataTable can belong to only
            ' one DataSet at a time.
            result.Tables.Add(targetTable)

            targetTable = Nothing
        Next
        Return result
    End Function

    ''' <summary>
    ''' Appends the empty step 2 tables: the output-info table and fourteen report tables. Each
    ''' builder returns a new DataTable named with the 2020 suffix, which must match the report case
    ''' in ConvertDataFrom1To2.
    ''' </summary>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)
        convertedData.Tables.Add(AddTableHtsWordProcessorOutputInfo())
        convertedData.Tables.Add(AddTableHtsWB06x21())
        convertedData.Tables.Add(AddTableHtsWB08x02())
        convertedData.Tables.Add(AddTableHtsWB09x01())
        convertedData.Tables.Add(AddTableHtsWB09x02())
        convertedData.Tables.Add(AddTableHtsWB10x05())
        convertedData.Tables.Add(AddTableHtsWB13x01())
        convertedData.Tables.Add(AddTableHtsWB13x02())
        convertedData.Tables.Add(AddTableHtsWB13x03())
        convertedData.Tables.Add(AddTableHtsWB13x04())
        convertedData.Tables.Add(AddTableHtsWB13x05())
        convertedData.Tables.Add(AddTableHtsWB13x08())
        convertedData.Tables.Add(AddTableHtsWB16x09())
        convertedData.Tables.Add(AddTableHtsWB17x04Mae())
        convertedData.Tables.Add(AddTableHtsWB17x04())
    End Sub

    ''' <summary>
    ''' Output-info table with one row per report class. The column comments record a database key
    ''' of JimushoID, NaibuID and ReportClassName. No PrimaryKey is set on this DataTable, so
    ''' duplicate keys are not rejected in memory.
    ''' </summary>
    Private Function AddTableHtsWordProcessorOutputInfo() As DataTable
        Dim result As New DataTable("M_HtsWordProcessorOutputInfo2020")
        result.Columns.Add("JimushoID", GetType(String))           'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))            'int not null primary key
        result.Columns.Add("ReportClassName", GetType(String))     'varchar(17) not null primary key
        result.Columns.Add("OutputKbn", GetType(String))           'char(1)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        ' RowVersion, LastUpdateUserID and LastUpdateTime end this table and every step 2 report
        ' table. They are the same three columns AddKanriColumn appends to the step 3 tables.
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' First of the hand-built report schemas. Each starts with JimushoID, NaibuID and PageNumber
    ''' and ends with the three update columns. The default row from
    ''' ConvertDataHtsWordProcessorReportFrom1To2 fills only those columns and any Boolean ones;
    ''' this table has no Boolean column, so all its other fields start as DBNull.
    ''' </summary>
    Private Function AddTableHtsWB06x21() As DataTable
        Dim result As New DataTable("M_HtsWB06x21x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("No01", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No02_Kbn", GetType(String))          'char(2)
        result.Columns.Add("No02", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No03", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No04", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No05", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No06", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No07", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No08", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No09", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No10", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No11", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No12_S_Moji", GetType(String))       'varchar(4)
        result.Columns.Add("No12_S", GetType(Decimal))           'decimal(17,2)
        result.Columns.Add("No12", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No13", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No14", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No15_Kbn", GetType(String))          'char(2)
        result.Columns.Add("No15", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No16", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No17", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No18_Kbn", GetType(String))          'char(2)
        result.Columns.Add("No18", GetType(Decimal))             'decimal(17,2)
        ' M1 to M3 repeat the same four fields: a date, two strings and an amount.
        result.Columns.Add("M1_No01", GetType(Date))             'date
        result.Columns.Add("M1_No02", GetType(String))           'varchar(81)
        result.Columns.Add("M1_No03", GetType(String))           'varchar(32)
        result.Columns.Add("M1_No04", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No01", GetType(Date))             'date
        result.Columns.Add("M2_No02", GetType(String))           'varchar(81)
        result.Columns.Add("M2_No03", GetType(String))           'varchar(32)
        result.Columns.Add("M2_No04", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No01", GetType(Date))             'date
        result.Columns.Add("M3_No02", GetType(String))           'varchar(81)
        result.Columns.Add("M3_No03", GetType(String))           'varchar(32)
        result.Columns.Add("M3_No04", GetType(Decimal))          'decimal(17,2)
        ' M4 holds only the amount column M4_No04, without the date and string fields of M1 to M3.
        result.Columns.Add("M4_No04", GetType(Decimal))          'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' Two char(2) codes, then four parallel groups M1 to M4 of 41 columns each, then No26 and
    ''' No27. Every group has the same fields in the same order, so a change to one group's shape
    ''' normally has to be repeated in the other three.
    ''' </summary>
    Private Function AddTableHtsWB08x02() As DataTable
        Dim result As New DataTable("M_HtsWB08x02x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("No16_Kbn", GetType(String))          'char(2)
        result.Columns.Add("No17_Kbn", GetType(String))          'char(2)
        result.Columns.Add("M1_No01", GetType(String))           'varchar(81)
        result.Columns.Add("M1_No02", GetType(String))           'varchar(32)
        result.Columns.Add("M1_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M1_No04", GetType(String))           'varchar(5)
        result.Columns.Add("M1_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No07", GetType(Date))             'date
        result.Columns.Add("M1_No08", GetType(String))           'varchar(10)
        result.Columns.Add("M1_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No09_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No10_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No10_Under", GetType(Decimal))    'decimal(17,2)
        ' Each group holds four Boolean columns, the Ari and Nashi pair for No11 and for No12,
        ' giving sixteen in the table. The default row sets all sixteen to False, so both members
        ' of every pair start False.
        result.Columns.Add("M1_No11_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M1_No11_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M1_No12_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M1_No12_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M1_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No13_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No14_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No15_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No16_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No17_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No25", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No01", GetType(String))           'varchar(81)
        result.Columns.Add("M2_No02", GetType(String))           'varchar(32)
        result.Columns.Add("M2_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M2_No04", GetType(String))           'varchar(5)
        result.Columns.Add("M2_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No07", GetType(Date))             'date
        result.Columns.Add("M2_No08", GetType(String))           'varchar(10)
        result.Columns.Add("M2_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No09_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No10_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No11_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M2_No11_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M2_No12_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M2_No12_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M2_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No13_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No14_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No15_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No16_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No17_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No25", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No01", GetType(String))           'varchar(81)
        result.Columns.Add("M3_No02", GetType(String))           'varchar(32)
        result.Columns.Add("M3_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M3_No04", GetType(String))           'varchar(5)
        result.Columns.Add("M3_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No07", GetType(Date))             'date
        result.Columns.Add("M3_No08", GetType(String))           'varchar(10)
        result.Columns.Add("M3_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No09_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No10_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No11_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M3_No11_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M3_No12_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M3_No12_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M3_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No13_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No14_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No15_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No16_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No17_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No25", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No01", GetType(String))           'varchar(81)
        result.Columns.Add("M4_No02", GetType(String))           'varchar(32)
        result.Columns.Add("M4_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M4_No04", GetType(String))           'varchar(5)
        result.Columns.Add("M4_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No07", GetType(Date))             'date
        result.Columns.Add("M4_No08", GetType(String))           'varchar(10)
        result.Columns.Add("M4_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M4_No09_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M4_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M4_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M4_No10_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M4_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M4_No11_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M4_No11_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M4_No12_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M4_No12_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M4_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M4_No13_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M4_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M4_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M4_No14_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M4_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M4_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M4_No15_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M4_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M4_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M4_No16_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M4_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M4_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M4_No17_Over_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M4_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M4_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No25", GetType(Decimal))          'decimal(17,2)
        ' No26 and No27 follow the four groups and belong to none of them.
        result.Columns.Add("No26", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No27", GetType(Decimal))             'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' Thirteen Decimal amounts, No01 to No13, between the key columns and the update columns. With
    ''' no Boolean column, its default row carries only the keys, page 1 and the update user and
    ''' time.
    ''' </summary>
    Private Function AddTableHtsWB09x01() As DataTable
        Dim result As New DataTable("M_HtsWB09x01x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("No01", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No02", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No03", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No04", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No05", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No06", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No07", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No08", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No09", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No10", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No11", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No12", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No13", GetType(Decimal))             'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' A text field, a period and a date lead into amounts, many split into numbered sub-columns
    ''' with _1 to _4 suffixes, and several lines preceded by a char(1) _Kubun column. None is
    ''' Boolean, so the default row leaves all of them DBNull.
    ''' </summary>
    Private Function AddTableHtsWB09x02() As DataTable
        Dim result As New DataTable("M_HtsWB09x02x2020")
        result.Columns.Add("JimushoID", GetType(String))             'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))              'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))           'int not null primary key
        result.Columns.Add("No01", GetType(String))                  'varchar(81)
        result.Columns.Add("No02_From", GetType(Date))               'date
        result.Columns.Add("No02_To", GetType(Date))                 'date
        result.Columns.Add("No03", GetType(Date))                    'date
        result.Columns.Add("No04", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No05", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No06_Kbn", GetType(String))              'char(2)
        result.Columns.Add("No06", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No07", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No08", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No09", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No10", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No11", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No12", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No13", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No14", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No15", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No16", GetType(Decimal))                 'decimal(17,2)
        result.Columns.Add("No17", GetType(Decimal))                 'decimal(17,2)
        ' From here line numbers are split into numbered parts; each part is its own Decimal
        ' column rather than a value inside one column.
        result.Columns.Add("No18_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No18_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No19_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No19_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No20_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No21_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No21_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No21_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No22_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No22_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No22_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No23_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No23_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No23_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No24_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No24_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No24_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No25_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No25_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No26_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No26_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No27_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No28_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No28_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No28_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No29_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No29_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No29_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No30_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No30_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No30_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No31_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No31_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No32_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No32_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No33_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No33_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No34_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No34_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No35_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No35_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No35_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No35_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No36_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No36_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No36_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No36_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No37_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No37_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No37_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No37_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No38_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No38_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No38_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No38_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No39_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No39_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No39_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No39_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No39_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No40_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No40_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No40_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No40_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No40_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No41_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No41_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No41_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No41_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No41_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No42_Kubun", GetType(String))            'char(1)
        result.Columns.Add("No42_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No42_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No42_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No42_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No43_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No43_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No43_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No43_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No44_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No44_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No44_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No45_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No45_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No45_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No45_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No46_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No46_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No46_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No46_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No47_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No47_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No47_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No47_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No48_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No48_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No48_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No48_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No49_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No49_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No49_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No49_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No50_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No50_2", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No50_3", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No50_4", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No51_1", GetType(Decimal))               'decimal(17,2)
        result.Columns.Add("No51_4", GetType(Decimal))               'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' A text field, two dates and a short code, then amounts No05 to No52. No23 is a string and
    ''' No24 is split into two dates.
    ''' </summary>
    Private Function AddTableHtsWB10x05() As DataTable
        Dim result As New DataTable("M_HtsWB10x05x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("No01", GetType(String))              'varchar(81)
        result.Columns.Add("No02", GetType(Date))                'date
        result.Columns.Add("No03", GetType(Date))                'date
        result.Columns.Add("No04", GetType(String))              'varchar(5)
        result.Columns.Add("No05", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No06", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No07", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No08", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No09", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No10", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No11", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No12", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No13", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No14", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No15", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No16", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No17", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No18", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No19", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No20", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No21", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No22", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No23", GetType(String))              'varchar(5)
        result.Columns.Add("No24_Over", GetType(Date))           'date
        result.Columns.Add("No24_Under", GetType(Date))          'date
        result.Columns.Add("No25", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No26", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No27", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No28", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No29", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No30", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No31", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No32", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No33", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No34", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No35", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No36", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No37", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No38", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No39", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No40", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No41", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No42", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No43", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No44", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No45", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No46", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No47", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No48", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No49", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No50", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No51", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No52", GetType(Decimal))             'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function


    ''' <summary>
    ''' No01 to No36: strings at No01, No02, No24 and No32, a date at No03, and Decimal amounts
    ''' everywhere else.
    ''' </summary>
    Private Function AddTableHtsWB13x01() As DataTable
        Dim result As New DataTable("M_HtsWB13x01x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("No01", GetType(String))              'varchar(81)
        result.Columns.Add("No02", GetType(String))              'varchar(18)
        result.Columns.Add("No03", GetType(Date))                'date
        result.Columns.Add("No04", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No05", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No06", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No07", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No08", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No09", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No10", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No11", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No12", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No13", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No14", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No15", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No16", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No17", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No18", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No19", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No20", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No21", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No22", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No23", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No24", GetType(String))              'varchar(5)
        result.Columns.Add("No25", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No26", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No27", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No28", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No29", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No30", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No31", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No32", GetType(String))              'varchar(5)
        result.Columns.Add("No33", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No34", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No35", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No36", GetType(Decimal))             'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' A period in No01_From and No01_To, a short code in No02, then Decimal amounts No03 to No26.
    ''' </summary>
    Private Function AddTableHtsWB13x02() As DataTable
        Dim result As New DataTable("M_HtsWB13x02x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("No01_From", GetType(Date))           'date
        result.Columns.Add("No01_To", GetType(Date))             'date
        result.Columns.Add("No02", GetType(String))              'varchar(5)
        result.Columns.Add("No03", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No04", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No05", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No06", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No07", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No08", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No09", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No10", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No11", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No12", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No13", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No14", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No15", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No16", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No17", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No18", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No19", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No20", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No21", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No22", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No23", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No24", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No25", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No26", GetType(Decimal))             'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' Two strings, three dates from No03 to No05, then Decimal amounts No06 to No26.
    ''' </summary>
    Private Function AddTableHtsWB13x03() As DataTable
        Dim result As New DataTable("M_HtsWB13x03x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("No01", GetType(String))              'varchar(81)
        result.Columns.Add("No02", GetType(String))              'varchar(18)
        result.Columns.Add("No03", GetType(Date))                'date
        result.Columns.Add("No04", GetType(Date))                'date
        result.Columns.Add("No05", GetType(Date))                'date
        result.Columns.Add("No06", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No07", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No08", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No09", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No10", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No11", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No12", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No13", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No14", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No15", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No16", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No17", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No18", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No19", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No20", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No21", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No22", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No23", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No24", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No25", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No26", GetType(Decimal))             'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' Strings at No01, No03, No24 and No37, a date at No02, and Decimal amounts elsewhere up to
    ''' No45.
    ''' </summary>
    Private Function AddTableHtsWB13x04() As DataTable
        Dim result As New DataTable("M_HtsWB13x04x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("No01", GetType(String))              'varchar(81)
        result.Columns.Add("No02", GetType(Date))                'date
        result.Columns.Add("No03", GetType(String))              'varchar(81)
        result.Columns.Add("No04", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No05", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No06", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No07", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No08", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No09", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No10", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No11", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No12", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No13", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No14", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No15", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No16", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No17", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No18", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No19", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No20", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No21", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No22", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No23", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No24", GetType(String))              'varchar(10)
        result.Columns.Add("No25", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No26", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No27", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No28", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No29", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No30", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No31", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No32", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No33", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No34", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No35", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No36", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No37", GetType(String))              'varchar(10)
        result.Columns.Add("No38", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No39", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No40", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No41", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No42", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No43", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No44", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No45", GetType(Decimal))             'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' A text field Gou and a code No27_Kbn, then four full groups M1 to M4 of 28 fields each. A
    ''' partial M5 group follows, then No29 to No43 with two char(1) _Kbn columns, and the free-text
    ''' column Sonota.
    ''' </summary>
    Private Function AddTableHtsWB13x05() As DataTable
        Dim result As New DataTable("M_HtsWB13x05x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("Gou", GetType(String))               'varchar(81)
        result.Columns.Add("No27_Kbn", GetType(String))          'char(1)
        result.Columns.Add("M1_No01", GetType(String))           'varchar(81)
        result.Columns.Add("M1_No02", GetType(Date))             'date
        result.Columns.Add("M1_No03", GetType(String))           'varchar(81)
        result.Columns.Add("M1_No04", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No05", GetType(Date))             'date
        result.Columns.Add("M1_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No07", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No08", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No09", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No10", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No11", GetType(String))           'varchar(81)
        result.Columns.Add("M1_No12", GetType(String))           'varchar(81)
        result.Columns.Add("M1_No13", GetType(Date))             'date
        result.Columns.Add("M1_No14", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No15", GetType(Date))             'date
        result.Columns.Add("M1_No16", GetType(Date))             'date
        result.Columns.Add("M1_No17", GetType(Date))             'date
        result.Columns.Add("M1_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No25", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No26", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No27", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No28", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No01", GetType(String))           'varchar(81)
        result.Columns.Add("M2_No02", GetType(Date))             'date
        result.Columns.Add("M2_No03", GetType(String))           'varchar(81)
        result.Columns.Add("M2_No04", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No05", GetType(Date))             'date
        result.Columns.Add("M2_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No07", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No08", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No09", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No10", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No11", GetType(String))           'varchar(81)
        result.Columns.Add("M2_No12", GetType(String))           'varchar(81)
        result.Columns.Add("M2_No13", GetType(Date))             'date
        result.Columns.Add("M2_No14", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No15", GetType(Date))             'date
        result.Columns.Add("M2_No16", GetType(Date))             'date
        result.Columns.Add("M2_No17", GetType(Date))             'date
        result.Columns.Add("M2_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No25", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No26", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No27", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No28", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No01", GetType(String))           'varchar(81)
        result.Columns.Add("M3_No02", GetType(Date))             'date
        result.Columns.Add("M3_No03", GetType(String))           'varchar(81)
        result.Columns.Add("M3_No04", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No05", GetType(Date))             'date
        result.Columns.Add("M3_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No07", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No08", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No09", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No10", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No11", GetType(String))           'varchar(81)
        result.Columns.Add("M3_No12", GetType(String))           'varchar(81)
        result.Columns.Add("M3_No13", GetType(Date))             'date
        result.Columns.Add("M3_No14", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No15", GetType(Date))             'date
        result.Columns.Add("M3_No16", GetType(Date))             'date
        result.Columns.Add("M3_No17", GetType(Date))             'date
        result.Columns.Add("M3_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No25", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No26", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No27", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No28", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No01", GetType(String))           'varchar(81)
        result.Columns.Add("M4_No02", GetType(Date))             'date
        result.Columns.Add("M4_No03", GetType(String))           'varchar(81)
        result.Columns.Add("M4_No04", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No05", GetType(Date))             'date
        result.Columns.Add("M4_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No07", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No08", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No09", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No10", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No11", GetType(String))           'varchar(81)
        result.Columns.Add("M4_No12", GetType(String))           'varchar(81)
        result.Columns.Add("M4_No13", GetType(Date))             'date
        result.Columns.Add("M4_No14", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No15", GetType(Date))             'date
        result.Columns.Add("M4_No16", GetType(Date))             'date
        result.Columns.Add("M4_No17", GetType(Date))             'date
        result.Columns.Add("M4_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No25", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No26", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No27", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M4_No28", GetType(Decimal))          'decimal(17,2)
        ' M5 has only a date range and amounts, without the text and single-date fields of M1 to
        ' M4.
        result.Columns.Add("M5_No02_Over", GetType(Date))        'date
        result.Columns.Add("M5_No02_Under", GetType(Date))       'date
        result.Columns.Add("M5_No04", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No07", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No08", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No09", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No14", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No18", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No19", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No20", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No21", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No22", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No23", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No24", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No25", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No26", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No27", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M5_No28", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("No29", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No30", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No31", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No32", GetType(Decimal))             'decimal(17,2)
        ' No32_Kbn follows its amount No32, while No38_Kbn comes before No38; column order here
        ' differs between the two pairs.
        result.Columns.Add("No32_Kbn", GetType(String))          'char(1)
        result.Columns.Add("No33", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No34", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No35", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No36", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No37", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No38_Kbn", GetType(String))          'char(1)
        result.Columns.Add("No38", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No39", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No40", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No41", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No42", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("No43", GetType(Decimal))             'decimal(17,2)
        result.Columns.Add("Sonota", GetType(String))            'varchar(81)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' Six groups, H21_M1 to M3 and H22_M1 to M3, with eight fields each. Jm groups use fields No09
    ''' to No15, a No18_Kbn code follows, and Ak groups hold amounts in the No16 to No22 range.
    ''' </summary>
    Private Function AddTableHtsWB13x08() As DataTable
        Dim result As New DataTable("M_HtsWB13x08x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        result.Columns.Add("H21_M1_No01", GetType(Date))         'date
        result.Columns.Add("H21_M1_No02_Over", GetType(Date))    'date
        result.Columns.Add("H21_M1_No02_Under", GetType(Date))   'date
        result.Columns.Add("H21_M1_No03", GetType(Date))         'date
        result.Columns.Add("H21_M1_No04", GetType(String))       'varchar(24)
        result.Columns.Add("H21_M1_No05", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M1_No06", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M1_No07", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M1_No08", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M2_No01", GetType(Date))         'date
        result.Columns.Add("H21_M2_No02_Over", GetType(Date))    'date
        result.Columns.Add("H21_M2_No02_Under", GetType(Date))   'date
        result.Columns.Add("H21_M2_No03", GetType(Date))         'date
        result.Columns.Add("H21_M2_No04", GetType(String))       'varchar(24)
        result.Columns.Add("H21_M2_No05", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M2_No06", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M2_No07", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M2_No08", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M3_No01", GetType(Date))         'date
        result.Columns.Add("H21_M3_No02_Over", GetType(Date))    'date
        result.Columns.Add("H21_M3_No02_Under", GetType(Date))   'date
        result.Columns.Add("H21_M3_No03", GetType(Date))         'date
        result.Columns.Add("H21_M3_No04", GetType(String))       'varchar(24)
        result.Columns.Add("H21_M3_No05", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M3_No06", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M3_No07", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H21_M3_No08", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M1_No01", GetType(Date))         'date
        result.Columns.Add("H22_M1_No02_Over", GetType(Date))    'date
        result.Columns.Add("H22_M1_No02_Under", GetType(Date))   'date
        result.Columns.Add("H22_M1_No03", GetType(Date))         'date
        result.Columns.Add("H22_M1_No04", GetType(String))       'varchar(24)
        result.Columns.Add("H22_M1_No05", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M1_No06", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M1_No07", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M1_No08", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M2_No01", GetType(Date))         'date
        result.Columns.Add("H22_M2_No02_Over", GetType(Date))    'date
        result.Columns.Add("H22_M2_No02_Under", GetType(Date))   'date
        result.Columns.Add("H22_M2_No03", GetType(Date))         'date
        result.Columns.Add("H22_M2_No04", GetType(String))       'varchar(24)
        result.Columns.Add("H22_M2_No05", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M2_No06", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M2_No07", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M2_No08", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M3_No01", GetType(Date))         'date
        result.Columns.Add("H22_M3_No02_Over", GetType(Date))    'date
        result.Columns.Add("H22_M3_No02_Under", GetType(Date))   'date
        result.Columns.Add("H22_M3_No03", GetType(Date))         'date
        result.Columns.Add("H22_M3_No04", GetType(String))       'varchar(24)
        result.Columns.Add("H22_M3_No05", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M3_No06", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M3_No07", GetType(Decimal))      'decimal(17,2)
        result.Columns.Add("H22_M3_No08", GetType(Decimal))      'decimal(17,2)
        ' Jm1 to Jm4 carry a date, a long text and five amounts; Jm5 carries the five amounts
        ' only.
        result.Columns.Add("Jm1_No09", GetType(Date))            'date
        result.Columns.Add("Jm1_No10", GetType(String))          'varchar(144)
        result.Columns.Add("Jm1_No11", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm1_No12", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm1_No13", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm1_No14", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm1_No15", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm2_No09", GetType(Date))            'date
        result.Columns.Add("Jm2_No10", GetType(String))          'varchar(144)
        result.Columns.Add("Jm2_No11", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm2_No12", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm2_No13", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm2_No14", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm2_No15", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm3_No09", GetType(Date))            'date
        result.Columns.Add("Jm3_No10", GetType(String))          'varchar(144)
        result.Columns.Add("Jm3_No11", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm3_No12", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm3_No13", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm3_No14", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm3_No15", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm4_No09", GetType(Date))            'date
        result.Columns.Add("Jm4_No10", GetType(String))          'varchar(144)
        result.Columns.Add("Jm4_No11", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm4_No12", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm4_No13", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm4_No14", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm4_No15", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm5_No11", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm5_No12", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm5_No13", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm5_No14", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Jm5_No15", GetType(Decimal))         'decimal(17,2)
        ' No18_Kbn sits between the Jm and Ak groups and belongs to neither.
        result.Columns.Add("No18_Kbn", GetType(String))          'char(2)
        result.Columns.Add("Ak1_No16", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak1_No17", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak1_No18", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak1_No20", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak1_No21", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak1_No22", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak2_No16", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak2_No17", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak2_No18", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak2_No19", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak2_No20", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak2_No21", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak2_No22", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak3_No16", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak3_No17", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak3_No18", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak3_No19", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak3_No20", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak3_No21", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak3_No22", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak4_No16", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak4_No17", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak4_No18", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak4_No19", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak4_No20", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak4_No21", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak4_No22", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak5_No16", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak5_No17", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak5_No18", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak5_No19", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak5_No20", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak5_No21", GetType(Decimal))         'decimal(17,2)
        result.Columns.Add("Ak5_No22", GetType(Decimal))         'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' A period in No17_From and No17_To and a month count, followed by groups M1 to M4. M1 to M3
    ''' split No01 into Jyo, Kou and Gou parts and No22 into From and To dates; M4 holds amounts
    ''' only.
    ''' </summary>
    Private Function AddTableHtsWB16x09() As DataTable
        Dim result As New DataTable("M_HtsWB16x09x2020")
        result.Columns.Add("JimushoID", GetType(String))           'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))            'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))         'int not null primary key
        result.Columns.Add("No17_From", GetType(Date))             'date
        result.Columns.Add("No17_To", GetType(Date))               'date
        result.Columns.Add("No25_Tsukisu", GetType(Decimal))       'decimal(17,2)
        ' The three No01 parts are separate string columns of different widths, per the column
        ' comments.
        result.Columns.Add("M1_No01_Jyo", GetType(String))         'varchar(34)
        result.Columns.Add("M1_No01_Kou", GetType(String))         'varchar(34)
        result.Columns.Add("M1_No01_Gou", GetType(String))         'varchar(20)
        result.Columns.Add("M1_No02", GetType(String))             'varchar(17)
        result.Columns.Add("M1_No03", GetType(String))             'varchar(81)
        result.Columns.Add("M1_No04", GetType(String))             'varchar(17)
        result.Columns.Add("M1_No05", GetType(Date))               'date
        result.Columns.Add("M1_No06", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No07", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No08", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No09", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No10", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No11", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No12", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No13", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No14", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No15", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No16", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No17", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No18", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No19", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No20", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No21", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No22_From", GetType(Date))          'date
        result.Columns.Add("M1_No22_To", GetType(Date))            'date
        result.Columns.Add("M1_No23", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No24", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No25", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No26", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No27", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M1_No28", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No01_Jyo", GetType(String))         'varchar(34)
        result.Columns.Add("M2_No01_Kou", GetType(String))         'varchar(34)
        result.Columns.Add("M2_No01_Gou", GetType(String))         'varchar(20)
        result.Columns.Add("M2_No02", GetType(String))             'varchar(17)
        result.Columns.Add("M2_No03", GetType(String))             'varchar(81)
        result.Columns.Add("M2_No04", GetType(String))             'varchar(17)
        result.Columns.Add("M2_No05", GetType(Date))               'date
        result.Columns.Add("M2_No06", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No07", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No08", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No09", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No10", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No11", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No12", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No13", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No14", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No15", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No16", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No17", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No18", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No19", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No20", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No21", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No22_From", GetType(Date))          'date
        result.Columns.Add("M2_No22_To", GetType(Date))            'date
        result.Columns.Add("M2_No23", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No24", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No25", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No26", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No27", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M2_No28", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No01_Jyo", GetType(String))         'varchar(34)
        result.Columns.Add("M3_No01_Kou", GetType(String))         'varchar(34)
        result.Columns.Add("M3_No01_Gou", GetType(String))         'varchar(20)
        result.Columns.Add("M3_No02", GetType(String))             'varchar(17)
        result.Columns.Add("M3_No03", GetType(String))             'varchar(81)
        result.Columns.Add("M3_No04", GetType(String))             'varchar(17)
        result.Columns.Add("M3_No05", GetType(Date))               'date
        result.Columns.Add("M3_No06", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No07", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No08", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No09", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No10", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No11", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No12", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No13", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No14", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No15", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No16", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No17", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No18", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No19", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No20", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No21", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No22_From", GetType(Date))          'date
        result.Columns.Add("M3_No22_To", GetType(Date))            'date
        result.Columns.Add("M3_No23", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No24", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No25", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No26", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No27", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M3_No28", GetType(Decimal))            'decimal(17,2)
        ' The M4 group starts at No07 and skips No22, so its columns do not line up one to one
        ' with M1 to M3.
        result.Columns.Add("M4_No07", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No08", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No09", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No10", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No11", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No12", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No13", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No14", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No15", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No16", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No17", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No18", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No19", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No20", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No21", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No23", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No24", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No25", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No26", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No27", GetType(Decimal))            'decimal(17,2)
        result.Columns.Add("M4_No28", GetType(Decimal))            'decimal(17,2)
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' Companion of M_HtsWB17x04x2020 with the same three groups M1 to M3. It carries both
    ''' No28_Text and No30_Text, where the other table has only No30_Text. Both tables are added by
    ''' AddTablesFrom1To2, and each has its own output-info class name.
    ''' </summary>
    Private Function AddTableHtsWB17x04Mae() As DataTable
        Dim result As New DataTable("M_HtsWB17x04Maex2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        ' Header texts sit before the groups; the default row leaves them DBNull.
        result.Columns.Add("No28_Text", GetType(String))         'varchar(240)
        result.Columns.Add("No30_Text", GetType(String))         'varchar(240)
        result.Columns.Add("M1_No01", GetType(String))           'varchar(34)
        result.Columns.Add("M1_No02", GetType(String))           'varchar(17)
        result.Columns.Add("M1_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M1_No04", GetType(String))           'varchar(17)
        result.Columns.Add("M1_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No06_Tani", GetType(String))      'varchar(4)
        result.Columns.Add("M1_No07", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No08_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No08_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No11_From", GetType(Date))        'date
        result.Columns.Add("M1_No11_To", GetType(Date))          'date
        result.Columns.Add("M1_No12_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No12_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No12_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No13_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No14_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No15_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No16_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No17_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No18_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No18_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No19", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No20_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No20_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No21", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No22_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No22_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No23", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No24_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No24_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No25", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No26_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No26_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No27", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No28_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No28_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No29", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No30_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No30_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No31", GetType(String))           'varchar(222)
        ' The No32 Ari and Nashi pairs in M1, M2 and M3 are this table's only Boolean columns, so
        ' its default row sets these six to False.
        result.Columns.Add("M1_No32_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M1_No32_Nashi", GetType(Boolean))      'bit
        result.Columns.Add("M2_No01", GetType(String))           'varchar(34)
        result.Columns.Add("M2_No02", GetType(String))           'varchar(17)
        result.Columns.Add("M2_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M2_No04", GetType(String))           'varchar(17)
        result.Columns.Add("M2_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No06_Tani", GetType(String))      'varchar(4)
        result.Columns.Add("M2_No07", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No08_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No08_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No11_From", GetType(Date))        'date
        result.Columns.Add("M2_No11_To", GetType(Date))          'date
        result.Columns.Add("M2_No12_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No12_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No12_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No13_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No14_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No15_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No16_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No17_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No18_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No18_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No19", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No20_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No20_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No21", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No22_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No22_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No23", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No24_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No24_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No25", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No26_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No26_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No27", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No28_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No28_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No29", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No30_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No30_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No31", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No32_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M2_No32_Nashi", GetType(Boolean))      'bit
        result.Columns.Add("M3_No01", GetType(String))           'varchar(34)
        result.Columns.Add("M3_No02", GetType(String))           'varchar(17)
        result.Columns.Add("M3_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M3_No04", GetType(String))           'varchar(17)
        result.Columns.Add("M3_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No06_Tani", GetType(String))      'varchar(4)
        result.Columns.Add("M3_No07", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No08_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No08_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No11_From", GetType(Date))        'date
        result.Columns.Add("M3_No11_To", GetType(Date))          'date
        result.Columns.Add("M3_No12_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No12_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No12_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No13_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No14_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No15_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No16_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No17_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No18_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No18_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No19", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No20_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No20_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No21", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No22_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No22_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No23", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No24_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No24_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No25", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No26_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No26_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No27", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No28_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No28_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No29", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No30_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No30_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No31", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No32_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M3_No32_Nashi", GetType(Boolean))    'bit
        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' Same group layout as M_HtsWB17x04Maex2020 without No28_Text. Its six No32 Boolean columns
    ''' are likewise set to False by the default row.
    ''' </summary>
    Private Function AddTableHtsWB17x04() As DataTable
        Dim result As New DataTable("M_HtsWB17x04x2020")
        result.Columns.Add("JimushoID", GetType(String))         'varchar(4)  primary key
        result.Columns.Add("NaibuID", GetType(Integer))          'int not null primary key
        result.Columns.Add("PageNumber", GetType(Integer))       'int not null primary key
        ' The single header text precedes the groups, as in the companion table.
        result.Columns.Add("No30_Text", GetType(String))         'varchar(222)
        result.Columns.Add("M1_No01", GetType(String))           'varchar(240)
        result.Columns.Add("M1_No02", GetType(String))           'varchar(17)
        result.Columns.Add("M1_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M1_No04", GetType(String))           'varchar(17)
        result.Columns.Add("M1_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M1_No06_Tani", GetType(String))      'varchar(4)
        result.Columns.Add("M1_No07", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No08_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No08_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No11_From", GetType(Date))        'date
        result.Columns.Add("M1_No11_To", GetType(Date))          'date
        result.Columns.Add("M1_No12_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No12_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No12_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No13_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No14_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No15_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No16_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No17_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M1_No18_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No18_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No19", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No20_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No20_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No21", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No22_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No22_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No23", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No24_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No24_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No25", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No26_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No26_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No27", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No28_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No28_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No29", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No30_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M1_No30_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M1_No31", GetType(String))           'varchar(222)
        result.Columns.Add("M1_No32_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M1_No32_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M2_No01", GetType(String))           'varchar(34)
        result.Columns.Add("M2_No02", GetType(String))           'varchar(17)
        result.Columns.Add("M2_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M2_No04", GetType(String))           'varchar(17)
        result.Columns.Add("M2_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M2_No06_Tani", GetType(String))      'varchar(4)
        result.Columns.Add("M2_No07", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No08_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No08_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No11_From", GetType(Date))        'date
        result.Columns.Add("M2_No11_To", GetType(Date))          'date
        result.Columns.Add("M2_No12_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No12_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No12_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No13_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No14_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No15_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No16_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No17_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M2_No18_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No18_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No19", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No20_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No20_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No21", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No22_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No22_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No23", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No24_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No24_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No25", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No26_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No26_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No27", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No28_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No28_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No29", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No30_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M2_No30_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M2_No31", GetType(String))           'varchar(222)
        result.Columns.Add("M2_No32_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M2_No32_Nashi", GetType(Boolean))    'bit
        result.Columns.Add("M3_No01", GetType(String))           'varchar(34)
        result.Columns.Add("M3_No02", GetType(String))           'varchar(17)
        result.Columns.Add("M3_No03", GetType(String))           'varchar(9)
        result.Columns.Add("M3_No04", GetType(String))           'varchar(17)
        result.Columns.Add("M3_No05", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No06", GetType(Decimal))          'decimal(17,2)
        result.Columns.Add("M3_No06_Tani", GetType(String))      'varchar(4)
        result.Columns.Add("M3_No07", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No08_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No08_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No09_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No09_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No10_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No10_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No11_From", GetType(Date))        'date
        result.Columns.Add("M3_No11_To", GetType(Date))          'date
        result.Columns.Add("M3_No12_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No12_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No12_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No13_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No13_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No13_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No14_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No14_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No14_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No15_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No15_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No15_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No16_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No16_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No16_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No17_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No17_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No17_Under_Tani", GetType(String)) 'varchar(4)
        result.Columns.Add("M3_No18_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No18_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No19", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No20_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No20_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No21", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No22_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No22_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No23", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No24_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No24_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No25", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No26_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No26_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No27", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No28_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No28_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No29", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No30_Over", GetType(Decimal))     'decimal(17,2)
        result.Columns.Add("M3_No30_Under", GetType(Decimal))    'decimal(17,2)
        result.Columns.Add("M3_No31", GetType(String))           'varchar(222)
        result.Columns.Add("M3_No32_Ari", GetType(Boolean))      'bit
        result.Columns.Add("M3_No32_Nashi", GetType(Boolean))    'bit

        'Domain Timestamp
        result.Columns.Add("RowVersion", GetType(Byte()))
        result.Columns.Add("LastUpdateUserID", GetType(String))
        result.Columns.Add("LastUpdateTime", GetType(Date))
        Return result
    End Function

    ''' <summary>
    ''' Stamps every basic info row with "20200801". From then on RequireConvert2nd returns False
    ''' and RequireConvert3rd still returns True, so only step 3 remains. userContext is not used
    ''' here.
    ''' </summary>
    Private Function ConvertDataHtsBasicInfoFrom1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        For Each targetRow As DataRow In targetTable.Rows
            SetValue(targetRow, "UpdateVersion", ConvertedVersion2nd)
        Next
        Return targetTable
    End Function

    ''' <summary>
    ''' Appends one output-info row per step 2 report class, fourteen in all, each with OutputKbn
    ''' "0" and the current user and local time. Rows are appended whatever the table already holds,
    ''' so callers gate this call: Convert2 on the table being empty, MenuConvertController on the
    ''' stamp.
    ''' </summary>
    Private Function ConvertDataHtsWordProcessorOutputInfoFrom1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        Dim reportClassNameList As New System.Collections.Generic.List(Of String)
        reportClassNameList.Add("HtsWB06x21Edit")
        reportClassNameList.Add("HtsWB08x02Edit")
        reportClassNameList.Add("HtsWB09x01Edit")
        reportClassNameList.Add("HtsWB09x02Edit")
        reportClassNameList.Add("HtsWB10x05Edit")
        reportClassNameList.Add("HtsWB13x01Edit")
        reportClassNameList.Add("HtsWB13x02Edit")
        reportClassNameList.Add("HtsWB13x03Edit")
        reportClassNameList.Add("HtsWB13x04Edit")
        reportClassNameList.Add("HtsWB13x05Edit")
        reportClassNameList.Add("HtsWB13x08Edit")
        reportClassNameList.Add("HtsWB16x09Edit")
        reportClassNameList.Add("HtsWB17x04Edit")
        reportClassNameList.Add("HtsWB17x04MaeEdit")

        ' The class names here and the report tables in ConvertDataFrom1To2 are written in the
        ' same pass, so each report table gets its output-info row together with its default page.
        For Each reportClassName As String In reportClassNameList
            Dim targetRow As DataRow = targetTable.NewRow
            ' JimushoID and NaibuID come from the current user context, so userContext.Komonsaki
            ' must be set. The rows are tied to the customer in that context, not to values read
            ' from the data.
            SetValue(targetRow, "JimushoID", userContext.JimushoID)
            SetValue(targetRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(targetRow, "ReportClassName", reportClassName)
            ' Same default as AddNewRecordWordProcessorOutputInfo uses for the step 3 report
            ' classes.
            SetValue(targetRow, "OutputKbn", "0")
            SetValue(targetRow, "LastUpdateUserID", userContext.User.UserID)
            ' Now is the local clock read once per row, so rows written in one run can carry
            ' slightly different times.
            SetValue(targetRow, "LastUpdateTime", Now)
            targetTable.Rows.Add(targetRow)
        Next
        Return targetTable
    End Function

    ''' <summary>
    ''' Appends one default page to a report table: keys from the user context, PageNumber 1, False
    ''' in each Boolean column, and the update user and time. All other columns stay DBNull.
    ''' Example: M_HtsWB08x02x2020 gets its sixteen Ari and Nashi columns set to False, while
    ''' M_HtsWB09x01x2020, which has no Boolean column, gets only the keys and update fields.
    ''' </summary>
    Private Function ConvertDataHtsWordProcessorReportFrom1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        Dim targetRow As DataRow = targetTable.NewRow
        With targetRow
            SetValue(targetRow, "JimushoID", userContext.JimushoID)
            SetValue(targetRow, "NaibuID", userContext.Komonsaki.NaibuID)
            ' Page 1 is the first and only page the new table holds after conversion.
            SetValue(targetRow, "PageNumber", 1)
            ' Boolean columns are found by DataType at run time rather than listed by name. A bit
            ' column added to a builder later therefore gets its False default without any change
            ' here.
            For Each tgtCol As DataColumn In targetTable.Columns
                If tgtCol.DataType Is GetType(Boolean) Then
                    SetValue(targetRow, tgtCol.ColumnName, False)
                End If
            Next
            SetValue(targetRow, "LastUpdateUserID", userContext.User.UserID)
            SetValue(targetRow, "LastUpdateTime", Now)
        End With
        ' Added, not accepted; ConvertDataFrom1To2 calls AcceptChanges on the whole table
        ' afterwards.
        targetTable.Rows.Add(targetRow)
        Return targetTable
    End Function

    ''' <summary>
    ''' Step 3 schema part. It copies every table into a new set, reshapes seven by name, then adds
    ''' the two new report tables and removes M_HtsC06x05x07x2020. The additions come after the copy
    ''' loop, so a source that already holds either new table makes Tables.Add throw
    ''' DuplicateNameException.
    ''' </summary>
    Private Function ReDefineTableFrom2To3(ByVal originalData As DataSet) As DataSet
        Dim result As New DataSet
        Dim targetTbl As DataTable
        For Each tbl As DataTable In originalData.Tables
            targetTbl = tbl.Copy()
            ' Each converter edits the copy in place and returns it, so the source set's tables
            ' keep their old schema.
            Select Case targetTbl.TableName
                Case "M_HtsB16x01Meisai2020"
                    targetTbl = ConvertHtsB16x01Meisai(targetTbl)
                Case "M_HtsC06x2020"
                    targetTbl = ConvertHtsC06(targetTbl)
                Case "M_HtsC06x05x2020"
                    targetTbl = ConvertHtsC06x05(targetTbl)
                Case "M_HtsC06x05x02x2020"
                    targetTbl = ConvertHtsC06x05x02(targetTbl)
                Case "M_HtsC06x05x02x03x2020"
                    targetTbl = ConvertHtsC06x05x02x03(targetTbl)
                Case "M_HtsC06x05x06x02x2020"
                    targetTbl = ConvertHtsC06x05x06x02(targetTbl)
                Case "M_HtsC06x14x2020"
                    targetTbl = ConvertHtsC06x14(targetTbl)
            End Select
            ' Names are kept, since this step stays within the 2020 layout.
            result.Tables.Add(targetTbl)
        Next
        AddTableFrom2To3(result)
        ' Removal runs after every table was copied in, so the dropped table is copied first and
        ' then discarded with its rows.
        RemoveTableFrom2To3(result)
        Return result
    End Function

    ''' <summary>
    ''' Single entry for the step 3 data part, used by MenuConvertController and Convert2.
    ''' </summary>
    Private Function ConvertFrom2To3(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet
        Return ConvertDataFrom2To3(userContext, originalData)
    End Function


    ''' <summary>
    ''' Mirrors ConvertDataFrom1To2 for step 3, but the default rows come from the shared helpers
    ''' AddNewRecordWordProcessorOutputInfo and AddNewRecordWordProcessorReport. Those helpers
    ''' change the copied table in place instead of returning it. Each copy still has AcceptChanges
    ''' called before it joins the new set.
    ''' </summary>
    Private Function ConvertDataFrom2To3(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet
        Dim result As New DataSet
        Dim targetTable As DataTable = Nothing

        For Each originalTable As DataTable In originalData.Tables
            targetTable = originalTable.Copy()
            Select Case originalTable.TableName

                Case "M_HtsBasicInfo2020"
                    targetTable = ConvertDataHtsBasicInfoFrom2To3(userContext, targetTable)
                Case "M_HtsB16x01Meisai2020"
                    ' The flag column is added by ConvertHtsB16x01Meisai in the schema part; this
                    ' step only fills it.
                    targetTable = ConvertDataHtsB16x01MeisaiFrom2To3(userContext, targetTable)
                Case "M_HtsWordProcessorOutputInfo2020"
                    ' Both class names are passed in one array, giving one output-info row for
                    ' each of the two report tables handled in the next case.
                    AddNewRecordWordProcessorOutputInfo(userContext, targetTable, {"HtsWC07x03Edit", "HtsWC20x05Edit"})
                Case "M_HtsWC07x03x2020", "M_HtsWC20x05x2020"
                    ' One default page per table. Neither step 3 table has a Boolean column, so
                    ' the row holds only the keys, PageNumber 1 and the update fields.
                    AddNewRecordWordProcessorReport(userContext, targetTable)
            End Select
            ' As in step 2, AcceptChanges leaves every row Unchanged, including the added defaults
            ' and the rewritten stamp.
            targetTable.AcceptChanges()
            result.Tables.Add(targetTable)
            targetTable = Nothing
        Next

        Return result
    End Function

    ''' <summary>
    ''' Both new tables are built through the dictionary-driven AddColumn and AddKanriColumn, not
    ''' through the hand-written Columns.Add lists used for step 2.
    ''' </summary>
    Private Sub AddTableFrom2To3(ByVal convertedData As DataSet)
        convertedData.Tables.Add(CreateTableHtsWC07x03())
        convertedData.Tables.Add(CreateTableHtsWC20x05())
    End Sub

    Private Function CreateTableHtsWC07x03() As DataTable
        ' Maps column names to the SQL type words that AddColumn translates: "varchar" and "char"
        ' to String, "datetime" to Date, "decimal" to Decimal, "int" to Integer, "bit" to Boolean.
        ' Any other word, such as "date", makes AddColumn throw ArgumentException. A repeated key
        ' makes the Dictionary initializer itself throw ArgumentException.
        Dim columnNameTypesList As New Dictionary(Of String, String) From {
            {"JimushoID", "varchar"},
            {"NaibuID", "int"},
            {"PageNumber", "int"},
            {"TodofukenName", "varchar"},
            {"No01_M1_Col1", "datetime"},
            {"No01_M1_Col2", "varchar"},
            {"No01_M1_Col3", "varchar"},
            {"No01_M1_Col4", "decimal"},
            {"No01_M2_Col1", "datetime"},
            {"No01_M2_Col2", "varchar"},
            {"No01_M2_Col3", "varchar"},
            {"No01_M2_Col4", "decimal"},
            {"No01_M3_Col1", "datetime"},
            {"No01_M3_Col2", "varchar"},
            {"No01_M3_Col3", "varchar"},
            {"No01_M3_Col4", "decimal"},
            {"No01_M4_Col1", "datetime"},
            {"No01_M4_Col2", "varchar"},
            {"No01_M4_Col3", "varchar"},
            {"No01_M4_Col4", "decimal"},
            {"No01_M5_Col1", "datetime"},
            {"No01_M5_Col2", "varchar"},
            {"No01_M5_Col3", "varchar"},
            {"No01_M5_Col4", "decimal"},
            {"No02", "decimal"},
            {"Kijun_Kbn1", "char"},
            {"Kijun_Kbn2", "char"},
            {"Col1_Tani_Over", "varchar"},
            {"Col1_Tani_Under", "varchar"},
            {"No03_Col1_Over", "decimal"},
            {"No03_Col1_Under", "decimal"},
            {"No03_Col2_Over", "decimal"},
            {"No03_Col2_Middle", "decimal"},
            {"No03_Col2_Under", "decimal"},
            {"No03_Col3", "decimal"},
            {"No03_Col4", "decimal"},
            {"No04_Col3", "decimal"},
            {"No04_Col4", "decimal"},
            {"No05_Col3", "decimal"},
            {"No05_Col4", "decimal"},
            {"No06_Col1_Over", "decimal"},
            {"No06_Col1_Under", "decimal"},
            {"No06_Col3", "decimal"},
            {"No07", "decimal"},
            {"No08", "decimal"},
            {"No09", "decimal"},
            {"No10", "decimal"},
            {"No11", "decimal"},
            {"No12", "decimal"},
            {"No13", "decimal"},
            {"No14", "decimal"},
            {"No15", "decimal"},
            {"No16", "decimal"},
            {"No17", "decimal"},
            {"No18", "decimal"},
            {"No19", "decimal"},
            {"No20", "decimal"}
        }
        ' 57 data columns are defined above, none Boolean. The table name must equal the case in
        ' ConvertDataFrom2To3 and the name Convert2 tests, or the table gets no default row and
        ' Convert2 cannot tell whether step 3 already ran.
        Dim convertedTable As New DataTable("M_HtsWC07x03x2020")
        AddColumn(convertedTable, columnNameTypesList)
        ' Appends RowVersion, LastUpdateUserID and LastUpdateTime after the data columns, matching
        ' the tail of every step 2 table.
        AddKanriColumn(convertedTable)
        Return convertedTable
    End Function


    Private Function CreateTableHtsWC20x05() As DataTable
        Dim columnNameTypesList As New Dictionary(Of String, String) From {
            {"JimushoID", "varchar"},
            {"NaibuID", "int"},
            {"PageNumber", "int"},
            {"ShichosonName", "varchar"},
            {"No01_M1_Col1", "datetime"},
            {"No01_M1_Col2", "varchar"},
            {"No01_M1_Col3", "varchar"},
            {"No01_M1_Col4", "decimal"},
            {"No01_M2_Col1", "datetime"},
            {"No01_M2_Col2", "varchar"},
            {"No01_M2_Col3", "varchar"},
            {"No01_M2_Col4", "decimal"},
            {"No01_M3_Col1", "datetime"},
            {"No01_M3_Col2", "varchar"},
            {"No01_M3_Col3", "varchar"},
            {"No01_M3_Col4", "decimal"},
            {"No01_M4_Col1", "datetime"},
            {"No01_M4_Col2", "varchar"},
            {"No01_M4_Col3", "varchar"},
            {"No01_M4_Col4", "decimal"},
            {"No01_M5_Col1", "datetime"},
            {"No01_M5_Col2", "varchar"},
            {"No01_M5_Col3", "varchar"},
            {"No01_M5_Col4", "decimal"},
            {"No02", "decimal"},
            {"No03_Col1", "decimal"},
            {"No03_Col2", "decimal"},
            {"No04_Col1", "decimal"},
            {"No05", "decimal"},
            {"No06", "decimal"},
            {"No07", "decimal"},
            {"No08", "decimal"},
            {"No09", "decimal"}
        }

        ' The name must match the case in ConvertDataFrom2To3 so that the default row lands in
        ' this table.
        Dim convertedTable As New DataTable("M_HtsWC20x05x2020")
        AddColumn(convertedTable, columnNameTypesList)
        AddKanriColumn(convertedTable)
        Return convertedTable
    End Function


#Region "Convert2->3 Logic"

    ''' <summary>
    ''' Adds one Boolean column through AddColumn and writes no value. Rows hold DBNull until
    ''' ConvertDataHtsB16x01MeisaiFrom2To3 writes False into each of them.
    ''' </summary>
    Private Function ConvertHtsB16x01Meisai(ByVal destTable As DataTable) As DataTable
        Dim columnNameTypesList As New Dictionary(Of String, String) From {
            {"SashihikiShutokuGakuKbn", "bit"}
        }
        AddColumn(destTable, columnNameTypesList)
        Return destTable
    End Function


    ''' <summary>
    ''' Drops KaiseiFusokuKojoGaku from the copy; its values are not carried into any other column.
    ''' </summary>
    Private Function ConvertHtsC06(ByVal destTable As DataTable) As DataTable
        Dim removedTargetFields As String() = New String() {
            "KaiseiFusokuKojoGaku"
        }
        Dim removedColumnCollection As New HtsConvertBase.RemovedColumnCollection
        For Each columnName As String In removedTargetFields
            removedColumnCollection.Add(columnName)
        Next
        RemoveColumns(destTable, removedColumnCollection)
        Return destTable
    End Function

    ''' <summary>
    ''' Adds two Decimal columns, left DBNull on existing rows.
    ''' </summary>
    Private Function ConvertHtsC06x05(ByVal destTable As DataTable) As DataTable
        Dim columnNameTypesList As New Dictionary(Of String, String) From {
            {"TokubetsuJigyoEkikinsannyu", "decimal"},
            {"TokubetsuJigyoSonkinsannyu", "decimal"}
        }
        AddColumn(destTable, columnNameTypesList)
        Return destTable
    End Function


    ''' <summary>
    ''' Adds one Decimal and three Integer columns, since "int" maps to Integer. No values are
    ''' written, so existing rows keep DBNull in all four.
    ''' </summary>
    Private Function ConvertHtsC06x05x02(ByVal destTable As DataTable) As DataTable
        Dim columnNameTypesList As New Dictionary(Of String, String) From {
            {"KariTotal", "decimal"},
            {"KokunaiShotokuJugyoshaSu", "int"},
            {"KokunaiShunyuJugyoshaSu", "int"},
            {"KokunaiJugyoshaSuTotal", "int"}
        }
        AddColumn(destTable, columnNameTypesList)
        Return destTable
    End Function

    ''' <summary>
    ''' Drops TokureiKaiseiFusokuGaku, using the same RemovedColumnCollection pattern as the 2019
    ''' tables.
    ''' </summary>
    Private Function ConvertHtsC06x05x02x03(ByVal destTable As DataTable) As DataTable
        Dim removedTargetFields As String() = New String() {
            "TokureiKaiseiFusokuGaku"
        }
        Dim removedColumnCollection As New HtsConvertBase.RemovedColumnCollection
        For Each columnName As String In removedTargetFields
            removedColumnCollection.Add(columnName)
        Next
        RemoveColumns(destTable, removedColumnCollection)
        Return destTable
    End Function

    ''' <summary>
    ''' Adds a Decimal amount and an Integer count, both left DBNull on existing rows.
    ''' </summary>
    Private Function ConvertHtsC06x05x06x02(ByVal destTable As DataTable) As DataTable
        Dim columnNameTypesList As New Dictionary(Of String, String) From {
            {"HikazeiShunyukazeiJigyogaku", "decimal"},
            {"HikazeiShunyukazeiJyugyoshasu", "int"}
        }
        AddColumn(destTable, columnNameTypesList)
        Return destTable
    End Function

    ''' <summary>
    ''' Adds four Decimal columns, left DBNull on existing rows.
    ''' </summary>
    Private Function ConvertHtsC06x14(ByVal destTable As DataTable) As DataTable
        Dim columnNameTypesList As New Dictionary(Of String, String) From {
            {"JigyoShunyugakuTotal", "decimal"},
            {"JigyoShunyugakuShunyuwari", "decimal"},
            {"JigyoShunyugakuZeiritsu", "decimal"},
            {"JigyoShunyugakuKijunhojin", "decimal"}
        }
        AddColumn(destTable, columnNameTypesList)
        Return destTable
    End Function


#End Region

#Region "M_HtsBasicInfo2020"

    ''' <summary>
    ''' Writes "20200901" to every row. Afterwards RequireConvert, RequireConvert2nd and
    ''' RequireConvert3rd all return False, so neither later step runs again on this data.
    ''' </summary>
    Private Function ConvertDataHtsBasicInfoFrom2To3(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        For Each targetRow As DataRow In targetTable.Rows
            SetValue(targetRow, "UpdateVersion", ConvertedVersionLatest)
        Next
        Return targetTable
    End Function


#End Region

#Region "M_HtsB16x01Meisai"

    ''' <summary>
    ''' Sets the new flag to False on every row, so no row keeps the DBNull left by
    ''' ConvertHtsB16x01Meisai. An empty table stays empty.
    ''' </summary>
    Private Function ConvertDataHtsB16x01MeisaiFrom2To3(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable
        For Each targetRow As DataRow In targetTable.Rows
            SetValue(targetRow, "SashihikiShutokuGakuKbn", False)
        Next
        Return targetTable
    End Function


#End Region

#End Region

#Region "CommonFunction"


    ''' <summary>
    ''' テーブルのコンバート情報を更新します。
    ''' </summary>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, convertKbn As Boolean, ByVal convertedData As DataSet)
        ' ベーシック情報テーブルのコンバートフラグ更新
        For Each convertedRow As DataRow In convertedData.Tables("M_HtsBasicInfo2020").Rows
            ' Every basic info row is flagged, not only the first. M_HtsBasicInfo2020 must be in
            ' the set: the name indexer returns Nothing for a missing table, and the For Each
            ' would then throw NullReferenceException. convertKbn does not affect the result.
            SetValue(convertedRow, "ConvertFlg", True)
        Next
    End Sub

    ''' <summary>
    ''' Adds each dictionary entry as a typed column by testing the type word against five fixed
    ''' strings. An unknown word throws ArgumentException naming columnNameTypeList, and any columns
    ''' added before it stay on the table. A name the table already has makes Columns.Add throw
    ''' DuplicateNameException.
    ''' </summary>
    Private Sub AddColumn(ByVal destTable As DataTable, ByVal columnNameTypeList As Dictionary(Of String, String))
        Dim columnName As String
        ' Columns are added in the dictionary's enumeration order, which becomes their order in
        ' the DataTable.
        For Each columnName In columnNameTypeList.Keys
            Dim columnType As String = columnNameTypeList.Item(columnName)
            ' "varchar" and "char" share one branch because both become String columns; the length
            ' is not kept on the DataColumn.
            If columnType = "varchar" OrElse columnType = "char" Then
                destTable.Columns.Add(columnName, GetType(String))
            ElseIf columnType = "datetime" Then
                destTable.Columns.Add(columnName, GetType(Date))
            ElseIf columnType = "decimal" Then
                destTable.Columns.Add(columnName, GetType(Decimal))
            ElseIf columnType = "int" Then
                destTable.Columns.Add(columnName, GetType(Integer))
            ElseIf columnType = "bit" Then
                destTable.Columns.Add(columnName, GetType(Boolean))
            Else
                ' Raised before anything is added for this entry, so the table keeps only the
                ' columns from earlier entries.
                Throw New ArgumentException("想定外のテーブルの型が指定されています。", "columnNameTypeList")
            End If
        Next
    End Sub


    ''' <summary>
    ''' Appends the three management columns shared by every report table: RowVersion as a byte
    ''' array, LastUpdateUserID and LastUpdateTime. Called after AddColumn so that these columns
    ''' stay last.
    ''' </summary>
    Private Sub AddKanriColumn(ByVal destTable As DataTable)
        'Domain Timestamp
        destTable.Columns.Add("RowVersion", GetType(Byte()))
        destTable.Columns.Add("LastUpdateUserID", GetType(String))
        destTable.Columns.Add("LastUpdateTime", GetType(Date))
    End Sub

    ''' <summary>
    ''' Step 3 counterpart of ConvertDataHtsWordProcessorReportFrom1To2, with the same field
    ''' choices, but it returns nothing and changes destTable in place. For both step 3 tables no
    ''' column is Boolean, so the loop sets nothing and the row carries only the keys, PageNumber 1,
    ''' user and time.
    ''' </summary>
    Private Sub AddNewRecordWordProcessorReport(ByVal userContext As UserContextData, ByVal destTable As DataTable)
        Dim destRow As DataRow = destTable.NewRow
        SetValue(destRow, "JimushoID", userContext.JimushoID)
        SetValue(destRow, "NaibuID", userContext.Komonsaki.NaibuID)
        ' Page 1 matches the single page written for each step 2 report.
        SetValue(destRow, "PageNumber", 1)
        For Each destCol As DataColumn In destTable.Columns
            If destCol.DataType Is GetType(Boolean) Then
                SetValue(destRow, destCol.ColumnName, False)
            End If
        Next
        SetValue(destRow, "LastUpdateUserID", userContext.User.UserID)
        SetValue(destRow, "LastUpdateTime", Now)
        ' The row is only added; ConvertDataFrom2To3 accepts the whole table afterwards.
        destTable.Rows.Add(destRow)
    End Sub

    ''' <summary>
    ''' Appends one row per name in editClassNameList, in list order; an empty array adds nothing.
    ''' The defaults are the same as for the step 2 output-info rows, so both steps produce rows of
    ''' identical shape.
    ''' </summary>
    Private Sub AddNewRecordWordProcessorOutputInfo(ByVal userContext As UserContextData, ByVal destTable As DataTable, ByVal editClassNameList As String())
        Dim destRow As DataRow
        For Each editClassName As String In editClassNameList
            destRow = destTable.NewRow
            SetValue(destRow, "JimushoID", userContext.JimushoID)
            SetValue(destRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(destRow, "ReportClassName", editClassName)
            SetValue(destRow, "OutputKbn", "0")                 'デフォルト区分（0:出力 1:非出力）
            SetValue(destRow, "LastUpdateUserID", userContext.User.UserID)
            SetValue(destRow, "LastUpdateTime", Now)
            ' No duplicate check is made, so a name already in the table gets a second row.
            destTable.Rows.Add(destRow)
        Next
    End Sub

#End Region

End Class
