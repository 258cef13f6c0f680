' Moves schedule detail data between the application's datasets and .xlsx workbooks through Excel
' COM automation. Export and blank-format creation both ask for a target path, copy the master
' format workbook into a per-user work folder, delete the sheets that are not wanted, write
' records into the kept sheets on export, and finally move the work file to the chosen path.
' Import takes two calls: VerifySheetName parses every visible sheet name into a verification row,
' and ReadImportFile then handles only the rows whose Selected column is true. ReadImportFile
' checks each sheet's header against the master format, converts cells by IO-setting attribute
' code and writes the accepted rows back into the dataset. Each Excel session starts its own
' hidden Excel instance and hands every COM object to ReleaseComObject. Export and import share
' one progress dialog field.
Imports xlsApp = Microsoft.Office.Interop.Excel
Imports System.IO
Imports System.Runtime.InteropServices
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

''' <summary>
''' Excel出力・取込用共通関数クラス
''' </summary>
Public Class HtsExcelExportImportUtil
#Region " 定数 "
    '--------------------------------------------------------
    ' Constant values
    '-------------------------------------------------------
    ''' <summary>
    ''' 拡張子
    ''' </summary>
    Private Const TargetExtension As String = "xlsx"

    ''' <summary>
    ''' 元帳フォーマットファイル名(拡張子含)
    ''' </summary>
    ''' <remarks>
    ''' 年度更新時はsourceフォルダの同名ファイルも更新必須．
    ''' </remarks>
    Private Const FileNameGenponFile As String = "XlsBepyoGenpon.xlsx"

    ''' <summary>
    ''' ダミーのファイル名
    ''' </summary>
    ''' <remarks>
    ''' リモートで紐付いているパソコンの上にｒｓがある場合，保存ダイアログの
    ''' ファイル名の初期値がユーザーの選択によってしか設定されず初期表示が無いので，
    ''' 顧問先毎に初期表示のデフォルトファイル名を設定するために，
    ''' 仮のファイル名を設定する．
    ''' </remarks>
    Private Const FileNameCreateFile As String = "法人税別表明細.xlsx"

    ''' <summary>
    ''' 形式を選択させるのに使用するファイル名
    ''' </summary>
    ''' <remarks>
    ''' のパソコンでの「一般」ユーザーの保存の際，またリモート時のファイル選択ダイアログでのパスの末端として使用する
    ''' </remarks>
    Private Const TargetFileName As String = "法人税別表明細.xlsx"

    ''' <summary>
    ''' 形式を選択させるのに使用するファイル選択用フィルター
    ''' </summary>
    ''' <remarks></remarks>
    Private Const FileDialogFilte As String = "Excelブック(*.xlsx)|*.xlsx"

    ''' <summary>
    ''' IO設定【M_HtsExcelIOSetteiRow.Zokusei】=1
    ''' </summary>
    Private Const ZokuseiFixValue As Integer = 1

    ''' <summary>
    ''' IO設定【M_HtsExcelIOSetteiRow.Zokusei】=2
    ''' </summary>
    Private Const ZokuseiString As Integer = 2

    ''' <summary>
    ''' IO設定【M_HtsExcelIOSetteiRow.Zokusei】=3
    ''' </summary>
    Private Const ZokuseiDecimal As Integer = 3

    ''' <summary>
    ''' IO設定【M_HtsExcelIOSetteiRow.Zokusei】=4
    ''' </summary>
    Private Const ZokuseiWarekiHokan As Integer = 4

    ''' <summary>
    ''' IO設定【M_HtsExcelIOSetteiRow.Zokusei】=5
    ''' </summary>
    Private Const ZokuseiWareki As Integer = 5

    ''' <summary>
    ''' IO設定【M_HtsExcelIOSetteiRow.Zokusei】=9
    ''' </summary>
    Private Const ZokuseiUwagakiKubun As Integer = 9

    ''' <summary>
    ''' IO設定【M_HtsExcelIOSetteiRow.Zokusei】=10
    ''' </summary>
    Private Const ZokuseiTokushu As Integer = 10

#End Region

#Region " プロパティ "
    '--------------------------------------------------------
    ' Properties
    '--------------------------------------------------------
    Private Shared m_Progress As JalnorexProgressDialog = Nothing
#End Region

#Region " メソッド "
    '--------------------------------------------------------
    ' Methods
    '--------------------------------------------------------

    ''' <summary>
    ''' 顧問先専用フォルダのフォルダパスを返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>顧問先専用フォルダのフォルダパス文字列</returns>
    ''' <remarks>
    ''' 存在しないフォルダパスだった場合新規フォルダを作成する
    ''' </remarks>
    Private Shared Function GetKomonsakiDirectoryPath(ByVal userContext As UserContextData) As String
        ' Builds the default dialog folder as the configured "ExportFolderPath" base joined with
        ' the client's KomonsakiID, and creates it on first use so both file dialogs can open
        ' there.
        Dim exportBaseFolderPath = New FwkFolderSettingLogicGW _
        ().GetFolderPath(userContext, "ExportFolderPath")
        Dim komonsakiFolder As String = System.IO.Path.Combine _
        (exportBaseFolderPath, userContext.Komonsaki.KomonsakiID)
        If Not System.IO.Directory.Exists(komonsakiFolder) Then
            System.IO.Directory.CreateDirectory(komonsakiFolder)
        End If
        Return komonsakiFolder
    End Function

    ''' <summary>
    ''' 作業ファイルを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="createSheetNameList">作成するファイルに残すシート名[]</param>
    ''' <returns>作成した作業ファイルのパス</returns>
    ''' <remarks>
    ''' 作業ディレクトリに元帳フォーマットファイルをコピーし，不要となるシートを削除する．
    ''' </remarks>
    Private Shared Function CreateWorkFile(ByVal userContext As UserContextData, _
                                           ByVal createSheetNameList As String()) As String
        Dim workDirectory As String = GetWorkDirectoryPath()
        ' The work file always has the same fixed name, so each run replaces the previous one. The
        ' delete has to come first because File.Copy without the overwrite flag throws when the
        ' target exists. File.Delete does nothing when no file is present.
        Dim workFilePath As String = Path.Combine(workDirectory, FileNameGenponFile)
        ' 既存の作業ファイルを削除
        System.IO.File.Delete(workFilePath)
        ' 元帳フォーマットファイルの設定
        Dim crfFilePath = GetOriginalFormatFilePath(userContext)
        ' 元帳フォーマットファイルを作業ディレクトリにコピーする
        System.IO.File.Copy(crfFilePath, workFilePath)
        ' 属性を変更する。 (フォーマットファイルが読み取り属性なのでコピー先を変更)
        System.IO.File.SetAttributes(workFilePath, FileAttributes.Normal)
        ' DeleteSheet opens the copy for writing and saves it in place, which is why the read-only
        ' attribute was cleared above. The returned path still has to be moved by the caller to
        ' its final location.
        DeleteSheet(workFilePath, createSheetNameList)
        Return workFilePath
    End Function

    ''' <summary>
    ''' Returns True only when the access controller reports a remote session and the signed-in user
    ''' is a komonsaki user; the 1/0 intermediate maps straight back to that Boolean. Both file
    ''' dialogs use it to choose which dialog class to show.
    ''' </summary>
    Public Shared Function IsRSKomonsakiUser(userContext As UserContextData) As Boolean
        Dim rsKomonsakiUser As Integer = If(AccessController.Instance.isRemote AndAlso userContext.User.IsKomonsakiUser, 1, 0)
        Return If(rsKomonsakiUser = 0, False, True)
    End Function

    ''' <summary>
    ''' 書式ファイル(作業ファイル)を作成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="mappingData">法人税別表明細Excel入出力マップ</param>
    ''' <returns>作成した元帳ファイルのパス</returns>
    ''' <remarks>
    ''' </remarks>
    Public Shared Function CreateFormatFile(ByVal userContext As UserContextData, ByVal mappingData As HtsExcelHojinBeppyoMapData) As String
        ' A cancelled dialog yields an empty path, and that empty string is passed straight back
        ' so callers can treat it as "nothing created".
        Dim filePath As String = ShowFileSaveDialog(userContext)
        If String.IsNullOrEmpty(filePath) Then
            Return String.Empty
        End If
        Try
            ' Any file already at the chosen path is removed first because the two-argument
            ' File.Move does not overwrite. If that file is open elsewhere, the delete throws and
            ' the Catch below reports it.
            System.IO.File.Delete(filePath)
            ' A blank format keeps every sheet listed in the mapping data, one per BeppyoID, and
            ' no records are written into it.
            Dim createSheetNameList As Dictionary(Of Integer, String) = GetJigyoNendoSheetNameList(mappingData)
            ' 作業ファイルを作成する
            Dim workFilePath As String = CreateWorkFile(userContext, createSheetNameList.Values.ToArray)
            System.IO.File.Move(workFilePath, filePath)
        Catch ex As Exception
            ' Every exception in the block, not only a locked file, shows the same
            ' Cmm_FileHaitaWrn message, logs the full exception text and makes the method return
            ' an empty path.
            UIUtil.ShowMessage(userContext, "Cmm_FileHaitaWrn", "", "", "", "", "", "")
            Logger.Instance.WriteLine(LogLevel.Error, "{0}", ex.ToString)
            filePath = String.Empty
        End Try
        Return filePath
    End Function

    ''' <summary>
    ''' エクセル出力用ファイルを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="outputYoshikiKeyList">出力対象の事業年度, 様式コード</param>
    ''' <param name="sourceData">出力元データ</param>
    ''' <returns>作成したファイルパス</returns>
    ''' <remarks>
    ''' ファイル選択ダイアログを表示し，取込後でも編集可能な「エクセルファイル(.xlsx)」として書式ファイルに値をマッピングする
    ''' </remarks>
    Public Shared Function CreateExportFile(ByVal userContext As UserContextData,
                                            outputYoshikiKeyList As Dictionary(Of Integer, String),
                                            ByVal sourceData As HtsExcelExportResultData,
                                            ByVal calledForm As System.Windows.Forms.Form) As String
        ' Follows the same dialog-then-build flow as CreateFormatFile, except that the kept sheets
        ' are narrowed to the requested BeppyoIDs and filled with data before the move.
        Dim filePath As String = ShowFileSaveDialog(userContext)
        If String.IsNullOrEmpty(filePath) Then
            Return String.Empty
        End If
        Try
            ' The progress dialog appears only after a path has been chosen. The Finally below
            ' closes it and reactivates calledForm on success and on failure alike.
            ShowExportProgress(calledForm)
            System.IO.File.Delete(filePath)
            Dim sheetNameList As Dictionary(Of Integer, String) = GetJigyoNendoSheetNameList(
                sourceData.ExcelHojinBeppyoMapData)
            ' The keys are copied to an array first because removing entries from a Dictionary
            ' while enumerating its own Keys throws. For example, mapped IDs {1,2,3} with
            ' requested keys {2} leave only ID 2 and its sheet name.
            Dim removingSheetKeys As Integer() = sheetNameList.Keys.ToArray
            For Each key In removingSheetKeys
                If Not outputYoshikiKeyList.Keys.Contains(key) Then
                    sheetNameList.Remove(key)
                End If
            Next

            ' 作業ファイルを作成する
            Dim workFilePath As String = CreateWorkFile(userContext, sheetNameList.Values.ToArray)

            ' 作業ファイルに用意されているシートに書き込む
            SetExportData(workFilePath, outputYoshikiKeyList, sheetNameList, sourceData)

            ' The target file was deleted above, so a failure anywhere before this move leaves no
            ' file at the chosen path.
            System.IO.File.Move(workFilePath, filePath)
        Catch ex As Exception
            UIUtil.ShowMessage(userContext, "Cmm_FileHaitaWrn", "", "", "", "", "", "")
            Logger.Instance.WriteLine(LogLevel.Error, "{0}", ex.ToString)
            filePath = String.Empty
        Finally
            CloseProgress(calledForm)
        End Try
        Return filePath
    End Function

    ''' <summary>
    ''' 事業年度単位のシート名一覧を返す
    ''' </summary>
    ''' <param name="mappingData">Excel入出力マップデータセット</param>
    ''' <returns>Key:事業年度,Value:シート名のディクショナリー</returns>
    ''' <remarks>
    ''' 
    ''' </remarks>
    Private Shared Function GetJigyoNendoSheetNameList( _
            ByVal mappingData As HtsExcelHojinBeppyoMapData) As Dictionary(Of Integer, String)
        ' Builds the sheet name each mapping row expects: FormatKbn and YoshikiID run together,
        ' then YoshikiVersion and BeppyoRyakuName, separated by underscores. For example, "K",
        ' "07", "3.0" and "S" give "K07_3.0_S". Dictionary.Add throws when two mapping rows share
        ' a BeppyoID.
        Dim sheetNameList As New Dictionary(Of Integer, String)
        With mappingData
            For Each r As HtsExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMapRow In _
                .M_HtsExcelHojinBeppyoMap.Rows
                sheetNameList.Add(r.BeppyoID, String.Format("{0}{1}_{2}_{3}", _
                    r.FormatKbn, r.YoshikiID, r.YoshikiVersion, r.BeppyoRyakuName))
            Next
        End With
        Return sheetNameList
    End Function

    ''' <summary>
    ''' ファイル選択ダイアログを表示しエクセルファイルパスを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>選択されたエクセルファイルのファイルパス</returns>
    ''' <remarks></remarks>
    Private Shared Function ShowFileSaveDialog(ByVal userContext As UserContextData) As String
        ' Returns an empty string unless the user confirms with OK. The dialog opens in the
        ' client's folder with the fixed default file name already filled in.
        Dim filePath As String = String.Empty
        Dim fromDialogFilePath As String = String.Empty
        Dim dialogResult = System.Windows.Forms.DialogResult.None
        ' ダイアログのタイトル
        Dim dialogTitle As String = "保存先の指定"
        ' ダイアログのフィルタ
        Dim dialogFilter As String = FileDialogFilte
        ' デフォルトで表示されるファイル名
        Dim defaultFileName As String = FileNameCreateFile
        ' デフォルトの拡張子
        Dim defaultExt As String = TargetExtension
        ' デフォルトで表示されるディレクトリ名
        Dim defaultDirectory As String = GetKomonsakiDirectoryPath(userContext)

        ' Remote client users get JalnorexSaveFileDialog and everyone else the standard
        ' dialog, with the same title, folder, file name, extension and filter.
        If IsRSKomonsakiUser(userContext) Then
            Using dlg As New JalnorexSaveFileDialog
                dlg.Title = dialogTitle
                dlg.InitialDirectory = defaultDirectory
                dlg.FileName = defaultFileName
                dlg.DefaultExt = defaultExt
                dlg.Filter = dialogFilter
                dialogResult = dlg.ShowDialog()
                fromDialogFilePath = dlg.FileName
            End Using
        Else
            Using dlg As New System.Windows.Forms.SaveFileDialog
                dlg.Title = dialogTitle
                dlg.InitialDirectory = defaultDirectory
                dlg.FileName = defaultFileName
                dlg.DefaultExt = defaultExt
                dlg.Filter = dialogFilter
                dialogResult = dlg.ShowDialog()
                fromDialogFilePath = dlg.FileName
            End Using
        End If

        ' After a cancel, FileName can still hold the pre-filled default name, which is why the
        ' path is taken only when the result is OK.
        If dialogResult = System.Windows.Forms.DialogResult.OK Then
            filePath = fromDialogFilePath
        End If
        Return filePath
    End Function

    ''' <summary>
    ''' ファイル選択ダイアログを表示しエクセルファイルパスを取得する（開く）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>選択されたエクセルファイルのファイルパス</returns>
    ''' <remarks></remarks>
    Public Shared Function ShowOpenFileDialog(ByVal userContext As UserContextData) As String
        ' Mirrors ShowFileSaveDialog without a title, default file name or extension. It uses the
        ' same folder, the same .xlsx filter and the same choice of dialog class, and returns an
        ' empty string for anything but OK.
        Dim filePath As String = String.Empty
        Dim fromDialogFilePath As String = String.Empty
        Dim dialogResult = System.Windows.Forms.DialogResult.None
        ' デフォルトで表示されるディレクトリ名
        Dim defaultDirectory As String = GetKomonsakiDirectoryPath(userContext)
        ' ダイアログのフィルタ
        Dim dialogFilter As String = FileDialogFilte

        If IsRSKomonsakiUser(userContext) Then
            Using dlg As New JalnorexOpenFileDialog
                dlg.InitialDirectory = defaultDirectory
                dlg.Filter = dialogFilter
                dialogResult = dlg.ShowDialog()
                fromDialogFilePath = dlg.FileName
            End Using
        Else
            Using dlg As New System.Windows.Forms.OpenFileDialog
                dlg.InitialDirectory = defaultDirectory
                dlg.Filter = dialogFilter
                dialogResult = dlg.ShowDialog()
                fromDialogFilePath = dlg.FileName
            End Using
        End If

        If dialogResult = System.Windows.Forms.DialogResult.OK Then
            filePath = fromDialogFilePath
        End If
        Return filePath
    End Function

    ''' <summary>
    ''' 取込用ファイルのシート名を検証する
    ''' </summary>
    ''' <param name="inputData">Excel出力取込結果データセット</param>
    ''' <returns>検証OKの場合 true</returns>
    ''' <remarks>
    ''' 取込用ファイル内の全てのシートをファイル上に現れた順に検証する
    ''' </remarks>
    Public Shared Function VerifySheetName(ByVal inputData As HtsExcelImportResultData) As Boolean
        ' Works on a structure-only Clone of the result table, fills it, and swaps its rows into
        ' inputData only at the end. The caller's table is therefore replaced only after every
        ' sheet has been processed.
        Dim importFilePath As String = inputData.ImportFilePath
        Dim mappingData As HtsExcelHojinBeppyoMapData = inputData.ExcelHojinBeppyoMapData
        Dim setteiData As HtsExcelIOSetteiData = inputData.ExcelIOSetteiData
        Dim sheetNameVerifyResult As DataTable = inputData.SheetNameVerifyResultData.Clone

        ' 1.入力されたExcelに含まれているシート名一覧をファイル上に現れた順に取得する
        Dim allSheetNameList As String() = GetExcelSheetName(importFilePath)

        ' シートINDEX
        Dim sheetIndex As Integer = 1
        ' 2.取得したシート名をアンダーバーで分割し，[0]に"法人税"，[1]に"別表4"，[2]以降にユーザー定義部が入っていることを検証する
        For Each sheetNameText As String In allSheetNameList
            ' SheetIndex is 1-based and counts only the visible sheets that GetExcelSheetName
            ' returned. ReadImportFile later opens the sheet by its name.
            Dim userDefinedRow As DataRow = sheetNameVerifyResult.NewRow
            ' The same index is copied into every import error row for this sheet, and
            ' ReadImportFile sorts its error list by it.
            userDefinedRow("SheetIndex") = sheetIndex
            userDefinedRow("SheetName") = sheetNameText
            ' Splitting on every underscore means the first two parts cannot contain one, and any
            ' further underscores belong to the third part. For example, "K07_3.0_S_extra" gives
            ' "K07", "3.0" and "S_extra", while "K07-3.0" gives a single part and fails.
            Dim sheetNameSplit As String() = sheetNameText.Split("_"c)
            ' 3.分割した結果，要素数が3個未満の場合は「検証結果」にfalseを設定し，「別表名」に「シート名に誤りがあるため取り込めません。」を設定する
            If sheetNameSplit.Length < 3 Then
                userDefinedRow("VerificationResult") = False
                userDefinedRow("BeppyoName") = "シート名に誤りがあるため取り込めません。"
            Else
                userDefinedRow("Element1") = sheetNameSplit(0)
                userDefinedRow("Element2") = sheetNameSplit(1)
                ' Joining the parts from index 2 rebuilds the tail exactly as written, so user
                ' text after the short name keeps its underscores.
                userDefinedRow("Element3") = String.Join("_"c.ToString, _
                    sheetNameSplit, 2, sheetNameSplit.Length - 2)
            End If
            ' Rows that passed the part count are added with VerificationResult still null, which
            ' is how the next stage tells them apart from rows already rejected.
            sheetNameVerifyResult.Rows.Add(userDefinedRow)
            sheetIndex += 1
        Next sheetNameText
        ' つぎの処理のために，AcceptChangesをしておく
        sheetNameVerifyResult.AcceptChanges()

        ' 4.2で「要素数が3個以上」と判断された，つまり検証結果が未設定のシートに対して，[0]を様式種別，[1]を別表名として，
        ' " M_HtsExcelHojinBeppyoMap " を検索し，法人税別表明細Excel入出力マップデータセットの [4]に含まれた要素の
        ' [FromRow]をキーにより検索し，Row数をカウントし，数が0件の場合，検証結果にFalseを設定し，「別表名」に
        ' 「シート名に誤りがあるため取り込めません。」を設定する
        Dim need4VerifySheetRows As System.Collections.Generic.List(Of DataRow) = _
            sheetNameVerifyResult.AsEnumerable.Where(Function(r)
                ' Selects only rows whose VerificationResult is still null; any row that already
                ' has a value, true or false, is left as it is.
                If Not r.IsNull("VerificationResult") OrElse NullReplace.NBool(r.Item("VerificationResult")) Then
                    Return False
                End If
                Return True
            End Function).ToList

        For Each need4VerifySheetRow As DataRow In need4VerifySheetRows
            Dim FormatKey As String = NullReplace.NStr(need4VerifySheetRow.Item("Element1"))
            Dim YoshikiVersion As String = NullReplace.NStr(need4VerifySheetRow.Item("Element2"))
            Dim BeppyoName As String = NullReplace.NStr(need4VerifySheetRow.Item("Element3"))
            ' A mapping row is a candidate when FormatKbn & YoshikiID equals Element1 exactly and
            ' Element3 starts with its BeppyoRyakuName, so Element3 may carry extra user text
            ' after the short name. The version is not compared yet, so a known schedule with an
            ' unknown version can be reported with its own message.
            Dim result4Verify As List(Of HtsExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMapRow) = _
                mappingData.M_HtsExcelHojinBeppyoMap.AsEnumerable.Where(Function(r)
                    If Not FormatKey.Equals(r.FormatKbn & r.YoshikiID) OrElse _
                        Not BeppyoName.StartsWith(r.BeppyoRyakuName) Then
                        Return False
                    End If
                    Return True
                End Function).ToList
            ' No candidate means the format key or the short name is unknown. The row gets the
            ' generic sheet-name message and no version error flag.
            If result4Verify.Count = 0 Then     ' 該当なし
                need4VerifySheetRow("VerificationResult") = False
                need4VerifySheetRow("BeppyoName") = "シート名に誤りがあるため取り込めません。"
                Continue For                    ' 次のシートへ
            End If
            ' 5．法人税別表明細Excel入出力マップデータセットの [3]と一致するレコードを検索し,
            ' 検証結果のBeppyoIDに[BeppyoID]の値を設定し「VerificationResult」にtrueを設定する．
            ' そして施行日のバージョン検証にかける
            Dim MapRow = result4Verify.AsEnumerable.Where(Function(r) r.YoshikiVersion.Equals(YoshikiVersion)).FirstOrDefault

            ' MapRow is the first candidate whose YoshikiVersion string is exactly equal, so "3"
            ' does not match "3.0". A match copies what ReadImportFile needs later: RowFrom for
            ' the header height and first data row, ColumnTo for the header width, and the
            ' multi-record key field and value. Without a match the row is flagged
            ' YoshikiVersionError and skipped.
            If MapRow IsNot Nothing Then
                need4VerifySheetRow("YoshikiVersionError") = False
                need4VerifySheetRow("VerificationResult") = True
                need4VerifySheetRow("BeppyoID") = MapRow.BeppyoID
                need4VerifySheetRow("YoshikiVersion") = MapRow.YoshikiVersion
                need4VerifySheetRow("YoshikiID") = MapRow.YoshikiID
                need4VerifySheetRow("BeppyoName") = MapRow.BeppyoName
                need4VerifySheetRow("BeppyoRyakuName") = MapRow.BeppyoRyakuName
                need4VerifySheetRow("RowFrom") = MapRow.RowFrom
                need4VerifySheetRow("ColumnTo") = MapRow.ColumnTo
                need4VerifySheetRow("FukusuMeisaiFieldName") = MapRow.NFukusuMeisaiFieldName
                need4VerifySheetRow("FukusuMeisaiKeyValue") = MapRow.NFukusuMeisaiKeyValue
                need4VerifySheetRow("FormatKubun") = MapRow.FormatKbn
            Else
                need4VerifySheetRow("YoshikiVersionError") = True
                need4VerifySheetRow("VerificationResult") = False
                need4VerifySheetRow("BeppyoName") = "シート名に含まれるバージョン情報が対象年度外のため、取り込むことができません。"
                Continue For
            End If

            ' 判定結果によって「法人税」か「改正前法人税」からシート名を作成してデータテーブルの "GenponSheetName"へ設定する
            If FormatKey.StartsWith(MapRow.FormatKbn) Then
                need4VerifySheetRow("FormatKubunUmu") = True
            Else
                need4VerifySheetRow("FormatKubunUmu") = False
            End If
            ' The underscore is format argument 0, so the result has the same shape as the names
            ' GetJigyoNendoSheetNameList builds, such as "K07_3.0_S". ReadImportFile uses it to
            ' look up the master sheet's header values.
            Dim genponSheetName = String.Format("{1}{2}{0}{3}{0}{4}", "_"c.ToString, MapRow.FormatKbn, MapRow.YoshikiID, _
                                                MapRow.YoshikiVersion, MapRow.BeppyoRyakuName)
            need4VerifySheetRow.Item("GenponSheetName") = genponSheetName

            ' No 21469
            ' シート名にユーザー定義があるなら、新しいシート名を再作成
            Dim newSheetName As String = CStr(need4VerifySheetRow.Item("SheetName")).Remove(0, genponSheetName.Length)
            ' The Remove above keeps whatever follows the master name. It cannot run past the end,
            ' because Element1, Element2 and the start of Element3 were matched against these same
            ' parts. For example, "K07_3.0_S(2)" stores "(2)" as UserDefined, while an exact
            ' master name leaves UserDefined untouched.
            If Not String.IsNullOrEmpty(newSheetName) Then
                need4VerifySheetRow.Item("UserDefined") = newSheetName
            End If

            '6．6-1.2-1で行ったディクショナリへのキーの設定が「Key:様式種別と別表名」，Value:IO設定に含まれるテーブル名
            ' の時，ディクショナリから検索し，取得した要素でデータテーブルの "TableName"へ設定する
            ' No 21469 対応で、IOE設定マスタからテーブル名を取得する
            need4VerifySheetRow.Item("TableName") = _
                setteiData.M_HtsExcelIOSettei.AsEnumerable.Where( _
                    Function(r)
                        ' First throws InvalidOperationException when no IO setting row with this
                        ' BeppyoID and version has a table name, and that ends the whole
                        ' verification. The table name later groups sheets that fill the same
                        ' dataset table.
                        Return r.BeppyoID = MapRow.BeppyoID AndAlso _
                        r.YoshikiVersion.Equals(MapRow.YoshikiVersion) AndAlso _
                        Not r.IsTableNameNull
                    End Function).First.TableName
        Next

        ' 7．全てのシートに対する処理が終了したら，検証結果がtrueのシートが存在する場合，trueを返し，いない場合，falseを返す
        inputData.SheetNameVerifyResultData.Clear()
        ' Merging into the cleared table brings in every processed row, and AcceptChanges then
        ' marks them all as unchanged.
        inputData.SheetNameVerifyResultData.Merge(sheetNameVerifyResult)
        inputData.SheetNameVerifyResultData.AcceptChanges()
        ' hasError is True when at least one sheet row has VerificationResult true. It is False
        ' when none does, which includes a workbook that yielded no visible sheet names.
        Dim hasError As Boolean = inputData.SheetNameVerifyResultData.AsEnumerable.Any(Function(r) NullReplace.NBool(r.Item("VerificationResult")))

        ' クリア
        setteiData = Nothing

        mappingData = Nothing

        Return hasError
    End Function

    ''' <summary>
    ''' 出力用文字列を作成する
    ''' </summary>
    ''' <param name="originalValue">出力元の文字</param>
    ''' <param name="maxByteLength">最大バイト長</param>
    ''' <param name="isNeedZenkakuConvert">全角変換の要・不要</param>
    ''' <returns>作成された文字列</returns>
    ''' <remarks>
    ''' 文字列を出力する際の規定に準拠した文字列を作成する
    ''' </remarks>
    Private Shared Function CreateOutputStringValue(ByVal originalValue As Object, ByVal maxByteLength As Integer, ByVal isNeedZenkakuConvert As Boolean) As String
        ' DBNull input gives Nothing, which leaves the target cell empty. Otherwise line breaks
        ' are stripped before any widening or truncation, so they are never measured against the
        ' byte limit.
        Dim result As String = Nothing
        If Not IsDBNull(originalValue) Then
            Dim rnlValue As String = RemoveNewLineChar(CStr(originalValue))
            If isNeedZenkakuConvert Then
                ' 全角変換
                result = ShirinkWideString(rnlValue, maxByteLength)
            Else
                result = ShrinkString(rnlValue, maxByteLength)
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' 全角変換を行った後に文字列を縮める
    ''' </summary>
    ''' <param name="originalValue">縮める文字列</param>
    ''' <param name="maxByteLength">最大バイト長</param>
    ''' <returns>縮められた文字列</returns>
    ''' <remarks></remarks>
    Private Shared Function ShirinkWideString(ByVal originalValue As String, ByVal maxByteLength As Integer) As String
        ' Widening runs before truncation, so the byte limit is measured on the converted text
        ' rather than on the source.
        Return ShrinkString(StrConv(originalValue, VbStrConv.Wide), maxByteLength)
    End Function

    ''' <summary>
    ''' 文字列を縮める
    ''' </summary>
    ''' <param name="originalValue">縮める文字列</param>
    ''' <param name="maxByteLength">最大バイト長</param>
    ''' <returns>縮められた文字列</returns>
    ''' <remarks></remarks>
    Private Shared Function ShrinkString(ByVal originalValue As String, ByVal maxByteLength As Integer) As String
        ' Keeps the prefix that Strings.MidB2 returns from byte position 1 for maxByteLength
        ' bytes. IsValidImportValueString reuses this method, so export truncation and import
        ' validation count bytes the same way.
        Return Strings.MidB2(originalValue, 1, maxByteLength).Value
    End Function
    ''' <summary>
    ''' 文字列中の改行を除去します。
    ''' </summary>
    ''' <param name="originalValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function RemoveNewLineChar(ByVal originalValue As String) As String
        ' Null or empty input is returned unchanged. Otherwise CR and LF are removed separately,
        ' so CRLF, a lone CR and a lone LF all disappear; for example, "A" & vbCrLf & "B" becomes
        ' "AB".
        If String.IsNullOrEmpty(originalValue) Then
            Return originalValue
        End If
        Return originalValue.Replace(vbCr, String.Empty).Replace(vbLf, String.Empty)
    End Function

    ''' <summary>
    ''' 数値の出力用文字列を作成する
    ''' </summary>
    ''' <param name="originalValue">出力対象の値</param>
    ''' <param name="digit">桁</param>
    ''' <returns>作成された文字列</returns>
    ''' <remarks>
    ''' 数値を出力する際の規定に準拠した文字列を作成する
    ''' </remarks>
    Private Shared Function CreateOutputNumberValue(ByVal originalValue As Object, ByVal digit As String) As Object
        Dim result As Object = Nothing
        ' DBNull gives Nothing, an empty cell. Any other value must convert with CDec, so a
        ' non-numeric source value throws here and fails the export.
        If IsDBNull(originalValue) Then
            result = Nothing
        Else
            result = ShrinkNumber(CDec(originalValue), digit)
        End If

        Return result
    End Function

    ''' <summary>
    ''' 数値を縮める
    ''' </summary>
    ''' <param name="originalValue">縮める数値</param>
    ''' <param name="digit">桁</param>
    ''' <returns>縮められた数値</returns>
    ''' <remarks></remarks>
    Private Shared Function ShrinkNumber(ByVal originalValue As Decimal, ByVal digit As String) As Decimal
        Dim result As Decimal = 0D

        Dim valueString As String = String.Empty
        Dim value As String = CStr(originalValue)

        ' Minusだった場合は除去
        Dim isMinus As Boolean = value.StartsWith("-")
        If isMinus Then
            value = value.TrimStart("-"c)
        End If

        ' digit is either "integer digits" or "integer digits.fraction digits", and each part goes
        ' through CInt. With "2.3" and 123.4567, the integer "123" keeps its right two characters
        ' "23" and the fraction "4567" keeps its left three "456", giving 23.456. With "4" and
        ' 123456 the result is 3456: excess digits are dropped from the left, not rounded or
        ' rejected.
        Dim digitList As List(Of Integer) = _
            digit.Split("."c).Select(Function(s) CInt(s)).ToList

        ' 小数部に桁があるか判定
        If 2 = digitList.Count Then
            ' ----------------------------------------------------------
            ' あり（例では小数点第2）
            ' ----------------------------------------------------------
            ' 値が2で系列(第1引数の例では[1])が3の場合，元の値が"２３．４５６"だった場合，
            ' 処理後の値は"23.45"になる．
            ' 一旦小数点で値を分離↓
            Dim splitedList As List(Of String) = value.Split("."c).ToList
            ' 分離した結果，系列が1になる≒整数値で渡って来た場合，小数部を0で補完する
            If splitedList.Count = 1 Then
                ' An integer input gets a zero fraction, so 12 with spec "2.3" becomes "12" and,
                ' after PadRight, "000", giving 12.000.
                splitedList.Add("0")
            End If

            ' 整数部の整形↓
            ' 文字列の右側から指定された値(上記の例では2)で区切り，区切った左側部分を捨てる
            Dim seikibu As String = Right(splitedList(0), digitList.Item(0))
            ' 小数部の整形↓
            ' 文字列の左側から指定された値(上記の例では3)で区切り，区切った右側部分を捨てる．
            ' 但し，(左側から区切るため)文字列の長さより設定値が大きい場合「ゼロ詰め」を行っている
            Dim shosubu As String = Left(splitedList(1).PadRight(digitList.Item(1), "0"c), digitList.Item(1))

            ' 整形は済んでいるため, "整数部"+"."+"小数部"の文字列を作成. 処理後の値は"23.45"
            valueString = String.Format("{0}.{1}", seikibu, shosubu)
        Else
            ' ----------------------------------------------------------
            ' なし（例では仮に4）
            ' ----------------------------------------------------------
            ' 値が"4"で系列(第1引数の例では[1])が1, かつ元の値が"１２３．４５６"だった場合，処理後の値は"3456"になる．
            ' 小数部を整形するつもりはないが, 元の値に小数があった場合，切り捨てたい.
            If value.Contains(".") Then
                ' 小数部を0桁で切り捨て, 文字列化
                value = Math.RoundDown(originalValue, 0).ToString
                ' 上記の方法をとっているため，切り捨て後の値がマイナスになっていた場合，マイナスでなくなっている.
                ' なので，マイナスだったら先ほどと同じマイナス除去処理を行う
                value = value.TrimStart("-"c)
            End If
            ' 整数部の整形↓
            ' 文字列の右側から指定された値(上記の例では6)で区切り，区切った左側部分を捨てる
            valueString = Right(value, digitList(0))
        End If

        ' Minusだった場合はつけ直す
        If isMinus Then
            ' The sign was stripped before slicing so that Right and Left see only digits, and it
            ' is put back here. For example, -123.4567 with "2.3" becomes -23.456.
            valueString = "-" + valueString
        End If

        ' The same decimal conversion serves export cells and imported values, so both directions
        ' apply the same digit limits.
        result = Convert.ToDecimal(valueString)

        Return result
    End Function

    ''' <summary>
    ''' 「特殊」属性のIO設定レコードに対する出力用文字列を作成する
    ''' </summary>
    ''' <param name="originalValue">出力元データの値</param>
    ''' <param name="setteiRow">IO設定レコード</param>
    ''' <returns>出力フォーマットに準拠した文字列を返す</returns>
    ''' <remarks></remarks>
    Private Shared Function CreateOutputTokushuValue(ByVal originalValue As Object, ByVal setteiRow As HtsExcelIOSetteiData.M_HtsExcelIOSetteiRow) As Object
        Dim result As Object = Nothing

        ' Attribute 10 is accepted only for table M_HtsB11x01Meisai with YoshikiVersion 9.0 or
        ' later, and only for its KobetsuJiyuGo and KobetsuJiyuGoSub fields. Both are written as
        ' ordinary strings with their byte limit and widening flag. Any other column with this
        ' code throws and aborts the export.
        If CDec("9.0") <= CDec(setteiRow.YoshikiVersion) AndAlso _
            "M_HtsB11x01Meisai".Equals(setteiRow.TableName) Then
            If {"KobetsuJiyuGo", "KobetsuJiyuGoSub"}.Contains(setteiRow.FieldName) Then
                result = CreateOutputStringValue(originalValue, CInt(setteiRow.ExcelMaxByte), setteiRow.ZenkakuKbn)
                Return result
            End If
        End If
        Throw New NotImplementedException("想定外のカラムに 属性コード 10 が設定されています。")
        Return result
    End Function

    ''' <summary>
    ''' 取込用エクセルファイルに記入された文字列が出力フォーマットに準拠しているか検証する
    ''' </summary>
    ''' <param name="cellValue">記入された文字列</param>
    ''' <param name="maxByte">認められる長さ(byte)</param>
    ''' <returns>フォーマットに準拠している場合 true</returns>
    ''' <remarks></remarks>
    Private Shared Function IsValidImportValueString(ByVal cellValue As String, ByVal maxByte As Integer) As Boolean
        ' Nothing counts as valid, because an empty cell is stored as DBNull. Other text is valid
        ' only when ShrinkString leaves it unchanged, that is, when it already fits in maxByte
        ' bytes. The caller strips line breaks beforehand.
        Dim result As Boolean = False
        If cellValue Is Nothing Then
            result = True
        Else
            Dim rnlValue As String = cellValue
            If String.Compare(rnlValue, ShrinkString(rnlValue, maxByte)) = 0 Then
                result = True
            Else
                result = False
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' 取込用エクセルファイルに記入された数値のエラーがある場合, 説明文字列を返す
    ''' </summary>
    ''' <param name="cellValue">記入された値</param>
    ''' <param name="digit">整数と小数の許容桁数</param>
    ''' <returns>エラー説明文字列</returns>
    ''' <remarks>数値に問題が無かった場合,String.Empty を返す</remarks>
    Private Shared Function GetNumberCellErrorMessage(ByVal cellValue As Object, ByVal digit As String) As String
        ' Returns empty for Nothing and for values within limits, and non-numeric values fail
        ' first. A leading minus is not counted, and commas are removed only for the integer
        ' check. With "10.2" and "1,234.567", the integer part has 4 digits and passes, but the
        ' 3-digit fraction gives the fraction message. Only the first failing part is reported.
        Dim result As String = String.Empty
        If cellValue Is Nothing Then
            result = String.Empty
        ElseIf Not IsNumeric(cellValue) Then
            result = "数値以外が入力されています。"
        Else
            Dim value As String = CStr(cellValue)

            ' Minusだった場合は除去
            Dim isMinus As Boolean = value.StartsWith("-")
            If isMinus Then
                value = value.TrimStart("-"c)
            End If

            Dim digitList As List(Of Integer) = _
                digit.Split("."c).Select(Function(s) CInt(s)).ToList

            ' 小数部に桁があるか判定
            If 2 = digitList.Count Then
                ' あり
                Dim splitedList As List(Of String) = value.Split("."c).ToList
                ' 分離した結果，系列が1になる≒整数値で渡って来た場合，小数部を0で補完する
                If splitedList.Count = 1 Then
                    splitedList.Add("0")
                End If

                ' 整数部の桁数チェック
                If digitList(0) < splitedList(0).Replace(",", String.Empty).Length Then
                    result = String.Format("整数部が{0}桁を超えています。", digitList(0))
                ElseIf digitList(1) < splitedList(1).Length Then
                    ' 小数部の桁数チェック
                    result = String.Format("小数部が{0}桁を超えています。", digitList(1))
                End If

            Else
                ' なし
                ' 桁数チェック
                If digitList(0) < value.Replace(",", String.Empty).Length Then
                    result = String.Format("{0}桁を超えています。", digitList(0))
                End If
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' 元帳用フォーマットファイルのファイルパスを返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>元帳用フォーマットファイルのファイルパス</returns>
    ''' <remarks></remarks>
    Private Shared Function GetOriginalFormatFilePath(ByVal userContext As UserContextData) As String
        ' Resolves the master format workbook inside the folder PathInfo.GetCrfFilePath returns
        ' for this subsystem and version. In cloud mode the file is downloaded first, and the
        ' local path returned by the download is used instead.
        Dim crfFilePath = PathInfo.GetCrfFilePath(False, userContext.SubSystemID, _
            userContext.SubSystemVersion, False)
        Dim FormatFilePath = Path.Combine(crfFilePath, FileNameGenponFile)

        If AccessController.Instance.isCloud() Then
            ' フォーマットファイルをダウンロード
            FormatFilePath = New CloudUtil().FileDownload(FormatFilePath)
        End If

        Return FormatFilePath

    End Function

    ''' <summary>
    ''' 作業用ディレクトリのフォルダパスを返す
    ''' </summary>
    ''' <returns>作業用ディレクトリのフォルダパス</returns>
    ''' <remarks>存在しないフォルダパスだった場合新規フォルダを作成する</remarks>
    Private Shared Function GetWorkDirectoryPath() As String
        ' The work folder lies under the user's roaming ApplicationData, so each Windows user has
        ' their own, and it is created when missing. The export work file and the header-check
        ' copy share it under different file names.
        Dim workBaseFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "JalnorexSoftware\ePAP\Temp\Work\")
        If Not System.IO.Directory.Exists(workBaseFolder) Then
            System.IO.Directory.CreateDirectory(workBaseFolder)
        End If
        Return workBaseFolder
    End Function

    ''' <summary>
    ''' 取込処理の進捗ダイアログを表示する
    ''' </summary>
    ''' <param name="parentForm">取込処理に関係するフォーム</param>
    ''' <remarks></remarks>
    Private Shared Sub ShowImportProgress(ByVal parentForm As System.Windows.Forms.Form)
        ' Replaces whatever m_Progress held with a new dialog. The bar runs from 0 to 100 without
        ' a timer or wait text, so UpdateProgress can move it one sheet at a time. DoEvents lets
        ' the dialog paint before the long COM work blocks the UI thread.
        m_Progress = New JalnorexProgressDialog
        m_Progress.Title = "取込処理中"
        m_Progress.Message = "ただいま処理中です。" & vbCrLf & _
            "しばらくお待ちください。"

        m_Progress.TextVisible = False
        m_Progress.UseWaitMessage = False
        m_Progress.Maximum = 100
        m_Progress.Value = 0
        m_Progress.UseTimer = False
        m_Progress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous

        m_Progress.Show(parentForm)
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' 出力処理の進捗ダイアログを表示する
    ''' </summary>
    ''' <param name="parentForm">出力処理に関係するフォーム</param>
    ''' <remarks></remarks>
    Private Shared Sub ShowExportProgress(ByVal parentForm As System.Windows.Forms.Form)
        ' The export dialog uses wait-message mode instead of a stepped bar; in this class only
        ' ReadImportFile calls UpdateProgress.
        m_Progress = New JalnorexProgressDialog
        m_Progress.Title = "出力処理中"
        m_Progress.Message = "ただいま処理中です。" & vbCrLf & _
            "しばらくお待ちください。"
        m_Progress.UseWaitMessage = True

        m_Progress.Show(parentForm)
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' 進捗ダイアログを閉じる
    ''' </summary>
    ''' <param name="parentForm">進捗ダイアログの表示に関係したフォーム</param>
    ''' <remarks></remarks>
    Private Shared Sub CloseProgress(ByVal parentForm As System.Windows.Forms.Form)
        ' Closes and clears the shared dialog if one is open, then activates parentForm in every
        ' case, so passing Nothing for the form throws here.
        If m_Progress IsNot Nothing Then
            m_Progress.Close()
            m_Progress = Nothing
        End If
        parentForm.Activate()
    End Sub

    ''' <summary>
    ''' 進捗率の表示を更新する
    ''' </summary>
    ''' <param name="nume">分子</param>
    ''' <param name="denomi">分母</param>
    ''' <remarks></remarks>
    Private Shared Sub UpdateProgress(ByVal nume As Integer, ByVal denomi As Integer)
        ' Requires a dialog opened by ShowImportProgress. Maximum is set before Value on each
        ' call, so (3, 8) shows three of eight sheets done, and DoEvents repaints between sheets.
        m_Progress.Maximum = denomi
        m_Progress.Value = nume
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' 取込エラーデータセットへの行追加を行う
    ''' </summary>
    ''' <param name="errorCheckResult">エラーデータセット</param>
    ''' <param name="sheetIndex">シートINDEX</param>
    ''' <param name="sheetName">シート名</param>
    ''' <param name="rowNo">エラー行</param>
    ''' <param name="colNo">エラー桁</param>
    ''' <param name="colName">エラー項目名</param>
    ''' <param name="cellValue">エラーが検出されたセルの値</param>
    ''' <param name="errorMessage">エラーの説明文字列</param>
    ''' <remarks></remarks>
    Private Shared Sub AddImportErrorRow(ByVal errorCheckResult As DataTable,
                                         ByVal sheetIndex As Integer, ByVal sheetName As String,
                                         ByVal rowNo As Integer, ByVal colNo As Integer,
                                         ByVal colName As String, ByVal cellValue As Object,
                                         ByVal errorMessage As String)
        ' Each import problem becomes one row in the clone of ImportErrorData. The cell value is
        ' stored as text through NStr, so Nothing and non-string values fit the column.
        Dim row As DataRow = errorCheckResult.NewRow()
        row("SheetIndex") = sheetIndex
        row("SheetName") = sheetName
        row("RowNo") = rowNo        ' Excel上の行番号. ヘッダーのエラーの場合は0
        row("ColumnNo") = colNo     ' Excel上の列番号
        row("ColumnName") = colName
        row("CellValue") = NullReplace.NStr(cellValue)
        row("Description") = errorMessage
        errorCheckResult.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' マルチスレッドアパートメントなCOMインターフェースをリリースする
    ''' </summary>
    ''' <typeparam name="T">COMインターフェースの型</typeparam>
    ''' <param name="o">COMインターフェース</param>
    ''' <remarks></remarks>
    Private Shared Sub ReleaseComObject(Of T As Class)(ByRef o As T)

        ' The variable is taken ByRef and set to Nothing, so helpers can release objects inside
        ' their Try and again in Finally, where the second call just exits. Before the release, an
        ' Application quits Excel, a Workbooks closes all books, and a Workbook closes without
        ' saving. Callers must therefore Save first to keep changes.
        If o Is Nothing Then
            Exit Sub
        End If

        If System.Runtime.InteropServices.Marshal.IsComObject(o) Then
            If TypeOf o Is Microsoft.Office.Interop.Excel.Application Then
                CType(o, xlsApp.Application).Quit()
            ElseIf TypeOf o Is xlsApp.Workbooks Then
                CType(o, xlsApp.Workbooks).Close()
            ElseIf TypeOf o Is xlsApp.Workbook Then
                CType(o, xlsApp.Workbook).Close(False)
            End If

            ' The returned reference count is not used; each wrapper is released once here.
            Dim ret = System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
        End If

        o = Nothing

    End Sub

    ''' <summary>
    ''' エクセルファイル内の不要シートを削除する
    ''' </summary>
    ''' <param name="filePath">エクセルファイルパス</param>
    ''' <param name="keepSheetNameList">残すシート名リスト</param>
    ''' <remarks></remarks>
    Private Shared Sub DeleteSheet(ByVal filePath As String, ByVal keepSheetNameList As String())

        ' Excelを起動し、ブック・シートを開いて処理する
        Dim workSheet As xlsApp.Worksheet = Nothing
        Dim sheets As xlsApp.Sheets = Nothing
        Dim workBook As xlsApp.Workbook = Nothing
        Dim workBooks As xlsApp.Workbooks = Nothing
        ' Each helper starts its own hidden Excel instance with alerts switched off, so the
        ' confirmation prompt of Worksheet.Delete cannot stop the automation. Alerts are switched
        ' back on just before Excel quits.
        Dim xls As xlsApp.Application = New xlsApp.ApplicationClass()

        Try

            workBooks = xls.Workbooks
            'エラーメッセージが出ない様に抑制
            xls.DisplayAlerts = False
            'アプリケーションを表示しない
            xls.Visible = False

            ' The third Open argument, ReadOnly, is False so that the pruned workbook can be saved
            ' in place.
            workBook = workBooks.Open(filePath, Type.Missing, False, Type.Missing)
            sheets = workBook.Sheets

            ' シートを削除（シート名を配列から探索）
            For Each workSheet In sheets

                Dim sheetName = workSheet.Name
                '残すシートでなければ削除
                If Not keepSheetNameList.Contains(sheetName) Then
                    ' A sheet is deleted unless its name exactly equals an entry in
                    ' keepSheetNameList, so any sheet whose name differs from the mapping-built
                    ' names is removed.
                    workSheet.Delete()
                End If

                ' Each sheet wrapper is released as soon as it has been handled, whether it was
                ' deleted or kept.
                ReleaseComObject(Of xlsApp.Worksheet)(workSheet)

            Next

            ReleaseComObject(Of xlsApp.Sheets)(sheets)
            'ファイル保存
            workBook.Save()
            ' The Save just above must stay before this release, because the release closes the
            ' workbook without saving.
            ReleaseComObject(Of xlsApp.Workbook)(workBook)
            ReleaseComObject(Of xlsApp.Workbooks)(workBooks)

        Finally

            ' On success these variables are already Nothing and the calls return at once. After
            ' an exception they release whatever is still held, so the hidden Excel instance can
            ' still be quit.
            ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
            ReleaseComObject(Of xlsApp.Sheets)(sheets)
            ReleaseComObject(Of xlsApp.Workbook)(workBook)
            ReleaseComObject(Of xlsApp.Workbooks)(workBooks)

            xls.DisplayAlerts = True

            ReleaseComObject(Of xlsApp.Application)(xls)

            ' The forced collection and DoEvents give any remaining COM wrappers a chance to be
            ' finalized after Quit.
            System.GC.Collect()
            Application.DoEvents()


        End Try

    End Sub

    ''' <summary>
    ''' エクセルファイルに出力データを書き込む
    ''' </summary>
    ''' <param name="workFilePath">作業用フォーマットファイル</param>
    ''' <param name="outputYoshikiKeyList">出力対象の事業年度, 様式コード</param>
    ''' <param name="sheetNameList">出力を実行する事業年度,シート名のディクショナリー</param>
    ''' <param name="sourceData">出力元の申告書入力データ</param>
    ''' <remarks></remarks>
    Private Shared Sub SetExportData(ByVal workFilePath As String,
                                     outputYoshikiKeyList As Dictionary(Of Integer, String),
                                     sheetNameList As Dictionary(Of Integer, String),
                                     ByVal sourceData As HtsExcelExportResultData)
        ' The startRowMap below maps BeppyoID to RowFrom for mapping rows with the requested
        ' version, giving each sheet its first data row. ToDictionary throws if two such rows
        ' share a BeppyoID, and a requested BeppyoID without a matching row makes
        ' startRowMap(BeppyoId) throw later.
        Dim mappingData As HtsExcelHojinBeppyoMapData = sourceData.ExcelHojinBeppyoMapData
        Dim setteiData As HtsExcelIOSetteiData = sourceData.ExcelIOSetteiData
        Dim shinkokushoInputData As HtsShinkokushoInputData = sourceData.ShinkokushoInputData
        ' 最終行をフォーマットファイル上どこから書き始めるか
        Dim startRowMap As Dictionary(Of Integer, Integer) = _
            mappingData.M_HtsExcelHojinBeppyoMap.AsEnumerable.Where( _
                Function(mapRow) outputYoshikiKeyList.Keys.Contains(mapRow.BeppyoID) AndAlso _
                    mapRow.YoshikiVersion.Equals(outputYoshikiKeyList(mapRow.BeppyoID))). _
            ToDictionary(Function(r) r.BeppyoID, _
                 Function(r) r.RowFrom)

        Dim workRange As xlsApp.Range = Nothing
        Dim workSheet As xlsApp.Worksheet = Nothing
        Dim sheets As xlsApp.Sheets = Nothing
        Dim workBook As xlsApp.Workbook = Nothing
        Dim workBooks As xlsApp.Workbooks = Nothing
        Dim xls As xlsApp.Application = New xlsApp.ApplicationClass()

        Try

            workBooks = xls.Workbooks
            'エラーメッセージが出ない様に抑制
            xls.DisplayAlerts = False
            'アプリケーションを表示しない
            xls.Visible = False

            ' Opened writable, with ReadOnly False, because the filled workbook is saved in place
            ' before the caller moves it.
            workBook = workBooks.Open(workFilePath, Type.Missing, False, Type.Missing)

            '
            ' HtsExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMap.[BeppyoID] -> [YoshikiVersion]
            '
            For Each BeppyoId As Integer In outputYoshikiKeyList.Keys
                ' Records come from GetShinkokushoMeisaiTableCopyData for this BeppyoID and
                ' version, and each record fills one worksheet row starting at RowFrom.
                Dim YoshikiVersion As String = outputYoshikiKeyList(BeppyoId)

                ' データテーブル取得（1レコードを完全に複製したもの）
                Dim sourceShinkokushoMeisaiTable As DataTable = sourceData. _
                    GetShinkokushoMeisaiTableCopyData(BeppyoId, YoshikiVersion)

                ' シート検索用シート名
                Dim sheetName As String = sheetNameList(BeppyoId)
                ' 最終行をIO設定上どこから書き始めるか
                Dim startRow As Integer = startRowMap(BeppyoId)

                ' シート検索
                sheets = workBook.Sheets
                ' Linear search by exact sheet name: Exit For keeps the matching sheet alive, and
                ' every other visited sheet is released. The work file was pruned to exactly these
                ' names; if the name is absent, workSheet ends up Nothing and the row access below
                ' throws.
                For i As Integer = 1 To sheets.Count
                    workSheet = sheets.Item(i)
                    If sheetName.Equals(workSheet.Name) Then
                        Exit For
                    End If

                    ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
                Next i
                ReleaseComObject(Of xlsApp.Sheets)(sheets)

                ' 複数行追加処理
                Dim recordCount As Integer = sourceShinkokushoMeisaiTable.Rows.Count
                ' Row RowFrom is the template data row. For more than one record it is copied and
                ' the copy is inserted below, so startRow 8 with 3 records copies row 8 and
                ' inserts rows "9:10". Anything below moves down and stays after the data, and one
                ' record or none uses the template row alone.
                Dim selectionRange As xlsApp.Range = workSheet.Rows(startRow)
                If 1 < recordCount Then
                    selectionRange.Copy()
                    Dim insertRange As xlsApp.Range = _
                        workSheet.Range(String.Format("{0}:{1}", startRow + 1, _
                                                      startRow + recordCount - 1))
                    insertRange.Insert()
                    ReleaseComObject(Of xlsApp.Range)(insertRange)
                End If
                ReleaseComObject(Of xlsApp.Range)(selectionRange)
                ' The filter below applies only IO settings for this BeppyoID and version that
                ' name an Excel column; settings without ExcelColumn write nothing.
                Dim nextStartRow As Integer = startRow

                ' IO設定から処理対象レコードを検索し，(より)処理し易いように加工
                Dim targetSetteiData As List(Of HtsExcelIOSetteiData.M_HtsExcelIOSetteiRow) = _
                    setteiData.M_HtsExcelIOSettei.AsEnumerable.Where( _
                        Function(r) r.BeppyoID = BeppyoId AndAlso _
                            r.YoshikiVersion.Equals(YoshikiVersion) AndAlso _
                            Not r.IsExcelColumnNull). _
                    ToList

                ' データテーブルを走査し，出力項目をExcel番地に出力する
                For Each excelRow As DataRow In sourceShinkokushoMeisaiTable.Rows
                    ' IO設定レコードを走査し，出力項目の属性に応じて値を出力する
                    For Each setteiRow As HtsExcelIOSetteiData.M_HtsExcelIOSetteiRow In targetSetteiData
                        ' ExcelColumn is a comma-separated list of column numbers. With one
                        ' column, workRange is set here for the single-cell attributes.
                        ' Multi-column lists are handled only by the date case, which addresses
                        ' each cell itself, so every other attribute needs exactly one column.
                        Dim outputExcelColumns As List(Of Integer) = _
                            setteiRow.ExcelColumn.Split(","c).Select(Function(column) CInt(column)).ToList
                        If 1 = outputExcelColumns.Count Then
                            workRange = workSheet.Cells(nextStartRow, outputExcelColumns(0))
                        End If

                        Select Case setteiRow.ZokuseiCode
                            Case ZokuseiFixValue ' 基本定型値
                                ' A fixed-value setting writes Koteichi into every record row, and
                                ' clears the cell when Koteichi is null.
                                If setteiRow.IsKoteichiNull Then
                                    workRange.Value = Nothing
                                Else
                                    workRange.Value = setteiRow.Koteichi
                                End If

                            Case ZokuseiString ' 文字列
                                ' ExcelMaxByte is a byte limit here, while in the numeric case
                                ' below the same column serves as the digit spec, such as "10.2".
                                workRange.Value = CreateOutputStringValue(excelRow(setteiRow.FieldName), CInt(setteiRow.ExcelMaxByte), setteiRow.ZenkakuKbn)

                            Case ZokuseiDecimal ' 数値
                                workRange.Value = CreateOutputNumberValue(excelRow(setteiRow.FieldName), setteiRow.ExcelMaxByte)

                            Case ZokuseiWarekiHokan, ZokuseiWareki  ' 和暦年月日, 和暦
                                If Not excelRow.IsNull(setteiRow.FieldName) Then
                                    Dim converted As JapaneseEra = New DateUtil().ToJapaneseEra(CDate(excelRow(setteiRow.FieldName)))
                                    ' Only era numbers 4 and 5 are written; any other era leaves
                                    ' the cells blank, and a null source date writes nothing.
                                    If {4, 5}.Contains(converted.EraNumber) Then
                                        Dim value4DateItem4Each As Integer() = New Integer() {converted.EraNumber, converted.Year, converted.Month, converted.Day}
                                        ' The parts go to the configured columns in the order era,
                                        ' year, month, day. The loop stops at the column count, so
                                        ' a three-column setting writes era, year and month and
                                        ' drops the day.
                                        For sub_i As Integer = 0 To outputExcelColumns.Count - 1
                                            workRange = workSheet.Cells(nextStartRow, outputExcelColumns(sub_i))
                                            workRange.Value = value4DateItem4Each(sub_i)
                                            ReleaseComObject(Of xlsApp.Range)(workRange)
                                        Next sub_i
                                    Else
                                        ' 形式が不正の場合, 出力を省略(空欄のままにする)
                                    End If
                                End If

                            ' An ON/OFF setting writes nothing on export, so the cell keeps
                            ' whatever the format file holds.
                            Case ZokuseiUwagakiKubun ' ON・OFF

                            Case ZokuseiTokushu  ' 特殊
                                workRange.Value = CreateOutputTokushuValue(excelRow(setteiRow.FieldName), setteiRow)

                            Case Else
                                ' An unknown attribute code throws and aborts the whole export,
                                ' which CreateExportFile's Catch then reports.
                                Throw New NotImplementedException(String.Format _
                                                           ("想定外の 属性コード {0} です。", setteiRow.ZokuseiCode))
                        End Select
                        ' Releases the single-cell range before the next setting reuses the
                        ' variable; after the date case it is already Nothing.
                        ReleaseComObject(Of xlsApp.Range)(workRange)
                    Next setteiRow
                    ' Each source record advances one worksheet row, in step with the rows
                    ' inserted above.
                    nextStartRow += 1
                Next excelRow
                targetSetteiData = Nothing
                sourceShinkokushoMeisaiTable = Nothing
                ' The found sheet is released for each BeppyoID, and the next iteration fetches
                ' the Sheets collection again.
                ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
            Next BeppyoId
            ' ファイル保存
            workBook.Save()
            ' Saved before this release for the same reason as in DeleteSheet.
            ReleaseComObject(Of xlsApp.Workbook)(workBook)
            ReleaseComObject(Of xlsApp.Workbooks)(workBooks)
        Finally
            ReleaseComObject(Of xlsApp.Range)(workRange)
            ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
            ReleaseComObject(Of xlsApp.Sheets)(sheets)
            ReleaseComObject(Of xlsApp.Workbook)(workBook)
            ReleaseComObject(Of xlsApp.Workbooks)(workBooks)
            xls.DisplayAlerts = True
            ReleaseComObject(Of xlsApp.Application)(xls)
            System.GC.Collect()
            Application.DoEvents()
        End Try
        mappingData = Nothing
        setteiData = Nothing
        shinkokushoInputData = Nothing
    End Sub

    ''' <summary>
    ''' 指定されたファイルに含まれている全てのシートのシート名を出現順で返す
    ''' </summary>
    ''' <param name="filePath">エクセルファイルのパス</param>
    ''' <returns>シート名一覧</returns>
    ''' <remarks></remarks>
    Private Shared Function GetExcelSheetName(ByVal filePath As String) As String()
        Dim sheetNameList As List(Of String) = New List(Of String)
        Dim workSheet As xlsApp.Worksheet = Nothing
        Dim sheets As xlsApp.Sheets = Nothing
        Dim workBook As xlsApp.Workbook = Nothing
        Dim workBooks As xlsApp.Workbooks = Nothing
        Dim xls As xlsApp.Application = New xlsApp.ApplicationClass()

        Try

            workBooks = xls.Workbooks
            'エラーメッセージが出ない様に抑制
            xls.DisplayAlerts = False
            'アプリケーションを表示しない
            xls.Visible = False

            ' ReadOnly is True: the user's import file is only read and never saved.
            workBook = workBooks.Open(filePath, Type.Missing, True, Type.Missing)
            sheets = workBook.Sheets

            For i As Integer = 1 To sheets.Count
                workSheet = sheets.Item(i)
                ' xlSheetVisible has the value -1, the same as True, while xlSheetHidden is 0 and
                ' xlSheetVeryHidden is 2. Hidden and very hidden sheets are therefore skipped, and
                ' the names are returned in workbook order.
                If workSheet.Visible = True Then
                    sheetNameList.Add(workSheet.Name)
                End If

                ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
            Next i
            ReleaseComObject(Of xlsApp.Sheets)(sheets)
            ReleaseComObject(Of xlsApp.Workbook)(workBook)
            ReleaseComObject(Of xlsApp.Workbooks)(workBooks)

        Finally

            ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
            ReleaseComObject(Of xlsApp.Sheets)(sheets)
            ReleaseComObject(Of xlsApp.Workbook)(workBook)
            ReleaseComObject(Of xlsApp.Workbooks)(workBooks)
            xls.DisplayAlerts = True

            ReleaseComObject(Of xlsApp.Application)(xls)

            System.GC.Collect()

            Application.DoEvents()

        End Try

        Return sheetNameList.ToArray

    End Function

    ''' <summary>
    ''' Excelファイルを保存せずに開き，ヘッダー部分の値を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="sheetHeaderMapInfo">Key:別表名, Value:[0]:ヘッダー行数,[1]:ヘッダー列数 のマップ</param>
    ''' <returns>Key:別表名, Value:ヘッダー値の二次元配列 のマップ</returns>
    ''' <remarks></remarks>
    Private Shared Function GetGenponHeaderValue(ByVal userContext As UserContextData,
                                                 ByVal sheetHeaderMapInfo As Dictionary(Of String, Integer())) As Dictionary(Of String, String(,))

        Dim workDirectory As String = GetWorkDirectoryPath()
        ' Headers are read from a fresh copy of the master format, under a name different from the
        ' export work file so the two copies never replace each other.
        Dim workFilePath As String = Path.Combine(workDirectory, "ヘッダチェック用.xlsx")
        ' 元帳フォーマットファイル取得
        Dim crfFilePath As String = GetOriginalFormatFilePath(userContext)
        File.Delete(workFilePath)
        ' 元帳フォーマットファイルを作業ディレクトリにコピーする
        File.Copy(crfFilePath, workFilePath)
        ' 属性を変更する。 (フォーマットファイルが読み取り属性なのでコピー先を変更)
        File.SetAttributes(workFilePath, FileAttributes.Normal)

        Dim sheetInfo As New Dictionary(Of String, String(,))(sheetHeaderMapInfo.Count)
        Dim workRange As xlsApp.Range = Nothing
        Dim workSheet As xlsApp.Worksheet = Nothing
        Dim sheets As xlsApp.Sheets = Nothing
        Dim workBook As xlsApp.Workbook = Nothing
        Dim workBooks As xlsApp.Workbooks = Nothing
        Dim xls As xlsApp.Application = New xlsApp.ApplicationClass()

        Try

            workBooks = xls.Workbooks
            'エラーメッセージが出ない様に抑制
            xls.DisplayAlerts = False
            'アプリケーションを表示しない
            xls.Visible = False

            workBook = workBooks.Open(workFilePath, Type.Missing, True, Type.Missing)
            sheets = workBook.Sheets

            ' For each master sheet name, the loop finds the sheet and reads rows 1..rowNum and
            ' columns 1..columnNum into a zero-based array; RowFrom 5 and ColumnTo 12 give a 4×12
            ' array. The sheet must exist, or workSheet stays Nothing and Cells throws.
            For Each sheetName In sheetHeaderMapInfo.Keys

                'シートを検索
                For i As Integer = 1 To sheets.Count

                    workSheet = sheets.Item(i)
                    'シートが見つかれば終了
                    If workSheet.Name.Equals(sheetName) Then
                        Exit For
                    End If

                    ReleaseComObject(Of xlsApp.Worksheet)(workSheet)

                Next

                Dim columnNum As Integer
                Dim rowNum As Integer

                rowNum = sheetHeaderMapInfo(sheetName)(0)
                columnNum = sheetHeaderMapInfo(sheetName)(1)
                Dim tableLayout As String(,) = New String(rowNum - 1, columnNum - 1) {}

                'ここから入出処理
                For i As Integer = 1 To rowNum
                    For j As Integer = 1 To columnNum
                        workRange = workSheet.Cells(i, j)
                        ' Empty cells stay Nothing and others become their CStr text, which is the
                        ' same conversion ReadImportFile applies to the import cells before
                        ' comparing them.
                        tableLayout(i - 1, j - 1) = If(workRange.Value Is Nothing, Nothing, CStr(workRange.Value))
                        ReleaseComObject(Of xlsApp.Range)(workRange)
                    Next
                Next

                sheetInfo.Add(sheetName, tableLayout)

                ReleaseComObject(Of xlsApp.Worksheet)(workSheet)

            Next

            ReleaseComObject(Of xlsApp.Sheets)(sheets)
            ReleaseComObject(Of xlsApp.Workbook)(workBook)
            ReleaseComObject(Of xlsApp.Workbooks)(workBooks)

        Finally

            ReleaseComObject(Of xlsApp.Range)(workRange)
            ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
            ReleaseComObject(Of xlsApp.Sheets)(sheets)
            ReleaseComObject(Of xlsApp.Workbook)(workBook)
            ReleaseComObject(Of xlsApp.Workbooks)(workBooks)
            xls.DisplayAlerts = True

            ReleaseComObject(Of xlsApp.Application)(xls)

            System.GC.Collect()

            Application.DoEvents()


        End Try

        Return sheetInfo

    End Function

    ''' <summary>
    ''' 取込対象のExcelファイルのデータを取り込み用データテーブルに設定する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="destData">更新対象データセット</param>
    ''' <returns>エラーが無かった場合 true</returns>
    ''' <remarks></remarks>
    Public Shared Function ReadImportFile(ByVal userContext As UserContextData,
                                          ByVal destData As HtsExcelImportResultData,
                                          calledForm As System.Windows.Forms.Form) As Boolean
        ' このメソッドの戻り値
        Dim result As Boolean = True
        ' The file check comes before the progress dialog, so a missing file throws
        ' ArgumentException without touching the UI.
        Dim importFilePath As String = destData.ImportFilePath
        If Not System.IO.File.Exists(importFilePath) Then
            Throw New ArgumentException("指定されたファイルが読込できません。")
        End If
        Try
            ShowImportProgress(calledForm)
            Dim FukusuMeisaiTableList As System.Collections.Specialized.NameValueCollection
            Dim errorCheckResult As DataTable = destData.ImportErrorData.Clone()
            Dim genponHeaderInfo As Dictionary(Of String, String(,))

            ' 取込対象として選択されたシート
            Dim verifyingItem As List(Of DataRow) = destData.SheetNameVerifyResultData.AsEnumerable.Where(Function(row) NullReplace.NBool(row.Item("Selected"))).OrderBy(Function(r) CStr(r("TableName"))).ThenBy(Function(r) CInt(r("BeppyoID"))).ThenBy(Function(r) CStr(r("YoshikiVersion"))).ToList
            ' verifyingItem above orders the selected rows by TableName, BeppyoID and version, so
            ' sheets that feed the same table are processed together. The header map gets one
            ' entry per distinct GenponSheetName, so several user sheets of one schedule share a
            ' single master read.
            Dim SheetHeaderMap As New Dictionary(Of String, Integer())
            ' ヘッダーチェック 処理対象のExcelファイルのヘッダ情報を走査し，Excelファイルとこのメソッドのヘッダー構成を比較し検証する
            ' ヘッダーチェックで使用する汎用フォーマットファイルからヘッダ情報を取得する
            destData.SheetNameVerifyResultData.AsEnumerable.Where(Function(row) NullReplace.NBool(row.Item("Selected"))).ToList.ForEach(
                Sub(oneRow)
                    Dim genponSheetName As String = CStr(oneRow("GenponSheetName"))
                    If Not SheetHeaderMap.ContainsKey(genponSheetName) Then
                        ' The header height is RowFrom - 1 and the width is ColumnTo; RowFrom 5
                        ' gives four header rows. Only the first row for each master name is
                        ' stored.
                        SheetHeaderMap.Add(genponSheetName, New Integer() {(NullReplace.NInt(oneRow.Item("RowFrom"))) - 1, NullReplace.NInt(oneRow.Item("ColumnTo"))})
                    End If
                End Sub)
            ' One Excel session reads all the needed master headers before the import workbook is
            ' opened.
            genponHeaderInfo = GetGenponHeaderValue(userContext, SheetHeaderMap)

            ' TableCopies holds one working table per TableName. TableRowCounts counts the
            ' selected sheets per table, and ErrorRowCounts counts the sheets later rejected for
            ' row errors; at the end these decide whether a non-multi-record table is written
            ' back.
            Dim TableCopies As New Dictionary(Of String, DataTable)()
            Dim TableRowCounts As New Dictionary(Of String, Integer)()
            Dim ErrorRowCounts As New Dictionary(Of String, Integer)()
            ' 複数明細テーブルのキー項目名
            Dim FukusuFieldNames As New Dictionary(Of String, String)()
            FukusuMeisaiTableList = New System.Collections.Specialized.NameValueCollection()

            verifyingItem.ForEach(
                Sub(r)
                    Dim beppyoID As Integer = CInt(r("BeppyoID"))
                    Dim yoshikiVersion As String = CStr(r("YoshikiVersion"))
                    Dim tableName As String = CStr(r("TableName"))
                    ' A clone is requested for every selected row, but only the first per
                    ' TableName is kept. FukusuFieldNames takes the first non-null key field name
                    ' seen for each table.
                    Dim dfDestTable As DataTable = destData.CloneShinkokushoMeisaiTable(beppyoID, yoshikiVersion)
                    If Not TableCopies.ContainsKey(tableName) Then
                        TableCopies.Add(tableName, dfDestTable)
                        dfDestTable = Nothing
                        TableRowCounts.Add(tableName, 1)
                        ErrorRowCounts.Add(tableName, 0)
                    Else
                        TableRowCounts(tableName) += 1
                    End If
                    ' 複数レコード表コード金額テーブルの場合
                    If Not r.IsNull("FukusuMeisaiFieldName") AndAlso Not FukusuFieldNames.ContainsKey(tableName) Then
                        FukusuFieldNames.Add(tableName, CStr(r("FukusuMeisaiFieldName")))
                    End If
                End Sub)

            Dim workRange As xlsApp.Range = Nothing
            Dim workSheet As xlsApp.Worksheet = Nothing
            Dim sheets As xlsApp.Sheets = Nothing
            Dim workBook As xlsApp.Workbook = Nothing
            Dim workBooks As xlsApp.Workbooks = Nothing
            Dim xls As xlsApp.Application = Nothing

            Try
                xls = New xlsApp.ApplicationClass()
                workBooks = xls.Workbooks
                'エラーメッセージが出ない様に抑制
                xls.DisplayAlerts = False
                'アプリケーションを表示しない
                xls.Visible = False

                ' The import workbook is opened read-only.
                workBook = workBooks.Open(importFilePath, Type.Missing, True, Type.Missing)
                sheets = workBook.Sheets

                Dim totalCount As Integer = verifyingItem.Count
                Dim currentCount As Integer = 0
                Dim importTable As DataTable = Nothing

                For Each verifyRow As DataRow In verifyingItem
                    currentCount += 1
                    ' Progress advances once per selected sheet, before that sheet's work, so the
                    ' bar reaches the total as the last sheet starts.
                    UpdateProgress(currentCount, totalCount)
                    Dim BeppyoId As Integer = NullReplace.NInt(verifyRow("BeppyoID"))
                    Dim Version As String = NullReplace.NStr(verifyRow("YoshikiVersion"))
                    Dim sheetIndex As Integer = NullReplace.NInt(verifyRow("SheetIndex"))
                    Dim sheetName As String = NullReplace.NStr(verifyRow("SheetName"))
                    Dim genponSheetName As String = NullReplace.NStr(verifyRow("GenponSheetName"))
                    Dim rowFrom As Integer = NullReplace.NInt(verifyRow("RowFrom"))
                    Dim columnTo As Integer = NullReplace.NInt(verifyRow("ColumnTo"))
                    Dim tableName As String = NullReplace.NStr(verifyRow("TableName"))
                    Dim fukusuMeisaiKeyValue As String = NullReplace.NStr(verifyRow("FukusuMeisaiKeyValue"))
                    ' hasRowError is per sheet: once any row fails, it stays True for the rest of
                    ' the sheet. Later rows are still checked and their errors reported, but none
                    ' of the sheet's rows are imported.
                    Dim hasRowError As Boolean = False
                    Dim meisaiID As Integer = 0

                    ' The sheet is opened by the name that VerifySheetName recorded.
                    workSheet = sheets.Item(sheetName)

                    ' ヘッダー部分のチェック
                    Dim headerRowCount As Integer = rowFrom - 1
                    ' The header rows above RowFrom are compared cell by cell over columns
                    ' 1..ColumnTo with the master values. The first difference adds one format
                    ' error with row 0 and ends the scan, and the sheet is then skipped without
                    ' reading any data.
                    Dim headerValues As String(,) = genponHeaderInfo(genponSheetName)
                    Dim isHeaderError As Boolean = False
                    For headerRow As Integer = 1 To headerRowCount
                        For headerColumn As Integer = 1 To columnTo
                            workRange = workSheet.Cells(headerRow, headerColumn)
                            Dim genponValue As String = headerValues(headerRow - 1, headerColumn - 1)
                            Dim cellText As String = If(workRange.Value Is Nothing, Nothing, CStr(workRange.Value))
                            ReleaseComObject(Of xlsApp.Range)(workRange)
                            ' String.Compare treats Nothing as equal only to Nothing, so a blank
                            ' master cell requires a blank import cell and the reverse.
                            If String.Compare(genponValue, cellText) <> 0 Then
                                isHeaderError = True
                                AddImportErrorRow(errorCheckResult, sheetIndex, sheetName, 0, headerColumn, String.Empty, "フォーマットエラー", "フォーマットが正しくありません。正しいフォーマットで取り込んでください。")
                                Exit For
                            End If
                        Next
                        If isHeaderError Then
                            Exit For
                        End If
                    Next

                    If isHeaderError Then
                        ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
                        hasRowError = True
                    Else
                        ' Rows are staged in importTable, a structure-only clone. MeisaiIDs
                        ' continue after the highest ID already in the working table, which may
                        ' include rows merged from an earlier sheet of the same table; existing
                        ' IDs 0–4 make this sheet start at 5.
                        Dim destTable As DataTable = TableCopies(tableName)
                        importTable = destTable.Clone()
                        If 0 < destTable.Rows.Count Then
                            meisaiID = destTable.AsEnumerable.Max(Function(r) CInt(r("MeisaiID"))) + 1
                        Else
                            meisaiID = 0
                        End If
                        destTable = Nothing

                        ' Every IO setting for this BeppyoID and version is applied to each data
                        ' row, in the setting table's order.
                        Dim targetSetteiData As List(Of HtsExcelIOSetteiData.M_HtsExcelIOSetteiRow) = _
                            destData.ExcelIOSetteiData.M_HtsExcelIOSettei.AsEnumerable.Where( _
                                Function(r)
                                    If r.BeppyoID <> BeppyoId OrElse Not r.YoshikiVersion.Equals(Version) Then
                                        Return False
                                    End If
                                    Return True
                                End Function).ToList

                        Dim hasCellError As Boolean = False
                        ' Data starts at RowFrom and ends at the first row whose column 1 is
                        ' empty, so a blank first cell inside the data ends the import of that
                        ' sheet early.
                        Dim excelRowNo As Integer = rowFrom
                        Do While True
                            ' 1列目が空欄になったら終了
                            workRange = workSheet.Cells(excelRowNo, 1)
                            If String.IsNullOrEmpty(NullReplace.NStr(workRange.Value)) Then
                                ReleaseComObject(Of xlsApp.Range)(workRange)
                                Exit Do
                            End If

                            Dim newRow As DataRow = importTable.NewRow
                            ' Each row gets the office and client identifiers from userContext
                            ' plus the running MeisaiID.
                            newRow("JimushoID") = userContext.JimushoID
                            newRow("NaibuID") = userContext.Komonsaki.NaibuID
                            newRow("MeisaiID") = meisaiID
                            meisaiID += 1
                            hasCellError = False

                            For Each setteiRow As HtsExcelIOSetteiData.M_HtsExcelIOSetteiRow In targetSetteiData
                                Dim zokuseiCode As Integer = setteiRow.ZokuseiCode
                                If zokuseiCode = ZokuseiFixValue Then
                                    ' The fixed setting with Renban 1 is a check, not an
                                    ' assignment. The cell text must equal Koteichi; otherwise one
                                    ' error is added and the row's remaining settings are skipped.
                                    ' Other fixed settings assign Koteichi by column type: strings
                                    ' as given, Booleans True only for "1", Int32 through CInt,
                                    ' and other types left unset.
                                    If setteiRow.Renban = 1 Then
                                        ' フォーマット区分の検証
                                        Dim fixColumn As Integer = CInt(setteiRow.ExcelColumn)
                                        workRange = workSheet.Cells(excelRowNo, fixColumn)
                                        Dim fixCellValue As Object = NullReplace.NStr(workRange.Value)
                                        ReleaseComObject(Of xlsApp.Range)(workRange)
                                        If Not setteiRow.Koteichi.Equals(fixCellValue) Then
                                            hasCellError = True
                                            AddImportErrorRow(errorCheckResult, sheetIndex, sheetName, excelRowNo, fixColumn, setteiRow.ItemName, fixCellValue, "フォーマット区分に誤りがあります。")
                                            hasRowError = True
                                            Exit For
                                        End If
                                    ElseIf setteiRow.IsKoteichiNull Then
                                        newRow(setteiRow.FieldName) = DBNull.Value
                                    ElseIf newRow.Table.Columns(setteiRow.FieldName).DataType Is Type.GetType("System.String") Then
                                        newRow(setteiRow.FieldName) = setteiRow.Koteichi
                                    ElseIf newRow.Table.Columns(setteiRow.FieldName).DataType Is Type.GetType("System.Boolean") Then
                                        newRow(setteiRow.FieldName) = "1".Equals(setteiRow.Koteichi)
                                    ElseIf newRow.Table.Columns(setteiRow.FieldName).DataType Is Type.GetType("System.Int32") Then
                                        newRow(setteiRow.FieldName) = CInt(setteiRow.Koteichi)
                                    End If
                                Else
                                    Dim columnList As List(Of Integer) = _
                                        setteiRow.ExcelColumn.Split(","c).Select(Function(s) CInt(s)).ToList
                                    Dim cellValue As Object = Nothing
                                    Dim cellColumn As Integer = 0
                                    Dim itemName As String = setteiRow.ItemName
                                    ' Only single-column settings read a cell here. For
                                    ' multi-column date settings, cellValue stays Nothing and
                                    ' cellColumn stays 0, and the date case reads its own columns.
                                    If columnList.Count = 1 Then
                                        cellColumn = columnList(0)
                                        workRange = workSheet.Cells(excelRowNo, cellColumn)
                                        cellValue = workRange.Value
                                        ReleaseComObject(Of xlsApp.Range)(workRange)
                                    End If

                                    Select Case zokuseiCode
                                        Case ZokuseiString ' 文字列
                                            ' Import measures against EpapMaxByte, not the
                                            ' ExcelMaxByte used on export. Line breaks are removed
                                            ' before the check, and the stripped text is what gets
                                            ' stored.
                                            Dim maxByte As Integer = CInt(setteiRow.EpapMaxByte)
                                            Dim stringValue As String = If(cellValue Is Nothing, Nothing, RemoveNewLineChar(CStr(cellValue)))
                                            If Not IsValidImportValueString(stringValue, maxByte) Then
                                                hasCellError = True
                                                AddImportErrorRow(errorCheckResult, sheetIndex, sheetName, excelRowNo, cellColumn, itemName, cellValue, String.Format("文字数が{0}バイト文字を超えています。", maxByte))
                                            ElseIf cellValue Is Nothing Then
                                                newRow(setteiRow.FieldName) = DBNull.Value
                                            Else
                                                newRow(setteiRow.FieldName) = stringValue
                                            End If

                                        Case ZokuseiDecimal ' 数値
                                            ' EpapMaxByte serves as the digit spec here. A value
                                            ' that passes GetNumberCellErrorMessage is normalized
                                            ' through ShrinkNumber with the same spec before it is
                                            ' stored.
                                            Dim digit As String = setteiRow.EpapMaxByte
                                            Dim errorMessage As String = GetNumberCellErrorMessage(cellValue, digit)
                                            If Not String.IsNullOrEmpty(errorMessage) Then
                                                hasCellError = True
                                                AddImportErrorRow(errorCheckResult, sheetIndex, sheetName, excelRowNo, cellColumn, itemName, cellValue, errorMessage)
                                            ElseIf cellValue Is Nothing Then
                                                newRow(setteiRow.FieldName) = DBNull.Value
                                            Else
                                                newRow(setteiRow.FieldName) = ShrinkNumber(CDec(cellValue), digit)
                                            End If

                                        Case ZokuseiWarekiHokan, ZokuseiWareki ' 和暦年月日, 和暦
                                            Dim isHokan As Boolean = (zokuseiCode = ZokuseiWarekiHokan)
                                            ' The configured columns are read in the order era,
                                            ' year, month and, if present, day; if all are empty,
                                            ' DBNull is stored. For the Hokan attribute, day 1 is
                                            ' appended, so cells 5, 3, 10 become era 5, year 3,
                                            ' month 10, day 1. Any empty part, an exception during
                                            ' conversion or a Date.MinValue result marks the date
                                            ' invalid, and the error is reported at the first
                                            ' column.
                                            Dim dateValues As New List(Of Object)(columnList.Count)
                                            For Each dateColumn As Integer In columnList
                                                workRange = workSheet.Cells(excelRowNo, dateColumn)
                                                dateValues.Add(workRange.Value)
                                                ReleaseComObject(Of xlsApp.Range)(workRange)
                                            Next
                                            Dim isAllEmpty As Boolean = dateValues.AsEnumerable.All(Function(cell) cell Is Nothing)
                                            If isAllEmpty Then
                                                newRow(setteiRow.FieldName) = DBNull.Value
                                            Else
                                                ' 日が無い場合は1日で補完する
                                                If isHokan Then
                                                    dateValues.Add(1)
                                                End If
                                                Dim isInvalidDate As Boolean = False
                                                Dim convertedDate As Date
                                                If dateValues.AsEnumerable.Any(Function(cell) cell Is Nothing) Then
                                                    isInvalidDate = True
                                                Else
                                                    Try
                                                        convertedDate = New DateUtil().ToChristianEra(CInt(dateValues(0)), CInt(dateValues(1)), CInt(dateValues(2)), CInt(dateValues(3)))
                                                        If Date.Compare(convertedDate, Date.MinValue) = 0 Then
                                                            isInvalidDate = True
                                                        End If
                                                    Catch
                                                        isInvalidDate = True
                                                    End Try
                                                End If
                                                If isInvalidDate Then
                                                    Dim dateText As String = String.Empty
                                                    If isHokan Then
                                                        dateText = String.Format("{0}/{1}/{2}(元号/年/月)", NullReplace.NStr(dateValues(0)), NullReplace.NStr(dateValues(1)), NullReplace.NStr(dateValues(2)))
                                                    Else
                                                        dateText = String.Format("{0}/{1}/{2}/{3}(元号/年/月/日)", NullReplace.NStr(dateValues(0)), NullReplace.NStr(dateValues(1)), NullReplace.NStr(dateValues(2)), NullReplace.NStr(dateValues(3)))
                                                    End If
                                                    hasCellError = True
                                                    AddImportErrorRow(errorCheckResult, sheetIndex, sheetName, excelRowNo, columnList(0), itemName, dateText, "日付が不正です。")
                                                Else
                                                    newRow(setteiRow.FieldName) = convertedDate
                                                End If
                                            End If

                                        Case ZokuseiUwagakiKubun ' ON・OFF
                                            ' Any non-empty cell sets the flag True whatever it
                                            ' contains; only an empty cell gives False.
                                            If cellValue Is Nothing Then
                                                newRow(setteiRow.FieldName) = False
                                            Else
                                                newRow(setteiRow.FieldName) = True
                                            End If

                                        Case ZokuseiTokushu ' 特殊
                                            If cellValue Is Nothing Then
                                                newRow(setteiRow.FieldName) = DBNull.Value
                                            Else
                                                Dim tokushuErrorMessage As String = String.Empty
                                                ' Mirrors the export rule for attribute 10.
                                                ' KobetsuJiyuGo is narrowed to half-width and must
                                                ' be a single numeric character, stored as Integer:
                                                ' "３" becomes 3, while "12" is rejected as too long.
                                                ' KobetsuJiyuGoSub must be exactly one character and
                                                ' is kept as typed. Any other column with this code
                                                ' throws and ends the import.
                                                If CDec("9.0") <= CDec(setteiRow.YoshikiVersion) AndAlso _
                                                    "M_HtsB11x01Meisai".Equals(setteiRow.TableName) AndAlso _
                                                    "KobetsuJiyuGo".Equals(setteiRow.FieldName) Then
                                                    Dim narrowValue As String = StrConv(CStr(cellValue), VbStrConv.Narrow)
                                                    If IsNumeric(narrowValue) Then
                                                        If 1 = narrowValue.Length Then
                                                            newRow(setteiRow.FieldName) = CInt(narrowValue)
                                                        Else
                                                            tokushuErrorMessage = "文字数が1文字を超えています。"
                                                        End If
                                                    Else
                                                        tokushuErrorMessage = "数値以外が入力されています"
                                                    End If
                                                ElseIf CDec("9.0") <= CDec(setteiRow.YoshikiVersion) AndAlso _
                                                    "M_HtsB11x01Meisai".Equals(setteiRow.TableName) AndAlso _
                                                    "KobetsuJiyuGoSub".Equals(setteiRow.FieldName) Then
                                                    If 1 = CStr(cellValue).Length Then
                                                        newRow(setteiRow.FieldName) = CStr(cellValue)
                                                    Else
                                                        tokushuErrorMessage = "文字数が1文字を超えています。"
                                                    End If
                                                Else
                                                    Throw New NotImplementedException("想定外のカラムに 属性コード 10 が設定されています。")
                                                End If
                                                If Not String.IsNullOrEmpty(tokushuErrorMessage) Then
                                                    hasCellError = True
                                                    AddImportErrorRow(errorCheckResult, sheetIndex, sheetName, excelRowNo, cellColumn, itemName, cellValue, tokushuErrorMessage)
                                                End If
                                            End If

                                        Case Else
                                            Throw New NotImplementedException(String.Format("想定外の 属性コード {0} です。", setteiRow.ZokuseiCode))
                                    End Select
                                End If
                                If hasCellError Then
                                    hasRowError = True
                                End If
                            Next setteiRow

                            ' A row is added only while hasRowError is still False for the sheet,
                            ' so after the first error no more rows enter importTable.
                            If hasRowError Then
                                newRow = Nothing
                            End If
                            If newRow IsNot Nothing Then
                                importTable.Rows.Add(newRow)
                                newRow = Nothing
                            End If
                            excelRowNo += 1
                        Loop

                        ' A sheet with any row error is dropped as a whole and counted in
                        ' ErrorRowCounts. Otherwise its rows are merged into the table's working
                        ' copy, and for a multi-record table the sheet's key value is recorded so
                        ' that existing records with that key are replaced at the end.
                        If hasRowError Then
                            importTable = Nothing
                            ErrorRowCounts(tableName) += 1
                        Else
                            Dim mergeTable As DataTable = TableCopies(tableName)
                            mergeTable.Merge(importTable)
                            importTable = Nothing
                            mergeTable.AcceptChanges()
                            mergeTable = Nothing
                            If FukusuFieldNames.Keys.Contains(tableName) Then
                                FukusuMeisaiTableList.Add(tableName, fukusuMeisaiKeyValue)
                            End If
                        End If
                        ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
                    End If
                Next verifyRow
            Finally
                ' Same release-in-Finally pattern as the other helpers; workSheet may still hold a
                ' sheet if an exception stopped processing partway through.
                ReleaseComObject(Of xlsApp.Range)(workRange)
                ReleaseComObject(Of xlsApp.Worksheet)(workSheet)
                ReleaseComObject(Of xlsApp.Sheets)(sheets)
                ReleaseComObject(Of xlsApp.Workbook)(workBook)
                ReleaseComObject(Of xlsApp.Workbooks)(workBooks)
                xls.DisplayAlerts = True
                ReleaseComObject(Of xlsApp.Application)(xls)
                System.GC.Collect()
                Application.DoEvents()
            End Try
            genponHeaderInfo = Nothing

            ' 取り込んだデータを申告書入力データへ反映する
            For Each tableName As String In TableCopies.Keys
                ' Multi-record tables are rebuilt. Existing rows whose key is not among the
                ' imported key values come first, followed by every row of the working table, with
                ' MeisaiID renumbered from 0. For example, existing keys A, A, B with key B
                ' imported keep the two A rows as IDs 0 and 1, and the working rows follow from 2.
                Dim destTable As DataTable = TableCopies(tableName)
                If FukusuFieldNames.Keys.Contains(tableName) Then
                    Dim Table As DataTable = destTable.Clone()
                    Dim sourceTable As DataTable = destData.CopyShinkokushoMeisaiTableCopy(tableName)
                    Dim NextMeisaiId As Integer = 0
                    Dim KeyField As String = FukusuFieldNames(tableName)
                    ' GetValues returns Nothing when no sheet of this table was accepted, giving
                    ' an empty list so that every existing row is retained. Keys repeated across
                    ' several sheets are reduced with Distinct.
                    Dim KeepValues As String() = FukusuMeisaiTableList.GetValues(tableName)
                    If KeepValues Is Nothing Then
                        KeepValues = New String() {}
                    Else
                        KeepValues = KeepValues.Distinct.ToArray
                    End If
                    ' 取り込んでいないキーの既存明細を残す
                    sourceTable.AsEnumerable.Where(Function(r) Not KeepValues.Contains(CStr(r(KeyField)))).ToList.ForEach(
                        Sub(r)
                            Dim copyRow As DataRow = Table.NewRow
                            copyRow.ItemArray = r.ItemArray
                            copyRow("MeisaiID") = NextMeisaiId
                            Table.Rows.Add(copyRow)
                            NextMeisaiId += 1
                        End Sub)
                    ' 取り込んだ明細を追加する
                    destTable.AsEnumerable.ToList.ForEach(
                        Sub(r)
                            Dim copyRow As DataRow = Table.NewRow
                            copyRow.ItemArray = r.ItemArray
                            copyRow("MeisaiID") = NextMeisaiId
                            Table.Rows.Add(copyRow)
                            NextMeisaiId += 1
                        End Sub)
                    Table.AcceptChanges()
                    destTable = Table
                    sourceTable = Nothing
                    Table = Nothing
                    destData.SetShinkokushoMeisaiTable(tableName, destTable)
                ElseIf TableRowCounts(tableName) <> ErrorRowCounts(tableName) Then
                    ' Other tables are written back only when at least one of their selected
                    ' sheets was accepted. For example, two selected sheets with two rejected
                    ' sheets leave the dataset's table untouched.
                    destData.SetShinkokushoMeisaiTable(tableName, destTable)
                End If
                destTable = Nothing
            Next
            FukusuMeisaiTableList = Nothing
            FukusuFieldNames = Nothing
            TableCopies = Nothing

            destData.ImportErrorData.Clear()
            ' Errors are copied sorted by SheetIndex. OrderBy is stable, so errors within one
            ' sheet keep the order in which they were found.
            errorCheckResult.AsEnumerable.OrderBy(Function(r) NullReplace.NInt(r("SheetIndex"))).ToList.ForEach(
                Sub(r) destData.ImportErrorData.ImportRow(r))
            ' True only when no error row at all was recorded, header errors included. Rows from
            ' accepted sheets are written back even when other sheets failed.
            result = If(0 < errorCheckResult.Rows.Count, False, True)
        Finally
            ' The dialog closes and calledForm is reactivated even when the import throws.
            CloseProgress(calledForm)
        End Try
        Return result
    End Function

#End Region

End Class
