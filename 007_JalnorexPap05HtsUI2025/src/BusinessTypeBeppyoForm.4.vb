' Moves one header row and two ten-slot detail tables of the application input data to and from
' the page's controls, filtered by the business type picked in a combo box. On load,
' SetCboJigyoYoshikiKbn picks that type and stores its combo index in
' _currentBusinessType.editRow, which every later Select filter uses as the JigyoYoshikiKbn key.
' When the page is selected, PageAfterSelect recalculates totals and calls SetData to fill the
' controls. When the page is left, PageBeforeSelect runs PageCheck and then PageSave, which calls
' GetData to copy the controls back into rows before the supplementary calculation. The
' IsSettingData flag stops GetData from reading controls while SetData is still filling them, and
' Validated handlers on the amount editors rerun the supplementary calculation after an edit.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

#Region " フォームで使用するプロパティ "
    ''' <summary>申請書入力データクラス</summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            ' CType throws if HtsData holds some other type, so every method here that reads the
            ' input data depends on the page being bound to an HtsShinkokushoInputData.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property
#End Region

#Region " Private メンバー・作成したプロパティー "
    ''' <summary>
    ''' Each slot accessor builds a control name from a fixed prefix and the 1-based slot index i,
    ''' then looks it up under pnlTitleBase; for example, i = 3 looks for "txtHakenmotoName3". The
    ''' callers pass 1 to 10, so a slot works only if a control with that exact suffix exists.
    ''' </summary>
    Private ReadOnly Property txtHakenmotoName(ByVal i As Integer) As JalnorexMultiLineTextBox
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakenmotoName" + i.ToString), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtHakenmotoAddress(ByVal i As Integer) As JalnorexMultiLineTextBox
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakenmotoAddress" + i.ToString), JalnorexMultiLineTextBox)
        End Get
    End Property
    ''' <summary>
    ''' Amount and count columns use numeric editors, while name, address and note columns use
    ''' multi-line text boxes; the cast in each accessor must match the control's real type.
    ''' </summary>
    Private ReadOnly Property txtHakenmotoShiharaiGaku(ByVal i As Integer) As JalnorexNumericEditor
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakenmotoShiharaiGaku" + i.ToString), JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtHakenmotoRodoNin(ByVal i As Integer) As JalnorexNumericEditor
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakenmotoRodoNin" + i.ToString), JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtHakenmotoRodoTime(ByVal i As Integer) As JalnorexNumericEditor
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakenmotoRodoTime" + i.ToString), JalnorexNumericEditor)
        End Get
    End Property
    ''' <summary>
    ''' The trailing underscore is part of the control name, so slot 2 resolves to
    ''' "txtHakenmotoBiko2_2".
    ''' </summary>
    Private ReadOnly Property txtHakenmotoBiko2_(ByVal i As Integer) As JalnorexMultiLineTextBox
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakenmotoBiko2_" + i.ToString), JalnorexMultiLineTextBox)
        End Get
    End Property
    ''' <summary>
    ''' The Hakensaki accessors and txtBiko serve the second detail list and mirror the Hakenmoto
    ''' set above, with one more amount column.
    ''' </summary>
    Private ReadOnly Property txtHakensakiName(ByVal i As Integer) As JalnorexMultiLineTextBox
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakensakiName" + i.ToString), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtHakensakiAddress(ByVal i As Integer) As JalnorexMultiLineTextBox
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakensakiAddress" + i.ToString), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtHakensakiRodoHoshuKyuyoGaku(ByVal i As Integer) As JalnorexNumericEditor
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakensakiRodoHoshuKyuyoGaku" + i.ToString), JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtHakensakiShiharaiGaku(ByVal i As Integer) As JalnorexNumericEditor
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakensakiShiharaiGaku" + i.ToString), JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtHakensakiRodoNin(ByVal i As Integer) As JalnorexNumericEditor
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakensakiRodoNin" + i.ToString), JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtHakensakiRodoTime(ByVal i As Integer) As JalnorexNumericEditor
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtHakensakiRodoTime" + i.ToString), JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtBiko(ByVal i As Integer) As JalnorexMultiLineTextBox
        Get
            Return CType(UIUtil.FindControl(pnlTitleBase, "txtBiko" + i.ToString), JalnorexMultiLineTextBox)
        End Get
    End Property
#End Region

#Region " TreePageBase内のメソッドスタブをオーバーライドする "

    '--------------------------------------------------------------------------------
    ''' <include path="doc/doc2.xml" file="frmHtsTreePageBase/PageAfterSelect/*" />
    '--------------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()
        ' Any exception raised during recalculation or display is caught below and shown as a
        ' message box, so the page change itself is not aborted by an error.
        Try
            '事業ページが変わるため、SaveDataを呼ぶ前に制御用の変数を入れておく
            isPageAfterSelect = True

            ' The count test looks at the whole header table, not only at the current business
            ' type, so the recalculation runs once any header row exists for any type.
            If (Not ShinkokushoInputData Is Nothing AndAlso
                Not ShinkokushoInputData.HtsC06x05x03x02Data Is Nothing AndAlso
                0 < ShinkokushoInputData.HtsC06x05x03x02Data.M_HtsC06x05x03x02.Count) Then
                '計算(合計)
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                'データセット
                SetData(True)
            End If
            ' The F9 key is enabled whether or not data was displayed.
            SetF9KeyEnable()
            '事業ページが変わるため、SaveDataを呼んだ後に制御用の変数を抜けさせる
            isPageAfterSelect = False
        Catch ex As Exception
            ' GetErrorMessage turns the exception into display text, and the message box uses the
            ' OK button with the Hand icon.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '--------------------------------------------------------------------------------
    ''' <include path="doc/doc2.xml" file="frmHtsTreePageBase/PageBeforeSelect/*" />
    '--------------------------------------------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' True from this function keeps the user on the page. Reaching End Function returns False
        ' in VB, so a passed check, or an exception caught below, lets the move go ahead.
        Try
            'ページのバリデータチェック
            If PageCheck() Then
                ' PageSave and the F9 change are skipped on this path, so no control values reach
                ' the data rows while a check fails.
                Return True ' チェック中にエラーが発生した場合、移動しない
            End If
            'データの保存
            PageSave()
            '保存ボタンが使用できるか設定します
            SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Function

    '--------------------------------------------------------------------------------
    ''' <include path="doc/doc2.xml" file="frmHtsTreePageBase/PageSave/*" />
    '--------------------------------------------------------------------------------
    Protected Overrides Function PageSave() As Boolean
        ' The return value is never assigned, so callers always receive the VB default, False.
        Try
            '未初期化エラー対策
            If (Not ShinkokushoInputData Is Nothing) Then

                'データの取得
                GetData(True)
                '計算(補足計算表)
                CalcControlHtsC06x05x03x02()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region " 申請書入力データ->表示 "

    '--------------------------------------
    'データセット(全体)
    '--------------------------------------
    Private Sub SetData(ByVal isPageSelect As Boolean)
        'データセット中
        IsSettingData = True

        'データセット
        SetDataHtsC06x05x03x02()
        ' The header totals are written before the two detail lists, and all three calls run while
        ' IsSettingData is True.
        SetDataHtsC06x05x03x02HihakenMeisai(isPageSelect)
        ' After this call both detail lists show only rows of the current business type; rows of
        ' other types stay in the tables untouched.
        SetDataHtsC06x05x03x02HakenMeisai(isPageSelect)

        'データセット終了
        IsSettingData = False
    End Sub

    '--------------------------------------------------------------------------------
    ''' <summary>
    ''' データセット処理
    ''' </summary>
    '--------------------------------------------------------------------------------
    Private Sub SetDataHtsC06x05x03x02()

        ' The header row is the one whose JigyoYoshikiKbn matches the business-type combo index.
        ' With no such row, the totals are left as they are.
        Dim headerRows As DataRow() = ShinkokushoInputData.HtsC06x05x03x02Data.M_HtsC06x05x03x02.Select("JigyoYoshikiKbn = '" & _currentBusinessType.editRow.ToString & "'")
        ' When more than one row matches, only the first is shown.
        If (0 < headerRows.Length) Then

            Dim m_HtsC06x05x03x02Row = CType(headerRows(0), HtsC06x05x03x02Data.M_HtsC06x05x03x02Row)

            ' Only the three totals come from the header row; the detail slots are filled from
            ' their own tables below.
            HtsCommon.SetNValue(txtHakenmotoShiharaiTotal, m_HtsC06x05x03x02Row.NHakenmotoShiharaiTotal)
            HtsCommon.SetNValue(txtHakensakiRodoHoshuKyuyoTotal, m_HtsC06x05x03x02Row.NHakensakiRodoHoshuKyuyoTotal)
            HtsCommon.SetNValue(txtHakensakiShiharaiGakuTotal, m_HtsC06x05x03x02Row.NHakensakiShiharaiTotal)

        End If
    End Sub

    '--------------------------------------
    'データセット
    '--------------------------------------
    Private Sub SetDataHtsC06x05x03x02HihakenMeisai(ByVal isPageSelect As Boolean)
        ' idx is the zero-based position in the sorted result, so the row at position idx goes to
        ' slot idx + 1.
        Dim idx As Integer = 0
        ' Rows are sorted by MeisaiID, so the display order follows MeisaiID and not insertion
        ' order. For example, rows with MeisaiID 0, 2 and 5 fill slots 1, 2 and 3.
        Dim rows As DataRow() = ShinkokushoInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Select("JigyoYoshikiKbn = '" & _currentBusinessType.editRow.ToString & "'", "MeisaiID")
        ' All ten slots are cleared first, so a business type without rows shows empty slots.
        For i As Integer = 1 To 10
            ' Writing DBNull through SetNValue blanks each control, so values left over from
            ' another business type are not shown.
            HtsCommon.SetNValue(Me.txtHakenmotoName(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakenmotoAddress(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakenmotoShiharaiGaku(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakenmotoRodoNin(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakenmotoRodoTime(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakenmotoBiko2_(i), DBNull.Value)
        Next
        ' The loop fills one slot per matching row, so it relies on at most ten rows per business
        ' type, the number GetData keeps per type.
        For Each m_HtsC06x05x03x02HihakenMeisaiRow As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow In rows

            '日別・派遣先（被派遣者）名
            HtsCommon.SetNValue(Me.txtHakenmotoName(idx + 1), m_HtsC06x05x03x02HihakenMeisaiRow.NHakenmotoName)
            '住所
            HtsCommon.SetNValue(Me.txtHakenmotoAddress(idx + 1), m_HtsC06x05x03x02HihakenMeisaiRow.NHakenmotoAddress)
            '日別・派遣先被派遣者の支払うべき賃金額（1人1就業日当たり）・派遣先が負担する費用・その他
            HtsCommon.SetNValue(Me.txtHakenmotoShiharaiGaku(idx + 1), m_HtsC06x05x03x02HihakenMeisaiRow.NHakenmotoShiharaiGaku)
            '賃金を支払う被派遣者の数
            HtsCommon.SetNValue(Me.txtHakenmotoRodoNin(idx + 1), m_HtsC06x05x03x02HihakenMeisaiRow.NHakenmotoRodoNin)
            '労働日数
            HtsCommon.SetNValue(Me.txtHakenmotoRodoTime(idx + 1), m_HtsC06x05x03x02HihakenMeisaiRow.NHakenmotoRodoTime)
            '賃金の例示に記載されている額が異なる場合
            HtsCommon.SetNValue(Me.txtHakenmotoBiko2_(idx + 1), m_HtsC06x05x03x02HihakenMeisaiRow.NHakenmotoBiko2)

            ' idx counts rows actually found. Slots with no matching row stay as cleared above.
            idx = idx + 1
        Next
    End Sub

    '--------------------------------------
    'データセット
    '--------------------------------------
    Private Sub SetDataHtsC06x05x03x02HakenMeisai(ByVal isPageSelect As Boolean)
        ' As above, idx counts matching rows, and the row at position idx fills slot idx + 1.
        Dim idx As Integer = 0
        ' The same business-type filter and MeisaiID order are used as for the dispatching-party
        ' list, so both lists line up with the rows GetData writes.
        Dim rows As DataRow() = ShinkokushoInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Select("JigyoYoshikiKbn = '" & _currentBusinessType.editRow.ToString & "'", "MeisaiID")
        ' All ten slots are cleared first, as for the dispatching party.
        For i As Integer = 1 To 10
            HtsCommon.SetNValue(Me.txtHakensakiName(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakensakiAddress(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakensakiRodoHoshuKyuyoGaku(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakensakiShiharaiGaku(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakensakiRodoNin(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtHakensakiRodoTime(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtBiko(i), DBNull.Value)
        Next
        ' Rows without a slot to fill leave that slot blank from the clearing loop.
        For Each m_HtsC06x05x03x02HakenMeisaiRow As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow In rows

            '日別・派遣先（被派遣者）名
            HtsCommon.SetNValue(Me.txtHakensakiName(idx + 1), m_HtsC06x05x03x02HakenMeisaiRow.NHakensakiName)
            '住所
            HtsCommon.SetNValue(Me.txtHakensakiAddress(idx + 1), m_HtsC06x05x03x02HakenMeisaiRow.NHakensakiAddress)
            '日別・派遣先被派遣者の支払うべき賃金額（1人1就業日当たり）・派遣先が負担する費用・その他_基本給及び通常の労働時間の賃金
            HtsCommon.SetNValue(Me.txtHakensakiRodoHoshuKyuyoGaku(idx + 1), m_HtsC06x05x03x02HakenMeisaiRow.NHakensakiRodoHoshuKyuyoGaku)
            '日別・派遣先被派遣者の支払うべき賃金額（1人1就業日当たり）・派遣先が負担する費用・その他_割増賃金
            HtsCommon.SetNValue(Me.txtHakensakiShiharaiGaku(idx + 1), m_HtsC06x05x03x02HakenMeisaiRow.NHakensakiShiharaiGaku)
            '賃金を支払う被派遣者の数
            HtsCommon.SetNValue(Me.txtHakensakiRodoNin(idx + 1), m_HtsC06x05x03x02HakenMeisaiRow.NHakensakiRodoNin)
            '労働日数
            HtsCommon.SetNValue(Me.txtHakensakiRodoTime(idx + 1), m_HtsC06x05x03x02HakenMeisaiRow.NHakensakiRodoTime)
            '備考
            HtsCommon.SetNValue(Me.txtBiko(idx + 1), m_HtsC06x05x03x02HakenMeisaiRow.NBiko)

            ' The seven-column layout here differs from the six columns of the first list, so the
            ' two loops cannot share code without changing one of them.
            idx = idx + 1
        Next
    End Sub

#End Region

#Region " 表示 -> 申請書入力データ "

    '--------------------------------------
    'データ取得(全体)
    '--------------------------------------
    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' While SetData is filling controls, reading them back would copy half-set values into the
        ' rows, so the whole read is skipped.
        If IsSettingData Then
            Return
        End If

        'データの取得
        GetDataHtsC06x05x03x02()
        ' The header row is ensured before the detail rows are written, so each business type that
        ' has details also has a header row.
        GetDataHtsC06x05x03x02HihakenMeisai(isPageSelect)
        GetDataHtsC06x05x03x02HakenMeisai(isPageSelect)
    End Sub
    '--------------------------------------------------------------------------------
    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    '--------------------------------------------------------------------------------
    Private Sub GetDataHtsC06x05x03x02()
        ' No control values are copied into the header row here; this method only makes sure one
        ' exists for the current business type.
        Dim m_HtsC06x05x03x02Row As HtsC06x05x03x02Data.M_HtsC06x05x03x02Row
        ' The filter key is the combo index as text, for example "JigyoYoshikiKbn = '1'" when
        ' index 1 is selected.
        Dim headerRows As DataRow() = ShinkokushoInputData.HtsC06x05x03x02Data.M_HtsC06x05x03x02.Select("JigyoYoshikiKbn = '" & _currentBusinessType.editRow.ToString & "'")
        '新規作成
        If (0 = headerRows.Length) Then
            ' A new row gets the office ID and the internal ID from UserContext, plus the
            ' business-type key, so later Select calls can find it.
            m_HtsC06x05x03x02Row = ShinkokushoInputData.HtsC06x05x03x02Data.M_HtsC06x05x03x02.NewM_HtsC06x05x03x02Row
            m_HtsC06x05x03x02Row.JimushoID = Me.UserContext.JimushoID
            m_HtsC06x05x03x02Row.NaibuID = Me.UserContext.Komonsaki.NaibuID
            m_HtsC06x05x03x02Row.JigyoYoshikiKbn = _currentBusinessType.editRow.ToString
            'データの取得
        Else
            ' When there are duplicate rows, only the first one is reused.
            m_HtsC06x05x03x02Row = CType(headerRows(0), HtsC06x05x03x02Data.M_HtsC06x05x03x02Row)
        End If

        '追加
        If (0 = headerRows.Length) Then
            ' The same test as the creation above: the new row is added only now, after its keys
            ' are filled.
            ShinkokushoInputData.HtsC06x05x03x02Data.M_HtsC06x05x03x02.AddM_HtsC06x05x03x02Row(m_HtsC06x05x03x02Row)
        End If
    End Sub

    '--------------------------------------
    'データ取得
    '--------------------------------------
    Private Sub GetDataHtsC06x05x03x02HihakenMeisai(ByVal isPageSelect As Boolean)
        ' The variable name says Hakensaki, but it holds rows of the Hihaken detail table.
        Dim m_HtsC06x05x03x02HakensakiMeisaiRow As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow
        ' The Select result is cast to the typed row array, so rows(i) can be used without a cast
        ' on each pass.
        Dim rows As HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow() = CType(ShinkokushoInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.Select("JigyoYoshikiKbn = '" & _currentBusinessType.editRow.ToString & "'", "MeisaiID"), HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisaiRow())
        ' Every save walks all ten slots, so the table ends with at least ten rows for this
        ' business type even when most slots are blank.
        For i As Integer = 0 To 9
            ' Existing rows are reused by position in MeisaiID order. For example, with three
            ' existing rows, i = 0 to 2 update them, and i = 3 to 9 create seven new rows with
            ' MeisaiID 3 to 9.
            If (i >= rows.Length) Then
                m_HtsC06x05x03x02HakensakiMeisaiRow = ShinkokushoInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.NewM_HtsC06x05x03x02HihakenMeisaiRow
                '事業所ページ_入力項目の初期化
                m_HtsC06x05x03x02HakensakiMeisaiRow.JimushoID = Me.UserContext.JimushoID
                m_HtsC06x05x03x02HakensakiMeisaiRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                m_HtsC06x05x03x02HakensakiMeisaiRow.JigyoYoshikiKbn = _currentBusinessType.editRow.ToString
                ' MeisaiID is set to the slot position, so new rows sort in the same order that
                ' SetData uses to fill slots.
                m_HtsC06x05x03x02HakensakiMeisaiRow.MeisaiID = i

            Else
                ' rows(i) is the i-th row in sort order, not the row whose MeisaiID equals i; with
                ' MeisaiID 0 and 5, slot 2 updates the row with MeisaiID 5.
                m_HtsC06x05x03x02HakensakiMeisaiRow = rows(i)
            End If

            ''日別・派遣先（被派遣者）名
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakenmotoName = HtsCommon.GetNValue(txtHakenmotoName(i + 1))
            ''住所
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakenmotoAddress = HtsCommon.GetNValue(txtHakenmotoAddress(i + 1))
            ''日別・派遣先被派遣者の支払うべき賃金額（1人1就業日当たり）・派遣先が負担する費用・その他
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakenmotoShiharaiGaku = HtsCommon.GetNValue(txtHakenmotoShiharaiGaku(i + 1))
            ''賃金を支払う被派遣者の数
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakenmotoRodoNin = HtsCommon.GetNValue(txtHakenmotoRodoNin(i + 1))
            ''労働日数
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakenmotoRodoTime = HtsCommon.GetNValue(txtHakenmotoRodoTime(i + 1))
            ''賃金の例示に記載されている額が異なる場合
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakenmotoBiko2 = HtsCommon.GetNValue(txtHakenmotoBiko2_(i + 1))

            '追加
            If (i >= rows.Length) Then
                ' A new row is added only after all its fields are set, so the table never holds a
                ' half-filled new row.
                ShinkokushoInputData.HtsC06x05x03x02HihakenMeisaiData.M_HtsC06x05x03x02HihakenMeisai.AddM_HtsC06x05x03x02HihakenMeisaiRow(m_HtsC06x05x03x02HakensakiMeisaiRow)
            End If
        Next
    End Sub

    '--------------------------------------
    'データ取得
    '--------------------------------------
    Private Sub GetDataHtsC06x05x03x02HakenMeisai(ByVal isPageSelect As Boolean)
        ' Same slot-to-row mapping as the Hihaken list, applied to the Haken detail table and its
        ' seven columns.
        Dim m_HtsC06x05x03x02HakensakiMeisaiRow As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow
        Dim rows As HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow() = CType(ShinkokushoInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.Select("JigyoYoshikiKbn = '" & _currentBusinessType.editRow.ToString & "'", "MeisaiID"), HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisaiRow())
        For i As Integer = 0 To 9
            If (i >= rows.Length) Then
                ' Missing slots become new rows keyed by office ID, internal ID, business type and
                ' slot position.
                m_HtsC06x05x03x02HakensakiMeisaiRow = ShinkokushoInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.NewM_HtsC06x05x03x02HakenMeisaiRow
                '事業所ページ_入力項目の初期化
                m_HtsC06x05x03x02HakensakiMeisaiRow.JimushoID = Me.UserContext.JimushoID
                m_HtsC06x05x03x02HakensakiMeisaiRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                m_HtsC06x05x03x02HakensakiMeisaiRow.JigyoYoshikiKbn = _currentBusinessType.editRow.ToString
                m_HtsC06x05x03x02HakensakiMeisaiRow.MeisaiID = i

            Else
                ' Positional reuse means slot i + 1 always writes into the i-th existing row in
                ' MeisaiID order.
                m_HtsC06x05x03x02HakensakiMeisaiRow = rows(i)
            End If

            ''日別・派遣先（被派遣者）名
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakensakiName = HtsCommon.GetNValue(txtHakensakiName(i + 1))
            ''住所
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakensakiAddress = HtsCommon.GetNValue(txtHakensakiAddress(i + 1))
            ''日別・派遣先被派遣者の支払うべき賃金額（1人1就業日当たり）・派遣先が負担する費用・その他_基本給及び通常の労働時間の賃金
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakensakiRodoHoshuKyuyoGaku = HtsCommon.GetNValue(txtHakensakiRodoHoshuKyuyoGaku(i + 1))
            ''日別・派遣先被派遣者の支払うべき賃金額（1人1就業日当たり）・派遣先が負担する費用・その他_割増賃金
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakensakiShiharaiGaku = HtsCommon.GetNValue(txtHakensakiShiharaiGaku(i + 1))
            ''賃金を支払う被派遣者の数
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakensakiRodoNin = HtsCommon.GetNValue(txtHakensakiRodoNin(i + 1))
            ''労働日数
            m_HtsC06x05x03x02HakensakiMeisaiRow.NHakensakiRodoTime = HtsCommon.GetNValue(txtHakensakiRodoTime(i + 1))
            ''備考
            m_HtsC06x05x03x02HakensakiMeisaiRow.NBiko = HtsCommon.GetNValue(txtBiko(i + 1))

            '追加
            If (i >= rows.Length) Then
                ' Added only when the slot had no existing row, as in the list above.
                ShinkokushoInputData.HtsC06x05x03x02HakenMeisaiData.M_HtsC06x05x03x02HakenMeisai.AddM_HtsC06x05x03x02HakenMeisaiRow(m_HtsC06x05x03x02HakensakiMeisaiRow)
            End If
        Next
    End Sub
#End Region
#Region "コンボボックスの設定"

    '----------------------------------------------------
    '事業場のコンボボックス
    '----------------------------------------------------
    Private Sub SetCboJigyoYoshikiKbn()
        ' Index 0 is the default business type, kept whenever neither condition below applies or
        ' the first one is met.
        Me.BusinessTypeCombo.SelectedIndex = 0
        ' Only the first basic-info row decides the combo setup; this line throws if that table
        ' has no rows.
        Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        ' When the basic info holds "0", the combo and its label are hidden and index 0 stays
        ' selected, so all data is read and written under key "0".
        If row.JigyoYoshikiKbn.Equals("0") Then
            lblJigyoYoshikiKbn.Visible = False
            BusinessTypeCombo.Visible = False
        ElseIf row.DenkiKyokyuGyoKbn = True Then
            lblJigyoYoshikiKbn.Visible = False
            BusinessTypeCombo.Visible = False
            ' With the electricity-supply flag set, the combo is hidden and index 1 is forced, so
            ' data for this case is kept under key "1".
            BusinessTypeCombo.SelectedIndex = 1
        End If
        ' Clearing the local reference has no effect on the data table row.
        row = Nothing
        '事業場
        _currentBusinessType.editRow = BusinessTypeCombo.SelectedIndex

    End Sub

#End Region
#Region "フォームロード時"

    '--------------------------------------------------------------------------------
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    '--------------------------------------------------------------------------------
    Private Sub frmHtsC06x05x03x02_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
                                        Handles MyBase.Load
        Try
            ' editRow holds -1 until SetCboJigyoYoshikiKbn assigns the chosen index at its end; if
            ' that setup throws first, the filters use '-1' as the key.
            _currentBusinessType.editRow = -1
            ' The combo must be set up before any SetData or GetData call, since both build their
            ' filters from editRow.
            SetCboJigyoYoshikiKbn()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "補足計算表"
    ''' <summary>
    ''' Validated fires after the control passes validation when focus leaves it. Recalculation runs
    ''' only if the value was edited, and Modified is reset so that leaving the editor again without
    ''' an edit skips the work.
    ''' </summary>
    Private Sub txtHakenmotoShiharaiGaku1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku1.Validated
        If txtHakenmotoShiharaiGaku1.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            ' Without this reset, every later focus change on this editor would trigger another
            ' recalculation.
            txtHakenmotoShiharaiGaku1.Modified = False
        End If
    End Sub
    ''' <summary>
    ''' Each slot's amount editor has its own handler with the same body, because Handles binds to
    ''' one named control field.
    ''' </summary>
    Private Sub txtHakenmotoShiharaiGaku2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku2.Validated
        If txtHakenmotoShiharaiGaku2.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku2.Modified = False
        End If
    End Sub
    Private Sub txtHakenmotoShiharaiGaku3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku3.Validated
        If txtHakenmotoShiharaiGaku3.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku3.Modified = False
        End If
    End Sub
    Private Sub txtHakenmotoShiharaiGaku4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku4.Validated
        If txtHakenmotoShiharaiGaku4.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku4.Modified = False
        End If
    End Sub
    Private Sub txtHakenmotoShiharaiGaku5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku5.Validated
        If txtHakenmotoShiharaiGaku5.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku5.Modified = False
        End If
    End Sub
    Private Sub txtHakenmotoShiharaiGaku6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku6.Validated
        If txtHakenmotoShiharaiGaku6.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku6.Modified = False
        End If
    End Sub
    Private Sub txtHakenmotoShiharaiGaku7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku7.Validated
        If txtHakenmotoShiharaiGaku7.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku7.Modified = False
        End If
    End Sub
    Private Sub txtHakenmotoShiharaiGaku8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku8.Validated
        If txtHakenmotoShiharaiGaku8.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku8.Modified = False
        End If
    End Sub
    Private Sub txtHakenmotoShiharaiGaku9_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku9.Validated
        If txtHakenmotoShiharaiGaku9.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku9.Modified = False
        End If
    End Sub
    ''' <summary>
    ''' The tenth slot follows the same rule as slots 1 to 9.
    ''' </summary>
    Private Sub txtHakenmotoShiharaiGaku10_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakenmotoShiharaiGaku10.Validated
        If txtHakenmotoShiharaiGaku10.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakenmotoShiharaiGaku10.Modified = False
        End If
    End Sub
    ''' <summary>
    ''' Edits to the basic-wage amount of the dispatch-destination list trigger the same
    ''' supplementary calculation as the dispatching-party amounts above.
    ''' </summary>
    Private Sub txtHakensakiRodoHoshuKyuyoGaku1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku1.Validated
        If txtHakensakiRodoHoshuKyuyoGaku1.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakensakiRodoHoshuKyuyoGaku1.Modified = False
        End If
    End Sub
    Private Sub txtHakensakiRodoHoshuKyuyoGaku2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku2.Validated
        If txtHakensakiRodoHoshuKyuyoGaku2.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakensakiRodoHoshuKyuyoGaku2.Modified = False
        End If
    End Sub
    Private Sub txtHakensakiRodoHoshuKyuyoGaku3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku3.Validated
        If txtHakensakiRodoHoshuKyuyoGaku3.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakensakiRodoHoshuKyuyoGaku3.Modified = False
        End If
    End Sub
    Private Sub txtHakensakiRodoHoshuKyuyoGaku4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku4.Validated
        If txtHakensakiRodoHoshuKyuyoGaku4.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakensakiRodoHoshuKyuyoGaku4.Modified = False
        End If
    End Sub
    Private Sub txtHakensakiRodoHoshuKyuyoGaku5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku5.Validated
        If txtHakensakiRodoHoshuKyuyoGaku5.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakensakiRodoHoshuKyuyoGaku5.Modified = False
        End If
    End Sub
    Private Sub txtHakensakiRodoHoshuKyuyoGaku6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku6.Validated
        If txtHakensakiRodoHoshuKyuyoGaku6.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakensakiRodoHoshuKyuyoGaku6.Modified = False
        End If
    End Sub
    Private Sub txtHakensakiRodoHoshuKyuyoGaku7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku7.Validated
        If txtHakensakiRodoHoshuKyuyoGaku7.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakensakiRodoHoshuKyuyoGaku7.Modified = False
        End If
    End Sub
    ''' <summary>
    ''' Same check-recalculate-reset sequence as for the other amount editors.
    ''' </summary>
    Private Sub txtHakensakiRodoHoshuKyuyoGaku8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku8.Validated
        If txtHakensakiRodoHoshuKyuyoGaku8.Modified Then
            CalcBeppyoHtsC06x05x03x02()
            txtHakensakiRodoHoshuKyuyoGaku8.Modified = False
        End If
    End Sub

#End Region


End Class
