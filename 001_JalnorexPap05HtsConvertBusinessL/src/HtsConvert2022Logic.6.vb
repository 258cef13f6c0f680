' Builds and reshapes the ADO.NET tables that one data set layout is converted into.
' ReDefineTableFrom1To2 settles the schema by copying every source table, widening the tables
' GetAddColumnInfo names, appending the new tables from AddTablesFrom1To2 and dropping listed
' ones. ConvertDataFrom1To2 then fills values by routing each copied table to its per-table
' converter and committing every table with AcceptChanges. The AddHts and AddTable builders return
' empty schemas, and the Create…Row helpers append rows keyed by the office and client IDs held in
' the UserContextData. Both passes copy each source table before working on it and return a new
' DataSet.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class HtsConvert2022Logic
   Inherits HtsConvertBase


#Region "メンバー変数定義"

#End Region

   '********************************************************************************************
   '2022年版Work用テーブルの定義をする()
   '********************************************************************************************
   Private Function AddHtsWB16x09() As DataTable
      ' Each column is added with a CLR type, so a cell later rejects a value that cannot be
      ' converted to that type; the table comes back with no rows: keys first, then three
      ' identical detail blocks M1 to M3, a narrower M4 block, and the trailing update columns.
      Dim convertedTable As New DataTable("M_HtsWB16x09x2022")

      ' JimushoID, NaibuID and PageNumber lead the table, but no PrimaryKey is set here, so the
      ' table itself does not reject duplicate key combinations.
      convertedTable.Columns.Add("JimushoID", Type.GetType("System.String"))
      convertedTable.Columns.Add("NaibuID", Type.GetType("System.Int32"))
      convertedTable.Columns.Add("PageNumber", Type.GetType("System.Int32"))
      convertedTable.Columns.Add("No17_From", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("No17_To", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("No25_Tsukisu", Type.GetType("System.Decimal"))

      ' M1, M2 and M3 each repeat the same 33 column names and types in the same order, differing
      ' only in the prefix, so a column added to one block has no counterpart in the others unless
      ' it is added there too.
      convertedTable.Columns.Add("M1_No01_Jyo", Type.GetType("System.String"))
      convertedTable.Columns.Add("M1_No01_Kou", Type.GetType("System.String"))
      convertedTable.Columns.Add("M1_No01_Gou", Type.GetType("System.String"))
      convertedTable.Columns.Add("M1_No02", Type.GetType("System.String"))
      convertedTable.Columns.Add("M1_No03", Type.GetType("System.String"))
      convertedTable.Columns.Add("M1_No04", Type.GetType("System.String"))
      convertedTable.Columns.Add("M1_No05", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M1_No06", Type.GetType("System.String"))
      convertedTable.Columns.Add("M1_No07", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No08", Type.GetType("System.Decimal"))
      ' Within the No09 group, only the _U_Moji column is a String; No09_U and No09 are Decimal.
      convertedTable.Columns.Add("M1_No09_U_Moji", Type.GetType("System.String"))
      convertedTable.Columns.Add("M1_No09_U", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No09", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No10", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No11", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No12", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No13", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No14", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No15", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No16", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No17", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No18", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No19", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No20", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No21", Type.GetType("System.Decimal"))
      ' No22 is held as a pair of DateTime columns, _From and _To, in the same way as the
      ' table-level No17_From and No17_To.
      convertedTable.Columns.Add("M1_No22_From", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M1_No22_To", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M1_No23", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No24", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No25", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No26", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No27", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M1_No28", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("M2_No01_Jyo", Type.GetType("System.String"))
      convertedTable.Columns.Add("M2_No01_Kou", Type.GetType("System.String"))
      convertedTable.Columns.Add("M2_No01_Gou", Type.GetType("System.String"))
      convertedTable.Columns.Add("M2_No02", Type.GetType("System.String"))
      convertedTable.Columns.Add("M2_No03", Type.GetType("System.String"))
      convertedTable.Columns.Add("M2_No04", Type.GetType("System.String"))
      convertedTable.Columns.Add("M2_No05", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M2_No06", Type.GetType("System.String"))
      convertedTable.Columns.Add("M2_No07", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No08", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No09_U_Moji", Type.GetType("System.String"))
      convertedTable.Columns.Add("M2_No09_U", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No09", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No10", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No11", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No12", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No13", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No14", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No15", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No16", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No17", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No18", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No19", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No20", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No21", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No22_From", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M2_No22_To", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M2_No23", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No24", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No25", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No26", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No27", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M2_No28", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("M3_No01_Jyo", Type.GetType("System.String"))
      convertedTable.Columns.Add("M3_No01_Kou", Type.GetType("System.String"))
      convertedTable.Columns.Add("M3_No01_Gou", Type.GetType("System.String"))
      convertedTable.Columns.Add("M3_No02", Type.GetType("System.String"))
      convertedTable.Columns.Add("M3_No03", Type.GetType("System.String"))
      convertedTable.Columns.Add("M3_No04", Type.GetType("System.String"))
      convertedTable.Columns.Add("M3_No05", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M3_No06", Type.GetType("System.String"))
      convertedTable.Columns.Add("M3_No07", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No08", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No09_U_Moji", Type.GetType("System.String"))
      convertedTable.Columns.Add("M3_No09_U", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No09", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No10", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No11", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No12", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No13", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No14", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No15", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No16", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No17", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No18", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No19", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No20", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No21", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No22_From", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M3_No22_To", Type.GetType("System.DateTime"))
      convertedTable.Columns.Add("M3_No23", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No24", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No25", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No26", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No27", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M3_No28", Type.GetType("System.Decimal"))

      ' M4 holds only No07 onward and skips No22, so it has none of the String and DateTime
      ' columns of No01 to No06 or the No22 date range that the other blocks carry.
      convertedTable.Columns.Add("M4_No07", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No08", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No09_U_Moji", Type.GetType("System.String"))
      convertedTable.Columns.Add("M4_No09_U", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No09", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No10", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No11", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No12", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No13", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No14", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No15", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No16", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No17", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No18", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No19", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No20", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No21", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No23", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No24", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No25", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No26", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No27", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("M4_No28", Type.GetType("System.Decimal"))

      ' Type.GetType("System.Byte[]") resolves to the byte-array type; RowVersion,
      ' LastUpdateUserID and LastUpdateTime also close the other schema builder in this class,
      ' AddTableHtsB06x31.
      convertedTable.Columns.Add("RowVersion", Type.GetType("System.Byte[]"))
      convertedTable.Columns.Add("LastUpdateUserID", Type.GetType("System.String"))
      convertedTable.Columns.Add("LastUpdateTime", Type.GetType("System.DateTime"))

      Return convertedTable

   End Function
   '********************************************************************************************
   '不要になったテーブルの名前をリネームする
   '********************************************************************************************
   Private Function RenameTableName(ByVal convertedTable As DataTable) As DataTable

      ' The three branches are exclusive: a name on the delete list keeps its current name, a name
      ' in the rename map takes the mapped name, and any other name goes through ReplaceVersion.
      Dim targetTableName As String = convertedTable.TableName
      ' The delete list is checked first, so a name that is also a rename key is still left as it
      ' is.
      If m_deleteTableNameList20220601.Contains(targetTableName) Then
         'Pass
      ElseIf m_renameTableList20220601.Keys.Contains(targetTableName) Then
         ' The lookup runs only for a name already confirmed as a key of the rename map.
         convertedTable.TableName = m_renameTableList20220601(targetTableName)
      Else
         convertedTable.TableName = ReplaceVersion(convertedTable.TableName)
      End If

      ' The table passed in is renamed in place and that same instance is returned, so the
      ' caller's reference shows the new name; if the table already sits in a DataSet, taking a
      ' name another table there holds raises DuplicateNameException.
      Return convertedTable
   End Function
   '********************************************************************************************
   'C06x05 を作成する
   '********************************************************************************************
   Private Function CreateHtsC06x05Row(ByVal userContext As UserContextData,
                                       ByVal convertedTable As DataTable) As DataTable
      ' NewRow gives a detached row with the table's columns; it joins the table only at Rows.Add,
      ' after all key and flag values have been set.
      Dim insertRow As DataRow = convertedTable.NewRow()

      SetValue(insertRow, "JimushoID", userContext.JimushoID)
      SetValue(insertRow, "NaibuID", userContext.Komonsaki.NaibuID)
      ' Every row builder in this class writes JigyoYoshikiKbn as the string "1" next to the
      ' office and client IDs taken from userContext.
      SetValue(insertRow, "JigyoYoshikiKbn", "1")

      ' The thirteen flag columns all start as False, so the new row begins with every flag
      ' cleared.
      SetValue(insertRow, "ShotokuGakuKbn", False)
      SetValue(insertRow, "KasanSubTotalKbn", False)
      SetValue(insertRow, "GenzanSubTotalKbn", False)
      SetValue(insertRow, "KariTotalKbn", False)
      SetValue(insertRow, "ForeignKizokuShotokuKbn", False)
      SetValue(insertRow, "ReKariTotalKbn", False)
      SetValue(insertRow, "HikazeiSaikutsuShotokuGakuKbn", False)
      SetValue(insertRow, "HikazeiSubTotalKbn", False)
      SetValue(insertRow, "SahihikiShotokuTotalKbn", False)
      SetValue(insertRow, "SaigaiKessonToukiKojoGakuKbn", False)
      SetValue(insertRow, "SaimuKessonToukiKojoGakuKbn", False)
      SetValue(insertRow, "ReSahihikiShotokuTotalKbn", False)
      SetValue(insertRow, "ShotokuTotalKbn", False)

      ' Exactly one row is added, however many rows the table held before, and the caller's table
      ' is returned rather than a copy.
      convertedTable.Rows.Add(insertRow)

      Return convertedTable

   End Function
   '********************************************************************************************
   'C06x09 を作成する
   '********************************************************************************************
   Private Function CreateHtsC06x09Row(ByVal userContext As UserContextData,
                                       ByVal convertedTable As DataTable) As DataTable
      ' Follows the CreateHtsC06x05Row pattern: one new row with the keys, three flags set to
      ' False, and TokiKbn set to the string "0" rather than a Boolean.
      Dim insertRow As DataRow = convertedTable.NewRow()

      SetValue(insertRow, "JimushoID", userContext.JimushoID)
      SetValue(insertRow, "NaibuID", userContext.Komonsaki.NaibuID)
      SetValue(insertRow, "JigyoYoshikiKbn", "1")

      SetValue(insertRow, "KojoMaeShotokuKingakuKbn", False)
      SetValue(insertRow, "TokiKbn", "0")
      SetValue(insertRow, "ToukibunSaigaiKojoMisaiKessonGakuKbn", False)
      SetValue(insertRow, "ToukibunAoiroKojoMisaiKessonGakuKbn", False)

      convertedTable.Rows.Add(insertRow)

      Return convertedTable

   End Function
   '********************************************************************************************
   'C06x09Meisaiを作成する(9 - 11)
   '********************************************************************************************
   Private Function CreateHtsC06x09MeisaiRow(ByVal userContext As UserContextData,
                                             ByVal convertedTable As DataTable) As DataTable
      ' VB evaluates the For end bound once, when the loop starts, so the loop adds as many rows
      ' as the table had on entry rather than chasing its own additions; an empty table gets no
      ' rows. Example: with 2 existing rows, the loop adds two rows with MeisaiID 0 and 1, leaving
      ' 4.
      For i As Integer = 0 To convertedTable.Rows.Count - 1
         Dim insertRow As DataRow = convertedTable.NewRow()

         SetValue(insertRow, "JimushoID", userContext.JimushoID)
         SetValue(insertRow, "NaibuID", userContext.Komonsaki.NaibuID)
         SetValue(insertRow, "JigyoYoshikiKbn", "1")

         ' MeisaiID is the zero-based loop index, so new rows are numbered 0, 1, 2 in creation
         ' order, regardless of any MeisaiID values already in the table.
         SetValue(insertRow, "MeisaiID", i)
         ' Four flag columns start as False on each added row.
         SetValue(insertRow, "KessonKingakuTou", False)
         SetValue(insertRow, "SaigaiSonshitsuKin", False)
         SetValue(insertRow, "ToukiKojoGakuKbn", False)
         SetValue(insertRow, "YokukiKurikoshiGakuKbn", False)
         convertedTable.Rows.Add(insertRow)
      Next

      Return convertedTable

   End Function
   '********************************************************************************************
   'C06x11 を作成する
   '********************************************************************************************
   Private Function CreateHtsC06x11Row(ByVal userContext As UserContextData,
                                       ByVal convertedTable As DataTable) As DataTable
      ' One row is added with the keys and KurikoshiKessonGakuKbn cleared.
      Dim insertRow As DataRow = convertedTable.NewRow()

      SetValue(insertRow, "JimushoID", userContext.JimushoID)
      SetValue(insertRow, "NaibuID", userContext.Komonsaki.NaibuID)
      SetValue(insertRow, "JigyoYoshikiKbn", "1")

      SetValue(insertRow, "KurikoshiKessonGakuKbn", False)

      convertedTable.Rows.Add(insertRow)

      Return convertedTable

   End Function
   '********************************************************************************************
   'C06x11Meisaiを作成する(9 - 11)
   '********************************************************************************************
   Private Function CreateHtsC06x11MeisaiRow(ByVal userContext As UserContextData,
                                             ByVal convertedTable As DataTable) As DataTable
      ' Uses the same once-evaluated bound as CreateHtsC06x09MeisaiRow, so a table of n rows ends
      ' with 2n; the new rows carry only the keys, JigyoYoshikiKbn and the loop index as MeisaiID.
      For i As Integer = 0 To convertedTable.Rows.Count - 1
         Dim insertRow As DataRow = convertedTable.NewRow()

         SetValue(insertRow, "JimushoID", userContext.JimushoID)
         SetValue(insertRow, "NaibuID", userContext.Komonsaki.NaibuID)
         SetValue(insertRow, "JigyoYoshikiKbn", "1")

         SetValue(insertRow, "MeisaiID", i)

         convertedTable.Rows.Add(insertRow)
      Next

      Return convertedTable

   End Function
   '********************************************************************************************
   'C10 を作成する(9 - 11)
   '********************************************************************************************
   Private Function CreateHtsC10Row(ByVal userContext As UserContextData,
                                    ByVal convertedTable As DataTable) As DataTable
      ' Adds one keyed row per row present on entry, with no MeisaiID or other detail values.
      ' Example: 3 rows become 6, and an empty table stays empty.
      For i As Integer = 0 To convertedTable.Rows.Count - 1
         Dim insertRow As DataRow = convertedTable.NewRow()
         SetValue(insertRow, "JimushoID", userContext.JimushoID)
         SetValue(insertRow, "NaibuID", userContext.Komonsaki.NaibuID)
         SetValue(insertRow, "JigyoYoshikiKbn", "1")
         convertedTable.Rows.Add(insertRow)
      Next
      Return convertedTable
   End Function
   '********************************************************************************************
   'M_HtsC06x10Seizoを作成
   '********************************************************************************************
   Private Function CreateHtsC10xSeizoRow(ByVal userContext As UserContextData,
                                          ByVal convertedTable As DataTable) As DataTable
      ' The loop walks a copy because adding to convertedTable.Rows while For Each enumerates that
      ' same collection raises InvalidOperationException; the copy also fixes the source set to
      ' the rows present on entry.
      Dim tempTable As DataTable = convertedTable.Copy()
      For Each seizoRow As DataRow In tempTable.Rows
         Dim insertRow As DataRow = convertedTable.NewRow()
         With seizoRow
            SetValue(insertRow, "JimushoID", userContext.JimushoID)
            SetValue(insertRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(insertRow, "JigyoYoshikiKbn", "1")

            ' Detail values come from the copied row, while the office and client IDs come from
            ' userContext. Two source rows therefore leave four rows: the originals plus two that
            ' repeat their details under the current user's keys.
            SetValue(insertRow, "MeisaiID", .Item("MeisaiID"))
            SetValue(insertRow, "MeisaiKbn", .Item("MeisaiKbn"))
            SetValue(insertRow, "TodofukenCode", .Item("TodofukenCode"))
            SetValue(insertRow, "ShikuchosonCode", .Item("ShikuchosonCode"))
            SetValue(insertRow, "JigyoshoName", .Item("JigyoshoName"))
            SetValue(insertRow, "Address", .Item("Address"))
            ' JigyoBunkatsuKijunJitsu and JigyoBunkatsuKijun are the only copied columns that
            ' differ from CreateHtsC10xHiSeizoRow, which copies JigyoBunkatsuKijunUp and
            ' JigyoBunkatsuKijunDown instead.
            SetValue(insertRow, "JigyoBunkatsuKijunJitsu", .Item("JigyoBunkatsuKijunJitsu"))
            SetValue(insertRow, "JigyoBunkatsuKijun", .Item("JigyoBunkatsuKijun"))
            SetValue(insertRow, "DofukenBunkatsuKijunNin", .Item("DofukenBunkatsuKijunNin"))

         End With
         ' The new row goes into the original table, not tempTable, so the returned table holds
         ' both the old and the appended rows.
         convertedTable.Rows.Add(insertRow)
      Next
      Return convertedTable
   End Function
   ''' <summary>
   ''' Works like CreateHtsC10xSeizoRow for a table with JigyoBunkatsuKijunUp and
   ''' JigyoBunkatsuKijunDown columns: it iterates a copy, appends one row per existing row with the
   ''' user's keys and the copied detail values, and returns the same table with its row count
   ''' doubled.
   ''' </summary>
   Private Function CreateHtsC10xHiSeizoRow(ByVal userContext As UserContextData,
                                            ByVal convertedTable As DataTable) As DataTable
      Dim tempTable As DataTable = convertedTable.Copy()
      For Each seizoRow As DataRow In tempTable.Rows
         Dim insertRow As DataRow = convertedTable.NewRow()
         With seizoRow
            SetValue(insertRow, "JimushoID", userContext.JimushoID)
            SetValue(insertRow, "NaibuID", userContext.Komonsaki.NaibuID)
            SetValue(insertRow, "JigyoYoshikiKbn", "1")

            SetValue(insertRow, "MeisaiID", .Item("MeisaiID"))
            SetValue(insertRow, "MeisaiKbn", .Item("MeisaiKbn"))
            SetValue(insertRow, "TodofukenCode", .Item("TodofukenCode"))
            SetValue(insertRow, "ShikuchosonCode", .Item("ShikuchosonCode"))
            SetValue(insertRow, "JigyoshoName", .Item("JigyoshoName"))
            SetValue(insertRow, "Address", .Item("Address"))
            SetValue(insertRow, "JigyoBunkatsuKijunUp", .Item("JigyoBunkatsuKijunUp"))
            SetValue(insertRow, "JigyoBunkatsuKijunDown", .Item("JigyoBunkatsuKijunDown"))
            SetValue(insertRow, "DofukenBunkatsuKijunNin", .Item("DofukenBunkatsuKijunNin"))

         End With
         convertedTable.Rows.Add(insertRow)
      Next
      Return convertedTable
   End Function
   '********************************************************************************************
   '追加するカラムの情報を取得する
   '********************************************************************************************
   Private Function GetAddColumnInfo(tableName As String) As Dictionary(Of String, String)
      ' For the four listed table names, returns the class-level dictionary itself, not a copy;
      ' for every other name, returns Nothing, which callers test to skip column addition.
      Dim info As Dictionary(Of String, String)
      Select Case tableName
         Case "M_HtsBasicInfo2022"
            info = m_addCoumunListBasicInfo
         Case "M_HtsB06x07x2022"
            info = m_addCoumunListB06x07
         Case "M_HtsC06x2022"
            info = m_addCoumunListC06
         Case "M_HtsSaigaiKampuSeikyu2022"
            info = m_addCoumunListSaigaiKampuSeikyu
         Case Else
            info = Nothing
      End Select
      Return info
   End Function
   '********************************************************************************************
   '2022年版テーブルを2022年9月版に変換
   '********************************************************************************************
   Private Function ReDefineTableFrom1To2(originalData As DataSet) As DataSet
      ' Schema pass: every source table is copied into a new DataSet and widened where
      ' GetAddColumnInfo has an entry, then the new tables are appended and the listed obsolete
      ' ones removed.
      Dim convertedData As DataSet = New DataSet()
      Dim tempTable As DataTable = Nothing
      Dim addColumnList As Dictionary(Of String, String) = Nothing
      For Each tables As DataTable In originalData.Tables
         ' The copy is needed because a DataTable can belong to only one DataSet, and adding the
         ' source table to convertedData would throw while originalData still owns it; AddColumn
         ' then works on the copy, not the source.
         tempTable = tables.Copy()
         addColumnList = GetAddColumnInfo(tempTable.TableName)
         If addColumnList IsNot Nothing Then
            ' AddColumn's return value replaces tempTable, so whatever table it returns is the one
            ' added to the new set.
            tempTable = AddColumn(tempTable, addColumnList)
            addColumnList = Nothing
         End If
         convertedData.Tables.Add(tempTable)
         tempTable = Nothing
      Next
      ' The new tables are appended only after the copy loop; if originalData already held a table
      ' with one of those names, Tables.Add would raise DuplicateNameException.
      AddTablesFrom1To2(convertedData)

      ' Removal runs last, so a name on m_deleteTableNameList20220901 is dropped even if it was
      ' copied or added earlier in this method.
      RemoveTable(convertedData, m_deleteTableNameList20220901)
      Return convertedData
   End Function
#Region "ConvertFrom1To2"
   '********************************************************************************************
   '2022年版テーブルを2022年9月版に変換
   '********************************************************************************************
   Private Function ConvertFrom1To2(userContext As UserContextData, originalData As DataSet) As DataSet
      ' Forwards to ConvertDataFrom1To2 with the same arguments and returns its result.
      Return ConvertDataFrom1To2(userContext, originalData)
   End Function
   Private Function ConvertDataFrom1To2(ByVal userContext As UserContextData, originalData As DataSet) As DataSet
      Dim convertedData As DataSet = New DataSet()
      Dim tempTable As DataTable = Nothing
      Dim addColumnList As Dictionary(Of String, String) = Nothing
      ' These source tables are fetched once before the loop and passed to the converters; the
      ' DataSet's name indexer yields Nothing for a table that is absent, so a missing one reaches
      ' its converter as Nothing.
      Dim tableM_HtsC06x05x06x2022 As DataTable = originalData.Tables("M_HtsC06x05x06x2022")
      Dim tableM_HtsB06x28x2022 As DataTable = originalData.Tables("M_HtsB06x28x2022")
      Dim tableM_HtsB06x29x2022 As DataTable = originalData.Tables("M_HtsB06x29x2022")
      ' Reads the first row of M_HtsBasicInfo2022 in originalData, so that table must exist with
      ' at least one row or this line throws before any table is converted; the value is taken
      ' from the unconverted source.
      Dim OldKyuyoShikyugakuChohyoKbn As String = NStr(originalData.Tables("M_HtsBasicInfo2022").Rows(0).Item("KyuyoShikyugakuChohyoKbn"))

      ' Tables are handled in originalData's order, and each is copied first; a name that matches
      ' no Case passes through as an unchanged copy.
      For Each tables As DataTable In originalData.Tables
         tempTable = tables.Copy()
         ' Dispatch is by table name; the M_HtsB06x31x2022, M_HtsB06x31f1x2022 and
         ' M_HtsC06x05x06x03x2022 cases fire only when originalData already carries those tables,
         ' which AddTablesFrom1To2 appends during ReDefineTableFrom1To2.
         Select Case tables.TableName
            Case "M_HtsBasicInfo2022"
               tempTable = ConvertDataHtsBasicInfoFrom1To2(userContext, tempTable)
            Case "M_HtsB06x07x2022"
               tempTable = ConvertDataHtsB06x07From1To2(userContext, tempTable)
            Case "M_HtsB06x31x2022"
               ' Both B06x31 converters receive the old KyuyoShikyugakuChohyoKbn value and the
               ' source B06x28 and B06x29 tables, so their result can depend on data held in other
               ' tables of the old set.
               tempTable = ConvertDataHtsB06x31From1To2(userContext, tempTable,
                                                        OldKyuyoShikyugakuChohyoKbn,
                                                        tableM_HtsB06x28x2022,
                                                        tableM_HtsB06x29x2022)
            Case "M_HtsB06x31f1x2022"
               tempTable = ConvertDataHtsB06x31f1From1To2(userContext, tempTable,
                                                          OldKyuyoShikyugakuChohyoKbn,
                                                          tableM_HtsB06x28x2022,
                                                          tableM_HtsB06x29x2022)
            Case "M_HtsC06x2022"
               tempTable = ConvertDataHtsC06From1To2(userContext, tempTable)

            Case "M_HtsC06x05x06x03x2022"
               ' The C06x05x06x03 converter also receives the source M_HtsC06x05x06x2022 table
               ' fetched before the loop.
               tempTable = ConvertDataHtsC06x05x06x03From1To2(userContext, tempTable, tableM_HtsC06x05x06x2022)

         End Select
         ' AcceptChanges commits every row, so each resulting table, pass-through copies included,
         ' reports its rows as Unchanged, with no pending Added or Modified state left from the
         ' converters.
         tempTable.AcceptChanges()
         convertedData.Tables.Add(tempTable)
         tempTable = Nothing
      Next

      Return convertedData
   End Function
#End Region
   '********************************************************************************************
   '2022年9月版で追加されるテーブルを作成
   '********************************************************************************************
   Private Sub AddTablesFrom1To2(convertedData As DataSet)
      'B06x31Table
      convertedData.Tables.Add(AddTableHtsB06x31)
      'B06x31f1Table
      convertedData.Tables.Add(AddTableHtsB06x31f1)
      'C06x05x06x03Table
      convertedData.Tables.Add(AddTableHtsC06x05x06x03)
   End Sub
   '********************************************************************************************
   '「申告書B第六表（29）給与等の支給額が増加した場合の税額控除額」を作成する
   '********************************************************************************************
   Private Function AddTableHtsB06x31() As DataTable
      ' Empty schema for the new table: two key columns, amounts and rates as Decimal, flag
      ' columns as Boolean except TekiyoKbn, and the three trailing update columns; it has no rows
      ' and no PrimaryKey.
      Dim convertedTable As New DataTable("M_HtsB06x31x2022")
      'テーブルキー
      convertedTable.Columns.Add("JimushoID", Type.GetType("System.String"))
      convertedTable.Columns.Add("NaibuID", Type.GetType("System.Int32"))
      'valiables
      convertedTable.Columns.Add("KimatsuShihonkinGaku", Type.GetType("System.Decimal"))
      ' The Kbn flags here are Boolean columns, unlike JigyoYoshikiKbn and TokiKbn, which the row
      ' builders above set as strings.
      convertedTable.Columns.Add("MultiStakeHolderKbn", Type.GetType("System.Boolean"))

      convertedTable.Columns.Add("TekiyoKahiKbn", Type.GetType("System.Boolean"))
      convertedTable.Columns.Add("KoyoshaKyuyoGaku", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("HikakuKoyoShaKyuyoGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("ShikyuZokaKoyoshaKyuyoZokaGaku", Type.GetType("System.Decimal"))
      ' Each of the three growth-rate columns, for KoyoshaKyuyo, KeizokuKoyosha and
      ' KyoikuKunrenhi, has its own Boolean RateKbn column beside it.
      convertedTable.Columns.Add("KoyoshaKyuyoShikyuZokaRate", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("KoyoshaKyuyoShikyuZokaRateKbn", Type.GetType("System.Boolean"))

      convertedTable.Columns.Add("ChoseiKoyoshaKyuyoGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("ChoseiHikakuKoyoshaKyuyoGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("ChoseiKoyoshaKyuyoShikyuZokaGaku", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("KeizokuKoyoshaKyuyoShikyuGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("KeizokuKoyoshaHikakuKyuyoShikyuGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaGaku", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaRate", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("KeizokuKoyoshaKyuyoShikyuZokaRateKbn", Type.GetType("System.Boolean"))

      convertedTable.Columns.Add("KyoikuKunrenhiGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("HikakuKyoikuKunrenhiGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("KyoikuKunrenhiZokaGaku", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("KyoikuKunrenhiZokaRate", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("KyoikuKunrenhiZokaRateKbn", Type.GetType("System.Boolean"))

      convertedTable.Columns.Add("KojoTaishoKyuyoZokaGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("KoyoshaKyuyoShikyuZokaKojoGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("KoyoshaKyuyoShikyuZokaGaku", Type.GetType("System.Decimal"))

      ' TekiyoKbn is the only Kbn column in this table typed as String rather than Boolean.
      convertedTable.Columns.Add("TekiyoKbn", Type.GetType("System.String"))

      ' The Dai1Tekiyo and Dai2Tekiyo groups each hold two RateOver columns and one GendoGaku
      ' column, all Decimal.
      convertedTable.Columns.Add("Dai1TekiyoKeizokuKyuyoZokaRateOver", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("Dai1TekiyoKyoikuKunrenhiZokaRateOver", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("Dai1TekiyoZeigakuKojoGendoGaku", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("Dai2TekiyoKoyoshaKyuyoShikyuZokaRateOver", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("Dai2TekiyoKyoikuKunrenhiZokaRateOver", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("Dai2TekiyoChushoZeigakuKojoGendoGaku", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("HojinZeugakuChoseimaeHojinzeiGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("HojinZeugakuChoseimaeHojinzeiGakuKbn", Type.GetType("System.Boolean"))

      convertedTable.Columns.Add("HojinTokiKijungaku", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("HojinTokizeiKojoKanogakuResult", Type.GetType("System.Decimal"))

      convertedTable.Columns.Add("HojinZeiChokaKoseiGaku", Type.GetType("System.Decimal"))
      convertedTable.Columns.Add("HojinSpecialKojoGaku", Type.GetType("System.Decimal"))
      'CommonValiables
      convertedTable.Columns.Add("RowVersion", Type.GetType("System.Byte[]"))
      convertedTable.Columns.Add("LastUpdateUserID", Type.GetType("System.String"))
      convertedTable.Columns.Add("LastUpdateTime", Type.GetType("System.DateTime"))

      ' The table is returned detached; AddTablesFrom1To2 attaches it to the converted DataSet.
      Return convertedTable
   End Function

End Class
