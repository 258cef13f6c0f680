' Upgrades one company's tax-form data, held as DataTables in a DataSet, from the 2012 table set
' to the 2013 table set in two stages. The first stage overrides the HtsConvertBase hooks
' ConvertTables, AddTables and RemoveTables. It copies each 2012 table, adds or drops columns,
' seeds new values and renames it with its 2013 name, and it first runs data that is not at the
' latest 2012 version through HtsConvert2012Logic. The second stage, MatchTablesFrom1To2 followed
' by ConvertFrom1To2, adds more columns and five new tables to the 2013 set, fills defaults and
' writes ConvertedVersion into UpdateVersion. MenuConvertController runs only ConvertFrom1To2, and
' only when the revision check passes and the stored version differs; it then sets ConvertFlg on
' the M_HtsBasicInfo2013 rows. Tables are always copied before they are added to a result DataSet,
' because a DataTable can belong to only one DataSet.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports System.Data.SqlClient

''' <summary>
''' Converter for the step from CurrentVersion to NextVersion. Its only fields are constants, so
''' each method works solely on the DataSets, user context and connection objects it is handed, and
''' the class carries no state between calls.
''' </summary>
<ClassVersion("1.7.5")> _
Public Class HtsConvert2013Logic
    Inherits HtsConvertBase

    ''' <summary>変換後のバージョン</summary>
    Private Const ConvertedVersion As String = "20130901"
    ''' <summary>
    ''' Handed to IsRevisionCheck in MenuConvertController; that check has to pass before any
    ''' conversion runs.
    ''' </summary>
    Private Const Revision As String = "25.1.0"

#Region "変換あれこれ関数郡"
    ''' <summary>
    ''' Version this converter reads from. ConvertTables also passes it to
    ''' HtsConvert2012Logic.Convert when the data must first be raised to the latest 2012 version.
    ''' </summary>
    Friend Overrides ReadOnly Property CurrentVersion() As Integer
        Get
            Return 2012
        End Get
    End Property

    ''' <summary>
    ''' Version this converter produces; it overrides the base member together with CurrentVersion.
    ''' </summary>
    Friend Overrides ReadOnly Property NextVersion() As Integer
        Get
            Return 2013
        End Get
    End Property

    ''' <summary>
    ''' 変換制御メイン
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="convertKbn">変換区分</param>
    ''' <param name="originalData">現在のデータセット</param>
    ''' <param name="updateVersion">更新Version</param>
    ''' <returns>現在のデータセット</returns>
    ''' <remarks>変換区分 ：　False：本体変換、　True：復興変換</remarks>
    Public Function MenuConvertController(ByVal userContext As UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal originalData As DataSet, _
                                          ByVal updateVersion As String, _
                                          ByVal connection As SqlConnection, _
                                          ByVal transaction As SqlTransaction) As DataSet

        ' Set only on the branch where ConvertFrom1To2 has run. UpdateConvertFlg therefore never
        ' marks data that was passed back unchanged.
        Dim convertFlg As Boolean = False

        ' The empty DataSet created here is replaced in both branches. The result is either a
        ' fresh DataSet from ConvertFrom1To2 or the very same originalData instance.
        Dim convertedData As New DataSet

        ' AndAlso short-circuits, so RequireConvert is evaluated only after the revision check
        ' passes. Example: a stored updateVersion equal to ConvertedVersion makes RequireConvert
        ' False, and originalData is returned as is. No matching step runs before ConvertFrom1To2
        ' here. Its per-table methods set columns such as Zeirishiho30Jo that MatchTablesFrom1To2
        ' adds, so originalData has to carry them already.
        If Me.IsRevisionCheck(userContext, Revision) _
           AndAlso Me.RequireConvert(updateVersion) Then

            convertedData = Me.ConvertFrom1To2(userContext, convertKbn, originalData, connection, transaction)
            convertFlg = True

        Else
            convertedData = originalData
        End If

        '変換機能限定用フラグをTRUEにする
        If convertFlg = True Then
            ' Runs after the conversion, so the flag lands in the M_HtsBasicInfo2013 table of the
            ' DataSet being returned, which must contain that table.
            Me.UpdateConvertFlg(userContext, convertKbn, convertedData, connection, transaction)
        End If

        Return convertedData

    End Function

    ''' <summary>
    ''' Returns True for any stored version string other than ConvertedVersion, whether older or
    ''' unrecognised. String.Equals here is an exact ordinal, case-sensitive comparison. A Nothing
    ''' updateVersion throws NullReferenceException, because Equals is called on it.
    ''' </summary>
    Public Function RequireConvert(ByVal updateVersion As String) As Boolean
        Return Not updateVersion.Equals(ConvertedVersion)
    End Function

    ''' <summary>
    ''' First-stage hook. It builds convertedData from originalData one table at a time, routes each
    ''' 2012 table to its converter by name and copies any unlisted table unchanged. Each output
    ''' table is renamed to its 2013 name before it is added, so convertedData receives exactly one
    ''' table per table of the (possibly upgraded) originalData.
    ''' </summary>
    Protected Overrides Sub ConvertTables(ByVal userContext As Framework.Data.UserContextData, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal convertedData As System.Data.DataSet, _
                                          ByVal originalData As System.Data.DataSet, _
                                          ByVal connection As System.Data.SqlClient.SqlConnection, _
                                          ByVal transaction As System.Data.SqlClient.SqlTransaction)

        ' 2012の最新バージョンでない場合は2012に変換
        If Not NStr(originalData.Tables("M_HtsBasicInfo2012").Rows(0)("UpdateVersion")).Equals("20121001") Then
            ' Data below the latest 2012 version is first upgraded by HtsConvert2012Logic.
            ' originalData is rebound to the result, so the loop and the condition snapshot below
            ' both read the upgraded set. The check reads Rows(0), so M_HtsBasicInfo2012 needs at
            ' least one row.
            Dim convert2012Logic As New HtsConvert2012Logic
            originalData = convert2012Logic.Convert(userContext, originalData, convertKbn, connection, transaction, Me.CurrentVersion)
        End If

        ' Snapshot of the basic-info and common tables, taken before any table is converted.
        ' ConvertHtsB14x02 reads its conditions from here. It therefore sees the stored
        ' ShomenTeishutsu33Jo2 even though ConvertHtsB010Common overwrites that column with False
        ' in its own copy.
        Dim convertConditionData As New DataSet
        convertConditionData.Merge(originalData.Tables("M_HtsBasicInfo2012").Copy())
        convertConditionData.Merge(originalData.Tables("M_HtsB010Common2012").Copy())

        Dim cnvTable As DataTable
        Dim origTable As DataTable

        For Each origTable In originalData.Tables
            cnvTable = Nothing
            ' Each converter returns its own copy of the table. M_HtsB06x20x2012 goes to
            ' ConvertHtsB06x23 and M_HtsB06x20Meisai2012 to ConvertHtsB06x23fMeisai, matching the
            ' renames applied after this Select.
            Select Case origTable.TableName
                Case "M_HtsBasicInfo2012"
                    cnvTable = Me.ConvertHtsBasicInfo(origTable)
                Case "M_HtsBeppyoAutoTenki2012" '20130215
                    cnvTable = Me.ConvertHtsBeppyoAutoTenki(userContext, origTable)
                Case "M_HtsB010Common2012"
                    cnvTable = Me.ConvertHtsB010Common(userContext, origTable)
                Case "M_HtsB01x01x2012"
                    cnvTable = Me.ConvertHtsB01x01(origTable)
                Case "M_HtsB01x02x2012"
                    cnvTable = Me.ConvertHtsB01x02(origTable)
                Case "M_HtsB03x01x2012"
                    cnvTable = Me.ConvertHtsB03x01(origTable)
                Case "M_HtsB04x2012"
                    cnvTable = Me.ConvertHtsB04(origTable)
                Case "M_HtsB05x01x2012"
                    cnvTable = Me.ConvertHtsB05x01(origTable)
                Case "M_HtsB05x02x2012"
                    cnvTable = Me.ConvertHtsB05x02(origTable)
                Case "M_HtsB06x17x2012"
                    cnvTable = Me.ConvertHtsB06x17(origTable)
                Case "M_HtsB06x20x2012"
                    cnvTable = Me.ConvertHtsB06x23(userContext, origTable)
                Case "M_HtsB06x20Meisai2012"
                    cnvTable = Me.ConvertHtsB06x23fMeisai(userContext, origTable)
                Case "M_HtsB07x02x2012"
                    cnvTable = Me.ConvertHtsB07x02(origTable)
                Case "M_HtsB07x03x2012"
                    cnvTable = Me.ConvertHtsB07x03(origTable)
                Case "M_HtsB08x01x2012"
                    cnvTable = Me.ConvertHtsB08x01(origTable)
                Case "M_HtsB11x01x02x2012"
                    cnvTable = Me.ConvertHtsB11x01x02(origTable)
                Case "M_HtsB14x02x2012"
                    cnvTable = Me.ConvertHtsB14x02(origTable, convertConditionData)
                Case "M_HtsB15x2012"
                    cnvTable = Me.ConvertHtsB15(userContext, origTable)
                Case "M_HtsChihoBasicInfo2012"
                    cnvTable = Me.ConvertHtsChihoBasicInfo(origTable)
                Case "M_HtsFukkoB01x2012"
                    cnvTable = Me.ConvertHtsFukkoB01(userContext, origTable)
                Case Else
                    ' The table is copied rather than reused, because a DataTable that already
                    ' belongs to originalData cannot be added to convertedData.
                    cnvTable = origTable.Copy
            End Select
            'テーブル名変更
            cnvTable.TableName = Me.ReplaceVersion(origTable.TableName)
            Select Case origTable.TableName
                Case "M_HtsB06x20x2012"
                    cnvTable.TableName = "M_HtsB06x23x2013"
                Case "M_HtsB06x20Meisai2012"
                    cnvTable.TableName = "M_HtsB06x23fMeisai2013"
                Case "M_HtsB12x11x2012"
                    cnvTable.TableName = "M_HtsB12x12x2013"
                Case "M_HtsB12x11Meisai2012"
                    cnvTable.TableName = "M_HtsB12x12Meisai2013"
            End Select
            ' DataTableCollection.Add throws DuplicateNameException if two input tables end up
            ' with the same 2013 name.
            convertedData.Tables.Add(cnvTable)
        Next
    End Sub

    ''' <summary>
    ''' First-stage hook for tables with no 2012 source. Each table is built from its schema method
    ''' and seeded with key rows from userContext. Add throws DuplicateNameException if
    ''' convertedData already holds a table with the same name.
    ''' </summary>
    Protected Overrides Sub AddTables(ByVal userContext As Framework.Data.UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As System.Data.DataSet, _
                                      ByVal connection As System.Data.SqlClient.SqlConnection, _
                                      ByVal transaction As System.Data.SqlClient.SqlTransaction)

        '新規追加テーブル
        convertedData.Tables.Add(Me.ConvertHtsB06x23f(userContext))
        convertedData.Tables.Add(Me.ConvertHtsB10x07(userContext))
        convertedData.Tables.Add(Me.ConvertHtsB10x07Meisai(userContext))
    End Sub

    ''' <summary>
    ''' First-stage hook that drops five 2013 tables from convertedData. DataTableCollection.Remove
    ''' by name throws ArgumentException when the table is absent, so each of these names must be
    ''' present in convertedData when this runs.
    ''' </summary>
    Protected Overrides Sub RemoveTables(ByVal userContext As Framework.Data.UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal convertedData As System.Data.DataSet, _
                                         ByVal connection As System.Data.SqlClient.SqlConnection, _
                                         ByVal transaction As System.Data.SqlClient.SqlTransaction)

        '除外テーブル
        convertedData.Tables.Remove("M_HtsC06x04x04x2013") '20130626
        convertedData.Tables.Remove("M_HtsC06x04x04KobetsuMeisai2013")
        convertedData.Tables.Remove("M_HtsC06x04x04KambenMeisai2013")
        convertedData.Tables.Remove("M_HtsC09x02x2013") '20130626
        convertedData.Tables.Remove("M_HtsC09x02Meisai2013")
    End Sub

    ''' <summary>
    ''' Second-stage entry point overriding the base member. It aligns the 2013 structure when
    ''' needed, then converts. M_HtsB06x18x2013 is one of the tables MatchTablesFrom1To2 adds, so
    ''' its presence, together with oldVerUpdateFlg, skips the matching step. Matching a set that
    ''' already holds those tables would fail on the duplicate table name.
    ''' </summary>
    Protected Overrides Function Convert2(ByVal userContext As Framework.Data.UserContextData, _
                                          ByVal originalData As System.Data.DataSet, _
                                          ByVal convertKbn As Boolean, _
                                          ByVal connection As System.Data.SqlClient.SqlConnection, _
                                          ByVal transaction As System.Data.SqlClient.SqlTransaction, _
                                          ByVal oldVerUpdateFlg As Boolean) As System.Data.DataSet

        Dim matchData As DataSet

        ' Tables(name) returns Nothing for an absent table, so this test needs no exception
        ' handling. Example: oldVerUpdateFlg True but no M_HtsB06x18x2013 means matching still
        ' runs first.
        If oldVerUpdateFlg = True AndAlso Not IsNothing(originalData.Tables("M_HtsB06x18x2013")) Then
            matchData = originalData
        Else
            matchData = Me.MatchTablesFrom1To2(userContext, convertKbn, originalData, connection, transaction)
        End If

        ' Both branches end here, so the converted result is always a new DataSet built by
        ' ConvertTablesFrom1To2.
        Return Me.ConvertFrom1To2(userContext, convertKbn, matchData, connection, transaction)
    End Function
#End Region

#Region "変換2.0用"
#Region "2012年から2013年に変換"
    ''' <summary>
    ''' Adds the four Nokigen columns and eight reserve columns. It moves the single Nokigen value
    ''' into one of the four columns according to NofuShinkokuKbn, then clears Nokigen. Finally it
    ''' stamps an interim UpdateVersion that differs from ConvertedVersion, so RequireConvert still
    ''' reports the second stage as due.
    ''' </summary>
    Private Function ConvertHtsBasicInfo(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()

        '新規追加カラム
        convertTable.Columns.Add("NokigenKakutei", GetType(Date))
        convertTable.Columns.Add("NokigenChukanYotei", GetType(Date))
        convertTable.Columns.Add("NokigenShuseiKoseiKettei", GetType(Date))
        convertTable.Columns.Add("NokigenOther", GetType(Date))

        ' The reserve columns are only added; no row gets a value for them here.
        convertTable.Columns.Add("ReserveVarcharField1", GetType(String))
        convertTable.Columns.Add("ReserveDecimalField1", GetType(Decimal))
        convertTable.Columns.Add("ReserveBitField1", GetType(Boolean))
        convertTable.Columns.Add("ReserveDateField1", GetType(Date))
        convertTable.Columns.Add("ReserveVarcharField2", GetType(String))
        convertTable.Columns.Add("ReserveDecimalField2", GetType(Decimal))
        convertTable.Columns.Add("ReserveBitField2", GetType(Boolean))
        convertTable.Columns.Add("ReserveDateField2", GetType(Date))

        Dim row As DataRow
        Dim nofuKubun As String
        For Each row In convertTable.Rows
            nofuKubun = NStr(row.Item("NofuShinkokuKbn"))
            ' Example: a row with NofuShinkokuKbn "2" has its Nokigen copied to NokigenKakutei,
            ' and "4" sends it to NokigenShuseiKoseiKettei. Any value outside "0" to "6" matches
            ' no case, so once Nokigen is cleared below, that row's date is kept in none of the
            ' columns.
            Select Case nofuKubun
                Case "0", "1"
                    SetValue(row, "NokigenChukanYotei", row.Item("Nokigen"))
                Case "2"
                    SetValue(row, "NokigenKakutei", row.Item("Nokigen"))
                Case "3", "4", "5"
                    SetValue(row, "NokigenShuseiKoseiKettei", row.Item("Nokigen"))
                Case "6"
                    SetValue(row, "NokigenOther", row.Item("Nokigen"))
            End Select

            ' Done for every row after the case split, so the old Nokigen column is emptied
            ' whatever NofuShinkokuKbn held.
            SetValue(row, "Nokigen", DBNull.Value)
            SetValue(row, "UpdateVersion", "20130601")
        Next

        Return convertTable
    End Function

    '20130215
    Private Function ConvertHtsBeppyoAutoTenki(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        ' Appends two preset rows, MeisaiID 18 and 19, to the copied table. Each gets the user's
        ' JimushoID and NaibuID plus fixed names and flags. Existing rows are kept, and no check
        ' is made for rows that already use those MeisaiID values.
        Dim convertTable As DataTable = originalTable.Copy()

        ' The bounds give exactly two passes, i = 18 and then i = 19. i is stored as MeisaiID, so
        ' the case labels below must stay in step with these bounds.
        For i As Integer = 18 To 19

            Dim row As DataRow = convertTable.NewRow
            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(row, "MeisaiID", i)

            Select Case i
                Case 18
                    SetValue(row, "KomokuName", "社会保険診療報酬損金算入額")
                    SetValue(row, "TenkiKbn", True)
                    SetValue(row, "ShotokuCalcName", "社会保険診療報酬損金算入")
                    SetValue(row, "ShotokuCalcKagenKbn", "1")
                    SetValue(row, "ShotokuCalcShoriKbn", "1")
                    SetValue(row, "ShotokuCalcKbn", "　※")
                    SetValue(row, "RiekiTsumitateName", "")
                    SetValue(row, "RiekiTsumitateShoriKbn", "0")
                Case 19
                    SetValue(row, "KomokuName", "肉用牛売却所得特別控除額")
                    SetValue(row, "TenkiKbn", True)
                    SetValue(row, "ShotokuCalcName", "肉用牛売却所得特別控除額")
                    SetValue(row, "ShotokuCalcKagenKbn", "1")
                    SetValue(row, "ShotokuCalcShoriKbn", "1")
                    SetValue(row, "ShotokuCalcKbn", "　※")
                    SetValue(row, "RiekiTsumitateName", "")
                    SetValue(row, "RiekiTsumitateShoriKbn", "0")
            End Select

            convertTable.Rows.Add(row)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds KampuKinyuOutputKbn and sets it and ShomenTeishutsu33Jo2 to False in every row.
    ''' NofushoFromNoki and NofushoToNoki are filled from userContext.Komonsaki.FromJigyoNendo and
    ''' ToJigyoNendo only where they are DBNull; non-null dates are kept as they were.
    ''' </summary>
    Private Function ConvertHtsB010Common(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()
        '新規追加カラム
        convertTable.Columns.Add("KampuKinyuOutputKbn", GetType(Boolean))

        Dim row As DataRow
        For Each row In convertTable.Rows
            ' Overwrites whatever was stored. ConvertHtsB14x02 still reads the earlier value
            ' through the snapshot taken in ConvertTables.
            SetValue(row, "ShomenTeishutsu33Jo2", False)
            SetValue(row, "KampuKinyuOutputKbn", False)
            If (IsDBNull(row("NofushoFromNoki"))) Then
                SetValue(row, "NofushoFromNoki", userContext.Komonsaki.FromJigyoNendo)
            End If
            If (IsDBNull(row("NofushoToNoki"))) Then
                SetValue(row, "NofushoToNoki", userContext.Komonsaki.ToJigyoNendo)
            End If
        Next
        Return convertTable
    End Function

    '削除カラムあり
    Private Function ConvertHtsB01x01(ByVal originalTable As DataTable) As DataTable
        ' Drops seven columns from the copy through RemoveColumns. Their values are not carried
        ' into 2013, while the source table in originalData keeps them.
        Dim convertTable As DataTable = originalTable.Copy()
        '除外カラム
        Dim removedColumn As New RemovedColumnCollection

        removedColumn.Add("ChushoUnderDelLineKbnLeft")
        removedColumn.Add("ChushoUnderDelLineKbnRight")
        removedColumn.Add("ChushoHojinZeiDelLineKbnLeft")
        removedColumn.Add("ChushoHojinZeiDelLineKbnRight")
        removedColumn.Add("OtherHojinZeiDelLineKbnLeft")
        removedColumn.Add("OtherHojinZeiDelLineKbnRight")
        removedColumn.Add("TochiJotoZei34")


        'カラム除外実行
        Me.RemoveColumns(convertTable, removedColumn)
        Return convertTable
    End Function

    ''' <summary>
    ''' Same pattern as ConvertHtsB01x01, with eleven columns removed, the last being
    ''' TochiJotoZei34. Rows keep all their other values.
    ''' </summary>
    Private Function ConvertHtsB01x02(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()
        '除外カラム
        Dim removedColumn As New RemovedColumnCollection

        removedColumn.Add("TokureiUnder800DelLineKbnLeft")
        removedColumn.Add("TokureiUnder800DelLineKbnRight")
        removedColumn.Add("TokureiUnderBillionDelLineKbnLeft")
        removedColumn.Add("TokureiUnderBillionDelLineKbnRight")
        removedColumn.Add("TokureiOverBillionDelLineKbnLeft")
        removedColumn.Add("TokureiOverBillionDelLineKbnRight")
        removedColumn.Add("TokureigaiUnder800DelLineKbnLeft")
        removedColumn.Add("TokureigaiUnder800DelLineKbnRight")
        removedColumn.Add("TokureigaiOver800DelLineKbnLeft")
        removedColumn.Add("TokureigaiOver800DelLineKbnRight")
        removedColumn.Add("TochiJotoZei34")

        'カラム除外実行
        Me.RemoveColumns(convertTable, removedColumn)
        Return convertTable
    End Function

    ''' <summary>
    ''' Adds ShotokuBeefKojoGakuKbn and derives it for each row from ShotokuBeefKojoGaku as read
    ''' through NDec. An amount of 0 gives False, and any other amount, for example 150000 or -1,
    ''' gives True.
    ''' </summary>
    Private Function ConvertHtsB03x01(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()

        '新規追加カラム
        convertTable.Columns.Add("ShotokuBeefKojoGakuKbn", GetType(Boolean))

        Dim row As DataRow
        For Each row In convertTable.Rows
            If NDec(row("ShotokuBeefKojoGaku")) = 0 Then
                SetValue(row, "ShotokuBeefKojoGakuKbn", False)
            Else
                SetValue(row, "ShotokuBeefKojoGakuKbn", True)
            End If
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Schema change only: ten Decimal columns are added and no row value is written for them.
    ''' </summary>
    Private Function ConvertHtsB04(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()
        '新規追加カラム
        convertTable.Columns.Add("KanrenshaShiharaiRishiSonkinFusannyuSogaku", GetType(Decimal))
        convertTable.Columns.Add("KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku", GetType(Decimal))
        convertTable.Columns.Add("ChokaRishiSonkinSannyuSogaku", GetType(Decimal))
        convertTable.Columns.Add("ChokaRishiSonkinSannyuShagaiKingaku", GetType(Decimal))
        convertTable.Columns.Add("KariTotal2Sogaku", GetType(Decimal))
        convertTable.Columns.Add("KariTotal2Ryuho", GetType(Decimal))
        convertTable.Columns.Add("KariTotal2ShagaiKingakuSotogaki", GetType(Decimal))
        convertTable.Columns.Add("KariTotal2ShagaiKingaku", GetType(Decimal))

        convertTable.Columns.Add("ChubuKukoSeibiJumbiKinSonkinsannyuSogaku", GetType(Decimal))
        convertTable.Columns.Add("ChubuKukoSeibiJumbiKinSonkinsannyuRyuho", GetType(Decimal))
        Return convertTable

    End Function
    ''' <summary>
    ''' Same derivation as ConvertHtsB03x01, applied to ShihonShusshiSashihikiTsumitate. A zero
    ''' amount gives False for the new Kbn column, and any non-zero amount gives True.
    ''' </summary>
    Private Function ConvertHtsB05x01(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()

        '新規追加カラム
        convertTable.Columns.Add("ShihonShusshiSashihikiTsumitateKbn", GetType(Boolean))

        Dim row As DataRow
        For Each row In convertTable.Rows
            If NDec(row("ShihonShusshiSashihikiTsumitate")) = 0 Then
                SetValue(row, "ShihonShusshiSashihikiTsumitateKbn", False)
            Else
                SetValue(row, "ShihonShusshiSashihikiTsumitateKbn", True)
            End If
        Next
        Return convertTable
    End Function
    ''' <summary>
    ''' Adds two Boolean flags and sets both to False in every existing row.
    ''' </summary>
    Private Function ConvertHtsB05x02(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()
        '新規追加カラム
        convertTable.Columns.Add("TorikuzushiHojinZeiKbn", GetType(Boolean))
        convertTable.Columns.Add("TorikuzushiJigyoZeiKbn", GetType(Boolean))

        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "TorikuzushiHojinZeiKbn", False)
            SetValue(row, "TorikuzushiJigyoZeiKbn", False)
        Next

        Return convertTable

    End Function
    ''' <summary>
    ''' Adds nine columns. Only TekiyoNendoKyuyoShikyugaku gets data, copied from KyuyoShikyugaku in
    ''' the same row, and the two print flags are set False. KijunKoreiKoyoshasu and the comparison
    ''' amounts receive no value.
    ''' </summary>
    Private Function ConvertHtsB06x17(ByVal originalTable As DataTable) As DataTable
        Dim row As DataRow
        Dim convertTable As DataTable = originalTable.Copy()
        '新規追加カラム
        convertTable.Columns.Add("KijunKoreiKoyoshasu", GetType(Integer))
        convertTable.Columns.Add("TekiyoNendoKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("TekiyoNendoKoreiKyuyoShikyugaku", GetType(Decimal))
        convertTable.Columns.Add("HikakuKyuyoKoreiKyuyoShikyugaku1", GetType(Decimal))
        convertTable.Columns.Add("HikakuKyuyoSashihiki1", GetType(Decimal))
        convertTable.Columns.Add("HikakuKyuyoKoreiKyuyoShikyugaku2", GetType(Decimal))
        convertTable.Columns.Add("HikakuKyuyoSashihiki2", GetType(Decimal))
        convertTable.Columns.Add("PrintDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("PrintDelLineKbnRight", GetType(Boolean))

        For Each row In convertTable.Rows
            ' The source column KyuyoShikyugaku stays in the table, so the amount exists under
            ' both names after conversion.
            SetValue(row, "TekiyoNendoKyuyoShikyugaku", row("KyuyoShikyugaku"))
            SetValue(row, "PrintDelLineKbnLeft", False)
            SetValue(row, "PrintDelLineKbnRight", False)
        Next

        Return convertTable

    End Function

    ''' <summary>
    ''' Called for M_HtsB06x20x2012, which ConvertTables renames to M_HtsB06x23x2013. Only eight
    ''' Decimal columns are added; existing rows keep their values and no row value is written for
    ''' the new columns.
    ''' </summary>
    Private Function ConvertHtsB06x23(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()

        '新規追加カラム
        convertTable.Columns.Add("Dai9goKojoKanogakuToki", GetType(Decimal))
        convertTable.Columns.Add("Dai9goChokaKoseigakuToki", GetType(Decimal))
        convertTable.Columns.Add("Dai10goKojoKanogakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai10goChokaKoseigakuKei", GetType(Decimal))
        convertTable.Columns.Add("Dai10goKojoKanogakuToki", GetType(Decimal))
        convertTable.Columns.Add("Dai10goChokaKoseigakuToki", GetType(Decimal))
        convertTable.Columns.Add("Dai11goKojoKanogakuToki", GetType(Decimal))
        convertTable.Columns.Add("Dai11goChokaKoseigakuToki", GetType(Decimal))

        Return convertTable

    End Function


    ''' <summary>
    ''' Creates M_HtsB06x23f2013 with a single row that carries only JimushoID and NaibuID from
    ''' userContext. Every amount column starts without a value.
    ''' </summary>
    Private Function ConvertHtsB06x23f(ByVal userContext As UserContextData) As DataTable
        Dim convertTable As DataTable = Me.AddTableHtsB06x23f()

        Dim row As DataRow = convertTable.NewRow
        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)

        convertTable.Rows.Add(row)

        Return convertTable
    End Function

    ''' <summary>
    ''' Appends two rows with MeisaiKbn "10" and MeisaiID 0 and 1 to the copy of
    ''' M_HtsB06x20Meisai2012, which ConvertTables then names M_HtsB06x23fMeisai2013. Existing rows
    ''' stay as they were.
    ''' </summary>
    Private Function ConvertHtsB06x23fMeisai(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()

        For i As Integer = 0 To 1

            Dim row As DataRow = convertTable.NewRow
            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(row, "MeisaiKbn", "10")
            SetValue(row, "MeisaiID", i)

            convertTable.Rows.Add(row)
        Next
        Return convertTable
    End Function

    '削除カラムあり
    Private Function ConvertHtsB07x02(ByVal originalTable As DataTable) As DataTable
        ' Only PrintDelLineKbn is removed; all other columns and every row pass through.
        Dim convertTable As DataTable = originalTable.Copy()
        '除外カラム
        Dim removedColumn As New RemovedColumnCollection

        '項目
        removedColumn.Add("PrintDelLineKbn")

        'カラム除外実行
        Me.RemoveColumns(convertTable, removedColumn)
        Return convertTable
    End Function

    ''' <summary>
    ''' Adds ShotokuSashihikiTotalCalcKbn and sets it to "0" in every row.
    ''' </summary>
    Private Function ConvertHtsB07x03(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()

        '新規追加カラム
        convertTable.Columns.Add("ShotokuSashihikiTotalCalcKbn", GetType(String))

        Dim row As DataRow
        For Each row In convertTable.Rows
            SetValue(row, "ShotokuSashihikiTotalCalcKbn", "0")
        Next
        Return convertTable
    End Function
    ''' <summary>
    ''' Schema change only: two Decimal columns are added and no row value is written for them.
    ''' </summary>
    Private Function ConvertHtsB08x01(ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()
        '新規追加カラム
        convertTable.Columns.Add("TonenKankeiHojinChokaRishiSonkinSannyuGaku", GetType(Decimal))
        convertTable.Columns.Add("KijunKankeiHojinChokaRishiSonkinSannyuGaku", GetType(Decimal))
        Return convertTable

    End Function

    ''' <summary>
    ''' Same shape as ConvertHtsB06x23f. The new table from AddTableHtsB10x07 gets one row holding
    ''' only the two key columns.
    ''' </summary>
    Private Function ConvertHtsB10x07(ByVal userContext As UserContextData) As DataTable
        Dim convertTable As DataTable = Me.AddTableHtsB10x07()

        Dim row As DataRow = convertTable.NewRow
        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)

        convertTable.Rows.Add(row)

        Return convertTable
    End Function

    ''' <summary>
    ''' Five key-only rows with MeisaiID 0 through 4. The loop bound sets the count, so changing it
    ''' changes how many detail rows the new table starts with.
    ''' </summary>
    Private Function ConvertHtsB10x07Meisai(ByVal userContext As UserContextData) As DataTable
        Dim convertTable As DataTable = Me.AddTableHtsB10x07Meisai()

        For i As Integer = 0 To 4

            Dim row As DataRow = convertTable.NewRow
            SetValue(row, "JimushoID", userContext.JimushoID)
            SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(row, "MeisaiID", i)

            convertTable.Rows.Add(row)
        Next

        Return convertTable
    End Function

    '20130215
    Private Function ConvertHtsB11x01x02(ByVal originalTable As DataTable) As DataTable
        ' Removes the two KoekiKuriire print flags; nothing is added and row values are otherwise
        ' unchanged.
        Dim convertTable As DataTable = originalTable.Copy()
        Dim removedColumn As New RemovedColumnCollection

        '項目
        removedColumn.Add("KoekiKuriirePrintDelLineKbnLeft")
        removedColumn.Add("KoekiKuriirePrintDelLineKbnRight")

        'カラム除外実行
        Me.RemoveColumns(convertTable, removedColumn)

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds nine columns, seeds them for each row, then removes six DelLineKbn columns. The three
    ''' conditions come from row 0 of the snapshot tables. M_HtsBasicInfo2012 and
    ''' M_HtsB010Common2012 must each have at least one row, or Rows(0) throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Function ConvertHtsB14x02(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()
        Dim row As DataRow

        ' All three conditions are read once before the loop, so every row of the table is treated
        ' alike.
        Dim hojinKbn As String = NStr(convertConditionData.Tables("M_HtsBasicInfo2012").Rows(0)("HojinKbn"))
        Dim isKoekiSubLimit As Boolean = NBool(convertConditionData.Tables("M_HtsBasicInfo2012").Rows(0)("KoekiHojinIppanShadanKbn"))
        Dim isShomenTeishutsu33jou2 As Boolean = NBool(convertConditionData.Tables("M_HtsB010Common2012").Rows(0)("ShomenTeishutsu33Jo2"))

        '新規追加カラム
        ' 特定寄付金（その他）
        convertTable.Columns.Add("OtherShishutsumaeShotokuPercentGakuBunshi", GetType(Decimal))
        convertTable.Columns.Add("OtherShishutsumaeShotokuPercentGakuBunshiKbn", GetType(Boolean))
        convertTable.Columns.Add("OtherSonkinSannyuLimitGakuBumbo", GetType(Decimal))
        convertTable.Columns.Add("OtherSonkinSannyuLimitGakuBumboKbn", GetType(Boolean))
        convertTable.Columns.Add("OtherShishutsumaeShotokuGakuSubBunshi", GetType(Decimal))
        convertTable.Columns.Add("OtherShishutsumaeShotokuGakuSubBunshiKbn", GetType(Boolean))
        convertTable.Columns.Add("OtherShihonTsukiAmbunGakuSub1Bunshi", GetType(Decimal))
        convertTable.Columns.Add("OtherShihonTsukiAmbunGakuSub1BunshiKbn", GetType(Boolean))
        convertTable.Columns.Add("OtherSonkinSannyuGakuKbn", GetType(Boolean))

        For Each row In convertTable.Rows
            '計算式
            If hojinKbn <> "1" OrElse isKoekiSubLimit = True Then
                If NBool(row("OtherShishutsumaeShotokuPercentGakuDelLineKbn1")) = True Then
                    SetValue(row, "OtherShishutsumaeShotokuPercentGakuBunshi", 1.25D)
                Else
                    SetValue(row, "OtherShishutsumaeShotokuPercentGakuBunshi", 2.5D)
                End If
            End If

            ' This Kbn mirrors ShomenTeishutsu33Jo2 from the snapshot, and the other flags are set
            ' False. OtherSonkinFusannyuGakuKbn is not among the columns added above, so it has to
            ' exist already in the 2012 table.
            SetValue(row, "OtherShishutsumaeShotokuPercentGakuBunshiKbn", isShomenTeishutsu33jou2)
            SetValue(row, "OtherSonkinSannyuLimitGakuBumboKbn", False)
            SetValue(row, "OtherShishutsumaeShotokuGakuSubBunshiKbn", False)
            SetValue(row, "OtherShihonTsukiAmbunGakuSub1BunshiKbn", False)
            SetValue(row, "OtherSonkinSannyuGakuKbn", False)
            SetValue(row, "OtherSonkinFusannyuGakuKbn", False)
        Next

        ' The removed columns are the DelLineKbn1 and DelLineKbn2 pairs for the three amounts that
        ' gained Kbn flags above. OtherShishutsumaeShotokuPercentGakuDelLineKbn1, which the loop
        ' reads, is kept.
        Dim removedColumn As New RemovedColumnCollection

        ' 特定寄付金（その他）
        removedColumn.Add("OtherSonkinSannyuLimitGakuDelLineKbn1")
        removedColumn.Add("OtherSonkinSannyuLimitGakuDelLineKbn2")
        removedColumn.Add("OtherShishutsumaeShotokuGakuSubDelLineKbn1")
        removedColumn.Add("OtherShishutsumaeShotokuGakuSubDelLineKbn2")
        removedColumn.Add("OtherShihonTsukiAmbunGakuSub1DelLineKbn1")
        removedColumn.Add("OtherShihonTsukiAmbunGakuSub1DelLineKbn2")


        'カラム除外実行
        Me.RemoveColumns(convertTable, removedColumn)

        Return convertTable


    End Function

    ''' <summary>
    ''' Adds three print flags, all set False, and overwrites TeigakuKojoLimitFixGakuInput in every
    ''' row. A fiscal-year start in userContext before the fixed cutoff gives 600, and a start on or
    ''' after it gives 800, whatever the row held before. The test uses userContext rather than row
    ''' data, so all rows get the same value.
    ''' </summary>
    Private Function ConvertHtsB15(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()


        '新規追加カラム
        convertTable.Columns.Add("TeigakuPrintDelLineKbnCenter", GetType(Boolean))
        convertTable.Columns.Add("SonkinSannyuLimitGakuPrintDelLineKbnLeft", GetType(Boolean))
        convertTable.Columns.Add("SonkinSannyuLimitGakuPrintDelLineKbnRight", GetType(Boolean))

        Dim row As DataRow
        For Each row In convertTable.Rows
            If userContext.Komonsaki.FromJigyoNendo < DateValue("2013/04/01") Then
                SetValue(row, "TeigakuKojoLimitFixGakuInput", 600D)
            Else
                SetValue(row, "TeigakuKojoLimitFixGakuInput", 800D)
            End If
            SetValue(row, "TeigakuPrintDelLineKbnCenter", False)

            SetValue(row, "SonkinSannyuLimitGakuPrintDelLineKbnLeft", False)
            SetValue(row, "SonkinSannyuLimitGakuPrintDelLineKbnRight", False)
        Next

        Return convertTable
    End Function


    '20130215
    Private Function ConvertHtsChihoBasicInfo(ByVal originalTable As DataTable) As DataTable
        ' Adds three columns. KampuKinyuOutputKbn is set False and ShinkokuKisoKbn "0" in every
        ' row, while ShinkokuKisoDate gets no value.
        Dim convertTable As DataTable = originalTable.Copy()

        '新規追加カラム
        convertTable.Columns.Add("KampuKinyuOutputKbn", GetType(Boolean))
        convertTable.Columns.Add("ShinkokuKisoDate", GetType(Date))
        convertTable.Columns.Add("ShinkokuKisoKbn", GetType(String))

        Dim row As DataRow
        For Each row In convertTable.Rows
            SetValue(row, "KampuKinyuOutputKbn", False)
            SetValue(row, "ShinkokuKisoKbn", "0")
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds KampuKinyuOutputKbn, set False in every row, and fills three fields only where they are
    ''' empty. A blank or whitespace-only NofushoFukkoHojinZeimokuNumber becomes "330": for example,
    ''' "  " becomes "330" while "123" is kept. DBNull From and To dates take the fiscal period from
    ''' userContext.
    ''' </summary>
    Private Function ConvertHtsFukkoB01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
        Dim convertTable As DataTable = originalTable.Copy()

        '新規追加カラム
        convertTable.Columns.Add("KampuKinyuOutputKbn", GetType(Boolean))

        Dim row As DataRow
        For Each row In convertTable.Rows
            SetValue(row, "KampuKinyuOutputKbn", False)
            If NStr(row("NofushoFukkoHojinZeimokuNumber")).Trim = "" Then
                SetValue(row, "NofushoFukkoHojinZeimokuNumber", "330")
            End If

            If (IsDBNull(row("NofushoFukkoHojinFromNoki"))) Then
                SetValue(row, "NofushoFukkoHojinFromNoki", userContext.Komonsaki.FromJigyoNendo)
            End If
            If (IsDBNull(row("NofushoFukkoHojinToNoki"))) Then
                SetValue(row, "NofushoFukkoHojinToNoki", userContext.Komonsaki.ToJigyoNendo)
            End If


        Next

        Return convertTable

    End Function
#End Region

#Region "2013用テーブル作成メソッド"
    ''' <summary>
    ''' Schema only, with no rows: two key columns, pairs of Kei amount columns, and the RowVersion,
    ''' LastUpdateUserID and LastUpdateTime columns that every table built in this class ends with.
    ''' ConvertHtsB06x23f adds the key row.
    ''' </summary>
    Private Function AddTableHtsB06x23f() As DataTable
        Dim newTable As New DataTable("M_HtsB06x23f2013")

        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))

        newTable.Columns.Add("Dai1goKojoKanogakuSogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai1goChokaKoseigakuSogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai1goKojoKanogakuTokuKei", GetType(Decimal))
        newTable.Columns.Add("Dai1goChokaKoseigakuTokuKei", GetType(Decimal))

        newTable.Columns.Add("Dai2goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai2goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai4goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai4goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai5goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai5goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai6goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai6goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai7goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai7goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai10goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Dai10goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Before24Dai7goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Before24Dai7goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Before23Dai4goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Before23Dai4goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Before23Dai7goKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Before23Dai7goChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("Shinsai17Jo2Dai2or3KoKojoKanogakuKei", GetType(Decimal))
        newTable.Columns.Add("Shinsai17Jo2Dai2or3KoChokaKoseigakuKei", GetType(Decimal))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function

    ''' <summary>
    ''' Schema only. The name set here is the one AddTables adds to convertedData, so it must not
    ''' match the 2013 name of any converted 2012 table.
    ''' </summary>
    Private Function AddTableHtsB10x07() As DataTable
        Dim newTable As New DataTable("M_HtsB10x07x2013")

        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))

        newTable.Columns.Add("ShahoShinryoGaku", GetType(Decimal))
        newTable.Columns.Add("ShahoShinryoShahoGaku", GetType(Decimal))
        newTable.Columns.Add("ShahoSonkinLimitGaku", GetType(Decimal))
        newTable.Columns.Add("ShahoSonkinKeihiGaku", GetType(Decimal))
        newTable.Columns.Add("ShahoSonkinShahoKeihiGaku", GetType(Decimal))
        newTable.Columns.Add("ShahoSonkinGaku", GetType(Decimal))
        newTable.Columns.Add("SonkinShunyu2500Gaku", GetType(Decimal))
        newTable.Columns.Add("SonkinShunyu2500OverGaku", GetType(Decimal))
        newTable.Columns.Add("SonkinShunyu3000OverGaku", GetType(Decimal))
        newTable.Columns.Add("SonkinShunyu4000OverGaku", GetType(Decimal))
        newTable.Columns.Add("SonkinShunyuTotalGaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeihi2500Gaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeihi2500OverGaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeihi3000OverGaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeihi4000OverGaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeihiTotalGaku", GetType(Decimal))
        newTable.Columns.Add("NogyoJotoGenkaGaku", GetType(Decimal))
        newTable.Columns.Add("NogyoJotoKeihiGaku", GetType(Decimal))
        newTable.Columns.Add("NogyoJotoGenkaTotalGaku", GetType(Decimal))
        newTable.Columns.Add("NogyoKojoShuekiGaku", GetType(Decimal))
        newTable.Columns.Add("NogyoKojoGenkaGaku", GetType(Decimal))
        newTable.Columns.Add("NogyoTokuKojoGaku", GetType(Decimal))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function

    ''' <summary>
    ''' Schema only, with MeisaiID as a third key column next to JimushoID and NaibuID.
    ''' ConvertHtsB10x07Meisai fills it with its five rows.
    ''' </summary>
    Private Function AddTableHtsB10x07Meisai() As DataTable
        Dim newTable As New DataTable("M_HtsB10x07Meisai2013")

        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("MeisaiID", GetType(Integer))

        newTable.Columns.Add("TokuteiKikinHojinName", GetType(String))
        newTable.Columns.Add("TokuteiKikinName", GetType(String))
        newTable.Columns.Add("TokuteiKikinKokujiDate", GetType(DateTime))
        newTable.Columns.Add("TokuteiKikinKokujiNumber", GetType(String))
        newTable.Columns.Add("TokuteiKikinFutanGaku", GetType(Decimal))
        newTable.Columns.Add("TokuteiKikinSonkinGaku", GetType(Decimal))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function
#End Region


#End Region

#Region "旧バージョンから次バージョンへの処理"
#Region "統括メソッド"
    ''' <summary>
    ''' 1から2への変換を行う前に1側のテーブル構造をそろえる
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="convertKbn"></param>
    ''' <param name="originalData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MatchTablesFrom1To2(ByVal userContext As UserContextData, _
                                         ByVal convertKbn As Boolean, _
                                         ByVal originalData As DataSet, _
                                         ByVal connection As SqlConnection, _
                                         ByVal transaction As SqlTransaction) As DataSet

        ' Returns a new DataSet holding a widened copy of every input table plus five new empty
        ' tables. The input DataSet and its tables are left as they were.
        Dim result As New DataSet
        Dim newTable As DataTable
        Dim existentTable As DataTable

        ' Each table is copied first, and the AddColumn method then widens that copy in place and
        ' returns it. Only the eleven listed 2013 names gain columns. If a listed table already
        ' has one of those columns, Columns.Add throws DuplicateNameException, which is why
        ' Convert2 skips this step for data that has already been matched.
        For Each existentTable In originalData.Tables
            newTable = Nothing
            newTable = existentTable.Copy

            Select Case newTable.TableName
                Case "M_HtsB010Common2013"
                    newTable = Me.AddColumnHtsB010Common(newTable)
                Case "M_HtsB06x06x2013"
                    newTable = Me.AddColumnHtsB06x06(newTable)
                Case "M_HtsB06x07x2013"
                    newTable = Me.AddColumnHtsB06x07(newTable)
                Case "M_HtsB06x08x2013"
                    newTable = Me.AddColumnHtsB06x08(newTable)
                Case "M_HtsB06x12x2013"
                    newTable = Me.AddColumnHtsB06x12(newTable)
                Case "M_HtsB06x13x2013"
                    newTable = Me.AddColumnHtsB06x13(newTable)
                Case "M_HtsB06x17x2013"
                    newTable = Me.AddColumnHtsB06x17(newTable)
                Case "M_HtsB06x23x2013"
                    newTable = Me.AddColumnHtsB06x23(newTable)
                Case "M_HtsBasicInfo2013"
                    newTable = Me.AddColumnHtsBasicInfo(newTable)
                Case "M_HtsC06x09x2013"
                    newTable = Me.AddColumnHtsC06x09(newTable)
                Case "M_HtsFukkoB01x2013"
                    newTable = Me.AddColumnHtsFukkoB01(newTable)
            End Select

            ' The matched copy is added under its unchanged name; the five new tables follow after
            ' the loop through AddTablesFrom1To2.
            result.Tables.Add(newTable)

        Next

        '新規テーブルの追加
        AddTablesFrom1To2(result)

        Return result

    End Function

    ''' <summary>
    ''' Wraps ConvertTablesFrom1To2 with a fresh result DataSet. The converted tables are therefore
    ''' copies, and originalData keeps its own tables untouched.
    ''' </summary>
    Private Function ConvertFrom1To2(ByVal userContext As UserContextData, _
                                     ByVal convertKbn As Boolean, _
                                     ByVal originalData As DataSet, _
                                     ByVal connection As SqlConnection, _
                                     ByVal transaction As SqlTransaction) As DataSet
        Dim result As New DataSet
        ConvertTablesFrom1To2(userContext, convertKbn, result, originalData, connection, transaction)

        Return result
    End Function

#End Region

#Region "テーブル追加"

    ''' <summary>
    ''' テーブル、カラム追加メソッドの呼び分け
    ''' </summary>
    ''' <param name="convertedData"></param>
    Private Sub AddTablesFrom1To2(ByVal convertedData As System.Data.DataSet)
        'HtsB06x18x2013
        convertedData.Tables.Add(Me.AddTableHtsB06x18())
        'HtsB06x18Meisai2013
        convertedData.Tables.Add(Me.AddTableHtsB06x18Meisai())
        'HtsB06x19x2013
        convertedData.Tables.Add(Me.AddTableHtsB06x19())
        'HtsB06x19Meisai2013
        convertedData.Tables.Add(Me.AddTableHtsB06x19Meisai())
        'HtsB06x20x2013
        convertedData.Tables.Add(Me.AddTableHtsB06x20())
    End Sub

    ''' <summary>
    ''' Schema only. ConvertHtsB06x18From1To2 later adds the single row to the copy of this table.
    ''' </summary>
    Private Function AddTableHtsB06x18() As DataTable
        Dim newTable As New DataTable("M_HtsB06x18x2013")

        'カラム追加
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("TekiyoNendoShutokugakuTotal", GetType(Decimal))
        newTable.Columns.Add("HojinShutokugakuTotal", GetType(Decimal))
        newTable.Columns.Add("HojinKojoLimit", GetType(Decimal))
        newTable.Columns.Add("HojinShotokuHojinzeigaku", GetType(Decimal))
        newTable.Columns.Add("HojinShotokuHojinzeigakuKbn", GetType(Boolean))
        newTable.Columns.Add("HojinTokiKijungaku", GetType(Decimal))
        newTable.Columns.Add("HojinTokizeiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("HojinZeiChokaKoseigaku", GetType(Decimal))
        newTable.Columns.Add("HojinSpecialKojogaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeiriShokyakugaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeiriTsumitategaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeiriFutsuShokyakuLimitChokagaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeiriSonkinSannyugaku", GetType(Decimal))
        newTable.Columns.Add("SonkinKeiriSonkinKeirigaku", GetType(Decimal))
        newTable.Columns.Add("HikakuShutokugakuTotal", GetType(Decimal))
        newTable.Columns.Add("HikakuZennenTsukisu", GetType(Integer))
        newTable.Columns.Add("HikakuShutokuShisanSogaku", GetType(Decimal))
        newTable.Columns.Add("HikakuShutokuShisanPercentGaku", GetType(Decimal))
        newTable.Columns.Add("MachineGaiyo", GetType(String))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function

    ''' <summary>
    ''' Detail table keyed by JimushoID, NaibuID and MeisaiID. ConvertTablesFrom1To2 has no case for
    ''' it, so it is carried through with no rows.
    ''' </summary>
    Private Function AddTableHtsB06x18Meisai() As DataTable
        Dim newTable As New DataTable("M_HtsB06x18Meisai2013")

        'カラム追加
        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("MeisaiID", GetType(Integer))
        newTable.Columns.Add("JigyoShumoku", GetType(String))
        newTable.Columns.Add("SetsubiShurui", GetType(String))
        newTable.Columns.Add("MachineName", GetType(String))
        newTable.Columns.Add("ShutokuDate", GetType(Date))
        newTable.Columns.Add("JigyoDate", GetType(Date))
        newTable.Columns.Add("Shutokugaku", GetType(Decimal))
        newTable.Columns.Add("AsshukuTsumitatekin", GetType(Decimal))
        newTable.Columns.Add("KaiteiShutokuGaku", GetType(Decimal))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function
    ' HtsB06x19x2013
    Private Function AddTableHtsB06x19() As DataTable
        ' Schema only. ConvertHtsB06x19From1To2 adds its one row, and value-setting code addresses
        ' these columns by their exact string names.
        Dim newTable As New DataTable("M_HtsB06x19x2013")

        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("HojinTokiShutokugakuTotal", GetType(Decimal))
        newTable.Columns.Add("HojinTokiKojoLimit", GetType(Decimal))
        newTable.Columns.Add("HojinTokiShotokuHojinzeigaku", GetType(Decimal))
        newTable.Columns.Add("HojinTokiShotokuHojinzeigakuKbn", GetType(Boolean))
        newTable.Columns.Add("HojinTokiKijungaku", GetType(Decimal))
        newTable.Columns.Add("HojinTokizeiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("HojinTokiZeiChokaKoseigaku", GetType(Decimal))
        newTable.Columns.Add("HojinTokiSpecialKojogaku", GetType(Decimal))
        newTable.Columns.Add("HojinZenkiSashihikiKijunzangaku", GetType(Decimal))
        newTable.Columns.Add("HojinZenkiKurikoshiKojoLimitgaku", GetType(Decimal))
        newTable.Columns.Add("HojinZenkiTokikurikoshiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("HojinZenkiZeiChokaKoseigaku", GetType(Decimal))
        newTable.Columns.Add("HojinZenkiSpecialKojogaku", GetType(Decimal))
        newTable.Columns.Add("HojinSpecialKojogaku", GetType(Decimal))
        newTable.Columns.Add("Yokuki1JigyoNendoFrom", GetType(DateTime))
        newTable.Columns.Add("Yokuki1JigyoNendoTo", GetType(DateTime))
        newTable.Columns.Add("Yokuki1ZenkiKurikoshigaku", GetType(Decimal))
        newTable.Columns.Add("Yokuki1TokiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("Yokuki2JigyoNendoFrom", GetType(DateTime))
        newTable.Columns.Add("Yokuki2JigyoNendoTo", GetType(DateTime))
        newTable.Columns.Add("Yokuk2ZenkiKurikoshigaku", GetType(Decimal))
        newTable.Columns.Add("Yokuki2TokiKojoKanogakuSoto", GetType(Decimal))
        newTable.Columns.Add("Yokuki2TokiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("Yokuki2YokukiKurikoshigakuSoto", GetType(Decimal))
        newTable.Columns.Add("Yokuki2YokukiKurikoshigaku", GetType(Decimal))
        newTable.Columns.Add("YokukiSubTotalZenkiKurikoshigaku", GetType(Decimal))
        newTable.Columns.Add("YokukiSubTotalTokiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("YokukiSubTotaYokukiKurikoshigaku", GetType(Decimal))
        newTable.Columns.Add("YokukiTokiZenkiKurikoshigaku", GetType(Decimal))
        newTable.Columns.Add("YokukiTokiTokiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("YokukiTokiYokukiKurikoshigakuSoto", GetType(Decimal))
        newTable.Columns.Add("YokukiTokiYokukiKurikoshigaku", GetType(Decimal))
        newTable.Columns.Add("YokukiTotalYokukiKurikoshigaku", GetType(Decimal))
        newTable.Columns.Add("SetsubiGaiyo", GetType(String))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function
    ' HtsB06x19Meisai2013
    Private Function AddTableHtsB06x19Meisai() As DataTable
        ' Detail table with the same key layout as M_HtsB06x18Meisai2013. No step in this class
        ' adds rows to it, so it also stays empty after conversion.
        Dim newTable As New DataTable("M_HtsB06x19Meisai2013")

        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("MeisaiID", GetType(Integer))
        newTable.Columns.Add("ShienKikanName", GetType(String))
        newTable.Columns.Add("JigyoShumoku", GetType(String))
        newTable.Columns.Add("ShisanShurui", GetType(String))
        newTable.Columns.Add("SetsubiName", GetType(String))
        newTable.Columns.Add("ShutokuDate", GetType(DateTime))
        newTable.Columns.Add("ShiteiJigyoDate", GetType(DateTime))
        newTable.Columns.Add("Shutokugaku", GetType(Decimal))
        newTable.Columns.Add("AsshukuTsumitatekin", GetType(Decimal))
        newTable.Columns.Add("KaiteiShutokuGaku", GetType(Decimal))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function
    ' HtsB06x20x2013
    Private Function AddTableHtsB06x20() As DataTable
        ' Schema only. Its row comes from ConvertHtsB06x20From1To2. A table of this name already
        ' present in the matched set would make Tables.Add throw DuplicateNameException.
        Dim newTable As New DataTable("M_HtsB06x20x2013")

        newTable.Columns.Add("JimushoID", GetType(String))
        newTable.Columns.Add("NaibuID", GetType(Integer))
        newTable.Columns.Add("ShikyuZokaKoyoshaKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("ShikyuZokaKijunKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("ShikyuZokaKoyoshaKyuyoZokagaku", GetType(Decimal))
        newTable.Columns.Add("KoyoshaKyuyoZokaRate", GetType(Decimal))
        newTable.Columns.Add("KoyoshaKyuyoZokaRateKbn", GetType(Boolean))
        newTable.Columns.Add("HikakuKoyoShaKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("HeikinKyuyoShikyugakuResult", GetType(Decimal))
        newTable.Columns.Add("HikakuHeikinKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("HojinKojoLimit", GetType(Decimal))
        newTable.Columns.Add("HojinShotokuHojinzeigaku", GetType(Decimal))
        newTable.Columns.Add("HojinShotokuHojinzeigakuKbn", GetType(Boolean))
        newTable.Columns.Add("HojinTokiKijungaku", GetType(Decimal))
        newTable.Columns.Add("HojinTokiKijungakuPrintDelLineKbnLeft", GetType(Boolean))
        newTable.Columns.Add("HojinTokiKijungakuPrintDelLineKbnRight", GetType(Boolean))
        newTable.Columns.Add("HojinTokizeiKojoKanogaku", GetType(Decimal))
        newTable.Columns.Add("HojinZeiChokaKoseigaku", GetType(Decimal))
        newTable.Columns.Add("HojinSpecialKojogaku", GetType(Decimal))
        newTable.Columns.Add("Sorei27JyoKeisanKbn", GetType(Boolean))
        newTable.Columns.Add("KijunJigyoNendoFrom", GetType(DateTime))
        newTable.Columns.Add("KijunJigyoNendoTo", GetType(DateTime))
        newTable.Columns.Add("KijunKokunaiKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("KijunJigyoTsukisu", GetType(Integer))
        newTable.Columns.Add("KijunKoyoshaKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("KijunKoyoshaKyuyoShikyugakuCalcKbn", GetType(String))
        newTable.Columns.Add("HikakuJigyoNendoFrom", GetType(DateTime))
        newTable.Columns.Add("HikakuJigyoNendoTo", GetType(DateTime))
        newTable.Columns.Add("HikakuKokunaiKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
        newTable.Columns.Add("HikakuHikakuKoyoshaKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("TekiyoNendoKokunaiKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("TekiyoNendoHibiKoyoKingaku", GetType(Decimal))
        newTable.Columns.Add("TekiyoNendoTsukibetsuShikyushaTotal", GetType(Integer))
        newTable.Columns.Add("TekiyoNendoHeikinKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("ZenJigyoNendoKokunaiKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("ZenJigyoNendoHibiKoyoKingaku", GetType(Decimal))
        newTable.Columns.Add("ZenJigyoNendoTsukibetsuShikyushaTotal", GetType(Integer))
        newTable.Columns.Add("ZenJigyoNendoHeikinKyuyoShikyugaku", GetType(Decimal))
        newTable.Columns.Add("ZenJigyoNendoHeikinKyuyoShikyugakuKbn", GetType(Boolean))
        newTable.Columns.Add("RowVersion", GetType(Byte()))
        newTable.Columns.Add("LastUpdateUserID", GetType(String))
        newTable.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return newTable
    End Function
#End Region

#Region "テーブルカラムコンバート"
    ''' <summary>
    ''' Adds four Boolean columns to the table passed in and returns that same instance, which the
    ''' caller has already copied. ConvertHtsB010CommonFrom1To2 sets their values afterwards.
    ''' </summary>
    Private Function AddColumnHtsB010Common(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("Zeirishiho30Jo", GetType(Boolean))
        convertTable.Columns.Add("Zeirishiho30JoKbn", GetType(Boolean))
        convertTable.Columns.Add("Zeirishiho33Jo2", GetType(Boolean))
        convertTable.Columns.Add("Zeirishiho33Jo2Kbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds one flag column, which ConvertHtsB06x06From1To2 later sets False in each row.
    ''' </summary>
    Private Function AddColumnHtsB06x06(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("TokiHojinzeigakuKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds one flag column, which ConvertHtsB06x07From1To2 later sets False in each row.
    ''' </summary>
    Private Function AddColumnHtsB06x07(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("TokiHojinzeiKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds one flag column, which ConvertHtsB06x08From1To2 later sets False in each row.
    ''' </summary>
    Private Function AddColumnHtsB06x08(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("TokiHojinzeigakuKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds one flag column, which ConvertHtsB06x12From1To2 later sets False in each row.
    ''' </summary>
    Private Function AddColumnHtsB06x12(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("ShutokuToukiShotokuHojinZeiKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds one flag column, which ConvertHtsB06x13From1To2 later sets False in each row.
    ''' </summary>
    Private Function AddColumnHtsB06x13(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("ToukiShotokuHojinZeiKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds one flag column, which ConvertHtsB06x17From1To2 later sets False in each row.
    ''' </summary>
    Private Function AddColumnHtsB06x17(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("HojinSpecialTokiShotokuHojinzeiKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds one flag column, which ConvertHtsB06x23From1To2 later sets False in each row.
    ''' </summary>
    Private Function AddColumnHtsB06x23(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("TokiHojinzeigakuKbn", GetType(Boolean))

        Return convertTable
    End Function

    ''' <summary>
    ''' KoyoZeiseiTekiyoKbn is added here and set to "0" by ConvertHtsBasicInfoFrom1To2.
    ''' </summary>
    Private Function AddColumnHtsBasicInfo(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("KoyoZeiseiTekiyoKbn", GetType(String))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds seven columns. Only the two Kbn flags later receive a value (False), and the five
    ''' amount columns stay without values.
    ''' </summary>
    Private Function AddColumnHtsC06x09(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("ToukibunSaigaiKojoMisaiKessonGaku", GetType(Decimal))
        convertTable.Columns.Add("ToukibunSaigaiKojoMisaiKessonGakuKbn", GetType(Boolean))
        convertTable.Columns.Add("ToukibunSaigaiYokukiKurikoshiGaku", GetType(Decimal))
        convertTable.Columns.Add("ToukibunAoiroKojoMisaiKessonGaku", GetType(Decimal))
        convertTable.Columns.Add("ToukibunAoiroKojoMisaiKessonGakuKbn", GetType(Boolean))
        convertTable.Columns.Add("ToukibunAoiroKurimodoshiGaku", GetType(Decimal))
        convertTable.Columns.Add("YokukiKurikoshiSoTotal", GetType(Decimal))

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds the same four columns as AddColumnHtsB010Common; ConvertHtsFukkoB01From1To2 later sets
    ''' all of them False.
    ''' </summary>
    Private Function AddColumnHtsFukkoB01(ByVal convertTable As DataTable) As DataTable
        '追加カラム
        convertTable.Columns.Add("Zeirishiho30Jo", GetType(Boolean))
        convertTable.Columns.Add("Zeirishiho30JoKbn", GetType(Boolean))
        convertTable.Columns.Add("Zeirishiho33Jo2", GetType(Boolean))
        convertTable.Columns.Add("Zeirishiho33Jo2Kbn", GetType(Boolean))

        Return convertTable
    End Function
#End Region

#Region "テーブル作成"
    ''' <summary>
    ''' Copies every table of originalData into convertedData and applies defaults to fourteen
    ''' tables chosen by name; tables not listed are copied unchanged. The per-table methods work on
    ''' columns and tables that MatchTablesFrom1To2 adds, so they rely on that structure being
    ''' present.
    ''' </summary>
    Private Sub ConvertTablesFrom1To2(ByVal userContext As UserContextData, _
                                      ByVal convertKbn As Boolean, _
                                      ByVal convertedData As System.Data.DataSet, _
                                      ByVal originalData As System.Data.DataSet, _
                                      ByVal connection As SqlConnection, _
                                      ByVal transaction As SqlTransaction)

        Dim cnvTable As DataTable
        Dim origTable As DataTable

        For Each origTable In originalData.Tables

            cnvTable = Nothing
            ' Each converter edits this copy, so the tables in originalData are never modified.
            cnvTable = origTable.Copy()

            Select Case origTable.TableName
                Case "M_HtsB010Common2013"
                    cnvTable = Me.ConvertHtsB010CommonFrom1To2(cnvTable)
                Case "M_HtsB06x06x2013"
                    cnvTable = Me.ConvertHtsB06x06From1To2(cnvTable)
                Case "M_HtsB06x07x2013"
                    cnvTable = Me.ConvertHtsB06x07From1To2(cnvTable)
                Case "M_HtsB06x08x2013"
                    cnvTable = Me.ConvertHtsB06x08From1To2(cnvTable)
                Case "M_HtsB06x12x2013"
                    cnvTable = Me.ConvertHtsB06x12From1To2(cnvTable)
                Case "M_HtsB06x13x2013"
                    cnvTable = Me.ConvertHtsB06x13From1To2(cnvTable)
                Case "M_HtsB06x17x2013"
                    cnvTable = Me.ConvertHtsB06x17From1To2(cnvTable)
                Case "M_HtsB06x18x2013"
                    cnvTable = Me.ConvertHtsB06x18From1To2(userContext, cnvTable)
                Case "M_HtsB06x19x2013"
                    cnvTable = Me.ConvertHtsB06x19From1To2(userContext, cnvTable)
                Case "M_HtsB06x20x2013"
                    cnvTable = Me.ConvertHtsB06x20From1To2(userContext, cnvTable)
                Case "M_HtsB06x23x2013"
                    cnvTable = Me.ConvertHtsB06x23From1To2(cnvTable)
                Case "M_HtsBasicInfo2013"
                    cnvTable = Me.ConvertHtsBasicInfoFrom1To2(cnvTable)
                Case "M_HtsC06x09x2013"
                    cnvTable = Me.ConvertHtsC06x09From1To2(cnvTable)
                Case "M_HtsFukkoB01x2013"
                    cnvTable = Me.ConvertHtsFukkoB01From1To2(cnvTable)
            End Select

            ' Each table keeps its name in this stage; no renaming happens here.
            convertedData.Tables.Add(cnvTable)
        Next

    End Sub

    ''' <summary>
    ''' Sets all four Zeirishiho flags False in every row. An empty table is returned unchanged.
    ''' </summary>
    Private Function ConvertHtsB010CommonFrom1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "Zeirishiho30Jo", False)
            SetValue(row, "Zeirishiho30JoKbn", False)
            SetValue(row, "Zeirishiho33Jo2", False)
            SetValue(row, "Zeirishiho33Jo2Kbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets the flag added by AddColumnHtsB06x06 to False in every row; an empty table is returned
    ''' as it came.
    ''' </summary>
    Private Function ConvertHtsB06x06From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "TokiHojinzeigakuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets TokiHojinzeiKbn False in every row of the copy.
    ''' </summary>
    Private Function ConvertHtsB06x07From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "TokiHojinzeiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets TokiHojinzeigakuKbn False in every row of the copy.
    ''' </summary>
    Private Function ConvertHtsB06x08From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "TokiHojinzeigakuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets ShutokuToukiShotokuHojinZeiKbn False in every row of the copy.
    ''' </summary>
    Private Function ConvertHtsB06x12From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "ShutokuToukiShotokuHojinZeiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets ToukiShotokuHojinZeiKbn False in every row of the copy.
    ''' </summary>
    Private Function ConvertHtsB06x13From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "ToukiShotokuHojinZeiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets HojinSpecialTokiShotokuHojinzeiKbn False in every row of the copy.
    ''' </summary>
    Private Function ConvertHtsB06x17From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "HojinSpecialTokiShotokuHojinzeiKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds exactly one row per call, not one per existing row. The row gets keys from userContext,
    ''' the Kbn flag set False, and LastUpdateUserID and LastUpdateTime stamped with the current
    ''' user and local time. On the empty table from AddTableHtsB06x18 the result is one row, while
    ''' a table that already had rows gets one more.
    ''' </summary>
    Private Function ConvertHtsB06x18From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow = convertTable.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "HojinShotokuHojinzeigakuKbn", False)
        SetValue(row, "LastUpdateUserID", userContext.User.UserID)
        SetValue(row, "LastUpdateTime", Now())

        convertTable.Rows.Add(row)

        Return convertTable
    End Function

    ''' <summary>
    ''' Same one-row pattern as ConvertHtsB06x18From1To2, with HojinTokiShotokuHojinzeigakuKbn set
    ''' False; all amount and date columns stay without values.
    ''' </summary>
    Private Function ConvertHtsB06x19From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow = convertTable.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "HojinTokiShotokuHojinzeigakuKbn", False)
        SetValue(row, "LastUpdateUserID", userContext.User.UserID)
        SetValue(row, "LastUpdateTime", Now())

        convertTable.Rows.Add(row)

        Return convertTable
    End Function

    ''' <summary>
    ''' Adds one row with keys, six Boolean flags set False, KijunKoyoshaKyuyoShikyugakuCalcKbn set
    ''' to "0", and the user and time stamp. Amounts, month counts and dates are left without
    ''' values.
    ''' </summary>
    Private Function ConvertHtsB06x20From1To2(ByVal userContext As UserContextData, ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow = convertTable.NewRow

        SetValue(row, "JimushoID", userContext.JimushoID)
        SetValue(row, "NaibuID", userContext.Komonsaki.NaibuID)
        SetValue(row, "KoyoshaKyuyoZokaRateKbn", False)
        SetValue(row, "HojinShotokuHojinzeigakuKbn", False)
        SetValue(row, "HojinTokiKijungakuPrintDelLineKbnLeft", False)
        SetValue(row, "HojinTokiKijungakuPrintDelLineKbnRight", False)
        SetValue(row, "Sorei27JyoKeisanKbn", False)
        SetValue(row, "KijunKoyoshaKyuyoShikyugakuCalcKbn", "0")
        SetValue(row, "ZenJigyoNendoHeikinKyuyoShikyugakuKbn", False)

        SetValue(row, "LastUpdateUserID", userContext.User.UserID)
        SetValue(row, "LastUpdateTime", Now())

        convertTable.Rows.Add(row)

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets TokiHojinzeigakuKbn False in every row of the copy.
    ''' </summary>
    Private Function ConvertHtsB06x23From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "TokiHojinzeigakuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets KoyoZeiseiTekiyoKbn to "0" and writes ConvertedVersion into UpdateVersion in every row.
    ''' After this, RequireConvert returns False for the data, so MenuConvertController leaves it
    ''' alone on a later call.
    ''' </summary>
    Private Function ConvertHtsBasicInfoFrom1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "KoyoZeiseiTekiyoKbn", "0")
            SetValue(row, "UpdateVersion", ConvertedVersion)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets both Toukibun Kbn flags False in each row; the amount columns added with them get no
    ''' value.
    ''' </summary>
    Private Function ConvertHtsC06x09From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "ToukibunSaigaiKojoMisaiKessonGakuKbn", False)
            SetValue(row, "ToukibunAoiroKojoMisaiKessonGakuKbn", False)
        Next

        Return convertTable
    End Function

    ''' <summary>
    ''' Sets the four Zeirishiho flags False in every row, the same defaults that
    ''' ConvertHtsB010CommonFrom1To2 applies.
    ''' </summary>
    Private Function ConvertHtsFukkoB01From1To2(ByVal convertTable As DataTable) As DataTable
        Dim row As DataRow

        For Each row In convertTable.Rows
            SetValue(row, "Zeirishiho30Jo", False)
            SetValue(row, "Zeirishiho30JoKbn", False)
            SetValue(row, "Zeirishiho33Jo2", False)
            SetValue(row, "Zeirishiho33Jo2Kbn", False)
        Next

        Return convertTable
    End Function
#End Region

#Region "変換完了フラグの更新"
    ''' <summary>
    ''' 変換完了フラグを更新する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="convertKbn">変換区分（登録データ変換用）</param>
    ''' <param name="convertedData">変換後データセット</param>
    ''' <remarks></remarks>
    Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, _
                                 ByVal convertKbn As Boolean, _
                                 ByVal convertedData As DataSet, _
                                 ByVal connection As SqlConnection, _
                                 ByVal transaction As SqlTransaction)

        '変換機能限定用フラグをTRUEにする
        Dim convConvertFlgRow As DataRow
        ' Marks every row of M_HtsBasicInfo2013 in the converted DataSet. The table has to exist
        ' there, because Tables(name) returns Nothing otherwise and reading Rows would then throw
        ' NullReferenceException.
        For Each convConvertFlgRow In convertedData.Tables("M_HtsBasicInfo2013").Rows

            SetValue(convConvertFlgRow, "ConvertFlg", True)

        Next

    End Sub
#End Region
#End Region
End Class
