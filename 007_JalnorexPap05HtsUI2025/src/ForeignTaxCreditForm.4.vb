Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

#Region "プロトタイプ宣言 ー 定数定義"

#End Region ' プロトタイプ宣言 ー 定数定義

#Region "プロトタイプ宣言 ー 変数定義"

#End Region ' プロトタイプ宣言 ー 変数定義

#Region "プロトタイプ宣言 ー コントロール変数定義"

#End Region ' プロトタイプ宣言 ー コントロール変数定義

#Region "プロトタイプ宣言 ー シートの列挙定義"

    ''' <summary>
    ''' Column indexes of shtMeisai. LabelJyugyoinSu (2) holds fixed label text, so ClearMeisaiSheet
    ''' leaves it alone and SetMeisaiSheetMaxRowCount copies it into added rows as values.
    ''' </summary>
    Private Enum MeisaiSheetColumnIndex
        Name = 0
        Address = 1
        LabelJyugyoinSu = 2
        JyugyoinSu = 3
        KojoSubekiForeignZei = 4
        HojinzeiWarigaku = 5
        KojoForeignZei = 6
    End Enum

#End Region ' プロトタイプ宣言 ー シートの列挙定義

#Region "プロトタイプ宣言 ー データ表示関連"

    ''' <summary>データ表示</summary>
    Private Sub ShowData()
        Try
            ' Raised for the whole fill because SaveData returns early while it is set, so
            ' half-loaded control values are not written back. The Finally block lowers it even if
            ' a lookup throws.
            IsSettingData = True

            '整理番号
            If C07x02Data(0).SeireiDofukenTekiyoUmu Then
                optSeireiDofukenTekiyoUmuAri.Checked = True
            Else
                optSeireiDofukenTekiyoUmuNashi.Checked = True
            End If

            If C07x02Data(0).SeireiShichosonTekiyoUmu Then
                optSeireiShichosonTekiyoUmuAri.Checked = True
            Else
                optSeireiShichosonTekiyoUmuNashi.Checked = True
            End If


            '残りのコントロール表示
            ShowDataToNumericEditor(m_numericEditors, C07x02Data(0))
            ' Besides each value, restores each result editor's IsOverWrite state from the
            ' matching "Kbn" column.
            ShowDataToResultNumericEditor(m_resultNumericEditors, C07x02Data(0))

            ' 明細(1)シート表示
            ShowMeisaiData(C07x02Sono2MeisaiData)

            SetNValue(txtSpecialName, CreateMeisaiDisplayMeisho(C07x02Data(0).SpecialName, NullReplace.NInt(C07x02Data(0).SpecialNameKasho)))

            SetNValue(txtSpecialAddress, C07x02Data(0).SpecialAddress)

            Dim MeisaiWork As String
            Dim i As Integer

            Dim meisaiGetRow As DataRow = Nothing
            Dim meisai1GetRow As DataRow = Nothing

            MeisaiWork = String.Empty

            '全ての明細をもつ捕捉明細から取得していく
            For i = 0 To 5
                ' Rows 0 to 5 are looked up by MeisaiID for the current office and client, and
                ' each i maps to controls with suffix i + 1, e.g. i = 0 fills txtJigyoNendoFrom1
                ' and txtJigyoNendoTo1. Controls.Find searches nested containers because its
                ' second argument is True, and the first match is cast.
                meisaiGetRow = B06x03MeisaiData.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, i)
                SetNValue(CType(Me.Controls.Find(String.Format("txt{0}{1}", "JigyoNendoFrom", i + 1), True)(0), JalnorexDateTimeEditor3), meisaiGetRow("JigyoNendoFrom"))
                SetNValue(CType(Me.Controls.Find(String.Format("txt{0}{1}", "JigyoNendoTo", i + 1), True)(0), JalnorexDateTimeEditor3), meisaiGetRow("JigyoNendoTo"))


                meisai1GetRow = C07x02MeisaiData.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, i)

                ' Column name and control name share the same text, e.g. with i = 2 the column
                ' "DofukenTokiKojogaku" is shown in txtDofukenTokiKojogaku3.
                For Each mei1Col As String In {"Dofuken", "Shichoson"}

                    MeisaiWork = String.Format("{0}{1}", mei1Col, "KojoMisaiGaikokuzei")
                    SetNValue(CType(Me.Controls.Find(String.Format("txt{0}{1}", MeisaiWork, i + 1), True)(0), JalnorexNumericEditor), meisai1GetRow(MeisaiWork))

                    MeisaiWork = String.Format("{0}{1}", mei1Col, "TokiKojogaku")
                    SetNValue(CType(Me.Controls.Find(String.Format("txt{0}{1}", MeisaiWork, i + 1), True)(0), JalnorexNumericEditor), meisai1GetRow(MeisaiWork))

                    '明細(1)の行が2行目以降の場合、「前期繰越額(No.3欄)」を出力する
                    If 2 <= i + 1 Then
                        ' Only detail rows 2 to 6 (i of 1 or more) have a YokukiKurikoshigaku
                        ' editor, so the first row skips it.
                        MeisaiWork = String.Format("{0}{1}", mei1Col, "YokukiKurikoshigaku")
                        SetNValue(CType(Me.Controls.Find(String.Format("txt{0}{1}", MeisaiWork, i + 1), True)(0), JalnorexNumericEditor), meisai1GetRow(MeisaiWork))
                    End If

                Next

            Next

        Finally
            IsSettingData = False
        End Try
    End Sub

    ''' <summary>データを結果数値項目に表示する</summary>
    ''' <param name="targetControls">表示するコントロール</param>
    ''' <param name="sourceDataRow">表示するデータ行</param>
    ''' <remarks>
    ''' データテーブルのカラム名と一致する名前のコントロールに
    ''' データテーブルのデータを表示する
    ''' </remarks>
    Protected Sub ShowDataToResultNumericEditor(ByVal targetControls() As JalnorexResultNumericEditor _
                                                 , ByVal sourceDataRow As DataRow)

        Dim columnName As String = String.Empty

        For Each col In targetControls
            ' The column is the control name with "txt" removed, e.g. a control txtAbc reads
            ' column Abc and takes its override flag from AbcKbn.
            columnName = col.Name.Replace("txt", String.Empty)
            SetNValue(col, sourceDataRow(columnName))
            col.IsOverWrite = NullReplace.NBool(sourceDataRow(columnName & "Kbn"))
        Next

    End Sub

    ''' <summary>データを数値項目に表示する</summary>
    ''' <param name="targetControls">表示するコントロール</param>
    ''' <param name="sourceDataRow">表示するデータ行</param>
    ''' <remarks>
    ''' データテーブルのカラム名と一致する名前のコントロールに
    ''' データテーブルのデータを表示する
    ''' </remarks>
    Protected Sub ShowDataToNumericEditor(ByVal targetControls() As JalnorexNumericEditor, ByVal sourceDataRow As DataRow)
        For Each col In targetControls
            ' Same name-to-column mapping as the result editors, but without an override flag.
            SetNValue(col, sourceDataRow(col.Name.Replace("txt", String.Empty)))
        Next
    End Sub

    ''' <summary>
    ''' デーモノを表にデータ設定する
    ''' </summary>
    ''' <param name="sourceMeisaiTable"></param>
    Private Sub ShowMeisaiData(ByVal sourceMeisaiTable As DataTable)

        With shtMeisai

            Try
                ' Redraw is suspended during the bulk update and restored in Finally. EndEdit
                ' commits any cell still being edited before the sheet is cleared and refilled.
                .Redraw = False
                .KeyAction(KeyAction.EndEdit)

                ' シートのクリア
                ClearMeisaiSheet()

                ' An empty table leaves the sheet cleared, with no rows filled.
                Dim rowCount As Integer = sourceMeisaiTable.Rows.Count
                If 0 < rowCount Then
                    Dim meisaiRowCount As Integer
                    Dim decimalCell As NumberEditor
                    Dim decimalPosition As Position
                    Dim sourceRow As DataRow = Nothing
                    Dim dofukenShichosonIndex As Integer = 0
                    meisaiRowCount = 0

                    ' rowIndex walks the first row of each pair. With 3 records it takes 0, 2 and
                    ' 4, while meisaiRowCount takes 0, 1 and 2 to pick the source row. Name and
                    ' address go only on the first row of each pair.
                    For rowIndex As Integer = 0 To rowCount * 2 - 2 Step 2
                        sourceRow = sourceMeisaiTable.Rows(meisaiRowCount)

                        '明細名称
                        SetNValue(shtMeisai, New Position(MeisaiSheetColumnIndex.Name, rowIndex), CreateMeisaiDisplayMeisho(NullReplace.NStr(sourceRow("Name")), NullReplace.NInt(sourceRow("NameKasho"))))
                        '明細所在地
                        SetNValue(shtMeisai, New Position(MeisaiSheetColumnIndex.Address, rowIndex), sourceRow("Address"))

                        Dim meisaiColName As String
                        For Each meisaiColName In {"Todofuken", "Shichoson"}
                            '明細授業員数(1)/道府県分の各種課税標準に関する事項
                            SetNValue(shtMeisai, New Position(MeisaiSheetColumnIndex.JyugyoinSu, rowIndex + dofukenShichosonIndex), sourceRow(meisaiColName & "JugyoshaSu"))
                            '明細控除対象外国税額(1)/道府県分の各種控除税額に関する事項
                            SetNValue(shtMeisai, New Position(MeisaiSheetColumnIndex.KojoSubekiForeignZei, rowIndex + dofukenShichosonIndex), sourceRow(meisaiColName & "KojoSubekiForeignZei"))

                            '出力確認用
                            decimalPosition = New Position(MeisaiSheetColumnIndex.HojinzeiWarigaku, rowIndex + dofukenShichosonIndex)
                            If "13".Equals(NullReplace.NStr(sourceRow("TodofukenCode"))) Then
                                If m_IsMeisaiFirstSetFlg = False Then
                                    'スプレッドに結果用の書式を設定
                                    shtMeisai.Controller.SetResultCell(decimalPosition, True)

                                    shtMeisai(decimalPosition.Column, decimalPosition.Row).CanActivate = True
                                    ' The cell's editor is fetched, given a grouped whole-number
                                    ' format for both display and editing, and assigned back to
                                    ' the cell.
                                    decimalCell = CType(shtMeisai(decimalPosition.Column, decimalPosition.Row).Editor, NumberEditor)
                                    decimalCell.DisplayFormat = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                                    decimalCell.Format = New NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                                    shtMeisai(decimalPosition.Column, decimalPosition.Row).Editor = decimalCell
                                    ' Both rows of the pair are recorded here, but SaveData tests
                                    ' only the first row of each pair.
                                    m_MeisaiTokyoRowList.Add(decimalPosition.Row)
                                End If
                                'M_HtsC07x02Sono2Meisaiの内容でセルを書き込み禁止に
                                shtMeisai.Controller.SetCellWriteOnly(decimalPosition, NullReplace.NBool(sourceRow(meisaiColName & "HojinzeiWarigakuKbn")))
                            End If
                            '明細法人税割額(1)/道府県分の各種控除税額に関する事項
                            SetNValue(shtMeisai, New Position(MeisaiSheetColumnIndex.HojinzeiWarigaku, rowIndex + dofukenShichosonIndex), sourceRow(meisaiColName & "HojinzeiWarigaku"))
                            '明細控除対象外国税額(1)/道府県分の各種控除税額に関する事項
                            SetNValue(shtMeisai, New Position(MeisaiSheetColumnIndex.KojoForeignZei, rowIndex + dofukenShichosonIndex), sourceRow(meisaiColName & "KojoForeignZei"))

                            dofukenShichosonIndex += 1
                        Next

                        meisaiRowCount += 1
                        dofukenShichosonIndex = 0
                        sourceRow = Nothing

                    Next
                End If
                .KeyAction(KeyAction.EndEdit)
            Finally
                .Redraw = True
                ' The flag is set even when the table was empty or an exception occurred, so the
                ' first-time formatting is attempted only once.
                If m_IsMeisaiFirstSetFlg = False Then
                    m_IsMeisaiFirstSetFlg = True
                End If
            End Try

        End With

    End Sub

    ''' <summary>
    ''' 名称表示用の文字列生成を行う
    ''' </summary>
    Private Function CreateMeisaiDisplayMeisho(ByVal name As String, ByVal kasho As Integer) As String

        Dim rtnValue As String = String.Empty

        If 0 < kasho Then
            rtnValue = String.Format("{0}　外{1,2}箇所", name, kasho)
        Else
            rtnValue = name
        End If

        Return rtnValue

    End Function

    ''' <summary>
    ''' シートの表示クリアを行う
    ''' </summary>
    Private Sub ClearMeisaiSheet()

        ' 名称/所在地
        shtMeisai.Clear(New Range(MeisaiSheetColumnIndex.Name, 0, MeisaiSheetColumnIndex.Address, shtMeisai.MaxRows - 1), DataTransferMode.Value)

        ' 法人名の「○」を除く内容をクリア
        shtMeisai.Clear(New Range(MeisaiSheetColumnIndex.JyugyoinSu, 0, MeisaiSheetColumnIndex.KojoForeignZei, shtMeisai.MaxRows - 1), DataTransferMode.Value)

    End Sub

    ''' <summary>
    ''' シートの最大行数を設定
    ''' </summary>
    ''' <param name="dataCount">明細データの件数</param>
    Private Sub SetMeisaiSheetMaxRowCount(ByVal dataCount As Integer)
        ' 明細データの行数を算出(明細行は2行あたり1明細としているため、倍の数を算出する)
        Dim meisaiDataCount As Integer = dataCount * 2
        ' 表示シートの行数設定
        'データがない場合も考慮した最低表示行数を下回る場合は、最低表示行数を設定する
        shtMeisai.MaxRows = If(dataCount <= MinimumDisplaySheetRowCount, MinimumDisplaySheetRowCount * 2, meisaiDataCount)

        ' 最低表示行数よりデータ数が多かった場合に、シートに必要な行を追加
        If (MinimumDisplaySheetRowCount * 2) < shtMeisai.MaxRows Then

            ' If MinimumDisplaySheetRowCount were 5 and dataCount 7, MaxRows would be 14 and this
            ' loop would add pairs at rows 10 and 12. Rows 0 and 1 act as a template: their
            ' formulas and formats are copied first, then column 2's label values from each of the
            ' two rows, then the row heights.
            For rowIndex As Integer = (MinimumDisplaySheetRowCount * 2) To (shtMeisai.MaxRows - 2) Step 2
                ' 行の数式やフォーマット、罫線をコピーするため、
                ' 表示シートの1～2行目を一旦コピーし、値を削除してから行追加する
                shtMeisai.Copy(New Range(0, 0, shtMeisai.MaxColumns - 1, 1), New Position(0, rowIndex), DataTransferMode.Formula)
                '法人(1)事業年度
                shtMeisai.Copy(New Range(2, 0, 2, 0), New Position(2, rowIndex), DataTransferMode.Value)
                '法人(2)事業年度
                shtMeisai.Copy(New Range(2, 1, 2, 1), New Position(2, rowIndex + 1), DataTransferMode.Value)
                'シートRowSizeコピー
                shtMeisai.Rows(rowIndex).Height = shtMeisai.Rows(0).Height
                shtMeisai.Rows(rowIndex + 1).Height = shtMeisai.Rows(1).Height
            Next

            ' 行追加を行ったセルをロック
            For rowIndex As Integer = (MinimumDisplaySheetRowCount * 2) To (shtMeisai.MaxRows - 1)
                ' Column 0 of each added row is made read-only and unfocusable. InitCell
                ' afterwards applies the locked state to the display.
                Dim textEditor As TextEditor = CType(shtMeisai(0, rowIndex).Editor, TextEditor)
                textEditor.ReadOnly = True
                shtMeisai(0, rowIndex).CanActivate = False
            Next

            ' ロックしたセルの状態を更新
            shtMeisai.Controller.InitCell()

        End If

    End Sub

#End Region ' プロトタイプ宣言 ー データ表示関連

#Region "プロトタイプ宣言 ー データ保存関連"

    ''' <summary>データ保存(メインテーブルへの保存内容を設定)</summary>
    Private Sub SaveData()
        ' Returns while ShowData is filling controls, so change events raised by that fill do not
        ' overwrite the data.
        If IsSettingData Then Return


        '整理番号

        C07x02Data(0).SeireiDofukenTekiyoUmu = CBool(If(optSeireiDofukenTekiyoUmuAri.Checked, 1, 0))
        ' The checked state of each Ari button is stored, through 1 or 0, as True or False.
        C07x02Data(0).SeireiShichosonTekiyoUmu = CBool(If(optSeireiShichosonTekiyoUmuAri.Checked, 1, 0))

        ' Result editors write both their value and their override flag (column plus "Kbn").
        ' AcceptChanges then marks the row unchanged.
        GetDataFromResultNumericEditor(m_resultNumericEditors, C07x02Data(0))
        C07x02Data.AcceptChanges()

        ' 明細データをデータセットに設定
        ' 明細データの1つ目を最初にセット
        Dim MeisaiWork As String

        Dim i As Integer
        Dim meisaiGetRow As DataRow = Nothing
        Dim meisai1GetRow As DataRow = Nothing
        Dim meisai2GetRow As DataRow = Nothing
        Dim meisai2RowIndex As Integer

        meisai2RowIndex = 0
        'formから入力を受け付ける可変表データ取得以外は全て、捕捉明細から情報を取得していく
        MeisaiWork = String.Empty
        ' Writes back to the same six MeisaiID rows that ShowData filled, but only the dates and
        ' the two KojoMisaiGaikokuzei amounts. The other detail editors are not read back by this
        ' method.
        For i = 0 To 5
            meisaiGetRow = B06x03MeisaiData.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, i)
            meisaiGetRow("JigyoNendoFrom") = GetNValue(CType(Me.Controls.Find(String.Format("txt{0}{1}", "JigyoNendoFrom", i + 1), True)(0), JalnorexDateTimeEditor3))
            meisaiGetRow("JigyoNendoTo") = GetNValue(CType(Me.Controls.Find(String.Format("txt{0}{1}", "JigyoNendoTo", i + 1), True)(0), JalnorexDateTimeEditor3))

            meisai1GetRow = C07x02MeisaiData.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, i)
            For Each mei1Col As String In {"Dofuken", "Shichoson"}

                MeisaiWork = String.Format("{0}{1}", mei1Col, "KojoMisaiGaikokuzei")
                meisai1GetRow(MeisaiWork) = GetNValue(CType(Me.Controls.Find(String.Format("txt{0}{1}", MeisaiWork, i + 1), True)(0), JalnorexNumericEditor))

            Next

        Next

        Dim colIndex As Integer
        ' colIndex is a sheet row index over the first row of each pair, e.g. 0, 2 and 4 for three
        ' records. meisai2RowIndex counts 0, 1 and 2 and is used as the MeisaiID. It advances for
        ' every pair, so pairs without a registered cell keep the count aligned.
        For colIndex = 0 To C07x02Sono2MeisaiData.Rows.Count * 2 - 2 Step 2
            If m_MeisaiTokyoRowList.Contains(colIndex) = True Then
                meisai2GetRow = C07x02Sono2MeisaiData.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, meisai2RowIndex)
                meisai2GetRow("TodofukenHojinzeiWarigaku") = GetNValue(shtMeisai, New Position(MeisaiSheetColumnIndex.HojinzeiWarigaku, colIndex))
                ' The cell's write-only state is saved as the Kbn flag, which ShowMeisaiData turns
                ' back into that state on the next display.
                meisai2GetRow("TodofukenHojinzeiWarigakuKbn") = CType(shtMeisai.Controller.IsCellWriteOnly(New Position(MeisaiSheetColumnIndex.HojinzeiWarigaku, colIndex)), Boolean)
                meisai2GetRow("ShichosonHojinzeiWarigaku") = GetNValue(shtMeisai, New Position(MeisaiSheetColumnIndex.HojinzeiWarigaku, colIndex + 1))
                meisai2GetRow("ShichosonHojinzeiWarigakuKbn") = CType(shtMeisai.Controller.IsCellWriteOnly(New Position(MeisaiSheetColumnIndex.HojinzeiWarigaku, colIndex + 1)), Boolean)
            End If
            meisai2RowIndex += 1
        Next
        ' Accepting changes on all three tables marks their rows unchanged after the copy.
        B06x03MeisaiData.AcceptChanges()
        C07x02MeisaiData.AcceptChanges()
        C07x02Sono2MeisaiData.AcceptChanges()
    End Sub

    ''' <summary>
    ''' フォームのコントロールからデータテーブルへデータを転記する
    ''' </summary>
    ''' <param name="sourceControls">参照するコントロール</param>
    ''' <param name="targetDataRow">転記するデータ行</param>
    ''' <remarks>
    ''' コントロールの属性名と一致するカラムに
    ''' コントロールの値を設定する
    ''' </remarks>
    Protected Sub GetDataFromResultNumericEditor(ByVal sourceControls() As JalnorexResultNumericEditor _
                                                      , ByVal targetDataRow As DataRow)

        Dim columnName As String = String.Empty
        For Each col In sourceControls
            ' Mirror of ShowDataToResultNumericEditor: it derives the column the same way and
            ' writes both the value and the override flag.
            columnName = col.Name.Replace("txt", String.Empty)
            targetDataRow(columnName) = GetNValue(col)
            targetDataRow(columnName & "Kbn") = col.IsOverWrite
        Next

    End Sub

    ''' <summary>
    ''' フォームのコントロールからデータテーブルへデータを転記する
    ''' </summary>
    ''' <param name="sourceControls">参照するコントロール</param>
    ''' <param name="targetDataRow">転記するデータ行</param>
    ''' <remarks>
    ''' コントロールの属性名と一致するカラムに
    ''' コントロールの値を設定する
    ''' </remarks>
    Protected Sub GetDataFromNumericEditor(ByVal sourceControls() As JalnorexNumericEditor _
                                                      , ByVal targetDataRow As DataRow)

        For Each col In sourceControls
            ' Inverse of ShowDataToNumericEditor, using the same mapping from control name to
            ' column.
            targetDataRow(col.Name.Replace("txt", String.Empty)) = GetNValue(col)
        Next

    End Sub


#End Region ' プロトタイプ宣言 ー データ保存関連

#Region "プロトタイプ宣言 ー イベント処理ー画面間連携"

    ''' <summary>算出</summary>
    Private Sub CalcControl()
        ' The input data is converted to a DataSet for the gateway, the returned set is merged by
        ' SetCalcData, and Using disposes it afterward.
        Using controlDataSet As DataSet = New HtsC07x02CalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            SetCalcData(controlDataSet, ShinkokushoInputData)
        End Using
    End Sub

    ''' <summary>別表算出</summary>
    Private Sub CalcBeppyo()
        ' The order matters. SaveData first pushes the form's edits into the data so the
        ' calculation sees them, and ShowData afterwards redisplays the calculated values. Without
        ' SaveData the calculation would run on stale values.
        SaveData()
        Using beppyoDataSet As DataSet = New HtsC07x02CalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            SetCalcData(beppyoDataSet, ShinkokushoInputData)
        End Using
        ShowData()
    End Sub


#End Region

#Region "プロトタイプ宣言 ー イベント処理ー画面内連携(レイアウト初期化以外)"

#End Region ' プロトタイプ宣言 ー イベント処理ー画面内連携(レイアウト初期化以外)

End Class
