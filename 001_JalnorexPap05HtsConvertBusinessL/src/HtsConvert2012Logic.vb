' Converts one client's tax-return data from the 2011 form layout to the 2012 layout, table by
' table, inside the caller's SQL connection and transaction. MenuConvertController decides whether
' to convert, by comparing the stored update version with ConvertedVersion and running the base
' revision check, and then calls ConvertFrom1To2. ConvertTables, AddTables and RemoveTables are
' overrides that the base class calls: they reshape each 2011 table, add new 2012 tables and drop
' retired ones. Convert2 first aligns 2012 tables through MatchTablesFrom1To2 and then runs the
' same ConvertFrom1To2 pass, which stamps the version and fills the added tables.
Imports System.Text

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

''' <summary>
''' 申告書変換業務ロジック（2011年度関連）
''' </summary>
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("1.7.1")> _
Public Class HtsConvert2012Logic
    Inherits HtsConvertBase

#Region " 変数定義 "

    ''--------------------------------------------------------------------------------
    ''定数定義
    ''--------------------------------------------------------------------------------
    Private Const ConvertedVersion As String = "20121001"
    ''' <summary>
    ''' Revision string handed to the base class IsRevisionCheck by MenuConvertController.
    ''' Conversion runs only when that check passes.
    ''' </summary>
    Private Const Revision As String = "24.1.0"

#End Region

    ''' <summary>
    ''' 変換元の年度
    ''' </summary>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            ' Source form year. ConvertTables passes it to the 2011 converter as the year to
            ' convert into, so the data is brought to 2011 shape before this class reshapes it.
            Return 2011
        End Get
    End Property

    ''' <summary>
    ''' 変換先の年度
    ''' </summary>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            ' Target form year. ConvertTablesFrom1To2 passes it to the data-access deletes so that
            ' they act on the 2012 rows.
            Return 2012
        End Get
    End Property

    ''' <summary>
    ''' 凡例メニュー変換処理を呼び出す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, _
                                           ByVal convertKbn As Boolean, _
                                           ByVal originalData As DataSet, _
                                           ByVal updateVersion As String, _
                                           ByVal connection As SqlClient.SqlConnection, _
                                           ByVal transaction As SqlClient.SqlTransaction) As DataSet

        ' Conversion runs only when both conditions at the If hold. In every other case the caller
        ' gets back the very DataSet it passed in, unchanged, and no flag is set.
        Dim convertedFlg As Boolean = False
        Dim convertedData As DataSet = New DataSet()
        ' AndAlso short-circuits, so RequireConvert is not evaluated when the revision check
        ' fails. updateVersion must not be Nothing when the check passes, because RequireConvert
        ' calls Equals on it.
        If (MyBase.IsRevisionCheck(userContext, Revision) AndAlso RequireConvert(updateVersion)) Then

            ' Goes straight to ConvertFrom1To2 without MatchTablesFrom1To2. The incoming data must
            ' therefore already hold the 2012 tables that ConvertTablesFrom1To2 and
            ' AddTablesFrom1To2 look up, such as the Fukko tables and the C06x04x04 and C09x02
            ' tables.
            convertedData = ConvertFrom1To2(userContext, convertKbn, originalData, connection, transaction)
            convertedFlg = True
        Else

            ' Returning the same instance rather than a copy means later edits by the caller touch
            ' the original data.
            convertedData = originalData
            convertedFlg = False
        End If

        If convertedFlg = True Then
            ' Marks the converted result by setting ConvertFlg on every M_HtsBasicInfo2012 row.
            ' The change is made only in memory on the returned DataSet, so persisting it is left
            ' to the caller.
            UpdateConvertFlg(userContext, convertKbn, convertedData, connection, transaction)
        End If

        Return convertedData

    End Function

    ''' <summary>
    ''' 変換の必要があるかを取得します
    ''' </summary>
    ''' <param name="updateVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean

        ' Any value other than ConvertedVersion, including an empty string, counts as needing
        ' conversion. Comparison is ordinal and case-sensitive through String.Equals.
        Return (Not updateVersion.Equals(ConvertedVersion))
    End Function

    ''' <summary>
    ''' 申告書変換テーブルの変換処理
    ''' </summary>
    ''' <param name="userContext">セッション情報</param>
    ''' <param name="convertedData">変換後データセット</param>
    ''' <param name="originalData">変換前データセット</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal convertedData As DataSet, _
                                          ByVal originalData As DataSet, _
                                          ByVal connection As System.Data.SqlClient.SqlConnection, _
                                          ByVal transaction As System.Data.SqlClient.SqlTransaction)

        ' Reads the first row of M_HtsBasicInfo2011, so that table must hold at least one row.
        ' When its UpdateVersion differs from this fixed version string, the data has not reached
        ' the final 2011 layout, and the 2011 converter is run first.
        If Not NStr(originalData.Tables("M_HtsBasicInfo2011").Rows(0).Item("UpdateVersion")).Equals("20120320") Then

            Dim convert2011Logic As HtsConvert2011Logic = New HtsConvert2011Logic()
            ' Replaces originalData with the 2011 converter's result. Every later lookup in this
            ' method, including the condition tables copied below, then reads the brought-forward
            ' 2011 data and not the caller's data.
            originalData = convert2011Logic.Convert(userContext, originalData, convertKbn, _
                                                    connection, transaction, Me.CurrentVersion)
        End If

        ' Holds independent copies of the tables whose values drive the conditional conversions.
        ' Several 2011 tables lose columns during the loop below, for example the OtherSaisei
        ' columns of M_HtsB07x02x2011, while ConvertHtsB07x03 still needs the pre-conversion
        ' values.
        Dim convertConditionData As DataSet = New DataSet()
        Dim htsdb As HtsConvertDac = New HtsConvertDac()

        '中小企業区分取得
        Dim komonsakiInfoDataSet As DataSet = _
                htsdb.GetKomonsakiInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, _
                                        Nothing, _
                                        Nothing, _
                                        0 _
                                        )

        ' Copy() detaches each table from its source DataSet. A DataTable cannot belong to two
        ' DataSets, and Merge then adds it under the same name so that later code can look it up
        ' by that name.
        convertConditionData.Merge(originalData.Tables("M_HtsBasicInfo2011").Copy())
        convertConditionData.Merge(originalData.Tables("M_HtsB07x01Meisai2011").Copy())
        convertConditionData.Merge(originalData.Tables("M_HtsB07x02x2011").Copy())
        ' The client information comes from the database and not from the supplied DataSet. Later
        ' code reads its first row directly, so GetKomonsakiInfo must return at least one row for
        ' this client.
        convertConditionData.Merge(komonsakiInfoDataSet.Tables("M_CmmKomonsakiInfo").Copy())

        '◆20120912
        '-----------------------------------------------------------------------------  
        '目的：解消分計算パターンの設定
        Dim selectKbn As String = "1"
        ' The defaults matter when M_HtsB07x02x2011 has no rows: selectKbn stays "1" and every
        ' amount stays zero, which the decision below turns into "0".
        Dim ToukiZei As Decimal = Decimal.Zero
        Dim SaiseiZei As Decimal = Decimal.Zero
        Dim OtherSaiseiZei As Decimal = Decimal.Zero

        ' Only the first row of M_HtsB07x02x2011 is read. Extra rows do not influence the
        ' calculation pattern.
        If (convertConditionData.Tables("M_HtsB07x02x2011").Rows.Count <> 0) Then
            selectKbn = NStr(convertConditionData.Tables("M_HtsB07x02x2011").Rows(0).Item("SelectKbn"))

            ToukiZei = NDec(convertConditionData.Tables("M_HtsB07x02x2011").Rows(0).Item _
                                    ("KoseiTokiKojoGaku"))
            SaiseiZei = NDec(convertConditionData.Tables("M_HtsB07x02x2011").Rows(0).Item _
                                    ("SaiseiTokiKojoGaku"))
            OtherSaiseiZei = NDec(convertConditionData.Tables("M_HtsB07x02x2011").Rows(0).Item _
                                    ("OtherSaiseiTokiKojoGaku"))
        End If
        Dim selectKbns As String

        ' Maps the stored selection and its matching deduction amount to the pattern used by the
        ' B07x01 conversions. Examples: SelectKbn "0" with KoseiTokiKojoGaku 300 gives "1";
        ' SelectKbn "1" with SaiseiTokiKojoGaku 0 gives "0"; SelectKbn "2" with
        ' OtherSaiseiTokiKojoGaku 500 gives "2". A zero or negative amount, or any other
        ' SelectKbn, falls to "0".
        If (selectKbn = "0" AndAlso ToukiZei > 0) Then
            selectKbns = "1"
        ElseIf (selectKbn = "1" AndAlso SaiseiZei > 0) Then
            selectKbns = "1"
        ElseIf (selectKbn = "2" AndAlso OtherSaiseiZei > 0) Then
            selectKbns = "2"
        Else
            selectKbns = "0"
        End If
        '-----------------------------------------------------------------------------
        Dim ChushoKigyoBasicHojinZeiKbn As Boolean = False
        ' Unlike ConvertHtsB12x10, this read is not guarded by a row-count check, so the client
        ' information table must contain a row here.
        ChushoKigyoBasicHojinZeiKbn = NBool(komonsakiInfoDataSet.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ChushoKigyoKbn"))

        Dim convertedTable As DataTable
        ' Iterates the possibly replaced originalData. Each table is converted into a new
        ' DataTable and added to convertedData, and the source tables themselves are left intact.
        For Each originalTable As DataTable In originalData.Tables

            convertedTable = Nothing

            ' The dispatch keys on the 2011 table name. Tables with no Case are copied as they are
            ' and only renamed below.
            Select Case originalTable.TableName

                Case "M_HtsBasicInfo2011"
                    ' Only UpdateVersion changes here, to an intermediate stamp. The final
                    ' ConvertedVersion stamp is written later by ConvertHtsBasicInfoFrom1To2
                    ' during the From1To2 pass.
                    convertedTable = ConvertHtsBasicInfo(originalTable)

                Case "M_HtsB01x01x2011"
                    convertedTable = ConvertHtsB01x01(userContext, originalTable)

                Case "M_HtsB01x02x2011"
                    convertedTable = ConvertHtsB01x02(userContext, originalTable)

                Case "M_HtsB03x01x2011"
                    ' Receives the small-business flag read from the client information. The form
                    ' flag on each row can only become True when both that flag and the row's own
                    ' flag are True.
                    convertedTable = ConvertHtsB03x01(originalTable, ChushoKigyoBasicHojinZeiKbn)

                Case "M_HtsB04x2011"
                    convertedTable = ConvertHtsB04(originalTable)

                Case "M_HtsB05x02x2011"
                    convertedTable = ConvertHtsB05x02(originalTable)

                Case "M_HtsB06x01x2011"
                    convertedTable = ConvertHtsB06x01(originalTable)

                Case "M_HtsB06x15x2011"
                    ' The 2011 B06x15 data is rebuilt into the B06x13 layout by a column-by-column
                    ' copy. The renaming block below then gives it the 2012 B06x13 table name.
                    convertedTable = ConvertHtsB06x13(originalTable)

                Case "M_HtsB06x15xMeisai2011"
                    convertedTable = ConvertHtsB06x13Meisai(originalTable)

                Case "M_HtsB06x27x2011"
                    ' B06x27 is rebuilt into the B06x20 layout, and its line numbers are
                    ' renumbered inside ConvertHtsB06x20.
                    convertedTable = ConvertHtsB06x20(originalTable)

                Case "M_HtsB06x27Meisai2011"
                    convertedTable = ConvertHtsB06x20Meisai(originalTable)

                Case "M_HtsB07x01x2011"
                    '　◆20120912
                    convertedTable = ConvertHtsB07x01(userContext, originalTable, convertConditionData, selectKbns)

                Case "M_HtsB07x01Meisai2011"
                    '　◆20120912
                    convertedTable = ConvertHtsB07x01Meisai(userContext, originalTable, selectKbns)

                Case "M_HtsB07x02x2011"
                    convertedTable = ConvertHtsB07x02(originalTable)

                Case "M_HtsB11x01x2011"
                    convertedTable = ConvertHtsB11x01(originalTable)


                Case "M_HtsB11x01Meisai2011"
                    convertedTable = ConvertHtsB11x01Meisai(originalTable)

                Case "M_HtsB11x01x02x2011"
                    convertedTable = ConvertHtsB11x01x02(originalTable)

                Case "M_HtsB11x01x02Meisai2011"
                    convertedTable = ConvertHtsB11x01x02Meisai(originalTable)

                Case "M_HtsB12x10x2011"
                    ' Needs the condition copies for the small-business flag and HojinKbn, which
                    ' decide the month-count flag it writes.
                    convertedTable = ConvertHtsB12x10(originalTable, convertConditionData)

                Case "M_HtsB14x02x2011"
                    convertedTable = ConvertHtsB14x02(originalTable)

                Case "M_HtsB16x01Meisai2011"
                    convertedTable = ConvertHtsB16x01Meisai(originalTable)

                Case "M_HtsB16x02Meisai2011"
                    convertedTable = ConvertHtsB16x02Meisai(originalTable)

                Case "M_HtsB16x04Meisai2011"
                    convertedTable = ConvertHtsB16x04Meisai(originalTable)

                Case "M_HtsChihoBasicInfo2011"
                    convertedTable = ConvertHtsChihoBasicInfo(originalTable)

                Case "M_HtsC06x02x03x2011"
                    convertedTable = ConvertHtsC06x02x03(originalTable)

                Case "M_HtsC06x02x03Meisai2011"
                    convertedTable = ConvertHtsC06x02x03Meisai(originalTable)

                Case Else
                    ' Unlisted tables carry over with identical columns and rows. M_HtsB06x26x2011
                    ' and M_HtsB12x10Meisai2011 take this path and only receive new names below.
                    convertedTable = originalTable.Copy()

            End Select

            ' The base class ReplaceVersion builds the default 2012 name from the 2011 name. It
            ' must run before the override block so that the override block has the last word.
            convertedTable.TableName = ReplaceVersion(originalTable.TableName)

            ' Forms whose number changed between years get explicit target names here. For
            ' example, M_HtsB06x15x2011 becomes M_HtsB06x13x2012 and not the default name that
            ' ReplaceVersion gives it.
            Select Case originalTable.TableName
                Case "M_HtsB06x15x2011"
                    convertedTable.TableName = "M_HtsB06x13x2012"
                Case "M_HtsB06x15xMeisai2011"
                    convertedTable.TableName = "M_HtsB06x13Meisai2012"
                Case "M_HtsB06x26x2011"
                    convertedTable.TableName = "M_HtsB06x17x2012"
                Case "M_HtsB06x27x2011"
                    convertedTable.TableName = "M_HtsB06x20x2012"
                Case "M_HtsB06x27Meisai2011"
                    convertedTable.TableName = "M_HtsB06x20Meisai2012"
                Case "M_HtsB12x10x2011"
                    convertedTable.TableName = "M_HtsB12x11x2012"
                Case "M_HtsB12x10Meisai2011"
                    convertedTable.TableName = "M_HtsB12x11Meisai2012"
            End Select

            ' Adding fails if two source tables map to the same target name, so each renamed
            ' target must be unique within convertedData.
            convertedData.Tables.Add(convertedTable)

        Next

        ' New 2012 table built entirely from the condition copies and the pattern. It is added
        ' after the loop because no 2011 table of that name exists to dispatch on.
        convertedData.Tables.Add(ConvertHtsB07x02Meisai(userContext, convertConditionData, selectKbns))
        ' New 2012 table whose rows come from the pre-conversion M_HtsB07x02x2011 copy. It still
        ' holds the OtherSaisei columns that ConvertHtsB07x02 removed from the converted table.
        convertedData.Tables.Add(ConvertHtsB07x03(userContext, convertConditionData))

    End Sub

    ''' <summary>
    ''' 申告書変換テーブルの新規追加
    ''' </summary>
    ''' <param name="userContext">セッション情報</param>
    ''' <param name="convertedData">変換後データセット</param>
    ''' <remarks></remarks>
    Protected Overrides Sub AddTables(ByVal userContext As UserContextData, _
                                       ByVal convertKbn As Boolean, _
                                       ByVal convertedData As DataSet, _
                                       ByVal connection As System.Data.SqlClient.SqlConnection, _
                                       ByVal transaction As System.Data.SqlClient.SqlTransaction)

        ' Adds the new B07x03 detail table with nine placeholder rows, MeisaiID 0 through 8, which
        ' carry only the key columns.
        convertedData.Tables.Add(ConvertHtsB07x03Meisai(userContext))
    End Sub

    ''' <summary>
    ''' 申告書変換テーブルの削除
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn"></param>
    ''' <param name="convertedData"></param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal convertedData As DataSet, _
                                          ByVal connection As System.Data.SqlClient.SqlConnection, _
                                          ByVal transaction As System.Data.SqlClient.SqlTransaction)

        ' DataTableCollection.Remove by name throws when the table is absent, so each of these
        ' unguarded tables must exist in convertedData by this point.
        convertedData.Tables.Remove("M_HtsB06x11x2012")
        convertedData.Tables.Remove("M_HtsB06x11Meisai2012")
        convertedData.Tables.Remove("M_HtsB06x14x2012")
        convertedData.Tables.Remove("M_HtsB06x14xMeisai2012")
        convertedData.Tables.Remove("M_HtsB06x21x2012")
        convertedData.Tables.Remove("M_HtsB06x21Meisai2012")
        convertedData.Tables.Remove("M_HtsB06x22x2012")
        convertedData.Tables.Remove("M_HtsB06x22Meisai2012")
        convertedData.Tables.Remove("M_HtsB06x24x2012")
        convertedData.Tables.Remove("M_HtsB06x24Meisai2012")
        convertedData.Tables.Remove("M_HtsShinsaiKampuSeikyu2012")
        convertedData.Tables.Remove("M_HtsShinsaiKurimodoshi2012")

        ' The two tree tables may be missing, so they are removed only after an existence check.
        If Not IsNothing(convertedData.Tables("M_HtsTreePageOrder2012")) Then

            convertedData.Tables.Remove("M_HtsTreePageOrder2012")
        End If

        If Not IsNothing(convertedData.Tables("M_HtsTreePageGroup2012")) Then

            convertedData.Tables.Remove("M_HtsTreePageGroup2012")
        End If

    End Sub
    ''' <summary>
    ''' 照会対応後変換処理
    ''' </summary>
    ''' <param name="userContext">セッション情報</param>
    ''' <param name="originalData">変換前データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function Convert2(ByVal userContext As UserContextData, _
                                         ByVal originalData As DataSet, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal connection As System.Data.SqlClient.SqlConnection, _
                                         ByVal transaction As System.Data.SqlClient.SqlTransaction, _
                                         ByVal oldVerUpdateFlg As Boolean _
                                         ) As DataSet

        Dim targetData As DataSet  '変換目的データセット
        ' When an old-version update is requested and the Fukko table is already present, the data
        ' is taken to be in the matched 2012 shape, and the column additions and table clones are
        ' skipped.
        If oldVerUpdateFlg AndAlso Not IsNothing(originalData.Tables("M_HtsFukkoB01x2012")) Then

            targetData = originalData
        Else
            ' Otherwise adds the new columns and the Fukko and clone tables first, because
            ' ConvertTablesFrom1To2 fills rows into them and looks them up by name.
            targetData = MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If

        ' Both branches end in the same From1To2 pass. That pass stamps ConvertedVersion and also
        ' runs database deletes in the given transaction.
        Return ConvertFrom1To2(userContext, convertKbn, targetData, connection, transaction)
    End Function

#Region " 変換処理 "
    ''--------------------------------------------------------------------------------
    ''変換処理
    ''--------------------------------------------------------------------------------
    ''' <summary>
    ''' 申告書基本情報ヘッダーを変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfo(ByVal originalTable As DataTable) _
                                         As DataTable

        Dim convertTable As DataTable
        ' Works on a copy, so the 2011 table is unchanged. Every row receives the same
        ' intermediate UpdateVersion.
        convertTable = originalTable.Copy()

        Dim convertRow As DataRow
        For Each convertRow In convertTable.Rows

            SetValue(convertRow, "UpdateVersion", "20120601")

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 決算書（貸借対照表）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01x01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) _
                                         As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        ' New columns start as DBNull on every copied row until they are set in the loop.
        convertTable.Columns.Add("SpecialKojoKasanGaku", GetType(Decimal))

        convertTable.Columns.Add("ChushoUnderDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("ChushoUnderDelLineKbnRight", GetType(Boolean))

        convertTable.Columns.Add("ChushoHojinZeiDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("ChushoHojinZeiDelLineKbnRight", GetType(Boolean))

        convertTable.Columns.Add("OtherHojinZeiDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("OtherHojinZeiDelLineKbnRight", GetType(Boolean))

        Dim convertRow As DataRow
        For Each convertRow In convertTable.Rows

            ' The lease amount is moved into the new column before LeaseModoshiZei is removed at
            ' the end. Reversing that order would lose the value.
            SetValue(convertRow, "SpecialKojoKasanGaku", convertRow.Item("LeaseModoshiZei"))

            SetValue(convertRow, "ChushoUnderDelLineKbnLeft", False)
            SetValue(convertRow, "ChushoUnderDelLineKbnRight", False)

            SetValue(convertRow, "ChushoHojinZeiDelLineKbnLeft", False)
            SetValue(convertRow, "ChushoHojinZeiDelLineKbnRight", False)

            SetValue(convertRow, "OtherHojinZeiDelLineKbnLeft", False)
            SetValue(convertRow, "OtherHojinZeiDelLineKbnRight", False)

            ' Rates are overwritten only when the client's fiscal year starts on or after the
            ' cut-off date in the literal. Earlier years keep their stored rates, for example a
            ' year starting a day before the cut-off keeps whatever ChushoUnderRate it had.
            If userContext.Komonsaki.FromJigyoNendo >= DateValue("2012/04/01") Then

                SetValue(convertRow, "ChushoUnderRate", 15D)

                SetValue(convertRow, "ChushoOverRate", 25.5D)

                SetValue(convertRow, "OtherHojinRate", 25.5D)

            End If
        Next

        Dim removedColumns As RemovedColumnCollection

        removedColumns = New RemovedColumnCollection()
        removedColumns.Add("LeaseModoshiZei")


        ' Removal comes last so that the loop above can still read LeaseModoshiZei.
        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function

    ''' <summary>
    ''' 損益計算書（貸借対照表）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB01x02(ByVal userContext As UserContextData, ByVal originalTable As DataTable) _
                                         As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        convertTable.Columns.Add("SpecialKojoKasanGaku", GetType(Decimal))


        convertTable.Columns.Add("TokureiUnder800DelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("TokureiUnder800DelLineKbnRight", GetType(Boolean))

        convertTable.Columns.Add("TokureiUnderBillionDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("TokureiUnderBillionDelLineKbnRight", GetType(Boolean))

        convertTable.Columns.Add("TokureiOverBillionDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("TokureiOverBillionDelLineKbnRight", GetType(Boolean))

        convertTable.Columns.Add("TokureigaiUnder800DelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("TokureigaiUnder800DelLineKbnRight", GetType(Boolean))

        convertTable.Columns.Add("TokureigaiOver800DelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("TokureigaiOver800DelLineKbnRight", GetType(Boolean))

        Dim convertRow As DataRow
        For Each convertRow In convertTable.Rows

            ' Same move-before-remove order as in ConvertHtsB01x01: the lease amount is saved into
            ' SpecialKojoKasanGaku before the column is dropped.
            SetValue(convertRow, "SpecialKojoKasanGaku", convertRow.Item("LeaseModoshiZei"))

            SetValue(convertRow, "TokureiUnder800DelLineKbnLeft", False)
            SetValue(convertRow, "TokureiUnder800DelLineKbnRight", False)

            SetValue(convertRow, "TokureiUnderBillionDelLineKbnLeft", False)
            SetValue(convertRow, "TokureiUnderBillionDelLineKbnRight", False)

            SetValue(convertRow, "TokureiOverBillionDelLineKbnLeft", False)
            SetValue(convertRow, "TokureiOverBillionDelLineKbnRight", False)

            SetValue(convertRow, "TokureigaiUnder800DelLineKbnLeft", False)
            SetValue(convertRow, "TokureigaiUnder800DelLineKbnRight", False)

            SetValue(convertRow, "TokureigaiOver800DelLineKbnLeft", False)
            SetValue(convertRow, "TokureigaiOver800DelLineKbnRight", False)


            ' With the fiscal year at or after the cut-off date, the five rates become 15, 19, 22,
            ' 15 and 19. Otherwise they stay as stored.
            If userContext.Komonsaki.FromJigyoNendo >= DateValue("2012/04/01") Then


                SetValue(convertRow, "TokureiUnder800Rate", 15D)

                SetValue(convertRow, "TokureiUnderBillionRate", 19D)

                SetValue(convertRow, "TokureiOverBillionRate", 22D)

                SetValue(convertRow, "TokureigaiUnder800Rate", 15D)

                SetValue(convertRow, "TokureigaiOver800Rate", 19D)

            End If

        Next

        Dim removedColumns As RemovedColumnCollection

        removedColumns = New RemovedColumnCollection()
        ' MinashiHaitoRate and MinashiHaitoPercentGaku are dropped without being copied anywhere,
        ' so their values do not survive the conversion.
        removedColumns.Add("LeaseModoshiZei")
        removedColumns.Add("MinashiHaitoRate")
        removedColumns.Add("MinashiHaitoPercentGaku")

        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function

    ''' <summary>
    ''' 法人税額計算書及び確定申告書（一般形）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable, ByVal chushokigyokbn As Boolean) _
                                             As DataTable

        Dim convertTable As DataTable
        ' Besides the flags set below, the new columns stay DBNull.
        convertTable = originalTable.Copy()

        convertTable.Columns.Add("TokiHojinZeiKbn", GetType(Boolean))
        convertTable.Columns.Add("TokiHojinZeiSoto", GetType(Decimal))
        convertTable.Columns.Add("TokiBasicHojinZeiSoto", GetType(Decimal))
        convertTable.Columns.Add("ChushoKigyoTokiBasicHojinZei", GetType(Decimal))
        convertTable.Columns.Add("ChushoKigyoTokiBasicHojinZeiKbn", GetType(Boolean))
        convertTable.Columns.Add("ChushoKigyoTokiBasicHojinZeiSoto", GetType(Decimal))

        convertTable.Columns.Add("TokiJuminZeiPrintDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("TokiJuminZeiPrintDelLineKbnRight", GetType(Boolean))

        convertTable.Columns.Add("ShotokuItenShisanJotoRiekiGaku", GetType(Decimal))

        convertTable.Columns.Add("ShotokuKessonkinTokikojoGaku", GetType(Decimal))

        Dim convertRow As DataRow
        For Each convertRow In convertTable.Rows

            SetValue(convertRow, "TokiHojinZeiKbn", False)

            ' Example: TokiBasicHojinZeiKbn True on a small-business client gives True. The same
            ' row for a client whose ChushoKigyoKbn is False gives False. A False row flag gives
            ' False whatever the client flag says.
            If NBool(convertRow.Item("TokiBasicHojinZeiKbn")) = True AndAlso _
                chushokigyokbn Then
                SetValue(convertRow, "ChushoKigyoTokiBasicHojinZeiKbn", True)
            Else
                SetValue(convertRow, "ChushoKigyoTokiBasicHojinZeiKbn", False)

            End If
        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 法人税額計算書及び確定申告書（別表四）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB04(ByVal originalTable As DataTable) _
                                             As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        ' Of these new columns only KojoShotokuZeiShagaiKingakuKbn gets a value, False. The
        ' reserve-fund amounts stay DBNull.
        convertTable.Columns.Add("KojoShotokuZeiShagaiKingakuKbn", GetType(Boolean))
        convertTable.Columns.Add("NogyoKeieiJumbiKinSonkinsannyuSogaku", GetType(Decimal))
        convertTable.Columns.Add("NogyoKeieiJumbiKinSonkinsannyuRyuho", GetType(Decimal))
        convertTable.Columns.Add("NoyochiAsshukuGakuSonkinsannyuSogaku", GetType(Decimal))
        convertTable.Columns.Add("NoyochiAsshukuGakuSonkinsannyuRyuho", GetType(Decimal))
        convertTable.Columns.Add("KukoSeibiJumbiKinSonkinsannyuSogaku", GetType(Decimal))
        convertTable.Columns.Add("KukoSeibiJumbiKinSonkinsannyuRyuho", GetType(Decimal))
        convertTable.Columns.Add("SaitoshiJumbiKinSonkinsannyuSogaku", GetType(Decimal))
        convertTable.Columns.Add("SaitoshiJumbiKinSonkinsannyuRyuho", GetType(Decimal))


        Dim convertRow As DataRow
        For Each convertRow In convertTable.Rows

            SetValue(convertRow, "KojoShotokuZeiShagaiKingakuKbn", False)

        Next

        Dim removedColumns As RemovedColumnCollection

        removedColumns = New RemovedColumnCollection()
        ' The removed columns are not mapped to any new column, so their values are discarded.
        removedColumns.Add("SashihikiTotalSogakuSotogaki")
        removedColumns.Add("ShokokumiaiRyuhoshotokuSpecialkojoSogaku")
        removedColumns.Add("ShokokumiaiRyuhoshotokuSpecialkojoShagaiKingaku")
        removedColumns.Add("ShokokumiaiShagairyushutsuEkikinsannyuSogaku")
        removedColumns.Add("ShokokumiaiShagairyushutsuEkikinsannyuShagaiKingaku")

        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function

    ''' <summary>
    ''' 法人税額計算書及び確定申告書（別表二）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB05x02(ByVal originalTable As DataTable) _
                                             As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        ' The new flag starts False on every row. No other column changes.
        convertTable.Columns.Add("HojinKakuteiToukiHasseiZeiKbn", GetType(Boolean))

        Dim convertRow As DataRow
        For Each convertRow In convertTable.Rows

            SetValue(convertRow, "HojinKakuteiToukiHasseiZeiKbn", False)

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第一表等（所得控除額の計算）(別表）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x01(ByVal originalTable As DataTable) _
                                           As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        Dim removedColumns As RemovedColumnCollection

        removedColumns = New RemovedColumnCollection()
        ' Only columns are removed. Rows and the remaining values carry over unchanged.
        removedColumns.Add("KojoShotokuTotalUchi")
        removedColumns.Add("Minashi1HojinName")
        removedColumns.Add("Minashi1KaisanDate")
        removedColumns.Add("Minashi1HaitoKin")
        removedColumns.Add("Minashi1HaitoPercentKin")
        removedColumns.Add("Minashi2HojinName")
        removedColumns.Add("Minashi2KaisanDate")
        removedColumns.Add("Minashi2HaitoKin")
        removedColumns.Add("Minashi2HaitoPercentKin")
        removedColumns.Add("Minashi2HaitoTotal")
        removedColumns.Add("Minashi2HaitoPercentTotal")


        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税 損益計算書及び明細書（３）計算 別表十五（一）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x13(ByVal originalTable As DataTable) _
                                             As DataTable

        Dim convertTable As DataTable
        ' The target schema is built fresh instead of copying the source, so any source column not
        ' copied below is left behind.
        convertTable = AddTableHtsB06x13()

        Dim originalRow As DataRow
        Dim convertRow As DataRow

        For Each originalRow In originalTable.Rows

            convertRow = convertTable.NewRow()

            ' Each value is copied by a column of the same name. A source row missing one of these
            ' columns raises an error from the DataRow indexer.
            SetValue(convertRow, "JimushoID", originalRow.Item("JimushoID"))
            SetValue(convertRow, "NaibuID", originalRow.Item("NaibuID"))
            SetValue(convertRow, "ToukiShotokuHojinZei", originalRow.Item("ToukiShotokuHojinZei"))
            SetValue(convertRow, "ToukiZeiKijunGaku", originalRow.Item("ToukiZeiKijunGaku"))
            SetValue(convertRow, "ShutokuGakuTotal", originalRow.Item("ShutokuGakuTotal"))
            SetValue(convertRow, "ShutokuKojoLimit", originalRow.Item("ShutokuKojoLimit"))
            SetValue(convertRow, "TokiZeiKojoKanoGaku", originalRow.Item("TokiZeiKojoKanoGaku"))
            SetValue(convertRow, "TokiZeiChokaKoseiGaku", originalRow.Item("TokiZeiChokaKoseiGaku"))
            SetValue(convertRow, "ShutokuToukiSpecialKojoGaku", originalRow.Item("ShutokuToukiSpecialKojoGaku"))
            SetValue(convertRow, "ZenkiToukiZeiKijunZanGaku", originalRow.Item("ZenkiToukiZeiKijunZanGaku"))
            SetValue(convertRow, "ZenkiLimitChokaGaku", originalRow.Item("ZenkiLimitChokaGaku"))
            SetValue(convertRow, "ZenkiKojoKanoGaku", originalRow.Item("ZenkiKojoKanoGaku"))
            SetValue(convertRow, "ZenkiChokaKoseiGaku", originalRow.Item("ZenkiChokaKoseiGaku"))
            SetValue(convertRow, "ZenkiToukiZeiKijunGaku", originalRow.Item("ZenkiToukiZeiKijunGaku"))
            SetValue(convertRow, "KyoikuRomuGaku", originalRow.Item("KyoikuRomuGaku"))
            SetValue(convertRow, "KyoikuKunrenGaku", originalRow.Item("KyoikuKunrenGaku"))
            SetValue(convertRow, "KyoikuKunrenRate", originalRow.Item("KyoikuKunrenRate"))
            SetValue(convertRow, "KyoikuKojoRate025Ijo", originalRow.Item("KyoikuKojoRate025Ijo"))
            SetValue(convertRow, "KyoikuKojoRate015Ijo", originalRow.Item("KyoikuKojoRate015Ijo"))
            SetValue(convertRow, "KyoikuKojoLimit", originalRow.Item("KyoikuKojoLimit"))
            SetValue(convertRow, "KyoikuZeiKijunZanGaku", originalRow.Item("KyoikuZeiKijunZanGaku"))
            SetValue(convertRow, "KyoikuKojoKanoGaku", originalRow.Item("KyoikuKojoKanoGaku"))
            SetValue(convertRow, "KyoikuChokaKoseiGaku", originalRow.Item("KyoikuChokaKoseiGaku"))
            SetValue(convertRow, "KyoikuToukiSpecialKojoGaku", originalRow.Item("KyoikuToukiSpecialKojoGaku"))
            SetValue(convertRow, "SpecialKojoGaku", originalRow.Item("SpecialKojoGaku"))
            SetValue(convertRow, "MachineGaiyo", originalRow.Item("MachineGaiyo"))
            SetValue(convertRow, "YokukiChoka1JigyoNendoFrom", originalRow.Item("YokukiChoka1JigyoNendoFrom"))
            SetValue(convertRow, "YokukiChoka1JigyoNendoTo", originalRow.Item("YokukiChoka1JigyoNendoTo"))
            SetValue(convertRow, "YokukiChoka1ZenkiKurikoshi", originalRow.Item("YokukiChoka1ZenkiKurikoshi"))
            SetValue(convertRow, "YokukiChoka1ToukiKojo", originalRow.Item("YokukiChoka1ToukiKojo"))
            SetValue(convertRow, "YokukiChoka2JigyoNendoFrom", originalRow.Item("YokukiChoka2JigyoNendoFrom"))
            SetValue(convertRow, "YokukiChoka2JigyoNendoTo", originalRow.Item("YokukiChoka2JigyoNendoTo"))
            SetValue(convertRow, "YokukiChoka2ZenkiKurikoshi", originalRow.Item("YokukiChoka2ZenkiKurikoshi"))
            SetValue(convertRow, "YokukiChoka2ToukiKojoSoto", originalRow.Item("YokukiChoka2ToukiKojoSoto"))
            SetValue(convertRow, "YokukiChoka2ToukiKojo", originalRow.Item("YokukiChoka2ToukiKojo"))
            SetValue(convertRow, "YokukiChoka2YokukiKurikoshiSoto", originalRow.Item("YokukiChoka2YokukiKurikoshiSoto"))
            SetValue(convertRow, "YokukiChoka2YokukiKurikoshi", originalRow.Item("YokukiChoka2YokukiKurikoshi"))
            SetValue(convertRow, "YokukiChokaSubTotalZenkiKurikoshi", originalRow.Item("YokukiChokaSubTotalZenkiKurikoshi"))
            SetValue(convertRow, "YokukiChokaSubTotalToukiKojo", originalRow.Item("YokukiChokaSubTotalToukiKojo"))
            SetValue(convertRow, "YokukiChokaSubTotalYokukiKurikoshi", originalRow.Item("YokukiChokaSubTotalYokukiKurikoshi"))
            SetValue(convertRow, "YokukiChokaToukiShutokuZenkiKurikoshi", originalRow.Item("YokukiChokaToukiShutokuZenkiKurikoshi"))
            SetValue(convertRow, "YokukiChokaToukiShutokuToukiKojo", originalRow.Item("YokukiChokaToukiShutokuToukiKojo"))
            SetValue(convertRow, "YokukiChokaToukiShutokuYokukiKurikoshiSoto", originalRow.Item("YokukiChokaToukiShutokuYokukiKurikoshiSoto"))
            SetValue(convertRow, "YokukiChokaToukiShutokuYokukiKurikoshi", originalRow.Item("YokukiChokaToukiShutokuYokukiKurikoshi"))
            SetValue(convertRow, "YokukiChokaTotalYokukiKurikoshi", originalRow.Item("YokukiChokaTotalYokukiKurikoshi"))
            SetValue(convertRow, "YokukiChokaLease1JigyoNendoFrom", originalRow.Item("YokukiChokaLease1JigyoNendoFrom"))
            SetValue(convertRow, "YokukiChokaLease1JigyoNendoTo", originalRow.Item("YokukiChokaLease1JigyoNendoTo"))
            SetValue(convertRow, "YokukiChokaLease2JigyoNendoFrom", originalRow.Item("YokukiChokaLease2JigyoNendoFrom"))
            SetValue(convertRow, "YokukiChokaLease2JigyoNendoTo", originalRow.Item("YokukiChokaLease2JigyoNendoTo"))
            SetValue(convertRow, "YokukiChokaTotal1JigyoNendoFrom", originalRow.Item("YokukiChokaTotal1JigyoNendoFrom"))
            SetValue(convertRow, "YokukiChokaTotal1JigyoNendoTo", originalRow.Item("YokukiChokaTotal1JigyoNendoTo"))
            SetValue(convertRow, "YokukiChokaTotal2JigyoNendoFrom", originalRow.Item("YokukiChokaTotal2JigyoNendoFrom"))
            SetValue(convertRow, "YokukiChokaTotal2JigyoNendoTo", originalRow.Item("YokukiChokaTotal2JigyoNendoTo"))
            ' RowVersion and the audit columns are copied as well, so the rebuilt rows keep the
            ' source concurrency and update values.
            SetValue(convertRow, "RowVersion", originalRow.Item("RowVersion"))
            SetValue(convertRow, "LastUpdateUserID", originalRow.Item("LastUpdateUserID"))
            SetValue(convertRow, "LastUpdateTime", originalRow.Item("LastUpdateTime"))

            convertTable.Rows.Add(convertRow)

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税 損益計算書及び明細書（３）計算 別表十五（二）（本表の各欄に係る内訳）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x13Meisai(ByVal originalTable As DataTable) _
                                             As DataTable

        Dim convertTable As DataTable
        ' Fresh schema. Only the listed columns are carried, and the new GaitoGoKbn column is
        ' filled below.
        convertTable = AddTableHtsB06x13Meisai()

        Dim originalRow As DataRow
        Dim convertRow As DataRow

        For Each originalRow In originalTable.Rows

            convertRow = convertTable.NewRow()
            SetValue(convertRow, "JimushoID", originalRow.Item("JimushoID"))
            SetValue(convertRow, "NaibuID", originalRow.Item("NaibuID"))
            SetValue(convertRow, "MeisaiID", originalRow.Item("MeisaiID"))

            ' GaitoGoKbn is new in this layout and gets "0" on every migrated row. RowVersion and
            ' the audit columns are not copied for this table.
            SetValue(convertRow, "GaitoGoKbn", "0")
            SetValue(convertRow, "GaitoGo", originalRow.Item("GaitoGo"))
            SetValue(convertRow, "JigyoShumoku", originalRow.Item("JigyoShumoku"))
            SetValue(convertRow, "ShisanShurui", originalRow.Item("ShisanShurui"))
            SetValue(convertRow, "SetubiName", originalRow.Item("SetubiName"))
            SetValue(convertRow, "ShutokuDate", originalRow.Item("ShutokuDate"))
            SetValue(convertRow, "JigyoDate", originalRow.Item("JigyoDate"))
            SetValue(convertRow, "ShutokuGaku", originalRow.Item("ShutokuGaku"))
            SetValue(convertRow, "AsshukuHikiateKin", originalRow.Item("AsshukuHikiateKin"))
            SetValue(convertRow, "KaiteiShutokuGakuKbn", originalRow.Item("KaiteiShutokuGakuKbn"))
            SetValue(convertRow, "KaiteiShutokuGaku", originalRow.Item("KaiteiShutokuGaku"))

            convertTable.Rows.Add(convertRow)

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税 損益計算書及び明細書（１７）　所得金額又は退職所得金額及び法人税額の計算に関する明細書 別表十七六九（五）（２）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x20(ByVal originalTable As DataTable) _
                                          As DataTable

        Dim convertTable As DataTable
        ' Fresh schema, because the line numbers shift between years and a plain copy would leave
        ' values under the wrong names.
        convertTable = AddTableHtsB06x20()

        Dim originalRow As DataRow
        Dim convertRow As DataRow

        For Each originalRow In originalTable.Rows

            convertRow = convertTable.NewRow()
            SetValue(convertRow, "JimushoID", originalRow.Item("JimushoID"))
            SetValue(convertRow, "NaibuID", originalRow.Item("NaibuID"))
            SetValue(convertRow, "TokiHojinzeigaku", originalRow.Item("TokiHojinzeigaku"))
            SetValue(convertRow, "Dai1goChokaKoseigakuSogakuToki", originalRow.Item("Dai1goChokaKoseigakuSogakuToki"))
            SetValue(convertRow, "Dai1goChokaKoseigakuTokuToki", originalRow.Item("Dai1goChokaKoseigakuTokuToki"))
            SetValue(convertRow, "Dai2goChokaKoseigakuToki", originalRow.Item("Dai2goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai3goChokaKoseigakuToki", originalRow.Item("Dai3goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai4goKojoKanogakuToki", originalRow.Item("Dai5goKojoKanogakuToki"))
            SetValue(convertRow, "Dai4goChokaKoseigakuToki", originalRow.Item("Dai5goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai5goChokaKoseigakuToki", originalRow.Item("Dai6goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai6goKojoKanogakuToki", originalRow.Item("Dai8goKojoKanogakuToki"))
            SetValue(convertRow, "Dai6goChokaKoseigakuToki", originalRow.Item("Dai8goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai7goKojoKanogakuToki", originalRow.Item("Dai10goKojoKanogakuToki"))
            SetValue(convertRow, "Dai7goChokaKoseigakuToki", originalRow.Item("Dai10goChokaKoseigakuToki"))
            SetValue(convertRow, "Dai8goChokaKoseigakuToki", originalRow.Item("Dai11goChokaKoseigakuToki"))
            SetValue(convertRow, "Before24Dai7goKojoKanogakuToki", originalRow.Item("Dai9goKojoKanogakuToki"))
            SetValue(convertRow, "Before24Dai7goChokaKoseigakuToki", originalRow.Item("Dai9goChokaKoseigakuToki"))
            SetValue(convertRow, "Before23Dai4goKojoKanogakuToki", originalRow.Item("Dai4goKojoKanogakuToki"))
            SetValue(convertRow, "Before23Dai4goChokaKoseigakuToki", originalRow.Item("Dai4goChokaKoseigakuToki"))
            SetValue(convertRow, "Before23Dai7goChokaKoseigakuToki1", originalRow.Item("Dai7goChokaKoseigakuToki1"))
            SetValue(convertRow, "Before23Dai7goChokaKoseigakuToki2", originalRow.Item("Dai7goChokaKoseigakuToki2"))
            SetValue(convertRow, "Shinsai17Jo2Dai2or3KoKojoKanogakuToki", originalRow.Item("Shinsai17Jo2Dai2or3KoKojoKanogakuToki"))
            SetValue(convertRow, "Shinsai17Jo2Dai2or3KoChokaKoseigakuToki", originalRow.Item("Shinsai17Jo2Dai2or3KoChokaKoseigakuToki"))
            SetValue(convertRow, "Shinsai17Jo3Dai1KoKojoKanogakuToki", originalRow.Item("Shinsai17Jo3Dai1KoKojoKanogakuToki"))
            SetValue(convertRow, "Shinsai17Jo3Dai1KoChokaKoseigakuToki", originalRow.Item("Shinsai17Jo3Dai1KoChokaKoseigakuToki"))


            convertTable.Rows.Add(convertRow)

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税 損益計算書及び明細書（１７）　所得金額又は退職所得金額及び法人税額の計算に関する明細書 別表十七六九（五）（２）（控除額の計算の基となった住宅取得等資金の明細）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x20Meisai(ByVal originalTable As DataTable) _
                                             As DataTable

        Dim convertTable As DataTable
        ' Copy keeps all columns. Only MeisaiKbn codes change and rows coded "19" are dropped.
        convertTable = originalTable.Copy()

        Dim convertRow As DataRow

        ' Walking backward keeps RemoveAt from shifting rows that have not yet been visited.
        For i As Integer = convertTable.Rows.Count - 1 To 0 Step -1

            convertRow = convertTable.Rows.Item(i)

            ' Each row is tested once against its original code, so the remaps do not chain. A row
            ' coded "05" becomes "04" and is not turned into "24" on the same pass, while a row
            ' that started as "04" becomes "24".
            Select Case NStr(convertRow.Item("MeisaiKbn"))

                Case "04"
                    SetValue(convertRow, "MeisaiKbn", "24")

                Case "05"
                    SetValue(convertRow, "MeisaiKbn", "04")

                Case "06"
                    SetValue(convertRow, "MeisaiKbn", "05")

                Case "07"
                    SetValue(convertRow, "MeisaiKbn", "27")

                Case "08"
                    SetValue(convertRow, "MeisaiKbn", "06")

                Case "09"
                    SetValue(convertRow, "MeisaiKbn", "17")

                Case "10"
                    SetValue(convertRow, "MeisaiKbn", "07")

                Case "19"
                    ' Rows coded "19" have no place in the 2012 detail and are deleted. Codes not
                    ' listed, such as "01", pass through unchanged.
                    convertTable.Rows.RemoveAt(i)
            End Select

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第二表等（所得金額の計算）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB07x01(ByVal userContext As UserContextData, _
                                      ByVal originalTable As DataTable, _
                                      ByVal convertConditionData As DataSet, _
                                      ByVal kessonkinSonkinSannyuKbn As String) _
                                         As DataTable
        '　◆20120912
        '------------------------------------------------------------------------------------------------------------
        Dim shihon As Decimal
        Dim hojinKbn As String
        Dim kikanKbn As String
        '------------------------------------------------------------------------------------------------------------
        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        Dim removedColumns As RemovedColumnCollection
        ' Capital defaults to zero when no client row is present, which rules out the capital
        ' branch of the limit-ratio rule below.
        shihon = 0D
        If 0 <> convertConditionData.Tables("M_CmmKomonsakiInfo").Rows.Count Then
            shihon = NDec(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("Shihonkin"))
        End If

        ' The two class strings stay Nothing when M_HtsBasicInfo2011 has no rows. The branches
        ' below call Equals on them only for fiscal years on or after the cut-off.
        hojinKbn = Nothing
        kikanKbn = Nothing
        '------------------------------------------------------------------------------------------------------------
        '　◆20120912
        If 0 <> convertConditionData.Tables("M_HtsBasicInfo2011").Rows.Count Then
            hojinKbn = NStr(convertConditionData.Tables("M_HtsBasicInfo2011").Rows(0).Item("HojinKbn"))
            kikanKbn = NStr(convertConditionData.Tables("M_HtsBasicInfo2011").Rows(0).Item("HiChushoHojinKbn"))
        End If
        Dim ShotokuKojoGendoWariaiKbn As String = Nothing
        ' Fiscal years starting before the cut-off date always get "0".
        If userContext.Komonsaki.FromJigyoNendo < DateValue("2012/04/01") Then
            ShotokuKojoGendoWariaiKbn = "0"
        Else
            '「ShotokuKojoGendoWariaiKbn」（途中追加）
            If shihon > 100000000 AndAlso _
                (hojinKbn.Equals("0") OrElse hojinKbn.Equals("4")) Then
                ' Capital above 100,000,000 with HojinKbn "0" or "4" gives "1". Example: capital
                ' 150,000,000 with HojinKbn "0" gives "1", while exactly 100,000,000 does not,
                ' because the test is strictly greater.
                ShotokuKojoGendoWariaiKbn = "1"

            ElseIf kikanKbn.Equals("1") Then
                ' Otherwise HiChushoHojinKbn "1" also gives "1". Example: capital 50,000,000 with
                ' that class "1" gives "1", and with "0" it gives "0".
                ShotokuKojoGendoWariaiKbn = "1"

            Else
                ShotokuKojoGendoWariaiKbn = "0"
            End If
        End If

        ' Of the new columns, three are filled in the loop. The amount and total columns stay
        ' DBNull.
        convertTable.Columns.Add("KessonkinSonkinSannyuKbn", GetType(String))
        convertTable.Columns.Add("KojoMaeShotokuKingaku", GetType(Decimal))
        convertTable.Columns.Add("KojoMaeShotokuKingakuKbn", GetType(Boolean))
        convertTable.Columns.Add("ShotokuKojoGendoGaku", GetType(Decimal))
        convertTable.Columns.Add("ShotokuKojoGendoWariaiKbn", GetType(String))
        convertTable.Columns.Add("HasseiKakudaiBoshiTanaoroshiGaku", GetType(Decimal))
        convertTable.Columns.Add("HasseiKakudaiBoshiKoteiGaku", GetType(Decimal))
        convertTable.Columns.Add("HasseiKakudaiBoshiTotal", GetType(Decimal))


        For Each convertRow As DataRow In convertTable.Rows
            ' Each row stores the pattern that ConvertTables computed from the B07x02 selection,
            ' with "0", "1" or "2" as possible values.
            SetValue(convertRow, "KessonkinSonkinSannyuKbn", kessonkinSonkinSannyuKbn)
            SetValue(convertRow, "KojoMaeShotokuKingakuKbn", False)
            '　◆20120912
            SetValue(convertRow, "ShotokuKojoGendoWariaiKbn", ShotokuKojoGendoWariaiKbn)
        Next

        ' The disaster-loss columns are dropped without being copied here, so their values do not
        ' reach the 2012 table.
        removedColumns = New RemovedColumnCollection()
        removedColumns.Add("TokiSaigaiKurimodoshiGaku")
        removedColumns.Add("TokiSaigaiKurimodoshiGakuKbn")
        removedColumns.Add("MesshitsuTanaoroshiGakuSoto")
        removedColumns.Add("MesshitsuKoteiGakuSoto")
        removedColumns.Add("MesshitsuTotalSoto")
        removedColumns.Add("KaifukuTanaoroshiGakuSoto")
        removedColumns.Add("KaifukuKoteiGakuSoto")
        removedColumns.Add("KaifukuTotalSoto")
        removedColumns.Add("SaigaiSonshitsuSubTotalTanaoroshiGakuSoto")
        removedColumns.Add("SaigaiSonshitsuSubTotalKoteiGakuSoto")
        removedColumns.Add("SaigaiSonshitsuSoTotalSoto")
        removedColumns.Add("SaigaiSonshitsuSoTotalSotoKbn")
        removedColumns.Add("HokenTanaoroshiGakuSoto")
        removedColumns.Add("HokenKoteiGakuSoto")
        removedColumns.Add("HokenTotalSoto")
        removedColumns.Add("SashihikiTanaoroshiGakuSoto")
        removedColumns.Add("SashihikiKoteiGakuSoto")
        removedColumns.Add("SashihikiTotalSoto")
        removedColumns.Add("SashihikiTotalSotoKbn")
        removedColumns.Add("KurikoshiKojoSonshitsuTotalSoto")

        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第二表等（当期損金の額の計算に関する明細）を変換する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB07x01Meisai(ByVal userContext As UserContextData, _
                                            ByVal originalTable As DataTable, _
                                            ByVal kessonkinSonkinSannyuKbn As String) _
                                             As DataTable

        Dim convertTable As DataTable
        ' Copy first, so the appended rows land after every original row in the row collection.
        convertTable = originalTable.Copy()

        convertTable.Columns.Add("AoiroSaigaiKojoMisaiAoiroKbn", GetType(Boolean))
        convertTable.Columns.Add("AoiroSaigaiKojoMisaiSaigaiKbn", GetType(Boolean))

        Dim convertRow As DataRow
        Dim originalRow As DataRow

        ' Integer elements are converted to strings by the loop variable. Two placeholder rows
        ' with MeisaiID 7 and 8 are appended and carry only the key columns.
        For Each meisaiID As String In New Integer() {7, 8}

            convertRow = convertTable.NewRow()
            SetValue(convertRow, "JimushoID", userContext.JimushoID)
            SetValue(convertRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(convertRow, "MeisaiID", meisaiID)

            convertTable.Rows.Add(convertRow)

        Next

        Dim convertRows() As DataRow = convertTable.Select(Nothing, "JimushoID, NaibuID, MeisaiID")
        Dim originalRows() As DataRow = convertTable.Select(Nothing, "JimushoID, NaibuID, MeisaiID")

        Dim meisaiIDi As Integer
        ' Rows are addressed by position in insertion order, not by MeisaiID. The positions are
        ' the copied original rows first and then the two appended rows.
        For meisaiIDi = 0 To convertTable.Rows.Count - 1

            convertRow = convertTable.Rows(meisaiIDi)

            Select Case meisaiIDi
                ' Positions 1 and 2 lose their period and loss amounts. The three KojoMisai
                ' amounts are cleared too when the pattern is "0" or "2".
                Case 1, 2

                    SetValue(convertRow, "JigyoNendoDateFrom", DBNull.Value)
                    SetValue(convertRow, "JigyoNendoDateTo", DBNull.Value)
                    SetValue(convertRow, "AoiroSaigaiKessonAoiro", DBNull.Value)
                    SetValue(convertRow, "AoiroSaigaiKessonSaigai", DBNull.Value)

                    ' With pattern "1" the KojoMisai amounts are kept. ConvertHtsB07x02Meisai
                    ' reads the pre-conversion copy of the same totals into the new table in that
                    ' case.
                    If (kessonkinSonkinSannyuKbn = "0" OrElse kessonkinSonkinSannyuKbn = "2") Then
                        SetValue(convertRow, "AoiroSaigaiKojoMisaiAoiro", DBNull.Value)
                        SetValue(convertRow, "AoiroSaigaiKojoMisaiSaigai", DBNull.Value)
                        SetValue(convertRow, "AoiroSaigaiKojoMisaiTotal", DBNull.Value)
                    End If

                Case 3, 4, 5, 6, 7, 8

                    ' Positions 3 to 8 take the values of the original row two places earlier.
                    ' Example: position 5 receives original row 3. Position 0 and positions from 9
                    ' on keep their own values.
                    originalRow = originalTable.Rows(meisaiIDi - 2)

                    SetValue(convertRow, "JigyoNendoDateFrom", originalRow.Item("JigyoNendoDateFrom"))
                    SetValue(convertRow, "JigyoNendoDateTo", originalRow.Item("JigyoNendoDateTo"))
                    SetValue(convertRow, "AoiroSaigaiKessonAoiro", originalRow.Item("AoiroSaigaiKessonAoiro"))
                    SetValue(convertRow, "AoiroSaigaiKessonSaigai", originalRow.Item("AoiroSaigaiKessonSaigai"))

                    If (kessonkinSonkinSannyuKbn = "0" OrElse kessonkinSonkinSannyuKbn = "2") Then
                        SetValue(convertRow, "AoiroSaigaiKojoMisaiAoiro", originalRow.Item("AoiroSaigaiKojoMisaiAoiro"))
                        SetValue(convertRow, "AoiroSaigaiKojoMisaiSaigai", originalRow.Item("AoiroSaigaiKojoMisaiSaigai"))
                        SetValue(convertRow, "AoiroSaigaiKojoMisaiTotal", originalRow.Item("AoiroSaigaiKojoMisaiTotal"))
                    End If

            End Select
            ' Both new flags are set False on every row in the table, whatever its position.
            SetValue(convertRow, "AoiroSaigaiKojoMisaiAoiroKbn", False)
            SetValue(convertRow, "AoiroSaigaiKojoMisaiSaigaiKbn", False)

        Next
        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第三表(一)（所得金額又は退職所得金額の内訳書）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB07x02(ByVal originalTable As DataTable) _
                                             As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        convertTable.Columns.Add("KoseiKessonJogaiGaku", GetType(Decimal))
        convertTable.Columns.Add("SaiseiShotokuSashihikiTotalKbn", GetType(Boolean))
        convertTable.Columns.Add("SaiseiKessonJogaiGaku", GetType(Decimal))
        convertTable.Columns.Add("ChoseimaeKojoMisaiKessonGakuTotal", GetType(Decimal))
        convertTable.Columns.Add("KessonJogaiGakuTotal", GetType(Decimal))
        convertTable.Columns.Add("SashihikiKojoMisaiKessonGakuTotal", GetType(Decimal))


        For Each convertRow As DataRow In convertTable.Rows
            ' A selection of "2" is folded into "1". Any other value is written back as it was.
            If NStr(convertRow.Item("SelectKbn")).Equals("2") Then
                SetValue(convertRow, "SelectKbn", "1")
            Else
                SetValue(convertRow, "SelectKbn", convertRow.Item("SelectKbn"))
            End If
            ' The OtherSaisei columns are removed below. Their values still reach ConvertHtsB07x03
            ' through the condition copies made before the loop.
            SetValue(convertRow, "SaiseiShotokuSashihikiTotalKbn", False)
        Next


        Dim removedColumns As RemovedColumnCollection

        ' None of these columns is mapped within this table, so a maintainer adding a new use must
        ' read them from the condition copies instead.
        removedColumns = New RemovedColumnCollection()
        removedColumns.Add("MinjiKaisanKbn")
        removedColumns.Add("OtherSaiseiSaimuMenjoGaku")
        removedColumns.Add("OtherSaiseiShizaiTeikyoGaku")
        removedColumns.Add("OtherSaiseiShizaiTeikyoOtherGaku")
        removedColumns.Add("OtherSaiseiRiekiTotal")
        removedColumns.Add("OtherSaiseiKurikoshiKessonGaku")
        removedColumns.Add("OtherSaiseiShihonTotal")
        removedColumns.Add("OtherSaiseiKessonGaku")
        removedColumns.Add("OtherSaiseiSashihikiKessonGaku")
        removedColumns.Add("OtherSaiseiShotokuSashihikiTotal")
        removedColumns.Add("OtherSaiseiTokiKojoGaku")


        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第三表(一)に添付する書類（解消分の所得金額又は退職所得金額の内訳書）を変換する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertConditionData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB07x02Meisai(ByVal userContext As UserContextData, _
                                            ByVal convertConditionData As DataSet, _
                                            ByVal kessonkinSonkinSannyuKbn As String) _
                                             As DataTable

        Dim convertTable As DataTable
        Dim convertRow As DataRow
        ' New 2012 table. Nine rows with MeisaiID 0 through 8 are always produced, whatever the
        ' pattern.
        convertTable = AddTableHtsB07x02Meisai()

        For meisaiID = 0 To 8

            convertRow = convertTable.NewRow()

            SetValue(convertRow, "JimushoID", userContext.JimushoID)
            SetValue(convertRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(convertRow, "MeisaiID", meisaiID)

            ' Amounts are copied only for pattern "1". For "0" and "2" every row keeps only its
            ' keys.
            If (kessonkinSonkinSannyuKbn.Equals("1")) Then
                Select Case meisaiID
                    Case 0
                        ' Row 0 reads AoiroSaigaiKojoMisaiTotal from source row 0 when the source
                        ' has any rows.
                        If 0 <> convertConditionData.Tables("M_HtsB07x01Meisai2011").Rows.Count Then
                            SetValue(convertRow, "ChoseimaeKojoMisaiKessonGaku", _
                                                             NDec(convertConditionData.Tables("M_HtsB07x01Meisai2011").Rows(meisaiID)("AoiroSaigaiKojoMisaiTotal")))
                        End If
                    Case 3, 4, 5, 6, 7, 8
                        ' Rows 3 to 8 read from source row MeisaiID minus 2, guarded by the source
                        ' row count. Example: with 4 source rows, MeisaiID 5 reads row 3, while
                        ' MeisaiID 6 would need row 4 and stays empty. Rows 1 and 2 are never
                        ' filled.
                        If meisaiID - 2 < convertConditionData.Tables("M_HtsB07x01Meisai2011").Rows.Count Then
                            SetValue(convertRow, "ChoseimaeKojoMisaiKessonGaku", _
                                                             NDec(convertConditionData.Tables("M_HtsB07x01Meisai2011").Rows(meisaiID - 2)("AoiroSaigaiKojoMisaiTotal")))
                        End If
                    Case Else
                End Select
            End If

            convertTable.Rows.Add(convertRow)

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第三表(二)（所得金額又は退職所得金額の内訳書）を変換する
    ''' </summary>
    ''' <param name="convertConditionData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB07x03(ByVal userContext As UserContextData, _
                                      ByVal convertConditionData As DataSet) _
                                                                      As DataTable

        Dim convertTable As DataTable
        ' New 2012 table, with one row per row of the pre-conversion M_HtsB07x02x2011 copy. An
        ' empty source gives an empty table.
        convertTable = AddTableHtsB07x03()
        Dim convertRow As DataRow

        ' Reads the condition copy because the converted B07x02 table has already lost the
        ' OtherSaisei columns.
        For Each originalRow As DataRow In convertConditionData.Tables("M_HtsB07x02x2011").Rows

            convertRow = convertTable.NewRow()

            SetValue(convertRow, "JimushoID", userContext.JimushoID)
            SetValue(convertRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(convertRow, "MinjiKaisanKbn", originalRow.Item("MinjiKaisanKbn"))
            ' Each OtherSaisei amount moves to the column of the same meaning without the prefix.
            ' RiekiTotal, KessonGaku and the other totals are not copied and stay DBNull.
            SetValue(convertRow, "SaimuMenjoGaku", originalRow.Item("OtherSaiseiSaimuMenjoGaku"))
            SetValue(convertRow, "ShizaiTeikyoGaku", originalRow.Item("OtherSaiseiShizaiTeikyoGaku"))
            SetValue(convertRow, "ShizaiTeikyoOtherGaku", originalRow.Item("OtherSaiseiShizaiTeikyoOtherGaku"))
            SetValue(convertRow, "KurikoshiKessonGaku", originalRow.Item("OtherSaiseiKurikoshiKessonGaku"))
            SetValue(convertRow, "ShihonTotal", originalRow.Item("OtherSaiseiShihonTotal"))

            ' Both new check flags start False.
            SetValue(convertRow, "ShotokuSashihikiTotalKbn", False)
            SetValue(convertRow, "TokiKojoGakuDelLineKbn", False)

            convertTable.Rows.Add(convertRow)

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第三表(二)に添付する書類（別表九）を変換する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB07x03Meisai(ByVal userContext As UserContextData) _
                                               As DataTable

        Dim convertTable As DataTable
        ' Placeholder table. AddTables puts it into the result with nine key-only rows.
        convertTable = AddTableHtsB07x03Meisai()

        Dim convertRow As DataRow

        ' MeisaiID runs from 0 to 8 inclusive, which gives nine rows.
        For meisaiID = 0 To 8

            convertRow = convertTable.NewRow()

            SetValue(convertRow, "JimushoID", userContext.JimushoID)
            SetValue(convertRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(convertRow, "MeisaiID", meisaiID)

            convertTable.Rows.Add(convertRow)

        Next

        Return convertTable

    End Function


    ''' <summary>
    ''' 所得税申告書第十一表（所得税額の控除に関する明細書）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x01(ByVal originalTable As DataTable) _
                                             As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        ' Only the three line flags get values. KuriireKeikasochiTotal stays DBNull.
        convertTable.Columns.Add("KuriireKeikasochiTotal", GetType(Decimal))
        convertTable.Columns.Add("KuriireKeikasochiTotalDelLineKbn1", GetType(Boolean))
        convertTable.Columns.Add("KuriireKeikasochiTotalDelLineKbn2", GetType(Boolean))
        convertTable.Columns.Add("KuriireKeikasochiTotalDelLineKbn3", GetType(Boolean))


        For Each convertRow As DataRow In convertTable.Rows

            SetValue(convertRow, "KuriireKeikasochiTotalDelLineKbn1", False)
            SetValue(convertRow, "KuriireKeikasochiTotalDelLineKbn2", False)
            SetValue(convertRow, "KuriireKeikasochiTotalDelLineKbn3", False)
        Next
        Dim removedColumns As RemovedColumnCollection

        removedColumns = New RemovedColumnCollection()
        ' The removed total is not carried into any new column.
        removedColumns.Add("ZenkiKobetsuKashidaoreHikiateTotal")

        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第十一表に添付する書類（繰戻額等の明細書欄）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x01Meisai(ByVal originalTable As DataTable) _
                                               As DataTable

        Dim convertTable As DataTable
        ' Adds the transitional-measure flag, set False, and an amount column left DBNull. The old
        ' write-off reserve amount is then removed.
        convertTable = originalTable.Copy()

        convertTable.Columns.Add("KeikasochiTekiyoKbn", GetType(Boolean))
        convertTable.Columns.Add("KuriireKeikasochi", GetType(Decimal))

        For Each convertRow As DataRow In convertTable.Rows
            SetValue(convertRow, "KeikasochiTekiyoKbn", False)
        Next

        Dim removedColumns As RemovedColumnCollection

        removedColumns = New RemovedColumnCollection()
        removedColumns.Add("ZenkiKobetsuKashidaoreHikiateGaku")

        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function


    ''' <summary>
    ''' 所得税額控除所得税額等（欠損金の繰戻しによる還付請求書又は還付則求書及び計算明細書）欄を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x01x02(ByVal originalTable As DataTable) _
        As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        ' Five flags are set False. The KuriireKeikasochi and KinsenSaikenTotal amounts stay
        ' DBNull.
        convertTable.Columns.Add("KeikasochiTekiyoKbn", GetType(Boolean))
        convertTable.Columns.Add("KuriireKeikasochiPrintDelLineKbn1", GetType(Boolean))
        convertTable.Columns.Add("KuriireKeikasochiPrintDelLineKbn2", GetType(Boolean))
        convertTable.Columns.Add("KuriireKeikasochiPrintDelLineKbn3", GetType(Boolean))
        convertTable.Columns.Add("KuriireKeikasochi", GetType(Decimal))
        convertTable.Columns.Add("KaiseiTekiyoKbn", GetType(Boolean))
        convertTable.Columns.Add("KinsenSaikenTotal", GetType(Decimal))
        For Each convertRow As DataRow In convertTable.Rows

            SetValue(convertRow, "KeikasochiTekiyoKbn", False)
            SetValue(convertRow, "KuriireKeikasochiPrintDelLineKbn1", False)
            SetValue(convertRow, "KuriireKeikasochiPrintDelLineKbn2", False)
            SetValue(convertRow, "KuriireKeikasochiPrintDelLineKbn3", False)
            SetValue(convertRow, "KaiseiTekiyoKbn", False)

        Next

        Dim removedColumns As RemovedColumnCollection

        removedColumns = New RemovedColumnCollection()
        ' The three past-year bad-debt columns are dropped without mapping.
        removedColumns.Add("Before3YearsKashidaoreSonshitsuHo")
        removedColumns.Add("Before3YearsKashidaoreSonshitsuHe")
        removedColumns.Add("Before3YearsKashidaoreSonshitsuTo")
        RemoveColumns(convertTable, removedColumns)

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税額控除所得税額等欠損金の繰戻しによる還付請求書又は還付則求書及びに添付する書類（金銭債権）
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB11x01x02Meisai(ByVal originalTable As DataTable) _
        As DataTable
        Dim convertTable As DataTable
        ' Adds one amount column, DBNull on every row. No values change.
        convertTable = originalTable.Copy()
        convertTable.Columns.Add("KinsenSaikenGaku", GetType(Decimal))
        Return convertTable
    End Function

    ''' <summary>
    ''' 別表十二（十）による割増償却の計算("M_HtsB12x10x2011")を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB12x10(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) _
                                      As DataTable
        Dim convertTable As DataTable
        convertTable = originalTable.Copy()
        ' None of these new columns receives a value except the month-count flag set below.
        convertTable.Columns.Add("TokiEkikinCalcFromJigyoNendo", GetType(Date))
        convertTable.Columns.Add("TokiEkikinCalcSpecialShuzenJumbiKin", GetType(Decimal))
        convertTable.Columns.Add("TokiEkikinCalcTokiTsukisu", GetType(String))
        convertTable.Columns.Add("TokiEkikinCalcKintoTorikuzushiGaku", GetType(Decimal))
        convertTable.Columns.Add("TokiEkikinCalcDojoIgaiEkikinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("TokiEkikinCalcTokiEkikinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("YokukiEkikinCalcKishuSpecialShuzenJumbiKin", GetType(Decimal))
        convertTable.Columns.Add("YokukiEkikinCalcTokiEkikinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("YokukiEkikinCalcKimatsuSpecialShuzenJumbiKin", GetType(Decimal))
        convertTable.Columns.Add("TaishakuKeijoSpecialShuzenJumbiKin", GetType(Decimal))
        convertTable.Columns.Add("TaishakuSashihikiGaku", GetType(Decimal))
        convertTable.Columns.Add("TaishakuTokiTsumitateGaku", GetType(Decimal))
        convertTable.Columns.Add("TaishakuZenkiSpecialKojoGaku", GetType(Decimal))
        convertTable.Columns.Add("TaishakuTorikuzushiFusokuGaku", GetType(Decimal))
        convertTable.Columns.Add("TaishakuTotal", GetType(Decimal))
        convertTable.Columns.Add("TaishakuZenkimatsuSaGaku", GetType(Decimal))

        '２．ロジックを設定する

        '「中小企業区分」
        '中小企業（チェックが設定されていれば「1:中小法人」、されていなければ「0:大法人」）
        'を設定する。

        Dim chushoKigyoKbn As Boolean
        ' Without client information the small-business flag stays False, which yields "0" below.
        chushoKigyoKbn = False

        If 0 <> convertConditionData.Tables("M_CmmKomonsakiInfo").Rows.Count Then
            ''性質区分copy
            chushoKigyoKbn = NBool(convertConditionData.Tables("M_CmmKomonsakiInfo").Rows(0).Item("ChushoKigyoKbn"))
        End If

        '「HojinKbn」
        Dim HojinKbn As String
        ' Without basic info HojinKbn stays Nothing. It is read only when the client is small,
        ' because the first branch catches non-small clients.
        If 0 <> convertConditionData.Tables("M_HtsBasicInfo2011").Rows.Count Then
            HojinKbn = NStr(convertConditionData.Tables("M_HtsBasicInfo2011").Rows(0).Item("HojinKbn"))
        End If
        Dim HokokushoTsuki As String
        ' A non-small client gives "0". A small client with HojinKbn "2" gives "0". A small client
        ' with any other HojinKbn, for example "1", gives "1".
        If chushoKigyoKbn.Equals(False) Then
            HokokushoTsuki = "0"

        ElseIf HojinKbn.Equals("2") Then
            HokokushoTsuki = "0"
        Else
            HokokushoTsuki = "1"
        End If
        For Each convertRow As DataRow In convertTable.Rows
            ' The same value is written to every row, stored as a string in
            ' TokiEkikinCalcTokiTsukisu.
            SetValue(convertRow, "TokiEkikinCalcTokiTsukisu", HokokushoTsuki)
        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第十四表（二）（住宅借入金等を有する場合の所得税額の特別控除額に関する明細書（特定増改築等重 複適用の場合を含む。））を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB14x02(ByVal originalTable As DataTable) _
                                           As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        ' Only the two total flags are set False. The eight strike-line flags stay DBNull.
        convertTable.Columns.Add("OtherShotokuKariTotalKbn", GetType(Boolean))

        convertTable.Columns.Add("OtherShishutsumaeShotokuPercentGakuDelLineKbn1", GetType(Boolean))
        convertTable.Columns.Add("OtherShishutsumaeShotokuPercentGakuDelLineKbn2", GetType(Boolean))
        convertTable.Columns.Add("OtherSonkinSannyuLimitGakuDelLineKbn1", GetType(Boolean))
        convertTable.Columns.Add("OtherSonkinSannyuLimitGakuDelLineKbn2", GetType(Boolean))
        convertTable.Columns.Add("OtherShishutsumaeShotokuGakuSubDelLineKbn1", GetType(Boolean))
        convertTable.Columns.Add("OtherShishutsumaeShotokuGakuSubDelLineKbn2", GetType(Boolean))
        convertTable.Columns.Add("OtherShihonTsukiAmbunGakuSub1DelLineKbn1", GetType(Boolean))
        convertTable.Columns.Add("OtherShihonTsukiAmbunGakuSub1DelLineKbn2", GetType(Boolean))
        convertTable.Columns.Add("KoekiShotokuKariTotalKbn", GetType(Boolean))

        Dim convertRow As DataRow

        For Each convertRow In convertTable.Rows

            SetValue(convertRow, "OtherShotokuKariTotalKbn", False)

            SetValue(convertRow, "KoekiShotokuKariTotalKbn", False)

        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税 措置法第41条等関係書類　控除の対象となる繰越欠損金額の計算に関する明細書（別表七（二））を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x01Meisai(ByVal originalTable As DataTable) _
                                             As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        ' Adds one flag and sets it False on every row. Nothing else changes.
        convertTable.Columns.Add("ChoboTotalKbn", GetType(Boolean))
        Dim convertRow As DataRow

        For Each convertRow In convertTable.Rows

            SetValue(convertRow, "ChoboTotalKbn", False)
        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税 措置法第41条等関係書類　控除の対象となる基金欠損金額の計算に関する明細書（別表七（五）（二））を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x02Meisai(ByVal originalTable As DataTable) _
                                         As DataTable

        Dim convertTable As DataTable
        convertTable = originalTable.Copy()

        ' Adds one flag and sets it False on every row. Nothing else changes.
        convertTable.Columns.Add("KisoTotalKbn", GetType(Boolean))
        Dim convertRow As DataRow

        For Each convertRow In convertTable.Rows

            SetValue(convertRow, "KisoTotalKbn", False)
        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' 所得税申告書第五表（二）下欄別表十六六9(八)（四）の計算書（土地譲渡所得用）を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsB16x04Meisai(ByVal originalTable As DataTable) _
        As DataTable

        Dim convertTable As DataTable
        ''管理区分追加
        convertTable = originalTable.Copy()
        ' Adds an integer column left DBNull. Existing rows and values are unchanged.
        convertTable.Columns.Add("KubunNumberSub", GetType(Integer))
        Return convertTable
    End Function

    ''' <summary>
    ''' 地方税基本設定を変換する(5.80 既存)
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsChihoBasicInfo(ByVal originalTable As DataTable) _
                                         As DataTable
        Dim convertTable As DataTable
        Dim removedColumns As RemovedColumnCollection

        convertTable = originalTable.Copy()

        removedColumns = New RemovedColumnCollection()
        ' Drops a single column. Every row and every other value is kept.
        removedColumns.Add("KazeiStandardMinashiHaitoKojoGaku")
        RemoveColumns(convertTable, removedColumns)

        Return convertTable
    End Function

    ''' <summary>
    ''' 所得税 所得税額控除超過額(一)(二)（別表六）の明細書を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x02x03(ByVal originalTable As DataTable) _
                                           As DataTable
        Dim convertTable As DataTable
        Dim removedColumns As RemovedColumnCollection

        convertTable = originalTable.Copy()
        removedColumns = New RemovedColumnCollection()
        ' Drops two refund columns. Rows are unchanged otherwise.
        removedColumns.Add("TokiMinashiHaitoKampu")
        removedColumns.Add("TotalMinashiHaitoKampu")

        RemoveColumns(convertTable, removedColumns)
        Return convertTable
    End Function

    ''' <summary>
    ''' 所得税 所得税額控除超過額(一)(二)（別表六）の明細書を変換する
    ''' </summary>
    ''' <param name="originalTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x02x03Meisai(ByVal originalTable As DataTable) _
                                           As DataTable
        Dim convertTable As DataTable
        Dim removedColumns As RemovedColumnCollection

        convertTable = originalTable.Copy()
        removedColumns = New RemovedColumnCollection()
        ' Drops one refund column from the detail rows.
        removedColumns.Add("MinashiHaitoKampu")
        RemoveColumns(convertTable, removedColumns)
        Return convertTable
    End Function

#End Region

#Region " 新規追加テーブル定義 "

    ''' <summary>
    ''' M_HtsB06x13x2011（所得税 損益計算書及び明細書（３）計算 別表十五（一））の
    ''' 新規追加テーブルを追加する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x13() As DataTable

        ' Named with the 2011 suffix. ConvertTables renames the result to M_HtsB06x13x2012 after
        ' conversion.
        Dim createTable As DataTable = _
                New DataTable("M_HtsB06x13x2011")

        createTable.Columns.Add("JimushoID", GetType(String)) 'ID
        createTable.Columns.Add("NaibuID", GetType(Int32)) 'ID
        createTable.Columns.Add("ToukiShotokuHojinZei", GetType(Decimal))
        createTable.Columns.Add("ToukiZeiKijunGaku", GetType(Decimal))
        createTable.Columns.Add("ShutokuGakuTotal", GetType(Decimal))
        createTable.Columns.Add("ShutokuKojoLimit", GetType(Decimal))
        createTable.Columns.Add("TokiZeiKojoKanoGaku", GetType(Decimal))
        createTable.Columns.Add("TokiZeiChokaKoseiGaku", GetType(Decimal))
        createTable.Columns.Add("ShutokuToukiSpecialKojoGaku", GetType(Decimal))
        createTable.Columns.Add("ZenkiToukiZeiKijunZanGaku", GetType(Decimal))
        createTable.Columns.Add("ZenkiLimitChokaGaku", GetType(Decimal))
        createTable.Columns.Add("ZenkiKojoKanoGaku", GetType(Decimal))
        createTable.Columns.Add("ZenkiChokaKoseiGaku", GetType(Decimal))
        createTable.Columns.Add("ZenkiToukiZeiKijunGaku", GetType(Decimal))
        createTable.Columns.Add("KyoikuRomuGaku", GetType(Decimal))
        createTable.Columns.Add("KyoikuKunrenGaku", GetType(Decimal))
        createTable.Columns.Add("KyoikuKunrenRate", GetType(Decimal))
        createTable.Columns.Add("KyoikuKojoRate025Ijo", GetType(Decimal))
        createTable.Columns.Add("KyoikuKojoRate015Ijo", GetType(Decimal))
        createTable.Columns.Add("KyoikuKojoLimit", GetType(Decimal))
        createTable.Columns.Add("KyoikuZeiKijunZanGaku", GetType(Decimal))
        createTable.Columns.Add("KyoikuKojoKanoGaku", GetType(Decimal))
        createTable.Columns.Add("KyoikuChokaKoseiGaku", GetType(Decimal))
        createTable.Columns.Add("KyoikuToukiSpecialKojoGaku", GetType(Decimal))
        createTable.Columns.Add("SpecialKojoGaku", GetType(Decimal))
        createTable.Columns.Add("MachineGaiyo", GetType(String))
        createTable.Columns.Add("YokukiChoka1JigyoNendoFrom", GetType(Date))
        createTable.Columns.Add("YokukiChoka1JigyoNendoTo", GetType(Date))
        createTable.Columns.Add("YokukiChoka1ZenkiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("YokukiChoka1ToukiKojo", GetType(Decimal))
        createTable.Columns.Add("YokukiChoka2JigyoNendoFrom", GetType(Date))
        createTable.Columns.Add("YokukiChoka2JigyoNendoTo", GetType(Date))
        createTable.Columns.Add("YokukiChoka2ZenkiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("YokukiChoka2ToukiKojoSoto", GetType(Decimal))
        createTable.Columns.Add("YokukiChoka2ToukiKojo", GetType(Decimal))
        createTable.Columns.Add("YokukiChoka2YokukiKurikoshiSoto", GetType(Decimal))
        createTable.Columns.Add("YokukiChoka2YokukiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaSubTotalZenkiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaSubTotalToukiKojo", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaSubTotalYokukiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaToukiShutokuZenkiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaToukiShutokuToukiKojo", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaToukiShutokuYokukiKurikoshiSoto", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaToukiShutokuYokukiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaTotalYokukiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("YokukiChokaLease1JigyoNendoFrom", GetType(Date))
        createTable.Columns.Add("YokukiChokaLease1JigyoNendoTo", GetType(Date))
        createTable.Columns.Add("YokukiChokaLease2JigyoNendoFrom", GetType(Date))
        createTable.Columns.Add("YokukiChokaLease2JigyoNendoTo", GetType(Date))
        createTable.Columns.Add("YokukiChokaTotal1JigyoNendoFrom", GetType(Date))
        createTable.Columns.Add("YokukiChokaTotal1JigyoNendoTo", GetType(Date))
        createTable.Columns.Add("YokukiChokaTotal2JigyoNendoFrom", GetType(Date))
        createTable.Columns.Add("YokukiChokaTotal2JigyoNendoTo", GetType(Date))
        ' RowVersion is typed as a byte array so the copied source row version fits.
        createTable.Columns.Add("RowVersion", GetType(Byte()))
        createTable.Columns.Add("LastUpdateUserID", GetType(String))
        createTable.Columns.Add("LastUpdateTime", GetType(DateTime))
        Return createTable

    End Function

    ''' <summary>
    ''' M_HtsB06x13Meisai2011（所得税 損益計算書及び明細書（３）計算 別表十五（二））の
    ''' 新規追加テーブルを追加する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x13Meisai() As DataTable

        ' Named with the 2011 suffix. ConvertTables renames it to the 2012 detail name.
        Dim createTable As DataTable = _
                New DataTable("M_HtsB06x13Meisai2011")

        createTable.Columns.Add("JimushoID", GetType(String)) 'ID
        createTable.Columns.Add("NaibuID", GetType(Int32)) 'ID
        createTable.Columns.Add("MeisaiID", GetType(Int32)) 'ID
        createTable.Columns.Add("GaitoGoKbn", GetType(String))
        createTable.Columns.Add("GaitoGo", GetType(Int32))
        createTable.Columns.Add("JigyoShumoku", GetType(String))
        createTable.Columns.Add("ShisanShurui", GetType(String))
        createTable.Columns.Add("SetubiName", GetType(String))
        createTable.Columns.Add("ShutokuDate", GetType(Date))
        createTable.Columns.Add("JigyoDate", GetType(Date))
        createTable.Columns.Add("ShutokuGaku", GetType(Decimal))
        createTable.Columns.Add("AsshukuHikiateKin", GetType(Decimal))
        createTable.Columns.Add("KaiteiShutokuGakuKbn", GetType(String))
        createTable.Columns.Add("KaiteiShutokuGaku", GetType(Decimal))
        createTable.Columns.Add("RowVersion", GetType(Byte()))
        createTable.Columns.Add("LastUpdateUserID", GetType(String))
        createTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return createTable

    End Function

    ''' <summary>
    ''' M_HtsB06x20x2011（所得税 損益計算書及び明細書（１７）所得金額又は退職所得金額及び法人税額の 計算に関する明細書 別表十七六九（五）（２））の
    ''' 新規追加テーブルを追加する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB06x20() As DataTable

        ' Named with the 2011 suffix, and renamed to M_HtsB06x20x2012 by ConvertTables.
        Dim createTable As DataTable = _
                New DataTable("M_HtsB06x20x2011")

        createTable.Columns.Add("JimushoID", GetType(String)) 'ID
        createTable.Columns.Add("NaibuID", GetType(Int32)) 'ID
        ' Many of these columns, such as the Kei totals, are never filled by ConvertHtsB06x20 and
        ' stay DBNull.
        createTable.Columns.Add("TokiKojoKanogaku", GetType(Decimal))
        createTable.Columns.Add("TokiHojinzeigaku", GetType(Decimal))
        createTable.Columns.Add("TokubetsuKojogaku", GetType(Decimal))
        createTable.Columns.Add("HojinzeigakuChokagaku", GetType(Decimal))
        createTable.Columns.Add("Dai1goKojoKanogakuSogakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai1goChokaKoseigakuSogakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai1goKojoKanogakuTokuKei", GetType(Decimal))
        createTable.Columns.Add("Dai1goChokaKoseigakuTokuKei", GetType(Decimal))
        createTable.Columns.Add("Dai1goKojoKanogakuSogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai1goChokaKoseigakuSogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai1goKojoKanogakuTokuToki", GetType(Decimal))
        createTable.Columns.Add("Dai1goChokaKoseigakuTokuToki", GetType(Decimal))
        createTable.Columns.Add("Dai2goKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai2goChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai2goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai2goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai3goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai3goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai4goKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai4goChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai4goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai4goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai5goKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai5goChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai5goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai5goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai6goKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai6goChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai6goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai6goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai7goKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai7goChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Dai7goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai7goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai8goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Dai8goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Before24Dai7goKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Before24Dai7goChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Before24Dai7goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Before24Dai7goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Before23Dai4goKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Before23Dai4goChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Before23Dai4goKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Before23Dai4goChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Before23Dai7goKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Before23Dai7goChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Before23Dai7goKojoKanogakuToki1", GetType(Decimal))
        createTable.Columns.Add("Before23Dai7goChokaKoseigakuToki1", GetType(Decimal))
        createTable.Columns.Add("Before23Dai7goKojoKanogakuToki2", GetType(Decimal))
        createTable.Columns.Add("Before23Dai7goChokaKoseigakuToki2", GetType(Decimal))
        createTable.Columns.Add("Shinsai17Jo2Dai2or3KoKojoKanogakuKei", GetType(Decimal))
        createTable.Columns.Add("Shinsai17Jo2Dai2or3KoChokaKoseigakuKei", GetType(Decimal))
        createTable.Columns.Add("Shinsai17Jo2Dai2or3KoKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Shinsai17Jo2Dai2or3KoChokaKoseigakuToki", GetType(Decimal))
        createTable.Columns.Add("Shinsai17Jo3Dai1KoKojoKanogakuToki", GetType(Decimal))
        createTable.Columns.Add("Shinsai17Jo3Dai1KoChokaKoseigakuToki", GetType(Decimal))

        createTable.Columns.Add("TotalKojoKanogaku", GetType(Decimal))
        createTable.Columns.Add("TotalChokaKoseigaku", GetType(Decimal))
        createTable.Columns.Add("RowVersion", GetType(Byte()))
        createTable.Columns.Add("LastUpdateUserID", GetType(String))
        createTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return createTable

    End Function

    ''' <summary>
    ''' M_HtsB07x02Meisai2012（所得税申告書第三表(一)に添付する書類）の
    ''' 新規追加テーブルを追加する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB07x02Meisai() As DataTable

        ' Already carries the 2012 name because it is added after the rename loop.
        Dim createTable As DataTable = _
                New DataTable("M_HtsB07x02Meisai2012")

        createTable.Columns.Add("JimushoID", GetType(String)) 'ID
        createTable.Columns.Add("NaibuID", GetType(Int32)) 'ID
        createTable.Columns.Add("MeisaiID", GetType(Int32)) 'ID
        createTable.Columns.Add("JigyoNendoDateFrom", GetType(DateTime))
        createTable.Columns.Add("JigyoNendoDateTo", GetType(DateTime))
        createTable.Columns.Add("ChoseimaeKojoMisaiKessonGaku", GetType(Decimal))
        createTable.Columns.Add("KessonJogaiGaku", GetType(Decimal))
        createTable.Columns.Add("SashihikiKojoMisaiKessonGaku", GetType(Decimal))
        createTable.Columns.Add("RowVersion", GetType(Byte()))
        createTable.Columns.Add("LastUpdateUserID", GetType(String))
        createTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return createTable

    End Function

    ''' <summary>
    ''' M_HtsB07x03x2012（所得税申告書第三表(二)（所得金額又は退職所得金額の内訳書）の
    ''' 新規追加テーブルを追加する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB07x03() As DataTable

        ' Already named for 2012 because ConvertTables adds it after the rename loop.
        Dim createTable As DataTable = _
                New DataTable("M_HtsB07x03x2012")

        createTable.Columns.Add("JimushoID", GetType(String)) 'ID
        createTable.Columns.Add("NaibuID", GetType(Int32)) 'ID
        createTable.Columns.Add("MinjiKaisanKbn", GetType(String))
        createTable.Columns.Add("SaimuMenjoGaku", GetType(Decimal))
        createTable.Columns.Add("ShizaiTeikyoGaku", GetType(Decimal))
        createTable.Columns.Add("ShizaiTeikyoOtherGaku", GetType(Decimal))
        createTable.Columns.Add("RiekiTotal", GetType(Decimal))
        createTable.Columns.Add("KurikoshiKessonGaku", GetType(Decimal))
        createTable.Columns.Add("ShihonTotal", GetType(Decimal))
        createTable.Columns.Add("KessonGaku", GetType(Decimal))
        createTable.Columns.Add("SashihikiKessonGaku", GetType(Decimal))
        createTable.Columns.Add("ShotokuSashihikiTotal", GetType(Decimal))

        ' 所得の金額又は退職所得の金額の計算欄の計庁に記入した金額をチェックした場合Trueとする
        createTable.Columns.Add("ShotokuSashihikiTotalKbn", GetType(Boolean))
        createTable.Columns.Add("TokiKojoGaku", GetType(Decimal))

        ' 当期控除額の計算に関する明細の計庁に記入した金額をチェックした場合Trueとする
        createTable.Columns.Add("TokiKojoGakuDelLineKbn", GetType(Boolean))
        createTable.Columns.Add("ChoseimaeKessonYokukiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("KessonJogaiGaku", GetType(Decimal))
        createTable.Columns.Add("ChoseimaeKessonYokukiKurikoshiTotal", GetType(Decimal))
        createTable.Columns.Add("KessonJogaiGakuTotal", GetType(Decimal))
        createTable.Columns.Add("SashihikKessonYokukiKurikoshiTotal", GetType(Decimal))
        createTable.Columns.Add("RowVersion", GetType(Byte()))
        createTable.Columns.Add("LastUpdateUserID", GetType(String))
        createTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return createTable

    End Function
    ''' <summary>
    ''' M_HtsB07x03Meisai2012（所得税申告書第三表(二)に添付する書類（別表九））の
    ''' 新規追加テーブルを追加する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsB07x03Meisai() As DataTable

        ' Named for 2012. AddTables puts it into the result directly.
        Dim createTable As DataTable = _
                New DataTable("M_HtsB07x03Meisai2012")

        createTable.Columns.Add("JimushoID", GetType(String)) 'ID
        createTable.Columns.Add("NaibuID", GetType(Int32)) 'ID
        createTable.Columns.Add("MeisaiID", GetType(Int32)) 'ID
        createTable.Columns.Add("JigyoNendoDateFrom", GetType(DateTime))
        createTable.Columns.Add("JigyoNendoDateTo", GetType(DateTime))
        createTable.Columns.Add("ChoseimaeKessonYokukiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("KessonJogaiGaku", GetType(Decimal))
        createTable.Columns.Add("SashihikKessonYokukiKurikoshi", GetType(Decimal))
        createTable.Columns.Add("RowVersion", GetType(Byte()))
        createTable.Columns.Add("LastUpdateUserID", GetType(String))
        createTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return createTable

    End Function

#End Region

#Region " テーブルマッチング "

    ''' <summary>
    ''' 変換前のタイミング調整用にテーブルに項目を追加
    ''' NOTE：新規テーブル追加時は、統合用データテーブルも追加必要
    ''' </summary>
    ''' <param name="originalData">データセット</param>
    ''' <returns>整合後データセット</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal connection As System.Data.SqlClient.SqlConnection, _
                                         ByVal transaction As System.Data.SqlClient.SqlTransaction _
                                         ) As DataSet


        ' A new DataSet is built so that the caller's originalData keeps its tables and schemas.
        Dim createdData As DataSet = New DataSet()

        'テーブル追加処理

        Dim createdTable As DataTable '変換先の名前に修正するためのテーブル
        Dim originalTable As DataTable
        For Each originalTable In originalData.Tables

            createdTable = Nothing
            ' Every source table is copied first. The Select below only adds columns to the copy
            ' for the listed 2012 tables.
            createdTable = originalTable.Copy()

            ' Each AddColumn helper adds columns to the copy, and AddColumnHtsC06x05 also removes
            ' two. A table that already holds a column of the same name makes Columns.Add throw.
            Select Case createdTable.TableName

                Case "M_HtsB06x01KobetsuMeisai2012"
                    createdTable = AddColumnHtsB06x01KobetsuMeisai(createdTable)

                Case "M_HtsB06x01KambenMeisai2012"
                    createdTable = AddColumnHtsB06x01KambenMeisai(createdTable)

                Case "M_HtsB06x01OtherMeisai2012"
                    createdTable = AddColumnHtsB06x01OtherMeisai(createdTable)

                Case "M_HtsC06x05x2012"
                    createdTable = AddColumnHtsC06x05(createdTable)

                Case "M_HtsC06x05x02x2012"
                    createdTable = AddColumnHtsC06x05x02(createdTable)

                Case "M_HtsC06x09x2012"
                    createdTable = AddColumnHtsC06x09(createdTable)

                Case "M_HtsC06x09Meisai2012"
                    createdTable = AddColumnHtsC06x09Meisai(createdTable)

            End Select

            createdData.Tables.Add(createdTable)

        Next

        '2．追加処理
        'テーブルに項目を追加する。


        AddTablesFrom1To2(createdData) '新規追加テーブル

        ' The returned DataSet also holds the tables added by AddTablesFrom1To2: two empty Fukko
        ' tables and five empty schema clones.
        Return createdData

    End Function

    ''' <summary>
    ''' 変換前後のテーブルの流用処理
    ''' </summary>
    ''' <param name="userContext">セッション情報</param>
    ''' <param name="convertKbn"></param>
    ''' <param name="originalData">データセット</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <returns>整合後データセット</returns>
    ''' <remarks></remarks>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, _
                                   ByVal convertKbn As Boolean, _
                                   ByVal originalData As DataSet, _
                                   ByVal connection As System.Data.SqlClient.SqlConnection, _
                                   ByVal transaction As System.Data.SqlClient.SqlTransaction) As DataSet

        'new data set, 流用用の中間のデータセット
        Dim convertedData As DataSet = New DataSet()

        ' ConvertTablesFrom1To2 fills convertedData in place and also runs database deletes
        ' through the given connection and transaction.
        ConvertTablesFrom1To2(userContext, convertKbn, convertedData, originalData, connection, transaction)

        Return convertedData

    End Function

    ''' <summary>
    ''' 申告書変換テーブルの流用処理
    ''' </summary>
    ''' <param name="userContext">セッション情報</param>
    ''' <param name="convertedData">本来の出力データセット</param>
    ''' <param name="originalData">データセット</param>
    ''' <param name="connection"></param>
    ''' <param name="transaction"></param>
    ''' <remarks></remarks>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData, _
                                       ByVal convertKbn As Boolean, _
                                      ByVal convertedData As DataSet, _
                                      ByVal originalData As DataSet, _
                                      ByVal connection As System.Data.SqlClient.SqlConnection, _
                                      ByVal transaction As System.Data.SqlClient.SqlTransaction)

        Dim convertedTable As DataTable
        Dim originalTable As DataTable
        ' Copies every table, then applies a per-table step chosen by name. Lookups of other
        ' tables use the unconverted originalData.
        For Each originalTable In originalData.Tables

            convertedTable = Nothing
            ' Tables without a Case carry over as plain copies.
            convertedTable = originalTable.Copy()

            Select Case originalTable.TableName

                Case "M_HtsBasicInfo2012"
                    ' Writes ConvertedVersion, so RequireConvert returns False for this data
                    ' afterwards.
                    convertedTable = ConvertHtsBasicInfoFrom1To2(convertedTable)

                Case "M_HtsB06x01KambenMeisai2012"
                    convertedTable = ConvertHtsB06x01KambenMeisaiFrom1To2(convertedTable)

                Case "M_HtsB06x01OtherMeisai2012"
                    convertedTable = ConvertHtsB06x01OtherMeisaiFrom1To2(convertedTable)

                Case "M_HtsFukkoB01x2012"
                    ' Both Fukko conversions append one new row keyed to the current client,
                    ' whatever rows the table already holds.
                    convertedTable = ConvertHtsFukkoB01From1To2(userContext, convertedTable)
                Case "M_HtsFukkoB02x2012"
                    convertedTable = ConvertHtsFukkoB02From1To2(userContext, convertedTable)

                Case "M_HtsC06x02x03Meisai2012"
                    ' Matches detail rows against M_HtsB07x01Meisai2012 by fiscal period, so that
                    ' table must exist in originalData.
                    convertedTable = ConvertHtsC06x02x03MeisaiFrom1To2(convertedTable, originalData.Tables("M_HtsB07x01Meisai2012"))

                Case "M_HtsC06x05x02x2012"
                    convertedTable = ConvertHtsC06x05x02From1To2(convertedTable)

                Case "M_HtsC06x09x2012"
                    convertedTable = ConvertHtsC06x09From1To2(convertedTable)

                Case "M_HtsC06x09Meisai2012"
                    convertedTable = ConvertHtsC06x09MeisaiFrom1To2(convertedTable, originalData.Tables("M_HtsB07x01Meisai2012"))

                Case "M_HtsC09x02xNew2012"
                    ' The five clone tables are filled by importing every row of their source
                    ' tables. The sources stay in place, so each row exists under both names.
                    convertedTable = ImportRow(convertedTable, originalData.Tables("M_HtsC06x04x04x2012"))

                Case "M_HtsC09x02KobetsuMeisaiNew2012"
                    convertedTable = ImportRow(convertedTable, originalData.Tables("M_HtsC06x04x04KobetsuMeisai2012"))

                Case "M_HtsC09x02KambenMeisaiNew2012"
                    convertedTable = ImportRow(convertedTable, originalData.Tables("M_HtsC06x04x04KambenMeisai2012"))

                Case "M_HtsC09x03x2012"
                    convertedTable = ImportRow(convertedTable, originalData.Tables("M_HtsC09x02x2012"))

                Case "M_HtsC09x03Meisai2012"
                    convertedTable = ImportRow(convertedTable, originalData.Tables("M_HtsC09x02Meisai2012"))

                Case "M_HtsNoufuListMeisai2012"
                    convertedTable = ConvertHtsNoufuListMeisaiFrom1To2(userContext, convertedTable)

            End Select

            ' Adding throws if a table of the same name already exists in convertedData.
            convertedData.Tables.Add(convertedTable)

        Next

        ' The deletes run after the in-memory pass. They pass 9 and NextVersion, in line with the
        ' removal of MeisaiID 9 rows from the two detail tables above.
        Dim htsConvertDac As HtsConvertDac = New HtsConvertDac()

        ''年度の変わったテーブルに関してはすでに変換されたデータは削除する
        htsConvertDac.DeleteHtsC06x09Meisai(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                             9, connection, transaction, Me.NextVersion)

        Dim htsConvertDac1 As HtsConvertDac = New HtsConvertDac()

        ' Runs in the same transaction as the earlier delete, so a rollback by the caller undoes
        ' both.
        htsConvertDac1.DeleteHtsC06x02x03Meisai(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                9, connection, transaction, Me.NextVersion)

    End Sub

    ''' <summary>
    ''' 他行のデータテーブル追加処理
    ''' 目的：他テーブルの新規追加
    ''' </summary>
    ''' <param name="convertedData">convertedData</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub AddTablesFrom1To2(ByVal convertedData As DataSet)

        ' Both Fukko tables start empty. ConvertTablesFrom1To2 adds one row to each later.
        convertedData.Tables.Add(AddTableHtsFukkoB01())
        convertedData.Tables.Add(AddTableHtsFukkoB02())

        ' Clone copies the schema only, so each new table starts empty. The source table must
        ' exist, or the Clone call on Nothing fails.
        convertedData.Tables.Add(CloneTable(convertedData.Tables("M_HtsC06x04x04x2012"), "M_HtsC09x02xNew2012"))
        convertedData.Tables.Add(CloneTable(convertedData.Tables("M_HtsC06x04x04KobetsuMeisai2012"), "M_HtsC09x02KobetsuMeisaiNew2012"))
        convertedData.Tables.Add(CloneTable(convertedData.Tables("M_HtsC06x04x04KambenMeisai2012"), "M_HtsC09x02KambenMeisaiNew2012"))
        convertedData.Tables.Add(CloneTable(convertedData.Tables("M_HtsC09x02x2012"), "M_HtsC09x03x2012"))
        convertedData.Tables.Add(CloneTable(convertedData.Tables("M_HtsC09x02Meisai2012"), "M_HtsC09x03Meisai2012"))

    End Sub

#End Region


#Region " 変換前チェック処理 "

    ''' <summary>
    ''' 追加項目を作成して返す
    ''' </summary>
    ''' <returns> 復興連結事業年度所得に対する復興特別法人税・地方法人税申告書別表７名称変更のため下記項目を追加</returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsFukkoB01() As DataTable

        ' Schema of a new 2012 table. ConvertHtsFukkoB01From1To2 fills its flag and default
        ' columns.
        Dim createTable As DataTable = New DataTable("M_HtsFukkoB01x2012")

        createTable.Columns.Add("JimushoID", GetType(String))
        createTable.Columns.Add("NaibuID", GetType(Int32))

        createTable.Columns.Add("KeiriSekininshaName", GetType(String))
        createTable.Columns.Add("KeiriSekininshaNameKbn", GetType(Boolean))

        createTable.Columns.Add("OldNozeichiOver", GetType(String))
        createTable.Columns.Add("OldNozeichiUnder", GetType(String))
        createTable.Columns.Add("OldNozeichiKbn", GetType(Boolean))

        createTable.Columns.Add("ZeiShoriShokan", GetType(String))
        createTable.Columns.Add("ZeiShoriShokanKbn", GetType(Boolean))

        createTable.Columns.Add("ZeiShoriGyoshumoku", GetType(String))
        createTable.Columns.Add("ZeiShoriGyoshumokuKbn", GetType(Boolean))

        createTable.Columns.Add("ZeiShoriYohi", GetType(String))
        createTable.Columns.Add("ZeiShoriYohiKbn", GetType(Boolean))

        createTable.Columns.Add("ShinkokushoName", GetType(String))
        createTable.Columns.Add("ShinkokushoNameKbn", GetType(Boolean))

        createTable.Columns.Add("KazeiStandardHojinZei", GetType(Decimal))
        createTable.Columns.Add("KazeiStandardHojinZeiDelLineKbnLeft", GetType(Boolean))
        createTable.Columns.Add("KazeiStandardHojinZeiDelLineKbnRight", GetType(Boolean))
        createTable.Columns.Add("FukkoHojinZei", GetType(Decimal))
        createTable.Columns.Add("KojoZei", GetType(Decimal))
        createTable.Columns.Add("SashihikiNofuFukkoHojinZei", GetType(Decimal))
        createTable.Columns.Add("KampuKingaku", GetType(Decimal))

        createTable.Columns.Add("ShuseiKazeiStandardHojinZei", GetType(Decimal))
        createTable.Columns.Add("ShuseiKojoZei", GetType(Decimal))
        createTable.Columns.Add("ShuseiFukkoHojinZei", GetType(Decimal))
        createTable.Columns.Add("ShuseiKampuKingaku", GetType(Decimal))
        createTable.Columns.Add("ShuseiNofuFukkoHojinZei", GetType(Decimal))

        createTable.Columns.Add("KijunHojinZei", GetType(Decimal))
        createTable.Columns.Add("KijunHojinSpecialKojoGaku", GetType(Decimal))
        createTable.Columns.Add("KijunRenketsuSpecialKojoKasanGaku", GetType(Decimal))
        createTable.Columns.Add("KijunHojinzeiCalcRelult", GetType(Decimal))

        createTable.Columns.Add("KazeiStandardHojinZeiCalcResultMonth", GetType(Int32))
        createTable.Columns.Add("KazeiStandardHojinZeiCalcResult", GetType(Decimal))
        createTable.Columns.Add("KazeiStandardHojinZeiCalcResultDelLineKbnLeft", GetType(Boolean))
        createTable.Columns.Add("KazeiStandardHojinZeiCalcResultDelLineKbnRight", GetType(Boolean))
        createTable.Columns.Add("ForeignZei", GetType(Decimal))
        createTable.Columns.Add("FukkoShotokuZei", GetType(Decimal))
        createTable.Columns.Add("FukkoKojogaku", GetType(Decimal))
        createTable.Columns.Add("KojoKingaku", GetType(Decimal))
        createTable.Columns.Add("MiKojoFukkoShotokuZei", GetType(Decimal))


        createTable.Columns.Add("KampuKinyuBankName", GetType(String))
        createTable.Columns.Add("KampuKinyuBankKbn", GetType(String))
        createTable.Columns.Add("KampuKinyuShitenName", GetType(String))
        createTable.Columns.Add("KampuKinyuShitenKbn", GetType(String))
        createTable.Columns.Add("KampuKinyuYokinShurui", GetType(String))
        createTable.Columns.Add("KampuKinyuKozaNumber", GetType(String))
        createTable.Columns.Add("KampuKinyuYuchoSign", GetType(String))
        createTable.Columns.Add("KampuKinyuYuchoNumber", GetType(String))
        createTable.Columns.Add("KampuKinyuYubinName", GetType(String))

        createTable.Columns.Add("NofushoFukkoHojinNofushoNumber", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinZeimokuNumber", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinZeimushoName", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinZeimushoNameKbn", GetType(Boolean))
        createTable.Columns.Add("NofushoFukkoHojinZeimushoNumber", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinZeimushoNumberKbn", GetType(Boolean))
        createTable.Columns.Add("NofushoFukkoHojinSeiriNumber", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinSeiriNumberKbn", GetType(Boolean))
        createTable.Columns.Add("NofushoFukkoHojinZeimokuName", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinHonzeiKingaku", GetType(Decimal))
        createTable.Columns.Add("NofushoFukkoHojinHonzeiKingakuKbn", GetType(Boolean))
        createTable.Columns.Add("NofushoFukkoHojinJukazeiKingaku", GetType(Decimal))
        createTable.Columns.Add("NofushoFukkoHojinKasanzeiGaitoKbn", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinKasanzeiZeigaku", GetType(Decimal))
        createTable.Columns.Add("NofushoFukkoHojinRishigaku", GetType(Decimal))
        createTable.Columns.Add("NofushoFukkoHojinEntaigaku", GetType(Decimal))
        createTable.Columns.Add("NofushoFukkoHojinGokeigaku", GetType(Decimal))
        createTable.Columns.Add("NofushoFukkoHojinFromNoki", GetType(DateTime))
        createTable.Columns.Add("NofushoFukkoHojinToNoki", GetType(DateTime))
        createTable.Columns.Add("NofushoFukkoHojinAddress1", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinAddress2", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinAddressKbn", GetType(Boolean))
        createTable.Columns.Add("NofushoFukkoHojinTel", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinTelKbn", GetType(Boolean))
        createTable.Columns.Add("NofushoFukkoHojinName", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinNameKbn", GetType(Boolean))
        createTable.Columns.Add("NofushoFukkoHojinFurigana", GetType(String))
        createTable.Columns.Add("NofushoFukkoHojinFuriganaKbn", GetType(Boolean))
        createTable.Columns.Add("RowVersion", GetType(Byte()))
        createTable.Columns.Add("LastUpdateUserID", GetType(String))
        createTable.Columns.Add("LastUpdateTime", GetType(DateTime))
        Return createTable

    End Function

    ''' <summary>
    ''' 追加項目を作成して返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddTableHtsFukkoB02() As DataTable

        ' Schema of a new 2012 table. ConvertHtsFukkoB02From1To2 fills only its key columns.
        Dim createTable As DataTable = New DataTable("M_HtsFukkoB02x2012")

        createTable.Columns.Add("JimushoID", GetType(String))
        createTable.Columns.Add("NaibuID", GetType(Int32))

        createTable.Columns.Add("YochokinShunyuKin", GetType(Decimal))
        createTable.Columns.Add("YochokinKazeiShotokuZei", GetType(Decimal))
        createTable.Columns.Add("YochokinKojoShotokuZei", GetType(Decimal))

        createTable.Columns.Add("KoshasaiShunyuSubTotal", GetType(Decimal))
        createTable.Columns.Add("KoshasaiShunyuSoto", GetType(Decimal))
        createTable.Columns.Add("KoshasaiShunyuTotal", GetType(Decimal))

        createTable.Columns.Add("KoshasaiKazeiShotokuSubTotal", GetType(Decimal))
        createTable.Columns.Add("KoshasaiKazeiShotokuSoto", GetType(Decimal))
        createTable.Columns.Add("KoshasaiKazeiShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("KoshasaiKojoShotokuSubTotal", GetType(Decimal))
        createTable.Columns.Add("KoshasaiKojoShotokuSoto", GetType(Decimal))
        createTable.Columns.Add("KoshasaiKojoShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("ReikiHaitoShunyuSubTotal", GetType(Decimal))
        createTable.Columns.Add("ReikiHaitoShunyuSoto", GetType(Decimal))
        createTable.Columns.Add("ReikiHaitoShunyuTotal", GetType(Decimal))

        createTable.Columns.Add("ReikiHaitoKazeiShotokuSubTotal", GetType(Decimal))
        createTable.Columns.Add("ReikiHaitoKazeiShotokuSoto", GetType(Decimal))
        createTable.Columns.Add("ReikiHaitoKazeiShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("ReikiHaitoKojoShotokuSubTotal", GetType(Decimal))
        createTable.Columns.Add("ReikiHaitoKojoShotokuSoto", GetType(Decimal))
        createTable.Columns.Add("ReikiHaitoKojoShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("ShintakuShuekiShunyuSubTotal", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiShunyuSoto", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiShunyuUchi", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiShunyuTotal", GetType(Decimal))

        createTable.Columns.Add("ShintakuShuekiKazeiShotokuSubTotal", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiKazeiShotokuSoto", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiKazeiShotokuUchi", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiKazeiShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("ShintakuShuekiKojoShotokuSubTotal", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiKojoShotokuSoto", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiKojoShotokuUchi", GetType(Decimal))
        createTable.Columns.Add("ShintakuShuekiKojoShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("OtherShunyuTotal", GetType(Decimal))
        createTable.Columns.Add("OtherKazeiShotokuTotal", GetType(Decimal))
        createTable.Columns.Add("OtherKojoShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("ShunyuTotal", GetType(Decimal))
        createTable.Columns.Add("KazeiShotokuTotal", GetType(Decimal))
        createTable.Columns.Add("KojoShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("OtherMeisaiShunyuTotal", GetType(Decimal))
        createTable.Columns.Add("OtherShotokuTotal", GetType(Decimal))

        createTable.Columns.Add("RowVersion", GetType(Byte()))
        createTable.Columns.Add("LastUpdateUserID", GetType(String))
        createTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return createTable

    End Function

    ''' <summary>
    ''' M_HtsB06x01KobetsuMeisai2012　列追加処理
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB06x01KobetsuMeisai(ByVal convertTable As DataTable) As DataTable

        ' Both amount columns start DBNull on existing rows.
        convertTable.Columns.Add("FukkoShotokuZei", GetType(Decimal))
        convertTable.Columns.Add("KojoFukkoShotokuZei", GetType(Decimal))
        Return convertTable

    End Function
    ''' <summary>
    ''' "M_HtsB06x01KambenMeisai2012　列追加処理
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB06x01KambenMeisai(ByVal convertTable As DataTable) As DataTable

        ' The flag is set False later by ConvertHtsB06x01KambenMeisaiFrom1To2. The amounts stay
        ' DBNull.
        convertTable.Columns.Add("FukkoShotokuZei", GetType(Decimal))
        convertTable.Columns.Add("KojoFukkoShotokuZei", GetType(Decimal))
        convertTable.Columns.Add("KojoFukkoShotokuZeiKbn", GetType(Boolean))
        Return convertTable

    End Function


    ''' <summary>
    ''' M_HtsB06x01OtherMeisai2012　列追加処理
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsB06x01OtherMeisai(ByVal convertTable As DataTable) As DataTable

        ' FukkoSankoKbn is set False later by ConvertHtsB06x01OtherMeisaiFrom1To2.
        convertTable.Columns.Add("KojoFukkoShotokuZei", GetType(Decimal))
        convertTable.Columns.Add("FukkoSanko", GetType(String))
        convertTable.Columns.Add("FukkoSankoKbn", GetType(Boolean))
        Return convertTable

    End Function

    ''' <summary>
    ''' M_HtsC06x05x2012　列追加処理
    ''' 元から追加してある項目と重複しないこと
    ''' 前項目を追加後、変換前からの項目移行後に削除してある項目を削除
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsC06x05(ByVal convertTable As DataTable) As DataTable

        '前項目を追加後、変換前からの項目移行後
        Dim removedColumns As RemovedColumnCollection = New RemovedColumnCollection()
        ' The two fishing-related columns are removed before the new ones are added, and their
        ' values are not moved anywhere.
        removedColumns.Add("KasanGyogyoShagaiGaku")
        removedColumns.Add("GenzanGyogyoRyuhoGaku")
        RemoveColumns(convertTable, removedColumns)

        '移行項目の追加列
        convertTable.Columns.Add("ShinKoshoTankoSpecialKojo", GetType(Decimal))

        ' These new columns share their stems with the reserve columns added to the B04 table,
        ' without the Sogaku and Ryuho suffixes. They stay DBNull here.
        convertTable.Columns.Add("NogyoKeieiJumbiKinSonkinsannyu", GetType(Decimal))
        convertTable.Columns.Add("NoyochiAsshukuGakuSonkinsannyu", GetType(Decimal))
        convertTable.Columns.Add("KukoSeibiJumbiKinSonkinsannyu", GetType(Decimal))
        convertTable.Columns.Add("SaitoshiJumbiKinSonkinsannyu", GetType(Decimal))
        convertTable.Columns.Add("ShotokuTotal", GetType(Decimal))

        Return convertTable

    End Function

    ''' <summary>
    ''' M_HtsC06x05x02x2012　列追加処理
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsC06x05x02(ByVal convertTable As DataTable) As DataTable

        ' Filled by ConvertHtsC06x05x02From1To2 according to whether the matching totals are
        ' nonzero.
        convertTable.Columns.Add("ShihonGenshoTotalKbn", GetType(Boolean))
        convertTable.Columns.Add("ShihonZokaTotalKbn", GetType(Boolean))
        Return convertTable

    End Function

    ''' <summary>
    ''' M_HtsC06x09x2012　列追加処理
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsC06x09(ByVal convertTable As DataTable) As DataTable

        '移行項目の追加列
        convertTable.Columns.Add("KojoMaeShotokuKingaku", GetType(Decimal))
        ' KojoMaeShotokuKingakuKbn and TokiKbn get defaults in ConvertHtsC06x09From1To2. The
        ' amount columns stay DBNull.
        convertTable.Columns.Add("KojoMaeShotokuKingakuKbn", GetType(Boolean))
        convertTable.Columns.Add("ShotokuKojoGendoGaku", GetType(Decimal))
        convertTable.Columns.Add("TokiKbn", GetType(String))
        convertTable.Columns.Add("TokiKessonGaku", GetType(Decimal))
        convertTable.Columns.Add("SaigaiSonshitsuGaku", GetType(Decimal))
        convertTable.Columns.Add("HokenKingaku", GetType(Decimal))
        convertTable.Columns.Add("SashihikiSaigaiSonshitsuGaku", GetType(Decimal))
        convertTable.Columns.Add("KurikoshiKojoSonshitsuGaku", GetType(Decimal))
        Return convertTable

    End Function
    ''' <summary>
    ''' M_HtsC06x09Meisai2012　列追加処理
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AddColumnHtsC06x09Meisai(ByVal convertTable As DataTable) As DataTable


        ' Boolean columns that ConvertHtsC06x09MeisaiFrom1To2 fills from the B07x01 detail values.
        convertTable.Columns.Add("KessonKingakuTou", GetType(Boolean))
        convertTable.Columns.Add("SaigaiSonshitsuKin", GetType(Boolean))
        convertTable.Columns.Add("YokukiKurikoshiGakuKbn", GetType(Boolean))
        Return convertTable

    End Function

    ''' <summary>
    ''' Allテーブル用　＞＞　M_HtsBasicInfo2012 更新対象項目：バージョン
    ''' </summary>
    ''' <param name="convertTable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertHtsBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable

        ' Every basic info row gets the same ConvertedVersion stamp.
        For Each convertrow As DataRow In convertTable.Rows
            SetValue(convertrow, "UpdateVersion", ConvertedVersion)
        Next
        Return convertTable

    End Function

    ''' <summary>
    ''' 申告書項目移行：M_HtsB06x01KambenMeisai2012　初期値設定
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x01KambenMeisaiFrom1To2(ByVal convertTable As DataTable) As DataTable


        ' Only the flag added by AddColumnHtsB06x01KambenMeisai is initialised. The amounts stay
        ' DBNull.
        For Each convertrow As DataRow In convertTable.Rows
            SetValue(convertrow, "KojoFukkoShotokuZeiKbn", False)
        Next
        Return convertTable

    End Function

    ''' <summary>
    ''' 申告書項目移行：M_HtsB06x01OtherMeisai2012　初期値設定
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsB06x01OtherMeisaiFrom1To2(ByVal convertTable As DataTable) As DataTable


        ' Only the new flag is initialised, to False.
        For Each convertrow As DataRow In convertTable.Rows
            SetValue(convertrow, "FukkoSankoKbn", False)
        Next
        Return convertTable

    End Function

    ''' <summary>
    ''' 申告書項目移行：M_HtsFukkoB01x2012　初期値設定
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsFukkoB01From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable

        ' Builds one row for the current client with every display flag False and the default
        ' codes and labels below. Amount columns stay DBNull.
        Dim convertrow As DataRow = convertTable.NewRow()
        SetValue(convertrow, "JimushoID", userContext.JimushoID)
        SetValue(convertrow, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(convertrow, "KeiriSekininshaNameKbn", False)
        SetValue(convertrow, "OldNozeichiKbn", False)
        SetValue(convertrow, "ZeiShoriShokanKbn", False)
        SetValue(convertrow, "ZeiShoriGyoshumokuKbn", False)
        SetValue(convertrow, "ZeiShoriYohiKbn", False)
        SetValue(convertrow, "ShinkokushoNameKbn", False)
        SetValue(convertrow, "KazeiStandardHojinZeiDelLineKbnLeft", False)
        SetValue(convertrow, "KazeiStandardHojinZeiDelLineKbnRight", False)
        SetValue(convertrow, "KazeiStandardHojinZeiCalcResultDelLineKbnLeft", False)
        SetValue(convertrow, "KazeiStandardHojinZeiCalcResultDelLineKbnRight", False)
        ' The two code columns start at "1" and "2". The document does not say what these codes
        ' mean.
        SetValue(convertrow, "KampuKinyuBankKbn", "1")
        SetValue(convertrow, "KampuKinyuShitenKbn", "2")
        SetValue(convertrow, "NofushoFukkoHojinNofushoNumber", "32619")
        SetValue(convertrow, "NofushoFukkoHojinZeimushoNameKbn", False)
        SetValue(convertrow, "NofushoFukkoHojinZeimushoNumberKbn", False)
        SetValue(convertrow, "NofushoFukkoHojinSeiriNumberKbn", False)
        SetValue(convertrow, "NofushoFukkoHojinZeimokuName", "復興特別法人")
        SetValue(convertrow, "NofushoFukkoHojinHonzeiKingakuKbn", False)
        SetValue(convertrow, "NofushoFukkoHojinKasanzeiGaitoKbn", "0")
        SetValue(convertrow, "NofushoFukkoHojinAddressKbn", False)
        SetValue(convertrow, "NofushoFukkoHojinTelKbn", False)
        SetValue(convertrow, "NofushoFukkoHojinNameKbn", False)
        SetValue(convertrow, "NofushoFukkoHojinFuriganaKbn", False)
        convertTable.Rows.Add(convertrow)
        Return convertTable

    End Function

    ''' <summary>
    ''' 申告書項目移行：M_HtsFukkoB02x2012　初期値設定
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsFukkoB02From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable

        ' One key-only row for the current client is appended. Every amount column stays DBNull.
        Dim convertrow As DataRow = convertTable.NewRow()
        SetValue(convertrow, "JimushoID", userContext.JimushoID)
        SetValue(convertrow, "NaibuID", userContext.Komonsaki.NaibuID)
        convertTable.Rows.Add(convertrow)
        Return convertTable

    End Function

    ''' <summary>
    ''' 申告書項目移行：M_HtsC06x02x03Meisai2012　初期値設定
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x02x03MeisaiFrom1To2(ByVal convertTable As DataTable, ByVal b07x01Meisai As DataTable) As DataTable

        ' The copy preserves the pre-conversion amounts, because the loop below clears them on the
        ' live rows before matching runs.
        Dim copyConTable As DataTable = convertTable.Copy()

        ' Rows are sorted by MeisaiID, and later writes index this array by MeisaiID. That
        ' indexing lines up only when MeisaiIDs run 0, 1, 2 and so on without gaps.
        Dim convertRowArray As DataRow() = convertTable.Select(String.Empty, "MeisaiID")
        Dim b07x01MeisaiArray As DataRow() = b07x01Meisai.Select(String.Empty, "MeisaiID")
        Dim delrow As DataRow = Nothing

        For Each convertRow As DataRow In convertRowArray

            ' Every live row loses both amounts first. Only rows whose period matches a B07x01
            ' detail period get values back below.
            SetValue(convertRow, "KojoKampuHojinZei", System.DBNull.Value)
            SetValue(convertRow, "KiKojoGaku", System.DBNull.Value)

            ' The MeisaiID 9 row is remembered and removed only after matching finishes, so that
            ' removal does not disturb the array positions used while matching.
            If NInt(convertRow("MeisaiID")) = 9 Then
                delrow = convertRow
            End If

        Next

        ' Rows missing either period date are skipped, and their amounts stay cleared.
        For Each copyrow As DataRow In copyConTable.Rows
            If copyrow("JigyoNendoFrom") IsNot System.DBNull.Value AndAlso copyrow("JigyoNendoTo") IsNot System.DBNull.Value Then
                Dim meisaiid As Integer
                For Each b07x01Meisairow As DataRow In b07x01MeisaiArray
                    meisaiid = NInt(b07x01Meisairow("MeisaiID"))

                    If b07x01Meisairow("JigyoNendoDateFrom") IsNot System.DBNull.Value AndAlso b07x01Meisairow("JigyoNendoDateTo") IsNot System.DBNull.Value Then
                        Dim fromdate As DateTime = CDate(b07x01Meisairow("JigyoNendoDateFrom"))
                        ' Periods are compared by calendar date only, so time parts do not matter.
                        ' Both the start and the end must match.
                        If fromdate.Date = CDate(copyrow("JigyoNendoFrom")).Date Then
                            Dim todate As DateTime = CDate(b07x01Meisairow("JigyoNendoDateTo"))
                            If todate.Date = CDate(copyrow("JigyoNendoTo")).Date Then
                                ' Example: a copied row with the same period as B07x01 detail
                                ' MeisaiID 3 writes its amounts into the converted row at position
                                ' 3. The loop then stops at that first match.
                                SetValue(convertRowArray(meisaiid), "KojoKampuHojinZei", copyrow("KojoKampuHojinZei"))
                                SetValue(convertRowArray(meisaiid), "KiKojoGaku", copyrow("KiKojoGaku"))
                                Exit For
                            End If
                        End If
                    End If
                Next
            End If

        Next
        ' Removal happens only if a MeisaiID 9 row was seen. If several exist, the last one
        ' encountered is removed.
        If Not delrow Is Nothing Then
            convertTable.Rows.Remove(delrow)
        End If
        ' The working copy is released once matching is done, because it never leaves this method.
        copyConTable.Dispose()
        copyConTable = Nothing

        Return convertTable

    End Function


    ''' <summary>
    ''' 申告書項目移行：M_HtsC06x05x02From1To2　初期値設定
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x05x02From1To2(ByVal convertTable As DataTable) As DataTable

        ' Each flag reflects its total, read through NDec. Example: ShihonGenshoTotal 1,000 gives
        ' True and 0 gives False.
        For Each convertrow As DataRow In convertTable.Rows
            If NDec(convertrow("ShihonGenshoTotal")) <> Decimal.Zero Then
                SetValue(convertrow, "ShihonGenshoTotalKbn", True)
            Else
                SetValue(convertrow, "ShihonGenshoTotalKbn", False)
            End If
            If NDec(convertrow("ShihonZokaTotal")) <> Decimal.Zero Then
                SetValue(convertrow, "ShihonZokaTotalKbn", True)
            Else
                SetValue(convertrow, "ShihonZokaTotalKbn", False)
            End If

        Next
        Return convertTable

    End Function

    ''' <summary>
    ''' 申告書項目移行：M_HtsC06x09From1To2　初期値設定
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x09From1To2(ByVal convertTable As DataTable) As DataTable

        ' Every row gets KojoMaeShotokuKingakuKbn False and TokiKbn "0".
        For Each convertrow As DataRow In convertTable.Rows
            SetValue(convertrow, "KojoMaeShotokuKingakuKbn", False)
            SetValue(convertrow, "TokiKbn", "0")
        Next
        Return convertTable

    End Function

    ''' <summary>
    ''' 申告書項目移行：M_HtsC06x09Meisai2012　初期値設定
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsC06x09MeisaiFrom1To2(ByVal convertTable As DataTable, ByVal b07x01Meisai As DataTable) As DataTable

        ' The copy keeps the amounts that the next loop clears, so they can be restored by period
        ' match.
        Dim copyConvertTable As DataTable = convertTable.Copy()

        Dim convertRowArray As DataRow() = convertTable.Select(String.Empty, "MeisaiID")
        Dim b07x01MeisaiArray As DataRow() = b07x01Meisai.Select(String.Empty, "MeisaiID")
        Dim delrow As DataRow = Nothing

        For Each convertRow As DataRow In convertRowArray
            If Not NInt(convertRow("MeisaiID")) = 9 Then
                ' MeisaiID is used directly as an index into the sorted B07x01 detail array, so
                ' that array needs a row at each used position. Example: MeisaiID 2 reads the
                ' third row after sorting.
                SetValue(convertRow, "KessonKingakuTou", b07x01MeisaiArray(NInt(convertRow("MeisaiID")))("AoiroSaigaiKessonAoiro"))
                SetValue(convertRow, "SaigaiSonshitsuKin", b07x01MeisaiArray(NInt(convertRow("MeisaiID")))("AoiroSaigaiKessonSaigai"))
            End If
            ' The loss amounts and the current-deduction flag are reset on every row before
            ' rematching, including the MeisaiID 9 row that is removed later.
            SetValue(convertRow, "YokukiKurikoshiGakuKbn", False)
            SetValue(convertRow, "KojoMisaiKessonGaku", System.DBNull.Value)
            SetValue(convertRow, "ToukiKojoGaku", System.DBNull.Value)
            SetValue(convertRow, "ToukiKojoGakuKbn", False)

            If NInt(convertRow("MeisaiID")) = 9 Then
                delrow = convertRow
            End If

        Next

        ' Same period matching as in the C06x02x03 detail conversion: date-only comparison of both
        ' ends, and the first match wins.
        For Each copyrow As DataRow In copyConvertTable.Rows
            If copyrow("JigyoNendoDateFrom") IsNot System.DBNull.Value AndAlso copyrow("JigyoNendoDateTo") IsNot System.DBNull.Value Then
                Dim meisaiid As Integer
                For Each b07x01Meisairow As DataRow In b07x01MeisaiArray
                    meisaiid = NInt(b07x01Meisairow("MeisaiID"))

                    If b07x01Meisairow("JigyoNendoDateFrom") IsNot System.DBNull.Value AndAlso b07x01Meisairow("JigyoNendoDateTo") IsNot System.DBNull.Value Then
                        Dim fromdate As DateTime = CDate(b07x01Meisairow("JigyoNendoDateFrom"))
                        If fromdate.Date = CDate(copyrow("JigyoNendoDateFrom")).Date Then
                            Dim todate As DateTime = CDate(b07x01Meisairow("JigyoNendoDateTo"))
                            If todate.Date = CDate(copyrow("JigyoNendoDateTo")).Date Then
                                ' Restores the amount, the deduction and the flag from the
                                ' pre-conversion copy into the row at the matching B07x01 MeisaiID
                                ' position, which can differ from the row's original position.
                                SetValue(convertRowArray(meisaiid), "KojoMisaiKessonGaku", copyrow("KojoMisaiKessonGaku"))
                                SetValue(convertRowArray(meisaiid), "ToukiKojoGaku", copyrow("ToukiKojoGaku"))
                                SetValue(convertRowArray(meisaiid), "ToukiKojoGakuKbn", copyrow("ToukiKojoGakuKbn"))

                                Exit For
                            End If
                        End If
                    End If
                Next
            End If

        Next
        ' The MeisaiID 9 row is dropped from memory. ConvertTablesFrom1To2 then issues the
        ' matching database delete.
        If Not delrow Is Nothing Then
            convertTable.Rows.Remove(delrow)
        End If
        copyConvertTable.Dispose()
        copyConvertTable = Nothing
        Return convertTable

    End Function

    ''' <summary>
    ''' レコード追加処理
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <remarks></remarks>
    Private Function ConvertHtsNoufuListMeisaiFrom1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable

        Dim convertRow As DataRow

        ' Appends two key-only rows with MeisaiID "17" and "18" for the current client. Existing
        ' rows are untouched, so running this twice adds the pair again.
        For Each meisaiIDText As String In New String() {"17", "18"}

            convertRow = convertTable.NewRow()
            SetValue(convertRow, "JimushoID", userContext.JimushoID)
            SetValue(convertRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(convertRow, "MeisaiID", meisaiIDText)

            convertTable.Rows.Add(convertRow)

        Next
        Return convertTable

    End Function

    ''' <summary>
    ''' 変換完了フラグの更新
    ''' </summary>
    ''' <param name="convertedData">convertedData</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, _
                                        ByVal convertKbn As Boolean, _
                                        ByVal convertedData As DataSet, _
                                        ByVal connection As System.Data.SqlClient.SqlConnection, _
                                        ByVal transaction As System.Data.SqlClient.SqlTransaction)

        ' The table must exist in convertedData, because Rows is read on it directly.
        Dim convertrow As DataRow
        For Each convertrow In convertedData.Tables("M_HtsBasicInfo2012").Rows
            SetValue(convertrow, "ConvertFlg", True)

        Next
    End Sub

#End Region

    ''' <summary>
    ''' テーブルを複製する
    ''' </summary>
    ''' <param name="table"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CloneTable(ByVal table As System.Data.DataTable, ByVal name As String) As System.Data.DataTable

        Dim result As System.Data.DataTable

        ' Clone gives the same columns and constraints with no rows. The new name keeps the clone
        ' from clashing with its source when both sit in one DataSet.
        result = table.Clone()
        result.TableName = name

        Return result
    End Function

    ''' <summary>
    ''' 行を追加する
    ''' </summary>
    ''' <param name="convertTable">convertTable</param>
    ''' <param name="originalTable">originalTable</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ImportRow(ByVal convertTable As DataTable, ByVal originalTable As DataTable) As DataTable

        ' DataTable.ImportRow copies each row's values and row state into convertTable. Columns
        ' are matched by name, and source columns without a counterpart are ignored.
        For Each originalRow As DataRow In originalTable.Rows
            convertTable.ImportRow(originalRow)
        Next

        Return convertTable

    End Function

End Class
