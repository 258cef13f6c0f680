' Holds the outcome of reading an Excel workbook for import: the path of the file, a table with
' one row per examined sheet describing how its name was split and whether it is chosen for
' import, and a table of per-cell import errors. The constructor builds both tables empty, with
' fixed schemas and primary keys, so callers can add rows right after construction. The remaining
' methods move data between callers and the statement DataSets found through ShinkokushoInputData.
' A caller gets an empty or filled copy of a statement table, fills or edits it, then writes it
' back with SetShinkokushoMeisaiTable, which replaces the stored rows.
Imports System.Data
Imports Jalnorex.Pap05.Hts.Common.Data

Namespace Pap05.Hts.Data2025

  ''' <summary>
  ''' Excel変換処理結果（取込対象のシート一覧と指定）
  ''' </summary>
  Public Class HtsExcelImportResultData
    Inherits HtsExcelExportImportResultDataBase

    ''' <summary>
    ''' 取込対象のファイル名
    ''' </summary>
    Public Property ImportFilePath As String = String.Empty

    ''' <summary>
    ''' シート名検証結果Table
    ''' </summary>
    Public Property SheetNameVerifyResultData As DataTable = Nothing

    ''' <summary>
    ''' 取込エラーTable
    ''' </summary>
    Public Property ImportErrorData As DataTable = Nothing

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()
      ' Both tables are built here, so a new instance starts with empty but fully typed tables
      ' instead of Nothing.
      SheetNameVerifyResultData = CreateSheetNameVerificationResultEntity()
      ImportErrorData = CreateImportErrorEntity()
    End Sub

#Region "様式情報別表数(CellColumnRow)DataTableの生成と設定"
    ''' <summary>
    ''' Returns an empty table with the same columns and constraints as the first table of the
    ''' statement DataSet chosen by form ID and form version, suited for collecting new rows to
    ''' write back later. Changes to it never reach the stored data. It expects the lookup to find a
    ''' DataSet holding at least one table.
    ''' </summary>
    Public Function CloneShinkokushoMeisaiTable(ByVal beppyoID As Integer, ByVal yoshikiVersion As String) As DataTable
      Dim targetData As DataSet = Nothing
      Dim targetTable As DataTable = Nothing
      Dim dataSetID As String = GetTypeDataSetID(beppyoID, yoshikiVersion)
      targetData = ShinkokushoInputData.FindDataset(dataSetID)
      targetTable = targetData.Tables(0).Clone
      Return targetTable
    End Function
    ''' <summary>
    ''' Unlike the clone above, the lookup is keyed by table name, and Copy brings both schema and
    ''' rows. This gives an editable snapshot whose edits stay detached until it is passed to
    ''' SetShinkokushoMeisaiTable.
    ''' </summary>
    Public Function CopyShinkokushoMeisaiTableCopy(ByVal tableName As String) As DataTable
      Dim targetData As DataSet = Nothing
      Dim targetTable As DataTable = Nothing
      Dim dataSetID As String = GetTypeDataSetID(tableName)
      targetData = ShinkokushoInputData.FindDataset(dataSetID)
      targetTable = targetData.Tables(0).Copy
      Return targetTable
    End Function

    ''' <summary>
    ''' Replaces the rows of the stored statement table with those of sourceTable. A Nothing source
    ''' leaves the stored table as it was, while an empty source empties it.
    ''' </summary>
    Public Sub SetShinkokushoMeisaiTable(ByVal tableName As String, ByVal sourceTable As DataTable)
      Dim targetData As DataSet = Nothing
      Dim dataSetID As String = GetTypeDataSetID(tableName)
      targetData = ShinkokushoInputData.FindDataset(dataSetID)
      If sourceTable IsNot Nothing Then
        ' The target is cleared before any source row is read, so sourceTable must be a separate
        ' table, such as one from CopyShinkokushoMeisaiTableCopy. Passing the stored table itself
        ' would leave it empty.
        targetData.Tables(0).Clear()
        sourceTable.AsEnumerable.ToList.ForEach(
        Sub(r)
          ' ImportRow copies each row's values into the target by column name and keeps its row
          ' state, so a row marked Added in the source is also Added here until the next step.
          targetData.Tables(0).ImportRow(r)
        End Sub)
        ' AcceptChanges commits every imported row, so after the write-back the stored table has
        ' no pending changes and all its rows are Unchanged.
        targetData.Tables(0).AcceptChanges()
      End If
    End Sub
#End Region
#Region "シート名検証結果"

    ''' <summary>
    ''' シート名検証結果用のDataTableを作成.
    ''' </summary>
    Private Function CreateSheetNameVerificationResultEntity() As DataTable
      ' Only SheetIndex and SheetName are required; every other column may be left DBNull.
      Dim newData As DataTable = New DataTable("SheetNameVerificationResult")
      newData.Columns.Add(New DataColumn("SheetIndex", GetType(Integer), Nothing, MappingType.Element))
      newData.Columns("SheetIndex").AllowDBNull = False
      newData.Columns("SheetIndex").Caption = "シートインデックス"

      newData.Columns.Add(New DataColumn("SheetName", GetType(String), Nothing, MappingType.Element))
      newData.Columns("SheetName").AllowDBNull = False
      newData.Columns("SheetName").Caption = "シート名"

      ' Element1 to Element3 hold the parts of the sheet name; per the captions, Element3 keeps
      ' the third part and everything after it.
      newData.Columns.Add(New DataColumn("Element1", GetType(String), Nothing, MappingType.Element))
      newData.Columns("Element1").AllowDBNull = True
      newData.Columns("Element1").Caption = "シート名要素1"

      newData.Columns.Add(New DataColumn("Element2", GetType(String), Nothing, MappingType.Element))
      newData.Columns("Element2").AllowDBNull = True
      newData.Columns("Element2").Caption = "シート名要素2"

      newData.Columns.Add(New DataColumn("Element3", GetType(String), Nothing, MappingType.Element))
      newData.Columns("Element3").AllowDBNull = True
      newData.Columns("Element3").Caption = "シート名要素3以降"

      newData.Columns.Add(New DataColumn("VerificationResult", GetType(Boolean), Nothing, MappingType.Element))
      newData.Columns("VerificationResult").AllowDBNull = True
      newData.Columns("VerificationResult").Caption = "検証結果"

      newData.Columns.Add(New DataColumn("YoshikiVersionError", GetType(Boolean), Nothing, MappingType.Element))
      newData.Columns("YoshikiVersionError").AllowDBNull = True
      newData.Columns("YoshikiVersionError").Caption = "様式バージョン違い"

      newData.Columns.Add(New DataColumn("BeppyoID", GetType(Integer), Nothing, MappingType.Element))
      newData.Columns("BeppyoID").AllowDBNull = True
      newData.Columns("BeppyoID").Caption = "別表ID"

      newData.Columns.Add(New DataColumn("YoshikiVersion", GetType(String), Nothing, MappingType.Element))
      newData.Columns("YoshikiVersion").AllowDBNull = True
      newData.Columns("YoshikiVersion").Caption = "様式バージョン"

      newData.Columns.Add(New DataColumn("FormatKubun", GetType(String), Nothing, MappingType.Element))
      newData.Columns("FormatKubun").AllowDBNull = True
      newData.Columns("FormatKubun").Caption = "フォーマット区分"

      newData.Columns.Add(New DataColumn("YoshikiID", GetType(String), Nothing, MappingType.Element))
      newData.Columns("YoshikiID").AllowDBNull = True
      newData.Columns("YoshikiID").Caption = "様式ID"

      newData.Columns.Add(New DataColumn("BeppyoName", GetType(String), Nothing, MappingType.Element))
      newData.Columns("BeppyoName").AllowDBNull = True
      newData.Columns("BeppyoName").Caption = "別表名(正式)"

      newData.Columns.Add(New DataColumn("BeppyoRyakuName", GetType(String), Nothing, MappingType.Element))
      newData.Columns("BeppyoRyakuName").AllowDBNull = True
      newData.Columns("BeppyoRyakuName").Caption = "別表名(略式)"


      ' RowFrom and ColumnTo are integers giving the import range on the sheet: the first row read
      ' and the last column read.
      newData.Columns.Add(New DataColumn("RowFrom", GetType(Integer), Nothing, MappingType.Element))
      newData.Columns("RowFrom").AllowDBNull = True
      newData.Columns("RowFrom").Caption = "取込開始行"

      newData.Columns.Add(New DataColumn("ColumnTo", GetType(Integer), Nothing, MappingType.Element))
      newData.Columns("ColumnTo").AllowDBNull = True
      newData.Columns("ColumnTo").Caption = "取込終了列"

      newData.Columns.Add(New DataColumn("FukusuMeisaiFieldName", GetType(String), Nothing, MappingType.Element))
      newData.Columns("FukusuMeisaiFieldName").AllowDBNull = True
      newData.Columns("FukusuMeisaiFieldName").Caption = "複数明細フィールド名"

      newData.Columns.Add(New DataColumn("FukusuMeisaiKeyValue", GetType(String), Nothing, MappingType.Element))
      newData.Columns("FukusuMeisaiKeyValue").AllowDBNull = True
      newData.Columns("FukusuMeisaiKeyValue").Caption = "複数明細フィールドキー値"

      newData.Columns.Add(New DataColumn("FormatKubunUmu", GetType(Boolean), Nothing, MappingType.Element))
      newData.Columns("FormatKubunUmu").AllowDBNull = True
      newData.Columns("FormatKubunUmu").Caption = "フォーマット区分有無"

      newData.Columns.Add(New DataColumn("UserDefined", GetType(String), Nothing, MappingType.Element))
      newData.Columns("UserDefined").AllowDBNull = True
      newData.Columns("UserDefined").Caption = "ユーザ任意名称"

      newData.Columns.Add(New DataColumn("GenponSheetName", GetType(String), Nothing, MappingType.Element))
      newData.Columns("GenponSheetName").AllowDBNull = True
      newData.Columns("GenponSheetName").Caption = "原本シート名"

      newData.Columns.Add(New DataColumn("TableName", GetType(String), Nothing, MappingType.Element))
      newData.Columns("TableName").AllowDBNull = True
      newData.Columns("TableName").Caption = "別表テーブル名"

      ' Selected is nullable, so besides True or False a row can carry no selection at all, and
      ' code reading it must allow for DBNull.
      newData.Columns.Add(New DataColumn("Selected", GetType(Boolean), Nothing, MappingType.Element))
      newData.Columns("Selected").AllowDBNull = True
      newData.Columns("Selected").Caption = "取込指定"


      ' The final True makes (SheetIndex, SheetName) the primary key. Adding a second row with,
      ' say, index 2 and name "Sheet3" throws a ConstraintException, and that row can be looked up
      ' with Rows.Find(New Object() {2, "Sheet3"}).
      newData.Constraints.Add(New UniqueConstraint(newData.TableName + "Key1", New DataColumn() {newData.Columns("SheetIndex"),
                                                                                                   newData.Columns("SheetName")}, True))
      Return newData
    End Function
#End Region
#Region "エラー情報"
    ''' <summary>
    ''' 取込エラー用のDataTableを作成.
    ''' </summary>
    Private Function CreateImportErrorEntity() As DataTable
      ' One row describes one faulty cell. The location columns are required, while ColumnName,
      ' CellValue and Description may be DBNull.
      Dim newData As DataTable = New DataTable("ImportError")
      newData.Columns.Add(New DataColumn("SheetIndex", GetType(Integer), Nothing, MappingType.Element))
      newData.Columns("SheetIndex").AllowDBNull = False
      newData.Columns("SheetIndex").Caption = "シートインデックス"

      newData.Columns.Add(New DataColumn("SheetName", GetType(String), Nothing, MappingType.Element))
      newData.Columns("SheetName").AllowDBNull = False
      newData.Columns("SheetName").Caption = "シート名"

      newData.Columns.Add(New DataColumn("RowNo", GetType(Integer), Nothing, MappingType.Element))
      newData.Columns("RowNo").AllowDBNull = False
      newData.Columns("RowNo").Caption = "行番号"

      newData.Columns.Add(New DataColumn("ColumnNo", GetType(Integer), Nothing, MappingType.Element))
      newData.Columns("ColumnNo").AllowDBNull = False
      newData.Columns("ColumnNo").Caption = "列番号"

      newData.Columns.Add(New DataColumn("ColumnName", GetType(String), Nothing, MappingType.Element))
      newData.Columns("ColumnName").AllowDBNull = True
      newData.Columns("ColumnName").Caption = "列名"

      newData.Columns.Add(New DataColumn("CellValue", GetType(String), Nothing, MappingType.Element))
      newData.Columns("CellValue").AllowDBNull = True
      newData.Columns("CellValue").Caption = "セル値"

      newData.Columns.Add(New DataColumn("Description", GetType(String), Nothing, MappingType.Element))
      newData.Columns("Description").AllowDBNull = True
      newData.Columns("Description").Caption = "詳細"

      ' The primary key spans sheet index, sheet name, row and column, so each cell holds at most
      ' one error. Adding (0, "Sheet1", 5, 3) twice throws a ConstraintException, while (0,
      ' "Sheet1", 5, 4) is accepted.
      newData.Constraints.Add(New UniqueConstraint(newData.TableName + "Key1", New DataColumn() {newData.Columns("SheetIndex"),
                                                                                                  newData.Columns("SheetName"),
                                                                                                  newData.Columns("RowNo"),
                                                                                        newData.Columns("ColumnNo")}, True))
      Return newData
    End Function
#End Region

  End Class

End Namespace
