' This partial form class moves a tax form page's office detail grid and two header editors into
' the shared ShinkokushoInputData, and fills that data back from other tables. GetData copies the
' editors and grid rows into the header row and the rebuilt detail table, numbering detail rows
' from 0. CalcBeppyo runs GetData(False), sends the whole input data to the calculation gateway,
' merges the result back, then calls SetData to redraw; CalcControl does only the gateway call and
' merge. InyoZeiritsu rebuilds the detail rows from the C06 (or C06Sono2) and C20Meisai tables
' through CreateMeisaiRow. SetFunctionButton switches the row-editing function keys as one group.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsB06x03fx01
    Inherits frmHtsTreePageBase

#Region "定数"

    ''' <summary>
    ''' シート上の列インデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SheetColumnIndex
        ''' <summary>
        ''' Members take the implicit values 0 to 7 in declaration order and are used directly as
        ''' sheet column numbers in Position and the sheet indexer, so inserting or reordering
        ''' members shifts which grid column each field is read from.
        ''' </summary>
        JigyoshoName
        Address
        Koban
        KimatsuJugyoshaSu
        ZeiritsuDofukenZei
        ZeiritsuShichosonZei
        KojoGendogakuDofukenZei
        KojoGendogakuShichosonZei
    End Enum

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' データソースからの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal isPageSelect As Boolean)

        ' Header values go into row 0 of the header table, so that row must already exist before
        ' GetData runs.
        Dim kojoGendogaku As HtsB06x03fx01Data.M_HtsB06x03fx01Row = _
            Me.ShinkokushoInputData.HtsB06x03fx01Data.M_HtsB06x03fx01(0)

        ' The cast selects the GetNValue overload for the numeric editor; the editor's IsOverWrite
        ' flag is stored next to the value in the matching Kbn column.
        kojoGendogaku.NHojinzeiKojoGendogaku = HtsCommon.GetNValue(CType(Me.txtHojinzeiKojoGendogaku, Framework.UI.JalnorexNumericEditor))
        kojoGendogaku.HojinzeiKojoGendogakuKbn = Me.txtHojinzeiKojoGendogaku.IsOverWrite

        kojoGendogaku.NTotalKimatsuJugyoshaSu = HtsCommon.GetNValue(CType(Me.txtTotalKimatsuJugyoshaSu, Framework.UI.JalnorexNumericEditor))
        kojoGendogaku.TotalKimatsuJugyoshaSuKbn = Me.txtTotalKimatsuJugyoshaSu.IsOverWrite

        ' アクティビティ解除
        Me.shtKojoGendogakuMeisaisho.KeyAction(CType(16, KeyAction))

        ' 控除限度額の法人税割額を取得
        Me.ShinkokushoInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.Clear()
        ' iRow walks sheet positions, while meisaiID counts only the rows actually added.
        Dim iRow As Integer
        ' Because meisaiID advances only on an add, IDs stay contiguous: with rows 0 and 2 filled,
        ' row 1 blank and isPageSelect True, the saved rows get IDs 0 and 1.
        Dim meisaiID As Integer = 0

        ' The detail table was cleared just above, so the table afterwards holds exactly what this
        ' loop adds.
        For iRow = 0 To Me.shtKojoGendogakuMeisaisho.MaxRows - 1

            ' With isPageSelect False every grid row is kept, blanks included, which is how
            ' CalcBeppyo sends the full grid length to the calculation.
            If isPageSelect = False OrElse Me.IsBlankRow(iRow) = False Then
                Dim kojoGendogakuMeisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = _
                    Me.ShinkokushoInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.NewM_HtsB06x03fx01MeisaiRow()

                ' Each detail row is keyed by the office ID and the client's internal ID from
                ' UserContext, plus the running meisaiID.
                kojoGendogakuMeisai.JimushoID = Me.UserContext.JimushoID
                kojoGendogakuMeisai.NaibuID = Me.UserContext.Komonsaki.NaibuID

                ' 明細ID
                kojoGendogakuMeisai.MeisaiID = meisaiID

                ' 事業所名
                kojoGendogakuMeisai.NJigyoshoName = HtsCommon.GetNValue(Me.shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.JigyoshoName, iRow))

                ' 所在地
                kojoGendogakuMeisai.NAddress = HtsCommon.GetNValue(Me.shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.Address, iRow))

                ' 期末時点の従業者（使用人）数
                kojoGendogakuMeisai.NKimatsuJugyoshaSu = HtsCommon.GetNValue(Me.shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.KimatsuJugyoshaSu, iRow))

                ' 当該区域内の事業所に係る道府県税の所得割の額の計算の基礎となる標準税率による税率
                kojoGendogakuMeisai.NZeiritsuDofukenZei = HtsCommon.GetNValue(Me.shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.ZeiritsuDofukenZei, iRow))

                ' 当該市町村内の事業所に係る市町村税の所得割の額の計算の基礎となる標準税率による税率
                kojoGendogakuMeisai.NZeiritsuShichosonZei = HtsCommon.GetNValue(Me.shtKojoGendogakuMeisaisho, New Position(SheetColumnIndex.ZeiritsuShichosonZei, iRow))

                ' The row is added only after all its fields are filled, so the table never holds
                ' a half-built row.
                Me.ShinkokushoInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.AddM_HtsB06x03fx01MeisaiRow(kojoGendogakuMeisai)
                meisaiID += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' 空表判定
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsBlankRow(ByVal rowIndex As Integer) As Boolean

        ' 空白入力チェック
        For Each columnIndex As SheetColumnIndex In New SheetColumnIndex() {SheetColumnIndex.JigyoshoName, _
                                                                            SheetColumnIndex.Address}

            ' Any text in the name or address column makes the row count as filled.
            If String.IsNullOrEmpty(Me.shtKojoGendogakuMeisaisho(columnIndex, rowIndex).Text) = False Then
                Return False
            End If
        Next

        ' ゼロ入力チェック
        For Each columnIndex As SheetColumnIndex In New SheetColumnIndex() {SheetColumnIndex.KimatsuJugyoshaSu, _
                                                                            SheetColumnIndex.ZeiritsuDofukenZei, _
                                                                            SheetColumnIndex.ZeiritsuShichosonZei}

            ' Numeric cells count as empty when NDec gives 0, so a row with no text, 0 employees
            ' and both rates 0 is treated as blank.
            If NullReplace.NDec(Me.shtKojoGendogakuMeisaisho(columnIndex, rowIndex).Value) <> 0D Then
                Return False
            End If

        Next

        ' Only reached when both text columns are empty and all three numeric columns are zero.
        Return True

    End Function

    ''' <summary>
    ''' ファンクションボタンの設定
    ''' </summary>
    ''' <param name="isEnabled">有効/無効</param>
    ''' <remarks></remarks>
    Private Sub SetFunctionButton(ByVal isEnabled As Boolean)

        ' ファンクションキー表示文字列を再設定
        If isEnabled = True Then
            ' The key captions are set only when enabling; disabling empties them so the keys show
            ' no label.
            Me.UclBaseFunction.F6KeyText = "行追加"
            Me.UclBaseFunction.F7KeyText = "行挿入"
            Me.UclBaseFunction.F8KeyText = "行削除"
            Me.UclBaseFunction.SF6KeyText = "明細前進"
            Me.UclBaseFunction.SF7KeyText = "明細後退"
        Else
            Me.UclBaseFunction.F6KeyText = String.Empty
            Me.UclBaseFunction.F7KeyText = String.Empty
            Me.UclBaseFunction.F8KeyText = String.Empty
            Me.UclBaseFunction.SF6KeyText = String.Empty
            Me.UclBaseFunction.SF7KeyText = String.Empty
        End If

        ' The enabled state of all five keys follows isEnabled, whichever caption branch ran.
        Me.UclBaseFunction.F6Enabled = isEnabled
        Me.UclBaseFunction.F7Enabled = isEnabled
        Me.UclBaseFunction.F8Enabled = isEnabled
        Me.UclBaseFunction.SF6Enabled = isEnabled
        Me.UclBaseFunction.SF7Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' 制御計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControl()

        ' 計算処理の呼び出し
        Using calcData As System.Data.DataSet = _
            New UI.ServiceGateway2025.HtsB06x03fx01CalcLogicGW().CalcControl(Me.UserContext, _
                                                              HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

            ' 計算結果をデータメンバに反映
            HtsCommon.SetCalcData(calcData, Me.ShinkokushoInputData)

        End Using
    End Sub

    ''' <summary>
    ''' 別表計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()

        ' データソースからの取得
        Me.GetData(False)

        ' 計算処理の呼び出し
        Using calcData As System.Data.DataSet = _
            New UI.ServiceGateway2025.HtsB06x03fx01CalcLogicGW().CalcBeppyo(Me.UserContext, _
                                                         HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

            ' 計算結果をデータメンバに反映
            HtsCommon.SetCalcData(calcData, Me.ShinkokushoInputData)

        End Using

        ' 画面デザインへの反映
        Me.SetData()

    End Sub

    ''' <summary>
    ''' 引用税率の取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InyoZeiritsu()

        ' rowIndex becomes the MeisaiID of each created row and runs on across all loops, so C20
        ' rows continue numbering after the C06 rows.
        Dim rowIndex As Integer = 0

        ' 画面データを初期化
        Me.ShinkokushoInputData.HtsB06x03fx01MeisaiData.Clear()


        ' DBデータの取得
        Dim O_HtsC06Rows() As Data.DataRow
        ' Only one of the C06 and C06Sono2 arrays is filled, chosen by JigyoYoshikiKbn.
        Dim O_HtsC06Sono2Rows() As Data.DataRow
        Dim O_HtsC20MeisaiRows() As Data.DataRow

        ' 申告書区分によって「法人税割額の計算の基礎となる税額」格納テーブル切り替え
        If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            O_HtsC06Rows = Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Select(String.Empty, "InyoShurui, TodofukenCode")

            For Each o_HtsC06Row As HtsC06Data.M_HtsC06Row In O_HtsC06Rows
                ' 東京都の外形標準課税以外
                If "13".Equals(o_HtsC06Row.TodofukenCode) Then

                    ' 事業所名
                    If String.IsNullOrEmpty(o_HtsC06Row.InyoJigyoshoName) = False Then
                        ' CreateMeisaiRow has already added the row to the table, so the
                        ' assignments below change the row inside the table.
                        Dim meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = CreateMeisaiRow(rowIndex)
                        rowIndex += 1
                        meisai.NJigyoshoName = o_HtsC06Row.NInyoJigyoshoName
                        ' 住所
                        meisai.NAddress = o_HtsC06Row.NInyoAddress
                        ' 従業者数
                        meisai.NKimatsuJugyoshaSu = o_HtsC06Row.NInyoJugyoshaTotal
                        ' 道府県民税の法人税割の税率
                        meisai.NZeiritsuDofukenZei = o_HtsC06Row.NTokyoSpecialKazeiRitsu
                    End If

                    ' 事業所名
                    If String.IsNullOrEmpty(o_HtsC06Row.InyoTokyoShichosonJigyoshoName) = False Then
                        ' Second row from the same source record, numbered right after the first.
                        ' For example, a "13" row with both names followed by one other row gives
                        ' IDs 0, 1 and 2.
                        Dim meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = CreateMeisaiRow(rowIndex)
                        rowIndex += 1
                        meisai.NJigyoshoName = o_HtsC06Row.NInyoTokyoShichosonJigyoshoName
                        ' 住所
                        meisai.NAddress = o_HtsC06Row.NInyoTokyoShichosonAddress
                        ' 従業者数
                        meisai.NKimatsuJugyoshaSu = o_HtsC06Row.NInyoTokyoShichosonJugyoshaTotal
                        ' 道府県民税の法人税割の税率
                        meisai.NZeiritsuDofukenZei = o_HtsC06Row.NTokyoshichosonlKazeiRitsu
                    End If
                Else

                    ' 事業所名
                    If String.IsNullOrEmpty(o_HtsC06Row.InyoJigyoshoName) = False Then

                        ' Only NZeiritsuDofukenZei is set for prefecture-sourced rows; the
                        ' municipal rate column stays unassigned.
                        Dim meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = CreateMeisaiRow(rowIndex)
                        rowIndex += 1
                        meisai.NJigyoshoName = o_HtsC06Row.NInyoJigyoshoName
                        ' 住所
                        meisai.NAddress = o_HtsC06Row.NInyoAddress
                        ' 従業者数
                        meisai.NKimatsuJugyoshaSu = o_HtsC06Row.NInyoJugyoshaTotal
                        ' 道府県民税の法人税割の税率
                        meisai.NZeiritsuDofukenZei = o_HtsC06Row.NHojinZeiwariRitsu
                    End If
                End If
            Next


        Else
            ' Same construction as the branch above, run against C06Sono2 when JigyoYoshikiKbn is
            ' not "0".
            O_HtsC06Sono2Rows = Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Select(String.Empty, "InyoShurui, TodofukenCode")

            ' Each "13" row can again give two detail rows, and other rows at most one.
            For Each o_HtsC06Row As HtsC06Sono2Data.M_HtsC06Sono2Row In O_HtsC06Sono2Rows
                ' 東京都の外形標準課税以外
                If "13".Equals(o_HtsC06Row.TodofukenCode) Then

                    ' 事業所名
                    If String.IsNullOrEmpty(o_HtsC06Row.InyoJigyoshoName) = False Then
                        ' Row added and numbered before its fields are filled, as in the other
                        ' branch.
                        Dim meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = CreateMeisaiRow(rowIndex)
                        rowIndex += 1
                        meisai.NJigyoshoName = o_HtsC06Row.NInyoJigyoshoName
                        ' 住所
                        meisai.NAddress = o_HtsC06Row.NInyoAddress
                        ' 従業者数
                        meisai.NKimatsuJugyoshaSu = o_HtsC06Row.NInyoJugyoshaTotal
                        ' 道府県民税の法人税割の税率
                        meisai.NZeiritsuDofukenZei = o_HtsC06Row.NTokyoSpecialKazeiRitsu
                    End If

                    ' 事業所名
                    If String.IsNullOrEmpty(o_HtsC06Row.InyoTokyoShichosonJigyoshoName) = False Then
                        ' Second row for the same "13" record takes the next ID.
                        Dim meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = CreateMeisaiRow(rowIndex)
                        rowIndex += 1
                        meisai.NJigyoshoName = o_HtsC06Row.NInyoTokyoShichosonJigyoshoName
                        ' 住所
                        meisai.NAddress = o_HtsC06Row.NInyoTokyoShichosonAddress
                        ' 従業者数
                        meisai.NKimatsuJugyoshaSu = o_HtsC06Row.NInyoTokyoShichosonJugyoshaTotal
                        ' 道府県民税の法人税割の税率
                        meisai.NZeiritsuDofukenZei = o_HtsC06Row.NTokyoshichosonlKazeiRitsu
                    End If
                Else

                    ' 事業所名
                    If String.IsNullOrEmpty(o_HtsC06Row.InyoJigyoshoName) = False Then

                        ' Prefecture rate is taken from NHojinZeiwariRitsu for rows that are not
                        ' "13".
                        Dim meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = CreateMeisaiRow(rowIndex)
                        rowIndex += 1
                        meisai.NJigyoshoName = o_HtsC06Row.NInyoJigyoshoName
                        ' 住所
                        meisai.NAddress = o_HtsC06Row.NInyoAddress
                        ' 従業者数
                        meisai.NKimatsuJugyoshaSu = o_HtsC06Row.NInyoJugyoshaTotal
                        ' 道府県民税の法人税割の税率
                        meisai.NZeiritsuDofukenZei = o_HtsC06Row.NHojinZeiwariRitsu
                    End If
                End If
            Next

        End If

        ' Municipal rows are sorted by InyoShurui then ShikuchosonCode and are appended after all
        ' prefecture rows.
        O_HtsC20MeisaiRows = Me.ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Select(String.Empty, "InyoShurui, ShikuchosonCode")

        ' Every detail row built here carries only the municipal rate, the reverse of the C06
        ' rows.
        For Each o_HtsC20MeisaiRow As HtsC20MeisaiData.M_HtsC20MeisaiRow In O_HtsC20MeisaiRows

            ' Rows with no office name are skipped and use no ID.
            If String.IsNullOrEmpty(o_HtsC20MeisaiRow.InyoJigyoshoName) = False Then
                ' rowIndex continues from the prefecture loops, so after three C06-derived rows
                ' the first C20 row gets ID 3.
                Dim meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = CreateMeisaiRow(rowIndex)
                rowIndex += 1

                ' 事業所名
                meisai.NJigyoshoName = o_HtsC20MeisaiRow.NInyoJigyoshoName
                ' 住所
                meisai.NAddress = o_HtsC20MeisaiRow.NInyoAddress
                ' 従業者数
                meisai.NKimatsuJugyoshaSu = o_HtsC20MeisaiRow.NInyoJugyoshaTotal

                ' 市町村民税の法人税割の税率
                If "0".Equals(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn) _
                           OrElse "2".Equals(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn) Then
                    ' A ShichosonBunkatukbn of "0" or "2" takes the single standard rate.
                    meisai.NZeiritsuShichosonZei = o_HtsC20MeisaiRow.NKazeiStandardHojinZeiritsu
                ElseIf "1".Equals(Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn) Then
                    ' "1" takes the Multi rate column; any other value leaves the municipal rate
                    ' unassigned.
                    meisai.NZeiritsuShichosonZei = o_HtsC20MeisaiRow.NKazeiStandardHojinZeiritsuMulti
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' B06x03(2)①情報行の作成
    ''' </summary>
    ''' <param name="meisaiID">明細ID</param>
    ''' <returns>情報行</returns>
    ''' <remarks></remarks>
    Private Function CreateMeisaiRow(ByVal meisaiID As Integer) As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow
        ' The new row is created from the detail table so it has that table's columns.
        Dim meisai As HtsB06x03fx01MeisaiData.M_HtsB06x03fx01MeisaiRow = Me.ShinkokushoInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.NewM_HtsB06x03fx01MeisaiRow()
        ' Key columns are filled here so callers only need to set the content fields.
        meisai.JimushoID = Me.UserContext.JimushoID
        meisai.NaibuID = Me.UserContext.Komonsaki.NaibuID
        ' The caller supplies the ID, so uniqueness depends on the caller's counter.
        meisai.MeisaiID = meisaiID
        ' The row is added to the table before it is returned, so the caller edits a row that is
        ' already stored.
        Me.ShinkokushoInputData.HtsB06x03fx01MeisaiData.M_HtsB06x03fx01Meisai.AddM_HtsB06x03fx01MeisaiRow(meisai)
        Return meisai
    End Function

#End Region

End Class
