Option Strict Off

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Imports System.ComponentModel
Imports System.Text
Imports System.Reflection

''' <summary>
''' Expects to be hosted on a frmHtsTreeInputBase3. Every data, user-context and function-key access
''' goes through that parent form, so the page cannot run on any other form.
''' </summary>
Public Class frmHtsTreePageBase3
    Inherits TreePageBase2

#Region "定数定義"

    ''' <summary>
    ''' 最小頁数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MinPageCount As Integer = 1
    ''' <summary>
    ''' 最大頁数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MaxPageCount As Integer = 99

#End Region

#Region "実行設定項目"
    ''' <summary>
    ''' ツリーページで取り扱うデータテーブル名称設定プロパティです。
    ''' </summary>
    ''' <remarks>
    ''' このプロパティは、デザイナ プロパティ値入力タブで設定できます。
    ''' </remarks>
    <Category("Jalnorex"), Description("ツリーページで取り扱うテーブルを設定または取得します。" & vbCrLf & "対象テーブルのデータクラスの TypeDataSetID を設定してください。")> _
    Public Property PageTypeDataSetID As String = String.Empty

    ''' <summary>
    ''' ツリーページで取り扱う帳表の編集クラス名を設定するプロパティです。
    ''' </summary>
    ''' <remarks>
    ''' ツリーページで取り扱う帳表の編集クラス名を設定してください。
    ''' </remarks>
    <Category("Jalnorex"), Description("ツリーページで取り扱う編集クラスを設定または取得します。" & vbCrLf & "対象帳表の編集クラス名を設定してください。")> _
    Public Property ReportClassName As String = String.Empty

    ''' <summary>
    ''' Read in PageAfterSelect. When True, the starting page is the row count of the target table
    ''' instead of 1. In the two combo modes the first combo item overrides either choice.
    ''' </summary>
    <Category("Jalnorex"), Description("ツリーページ画面を表示する際に最終頁から表示するか否かを設定または取得します。" & vbCrLf & "最終頁を表示する場合は True を設定してください。(規定値: False(先頭頁))")> _
    Public Property IsLastPageShow As Boolean = False

    ''' <summary>
    ''' 頁を表示する際の初期フォーカス設定先コントロール名を設定するプロパティです。
    ''' </summary>
    ''' <remarks>
    ''' 頁を表示する際の初期フォーカス設定先コントロール名を設定してください。
    ''' </remarks>
    <Category("Jalnorex"), Description("頁を表示する際の初期フォーカス位置にするコントロール名を設定します。" & vbCrLf & _
                                          "未指定(規定値)の場合はメインパネル上の TabIndex が最も小さい TabStop が有効なコントロールがアクティブになります。")> _
    Public Property FirstActiveControlName As String = String.Empty


    ''' <summary>
    ''' 帳表名称補助項目の文言を設定するプロパティです。
    ''' </summary>
    ''' <remarks>
    ''' 帳表名称補助項目の文言を設定してください。<br/>
    ''' 補助項目が表示された場合は入力制限が解除されます。
    ''' </remarks>
    <Category("Jalnorex"), Description("帳表名称補助項目の文言を設定します。" & vbCrLf & _
                                           "未指定(規定値)の場合は帳表名称補助項目のラベルは表示されません。")> _
    Public Property ReportNameSub() As String
        Get
            Return lblReportNameSub.Text
        End Get
        Set(ByVal value As String)
            lblReportNameSub.Text = value
            ' The sub label is shown only when a non-empty text is set, so assigning an empty
            ' string or Nothing hides it again.
            lblReportNameSub.Visible = Not (String.IsNullOrEmpty(value))
        End Set
    End Property

    ''' <summary>
    ''' データベースのデータに関わらずダミーデータを表示するか否かを取得します。
    ''' </summary>
    ''' <value>True:ダミーデータを表示する、False:データテーブルのデータ(規定値)を表示</value>
    ''' <returns>現在の設定値</returns>
    ''' <remarks>
    ''' 値が True の場合、頁を表示する際に <see cref="ShowSampleValue" />メソッドによるダミーデータの表示処理が実行されます。
    ''' </remarks>
    <Category("Jalnorex"), Description("ダミーデータを表示するか否かを設定または取得します。" & vbCrLf & _
                                           "有効な場合はテーブルとの値の表示・保存を行いません。" & _
                                           "画面デザイン確認時など、ダミーデータを表示する場合は True を設定してください。(規定値: False)")> _
    Public Property IsShowSampleValue() As Boolean = False

    Public Enum DisplayComboKbn
        ''' <summary>
        ''' 非表示
        ''' </summary>
        ''' <remarks></remarks>
        Hidden

        ''' <summary>
        ''' 都道府県選択
        ''' </summary>
        ''' <remarks></remarks>
        Todofuken

        ''' <summary>
        ''' 市町村選択
        ''' </summary>
        ''' <remarks></remarks>
        Shichoson
    End Enum

    ''' <summary>
    ''' 都道府県選択または市町村選択コンボボックスを表示するか否かを設定または取得します。
    ''' </summary>
    ''' <value>都道府県選択、市町村選択</value>
    ''' <returns>現在の設定値</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("都道府県選択または市町村選択コンボボックスを表示するか否かを設定または取得します。" & vbCrLf & _
                                          "都道府県選択コンボボックスを表示する場合は Todofuken を、" & vbCrLf & _
                                          "市町村選択コンボボックスを表示する場合は Shichoson を設定してください。" & _
                                          "(規定値: Hidden(非表示))")> _
    Public Property DisplayCombo() As DisplayComboKbn = DisplayComboKbn.Hidden

#End Region

#Region "フォームメンバ"
    ''' <summary>
    ''' DirectCast throws InvalidCastException if ParentForm is a form of another type, and members
    ''' reached through a Nothing parent throw. Callers therefore need the page to be placed on its
    ''' parent form before Load runs.
    ''' </summary>
    Private ReadOnly Property ParentAsTreeInputBase3() As frmHtsTreeInputBase3
        Get
            Return DirectCast(Me.ParentForm, frmHtsTreeInputBase3)
        End Get
    End Property

#End Region

#Region "処理対象頁(CurrentPageNo)"
    ''' <summary>
    ''' 操作ユーザコンテキスト情報を取得します。
    ''' </summary>
    ''' <value>操作ユーザコンテキスト情報</value>
    ''' <returns>操作ユーザコンテキスト情報</returns>
    ''' <remarks></remarks>
    Protected ReadOnly Property UserContext() As UserContextData
        Get
            ' Borrowed from the parent form on every access rather than cached, so it reflects
            ' whatever context the parent holds at the time of the call.
            Return ParentAsTreeInputBase3.UserContext
        End Get
    End Property

    Private m_CurrentPageNo As Integer = 1
    ''' <summary>
    ''' 処理対象頁番号を設定または取得します。
    ''' </summary>
    ''' <value>処理対象頁番号</value>
    ''' <returns>現在の処理対象頁番号</returns>
    ''' <remarks></remarks>
    Protected Property CurrentPageNo() As Integer
        Get
            Return m_CurrentPageNo
        End Get
        Set(ByVal value As Integer)
            m_CurrentPageNo = value
            ' The label mirrors the number on every assignment. Setting the property is therefore
            ' enough to keep the on-screen counter current.
            Me.lblCurrentPageNo.Text = value.ToString()
        End Set
    End Property

#End Region   '処理対象頁

#Region "最終頁(LastPageNo)"
    Private m_LastPageNo As Integer = 1
    ''' <summary>
    ''' 最終頁番号を設定または取得します。
    ''' </summary>
    ''' <value>最終頁番号</value>
    ''' <returns>現在の最終頁番号</returns>
    ''' <remarks></remarks>
    Protected Property LastPageNo() As Integer
        Get
            ' The value is parsed back from the label text, not from the field. The label is
            ' written only by this setter with an integer's ToString, so CInt receives a number.
            Return CInt(Me.lblLastPageNo.Text)
        End Get
        Set(ByVal value As Integer)
            m_LastPageNo = value
            Me.lblLastPageNo.Text = value.ToString()
        End Set
    End Property

#End Region   '最終頁

#Region "デザインモード判定"
    ''' <summary>
    ''' 規定 VB.NET の DesignMode プロパティによるIDE上のデザインモード判定で取得できない、
    ''' 本フォーム上に配置されたコントロールユーザコントロールの IDE 上のデザインモードを判定します。
    ''' </summary>
    ''' <value>True : デザインモード。<br/>False: デザインモードではない。</value>
    ''' <returns>True : デザインモード。<br/>False: デザインモードではない。</returns>
    ''' <remarks>Control.DesignMode プロパティを改良しユーザコントロール等を判定できるようにしたプロパティ</remarks>
    ''' <seealso cref="System.ComponentModel.Component.DesignMode"></seealso>
    Protected Shadows ReadOnly Property DesignMode() As Boolean
        Get
            ' Starts from the standard flag and then climbs the parent chain. A control nested
            ' inside a designed form has no site of its own, so only an ancestor's site can report
            ' design mode.
            Dim isDesignMode As Boolean = MyBase.DesignMode()

            Dim parent As Control = Me.Parent

            ' The loop stops at the first ancestor whose site reports design mode, or at the top
            ' of the chain when no ancestor does.
            While isDesignMode = False AndAlso parent IsNot Nothing
                Dim controlSite As System.ComponentModel.ISite = parent.Site
                If controlSite IsNot Nothing Then
                    isDesignMode = isDesignMode Or controlSite.DesignMode
                End If
                parent = parent.Parent
            End While

            Return isDesignMode
        End Get
    End Property
#End Region


#Region "モジュール変数"
    ''' <summary>
    ''' Names listed here are skipped by the DBValue pass of SetControlValue and SaveControlValue.
    ''' Those header fields are filled from UserContext and are not read from or written to the page
    ''' row. Derived pages may override the list.
    ''' </summary>
    Protected Overridable ReadOnly Property KomonsakiInfoControlNameList() As List(Of String)
        Get
            Return m_KomonsakiInfoControlNameList
        End Get
    End Property

    ''' <summary>
    ''' Filled once in Initialize with the three header text box names. A second call of Initialize
    ''' would append the same names again.
    ''' </summary>
    Private m_KomonsakiInfoControlNameList As New List(Of String)
#End Region

#Region "画面イベント"

    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Skips data setup inside the designer, where the parent form and its data are not
            ' available and ParentAsTreeInputBase3 would fail.
            If (Me.DesignMode) Then
                Return
            End If

            Me.Initialize()

            ' Runs after Initialize, so a failure in Initialize jumps to the Catch and the fixed
            ' guide text is not loaded.
            SetFixGuide()
        Catch ex As Exception
            Dim strError As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' OKボタンクリックイベント
    ''' </summary>
    ''' <remarks>
    ''' 最終頁の場合は入力作業を終了するイベントプロシージャです。
    ''' 最終頁以外では次頁へ移動します。
    ''' </remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            ' IsLastPage comes from the base tree page and refers to the tree of pages on the
            ' parent form. It does not refer to this form's own CurrentPageNo and LastPageNo.
            If (MyBase.IsLastPage) Then
                ParentAsTreeInputBase3().CloseForm()
            Else
                ' Moves to the next tree page of the parent form; the local MoveNextPage is not
                ' involved here.
                ParentAsTreeInputBase3().MoveNextPage()
            End If
        Catch ex As Exception
            Dim strError As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 前頁ボタンクリックイベント
    ''' </summary>
    ''' <remarks>
    ''' 前頁ボタンクリック処理は MovePreviousPage プロシージャで定義されています
    ''' </remarks>
    Private Sub btnPreviousPage_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnPreviousPage.Click
        Try
            MovePreviousPage()
        Catch ex As Exception
            Dim strError As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 次頁ボタンクリックイベント
    ''' </summary>
    ''' <remarks>
    ''' 次頁ボタンクリック処理は MoveNextPage プロシージャで定義されています
    ''' </remarks>
    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnNextPage.Click
        Try
            MoveNextPage()
        Catch ex As Exception
            Dim strError As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub btnPageAdd_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnPageAdd.Click
        Try
            AddNewPage()
        Catch ex As Exception
            Dim strError As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub btnPageDelete_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnPageDelete.Click
        Try
            DeleteCurrentPage()
        Catch ex As Exception
            Dim strError As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region " キーイベント処理 "

    Private Sub MyF5KeyDown() Handles MyBase.F5KeyDown
        Try
            ' The parent form tracks whether the key is enabled. SetPageMoveButtonEnabled and
            ' SetCommonFunctionKey keep that flag in line with the buttons, so a disabled button
            ' is not clicked through the key.
            If (Not IsF5KeyEnabled()) Then
                Return
            End If

            '前頁移動処理
            Me.btnPreviousPage.Select()
            ' Selecting the button first moves focus off the field being edited, and the click
            ' then runs the same handler as a mouse click, including its error handling.
            Me.btnPreviousPage.PerformClick()
        Catch ex As Exception
            Dim strError As String = ex.Message

            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub MyF6KeyDown() Handles MyBase.F6KeyDown
        Try
            If (Not IsF6KeyEnabled()) Then
                Return
            End If

            '次頁移動処理
            Me.btnNextPage.Select()
            ' Same pattern as F5: focus moves to the next-page button before the click runs, so
            ' the edited field has left focus when the page data is saved.
            Me.btnNextPage.PerformClick()
        Catch ex As Exception
            Dim strError As String = ex.Message

            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub MyF7KeyDown() Handles MyBase.F7KeyDown
        Try
            If (Not IsF7KeyEnabled()) Then
                Return
            End If

            '頁追加処理
            Me.btnPageAdd.Select()
            ' Adding a page goes through the button's handler, so the 99-page limit in AddNewPage
            ' applies to the key as well.
            Me.btnPageAdd.PerformClick()
        Catch ex As Exception
            Dim strError As String = ex.Message

            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub MyF8KeyDown() Handles MyBase.F8KeyDown
        Try
            If (Not IsF8KeyEnabled()) Then
                Return
            End If

            '頁削除処理
            Me.btnPageDelete.Select()
            ' Deletion goes through the button's handler, so the one-page minimum and the
            ' confirmation prompt in DeleteCurrentPage apply to the key as well.
            Me.btnPageDelete.PerformClick()
        Catch ex As Exception
            Dim strError As String = ex.Message

            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try
            If (Not IsF9KeyEnabled()) Then
                Return
            End If

            '現在表示中の頁のデータのテーブルへの保存処理
            SaveCurrentPageData()
            ' The shown page is written to the table first, so the preview includes edits that
            ' were not yet saved. In sample mode the save does nothing, but the preview still runs
            ' on the table contents.
            PreviewReport()
        Catch ex As Exception
            Dim strError As String = ex.Message

            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    Private Sub cboChohyoOutput_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboChohyoOutput.SelectedIndexChanged
        Dim cboChohyoOutput As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        cboChohyoOutput = sender

        ' When the selected output value equals this literal, every control on pnlMain is
        ' disabled; any other value enables them again. The header combo itself is not on pnlMain,
        ' so it stays usable.
        If (cboChohyoOutput.Value.Equals("しない")) Then
            pnlMain.Enabled = False
        Else
            pnlMain.Enabled = True
        End If
    End Sub
#End Region

#Region "コンボボックスイベント処理 "

    ''' <summary>
    ''' Not wired with Handles. PageAfterSelect attaches it after the combo is filled and selected,
    ''' so building the list and selecting the first item do not trigger a save or a new row.
    ''' </summary>
    Private Sub cbo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As EventArgs)
        cboValueChanged()
    End Sub

#End Region

#Region "初期処理"
    Private Sub Initialize()
        '共通FunctionKey設定処理
        Me.SetCommonFunctionKey()

        ' Both counters start at 1. In the combo modes they are replaced further down by numbers
        ' derived from the combo values.
        CurrentPageNo = 1
        LastPageNo = 1

        ' These three header boxes show UserContext values, so they are kept out of the column
        ' binding, which would otherwise look for columns named after them.
        m_KomonsakiInfoControlNameList.AddRange(
           New String() {txtKomonsakiName.Name, txtJigyoNendoFrom.Name, txtJigyoNendoTo.Name})

        If (DisplayCombo = DisplayComboKbn.Todofuken) Then
            '都道府県選択を表示
            '選択リストの生成
            lblTodofukenCode.Visible = True
            cboTodofukenCode.Visible = True
            ' With no HtsJigyoshoInfo rows, the combo stays empty and no page row is created.
            ' ShowCurrentPageData and SaveCurrentPageData check the same count and return early.
            If 0 < ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count Then
                Dim todofukenDataTable As System.Data.DataTable
                todofukenDataTable = New System.Data.DataTable
                todofukenDataTable.Columns.Add("TodoufukenCode", GetType(String))
                todofukenDataTable.Columns.Add("Todoufuken", GetType(String))

                Dim todofukenList As New List(Of String)
                Dim todofukenCode As String

                ' Sorting by ShichosonCode ascending means the combo items come out in ascending
                ' order of their two-character prefix. It also means the name stored for each
                ' prefix comes from its lowest-coded row.
                For Each dataRow As System.Data.DataRow In ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Select(System.String.Empty, "ShichosonCode ASC")

                    todofukenCode = CStr(dataRow("ShichosonCode")).Substring(0, 2)
                    If Not todofukenList.Contains(todofukenCode) Then
                        'ここに存在しないコードのみを追加する！
                        Dim newRow As System.Data.DataRow = todofukenDataTable.NewRow()
                        newRow.Item("TodoufukenCode") = todofukenCode
                        newRow.Item("Todoufuken") = CStr(dataRow("Todoufuken"))
                        todofukenDataTable.Rows.Add(newRow)
                    End If
                    ' The code is appended even when it is already present; only Contains is used
                    ' on this list, so the repeats have no effect on the result.
                    todofukenList.Add(todofukenCode)
                Next

                ' Accepting changes leaves the new rows Unchanged, so the local table carries no
                ' pending edits once it is bound.
                todofukenDataTable.AcceptChanges()

                ' Binding the DataSource selects an item. The change handler is not attached yet,
                ' so no save or page switch runs here.
                cboTodofukenCode.DataSource = todofukenDataTable
                cboTodofukenCode.ValueMember = "TodoufukenCode"
                cboTodofukenCode.DisplayMember = "Todoufuken"

                ' The page to show is taken from the first combo item, so the view opens on the
                ' lowest code and not on page 1.
                Me.CurrentPageNo = GetCurrentPageNoByCboFirstValue()

                '現在の頁に該当するレコードがテーブルにない場合（頁追加時の初期化）
                If GetTargetDataTable().AsEnumerable().Where(Function(r) NullReplace.NInt(r.Item("PageNumber")) = Me.CurrentPageNo).FirstOrDefault() Is Nothing Then
                    ' Creates the row for the first combo code when the table holds none yet, so
                    ' GetCurrentPageDataRow finds a row when the page is first shown.
                    AddNewPageData()
                End If
            End If

        ElseIf (DisplayCombo = DisplayComboKbn.Shichoson) Then
            '市町村選択を表示
            '選択リストの生成
            lblShikuchosonCode.Visible = True
            cboShikuchosonCode.Visible = True
            If 0 < ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count Then
                Dim shikuchosonDataTable As System.Data.DataTable
                shikuchosonDataTable = New System.Data.DataTable
                shikuchosonDataTable.Columns.Add("ShichosonCode", GetType(String))
                shikuchosonDataTable.Columns.Add("Shichoson", GetType(String))

                Dim shichosonCodeList As New List(Of String)
                Dim shichosonCode As String

                For Each dataRow As System.Data.DataRow In ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Select(System.String.Empty, "ShichosonCode ASC")
                    shichosonCode = CStr(dataRow.Item("ShichosonCode"))
                    If Not shichosonCodeList.Contains(shichosonCode) Then
                        'ここに存在しないコードのみを追加する！
                        Dim newRow As System.Data.DataRow = shikuchosonDataTable.NewRow()
                        newRow.Item("ShichosonCode") = CStr(dataRow.Item("ShichosonCode"))
                        newRow.Item("Shichoson") = CStr(dataRow.Item("Todoufuken")) & CStr(dataRow.Item("Shichoson"))
                        shikuchosonDataTable.Rows.Add(newRow)
                    End If
                    shichosonCodeList.Add(shichosonCode)
                Next

                shikuchosonDataTable.AcceptChanges()

                cboShikuchosonCode.DataSource = shikuchosonDataTable
                cboShikuchosonCode.ValueMember = "ShichosonCode"
                cboShikuchosonCode.DisplayMember = "Shichoson"

                ' In this mode the page number equals the numeric value of the first
                ' ShichosonCode, so page numbers are not consecutive.
                Me.CurrentPageNo = GetCurrentPageNoByCboFirstValue()

                '現在の頁に該当するレコードがテーブルにない場合（頁追加時の初期化）
                If GetTargetDataTable().AsEnumerable().Where(Function(r) NullReplace.NInt(r.Item("PageNumber")) = Me.CurrentPageNo).FirstOrDefault() Is Nothing Then
                    AddNewPageData()
                End If
            End If

        End If

        ' In both combo modes the page is chosen by code, so the add, delete, previous and next
        ' buttons and the page counter are hidden.
        If (DisplayCombo = DisplayComboKbn.Todofuken) OrElse (DisplayCombo = DisplayComboKbn.Shichoson) Then
            btnPageAdd.Visible = False
            btnPageDelete.Visible = False
            lblCurrentPageNo.Visible = False
            lblSlash.Visible = False
            lblLastPageNo.Visible = False
            btnPreviousPage.Visible = False
            btnNextPage.Visible = False
        End If


        ' The header needs both settings: ShowHeader reads the target table for the page count and
        ' looks up the output row by ReportClassName, and each lookup throws when its setting is
        ' missing.
        If Not (String.IsNullOrEmpty(PageTypeDataSetID)) AndAlso Not (String.IsNullOrEmpty(ReportClassName)) Then
            ShowHeader()
        End If
    End Sub

    ''' <summary>
    '''  ストア特有でなくても常に使用するファンクションキーのコントロールを行う。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCommonFunctionKey()
        ' Combo modes disable F5 to F8 because paging is done through the combo. F9 preview is
        ' offered only when HtsJigyoshoInfo has at least one row.
        If (DisplayCombo = DisplayComboKbn.Todofuken) OrElse (DisplayCombo = DisplayComboKbn.Shichoson) Then
            SetF5KeyDisabled()
            SetF6KeyDisabled()
            SetF7KeyDisabled()
            SetF8KeyDisabled()

            If ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <= 0 Then
                SetF9KeyDisabled()
            Else
                SetF9KeyEnabled("ﾌﾟﾚﾋﾞｭｰ")
            End If
        Else
            ' In Hidden mode F7 to F9 are always on. F5 and F6 are left to
            ' SetPageMoveButtonEnabled, which sets them from the current position.
            SetF7KeyEnabled("頁追加")
            SetF8KeyEnabled("頁削除")
            SetF9KeyEnabled("ﾌﾟﾚﾋﾞｭｰ")
        End If
    End Sub

    ''' <summary>
    '''  前頁移動処理が実行可能時にファンクションキーを使用可にする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub SetPreviousPageFunctionKeyEnabled()
        ' Does nothing outside Hidden mode, so F5 stays disabled in the combo modes even though
        ' SetPageMoveButtonEnabled calls this method.
        If (DisplayCombo = DisplayComboKbn.Hidden) Then
            SetF5KeyEnabled("前頁")
        End If
    End Sub
    ''' <summary>
    ''' 前頁移動処理が実行不能時にファンクションキーを使用不能にする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub SetPreviousPageFunctionKeyDisabled()
        ' Runs in every mode, unlike the enabling counterpart, so disabling the key is never
        ' blocked by the display mode.
        Me.SetF5KeyDisabled()

    End Sub

    ''' <summary>
    '''  次頁移動処理が実行可能時にファンクションキーを使用可にする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub SetNextPageFunctionKeyEnabled()
        ' Guarded by the same Hidden-mode check as the previous-page key, keeping F6 disabled
        ' while a combo drives the page.
        If (DisplayCombo = DisplayComboKbn.Hidden) Then
            Me.SetF6KeyEnabled("次頁")
        End If
    End Sub

    ''' <summary>
    ''' 次頁移動処理が実行不能時にファンクションキーを使用不能にする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub SetNextPageFunctionKeyDisabled()

        Me.SetF6KeyDisabled()
    End Sub

    ''' <summary>
    ''' 固定ガイド文言を表示します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFixGuide()
        ' Without a user context or a form name there is no key for the guide lookup, so the label
        ' keeps its designer text.
        If Me.UserContext Is Nothing Then
            Return
        ElseIf String.IsNullOrEmpty(Me.Name) Then
            Return
        End If

        Dim gd As HtsFixGuideData
        Dim gw As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsFixGuideLogicGW
        Dim formName As String = Me.Name
        ' The form's Name is used both to fetch the guide data through the service gateway and to
        ' pick the entry from that data.
        gd = gw.GetGuideData(Me.UserContext, formName)
        Me.lblKoteiGuide.Text = gd.GetGuideinfo(formName)

    End Sub

    ''' <summary>
    ''' Finds the output-setting row whose ReportClassName matches this page's property. The match
    ''' is an exact, case-sensitive string comparison on the first table of that data set.
    ''' </summary>
    Private Function GetOutputInfoDataRow() As HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfoRow
        Dim targetClassName As String = Me.ReportClassName
        Dim outputinfoDr As HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfoRow =
            ParentAsTreeInputBase3.InputData.FindDataSet("HtsWordProcessorOutputInfoData").Tables(0).AsEnumerable() _
                .Where(Function(r) targetClassName.Equals(NullReplace.NStr(r.Item("ReportClassName")))).FirstOrDefault()

        ' A missing row is reported as an ArgumentException naming the property. Load, page
        ' selection and header saving all surface it through their error dialogs.
        If outputinfoDr Is Nothing Then
            Throw New ArgumentException("テーブルにプロパティで設定された編集クラス名のレコードが作成されていません。", "ReportClassName")
        End If

        Return outputinfoDr
    End Function

    ''' <summary>
    ''' Resolves the page table from the parent's data by PageTypeDataSetID and always uses the data
    ''' set's first table. An unknown ID throws instead of returning Nothing.
    ''' </summary>
    Private Function GetTargetDataTable() As System.Data.DataTable
        Dim ds As System.Data.DataSet = ParentAsTreeInputBase3.InputData.FindDataSet(Me.PageTypeDataSetID)
        If ds Is Nothing Then
            Throw New ArgumentException("プロパティで指定されたテーブルが取得されていません。", "PageTypeDataSetID")
        End If

        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Returns the first row whose PageNumber equals CurrentPageNo. Every read and save of page
    ''' data depends on that row existing, so page numbers must stay unique in the table.
    ''' </summary>
    Private Function GetCurrentPageDataRow() As System.Data.DataRow
        Dim pageNumber As Integer = Me.CurrentPageNo
        Dim pageDr As System.Data.DataRow = GetTargetDataTable().AsEnumerable().Where(Function(r) NullReplace.NInt(r.Item("PageNumber")) = pageNumber) _
                                                            .FirstOrDefault()
        If pageDr Is Nothing Then
            Throw New ArgumentException("プロパティで指定されたテーブルに現在の頁のレコードが作成されていません。", "PageTypeDataSetID")
        End If

        Return pageDr
    End Function

    ''' <summary>
    ''' 対象テーブルのデータ件数から最終頁数を算出します
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetLastPageNoByDataCount() As Integer
        ' Assumes pages are numbered 1 to N without gaps, which AddNewPageData and the renumbering
        ' in DeleteCurrentPageData maintain in Hidden mode. In the combo modes ShowHeader replaces
        ' this count.
        Return GetTargetDataTable().Rows.Count
    End Function


    ''' <summary>
    ''' 対象テーブルに新規頁のレコードを追加し、頁を追加します
    ''' </summary>
    ''' <remarks>
    ''' 現在表示されている頁のデータを収集と退避する処理は呼び出し元で実行されている必要があります。
    ''' </remarks>
    Private Sub AddNewPageData()
        'テーブルにレコードを追加し、テーブルへの保存はここでは行わない
        Dim tartgetDt As System.Data.DataTable = GetTargetDataTable()
        ' The next number follows the current last page; for example, LastPageNo 3 gives page 4.
        ' In the combo modes SetNewPageDataInitialValue then overwrites this number with one
        ' derived from the combo.
        Dim newPageNumber As Integer = Me.LastPageNo + 1
        Dim newDr As System.Data.DataRow = tartgetDt.NewRow()
        '共通項目を設定
        newDr.Item("JimushoID") = UserContext.JimushoID
        ' Every new row carries the key values of the current user context, so rows added here
        ' match the rows loaded for the same context.
        newDr.Item("NaibuID") = UserContext.Komonsaki.NaibuID
        '頁数を設定
        newDr.Item("PageNumber") = newPageNumber
        ' Runs before the row joins the table. Overrides can fill columns without raising table
        ' events, and the combo modes replace PageNumber at this point.
        SetNewPageDataInitialValue(newDr)

        tartgetDt.Rows.Add(newDr)
        ' The row is accepted at once, so the table shows no pending additions; any later save to
        ' storage must not depend on RowState to find new pages.
        tartgetDt.AcceptChanges()

        tartgetDt = Nothing

        ' CurrentPageNo jumps to the new last page, so the caller must already have saved the
        ' previously shown page.
        Me.LastPageNo = newPageNumber
        Me.CurrentPageNo = Me.LastPageNo
        'cbo移動処理用
        If DisplayCombo = DisplayComboKbn.Todofuken Then
            ' In the combo modes the page bounds come from the combo items, not from the
            ' incremented count. LastPageNo becomes the page of the highest item and CurrentPageNo
            ' that of the selected item.
            If 0 < cboTodofukenCode.Items.Count Then
                Me.LastPageNo = GetCurrentPageNoByCboLastValue()
                Me.CurrentPageNo = GetCurrentPageNoByCboValue()
            End If
        ElseIf DisplayCombo = DisplayComboKbn.Shichoson Then
            If 0 < cboShikuchosonCode.Items.Count Then
                Me.LastPageNo = GetCurrentPageNoByCboLastValue()
                Me.CurrentPageNo = GetCurrentPageNoByCboValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 新規追加頁のデータの初期値を設定します
    ''' </summary>
    ''' <param name="newRow">追加されるデータテーブルのDataRow</param>
    ''' <remarks></remarks>
    Protected Overridable Sub SetNewPageDataInitialValue(ByVal newRow As System.Data.DataRow)
        '---------------------------------------------------------------------------------
        'データテーブルのDataRowの全項目(頁番号を除く)に初期値を登録
        'Boolean型->False
        '---------------------------------------------------------------------------------
        With newRow.Table
            ' Only Boolean columns get a default; other columns keep the table's defaults. The
            ' three key columns are skipped because AddNewPageData has already set them.
            Dim booleanKey As String = System.Type.GetType("System.Boolean").ToString()
            Dim stringKey As String = GetType(String).ToString()
            For index As Integer = 0 To .Columns.Count - 1
                Select Case .Columns(index).ColumnName
                    Case "JimushoID", "NaibuID", "PageNumber"
                        '何もせずスキップ
                    Case Else
                        Dim typeStr As String = .Columns(index).DataType.ToString()
                        ' The comparison uses full type names such as System.Boolean, so only
                        ' columns typed exactly as Boolean are set to False.
                        If booleanKey.Equals(typeStr) Then
                            newRow.Item(index) = False
                        End If
                End Select
            Next
        End With
        If DisplayCombo = DisplayComboKbn.Todofuken Then
            newRow.Item("PageNumber") = Me.GetCurrentPageNoByCboValue()
            newRow.Item("TodofukenCode") = Me.cboTodofukenCode.SelectedValue
            newRow.Item("TodofukenName") = Me.cboTodofukenCode.SelectedItem.Content
        ElseIf DisplayCombo = DisplayComboKbn.Shichoson Then
            ' Looks up the first HtsJigyoshoInfo row with the selected code, doubling single
            ' quotes so the code cannot break the filter expression. First throws if no row
            ' matches.
            Dim drShikuchoson As DataRow = ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Select("ShichosonCode = '" & NullReplace.NStr(Me.cboShikuchosonCode.SelectedValue).Replace("'", "''") & "'").First()
            newRow.Item("PageNumber") = Me.GetCurrentPageNoByCboValue()
            newRow.Item("ShikuchosonCode") = Me.cboShikuchosonCode.SelectedValue
            newRow.Item("ShichosonName") = NullReplace.NStr(drShikuchoson.Item("Shichoson"))
            newRow.Item("TodofukenName") = NullReplace.NStr(drShikuchoson.Item("Todoufuken"))
        End If
    End Sub

    ''' <summary>
    ''' 現在表示されている頁のデータのテーブルの削除とその後の頁数の再割り振りを行います
    ''' </summary>
    ''' <remarks>
    ''' 現在表示されている頁が含まれる操作を行う際の画面操作は呼び出し元で実行されている必要があります。
    ''' </remarks>
    Private Sub DeleteCurrentPageData()
        ' For example, with pages 1 to 5 and page 3 shown, row 3 is removed, rows 4 and 5 become 3
        ' and 4, LastPageNo becomes 4 and page 3 stays shown.
        Dim pageNumber As Integer = Me.CurrentPageNo
        ' Deleting the last page moves the view one page back, because no row keeps that number.
        ' With pages 1 to 5 and page 5 shown, the view goes to page 4.
        Dim movePageNumber As Integer = If(Me.CurrentPageNo = Me.LastPageNo, pageNumber - 1, pageNumber)
        Dim pageDr As System.Data.DataRow
        Dim newPageNumber As Integer

        With GetTargetDataTable()
            ' Fetched before removal, while CurrentPageNo still identifies the row to delete.
            pageDr = GetCurrentPageDataRow()
            '対象のレコードを削除
            .Rows.Remove(pageDr)

            '削除した頁より後の頁を取得し、頁番号を振り直す
            Dim drList As System.Data.DataRow() = .AsEnumerable().OrderBy(Function(r) NullReplace.NInt(r.Item("PageNumber"))) _
                                                                .Where(Function(r) (pageNumber < NullReplace.NInt(r.Item("PageNumber")))).ToArray()
            ' Starts one below the deleted number so the first later row takes the deleted number.
            ' When no later row exists the value stays at pageNumber - 1, which is then the new
            ' last page.
            newPageNumber = pageNumber - 1
            For Each dr As System.Data.DataRow In drList
                newPageNumber += 1
                dr.Item("PageNumber") = newPageNumber
            Next
            ' Accepting changes fixes the renumbered values and removes the deleted row's trace
            ' from the change state.
            .AcceptChanges()
        End With

        Me.LastPageNo = newPageNumber
        Me.CurrentPageNo = movePageNumber
    End Sub

    ''' <summary>
    ''' Previous is off on page 1 and Next is off on the last page; a single page disables both.
    ''' Each button is kept in step with its function key.
    ''' </summary>
    Private Sub SetPageMoveButtonEnabled()
        Dim enabledPrevious As Boolean = True
        Dim enabledNext As Boolean = True

        ' Compares against the constant 1, so in the combo modes, where the first page is derived
        ' from a code, this stays True unless a code maps to 1.
        If Me.CurrentPageNo = MinPageCount Then
            'first page
            enabledPrevious = False
        End If

        If Me.LastPageNo = Me.CurrentPageNo Then
            'last page
            enabledNext = False
        End If

        If enabledPrevious Then
            btnPreviousPage.Enabled = True
            SetPreviousPageFunctionKeyEnabled()
        Else
            btnPreviousPage.Enabled = False
            SetPreviousPageFunctionKeyDisabled()
        End If

        If enabledNext Then
            btnNextPage.Enabled = True
            SetNextPageFunctionKeyEnabled()
        Else
            btnNextPage.Enabled = False
            SetNextPageFunctionKeyDisabled()
        End If

    End Sub

#End Region
#Region "頁データ操作処理"

#Region "処理対象頁表示処理"
    ''' <summary>
    ''' 現在のテーブルのデータを表示します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowCurrentPageData()
        ' Sample mode fills dummy values and returns before any table access, so the row lookup
        ' and the button states are skipped.
        If (Me.IsShowSampleValue) Then
            ShowSampleValue()

            Return
        End If

        'OKボタンをアクティブにする
        SetActiveAffirmationButton()

        '顧問先情報を設定
        txtKomonsakiName.Text = UserContext.Komonsaki.Name
        ' Both fiscal-year boxes use the era format built by CreateJigyonendoString, taken from
        ' the client record in UserContext.
        txtJigyoNendoFrom.Text = CreateJigyonendoString(UserContext.Komonsaki.FromJigyoNendo)
        txtJigyoNendoTo.Text = CreateJigyonendoString(UserContext.Komonsaki.ToJigyoNendo)


        '事業所情報が存在しない場合は処理を抜ける
        '(コントロールは存在しても、処理が実行できない状況)
        If (DisplayCombo = DisplayComboKbn.Todofuken) OrElse (DisplayCombo = DisplayComboKbn.Shichoson) Then
            ' Combo modes without HtsJigyoshoInfo rows have no page row, so the method stops
            ' before GetCurrentPageDataRow would throw. Focus then stays on the OK button.
            If ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <= 0 Then
                Return
            End If
        End If

        '対象頁のデータを取得
        Dim targetDr As System.Data.DataRow = GetCurrentPageDataRow()

        ' Only the direct children of pnlMain are filled; controls nested in a container inside
        ' the panel are not reached.
        Me.SetControlValue(Me.pnlMain.Controls, targetDr)
        targetDr = Nothing

        '頁移動関係のボタンの状態を設定
        SetPageMoveButtonEnabled()

        '頁移動時の初期フォーカスを設定
        SetCurrentPageActiveControl()
    End Sub

#End Region


#Region "現在の頁のデータを処理対象テーブルに保存する処理"

    ''' <summary>
    ''' 現在表示されている頁のデータをテーブルに保存する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveCurrentPageData()
        ' Sample mode never writes to the table, so dummy values cannot reach the data.
        If Me.IsShowSampleValue Then
            Return
        End If


        ' Same guard as ShowCurrentPageData: without HtsJigyoshoInfo rows no page row exists to
        ' write to.
        If (DisplayCombo = DisplayComboKbn.Todofuken) OrElse (DisplayCombo = DisplayComboKbn.Shichoson) Then
            If ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <= 0 Then
                Return
            End If
        End If

        ' Runs validation for the control being edited before values are read, so its last input
        ' is handled before the row is filled.
        Me.Validate()

        '対象頁のデータを取得
        Dim targetDr As System.Data.DataRow = GetCurrentPageDataRow()
        ' Writes into the row identified by CurrentPageNo. Callers that change pages must call
        ' this before changing CurrentPageNo.
        Me.SaveControlValue(Me.pnlMain.Controls, targetDr)
    End Sub

    ''' <summary>
    ''' Works in three passes over the direct children of the container. The first pass copies
    ''' columns into any control exposing a DBValue property, except the header controls. The second
    ''' sets check editors from Boolean columns. The third selects the combo item whose text matches
    ''' the column value.
    ''' </summary>
    Private Sub SetControlValue(ByVal targetControls As System.Windows.Forms.Control.ControlCollection, ByVal sourceRow As System.Data.DataRow)
        Dim controlprefix As String = String.Empty
        Dim fieldName As String = String.Empty
        Dim controlType As Type = Nothing
        Dim prop As PropertyInfo = Nothing
        ' The column name is found by reflection on DBValue, so any control type with that
        ' property and a recognized prefix is bound without this method knowing its type.
        targetControls.Cast(Of Control).Where(Function(c) Not KomonsakiInfoControlNameList.Contains(c.Name)).ToList().ForEach(Sub(c)
                                                                                                                              controlType = c.GetType()
                                                                                                                              prop = controlType.GetProperty("DBValue")
                                                                                                                              If prop IsNot Nothing Then
                                                                                                                                  controlprefix = GetControlPrefix(c)
                                                                                                                                  If Not String.IsNullOrEmpty(controlprefix) Then
                                                                                                                                      ' TrimStart removes any leading run of the prefix's
                                                                                                                                      ' letters, not the prefix as a whole. For example,
                                                                                                                                      ' txtAmount becomes Amount, but a column whose name
                                                                                                                                      ' begins with a lowercase t or x would lose that
                                                                                                                                      ' letter.
                                                                                                                                      fieldName = c.Name.TrimStart(controlprefix.ToCharArray())
                                                                                                                                      ' A control whose name maps to no column makes the
                                                                                                                                      ' row lookup throw, so every bound control on
                                                                                                                                      ' pnlMain needs a column of the same name.
                                                                                                                                      prop.SetValue(c, sourceRow.Item(fieldName), Nothing)
                                                                                                                                  End If
                                                                                                                              End If
                                                                                                                              prop = Nothing
                                                                                                                              controlType = Nothing
                                                                                                                          End Sub)


        ' Check and combo editors also pass through the DBValue pass if they have that property,
        ' and then get their state set again by their own pass.
        targetControls.OfType(Of JalnorexCheckEditor).ToList().ForEach(Sub(c)
                                                                        controlprefix = GetControlPrefix(c)
                                                                        fieldName = c.Name.TrimStart(controlprefix.ToCharArray())
                                                                        c.Checked = NullReplace.NBool(sourceRow.Item(fieldName))
                                                                    End Sub)

        targetControls.OfType(Of JalnorexComboEditor).ToList().ForEach(Sub(c)
                                                                        controlprefix = GetControlPrefix(c)
                                                                        fieldName = c.Name.TrimStart(controlprefix.ToCharArray())

                                                                        Dim valueStr As String = NullReplace.NStr(sourceRow.Item(fieldName))
                                                                        ' FindStringExact matches the column text against
                                                                        ' item text. A value with no matching item gives -1
                                                                        ' and leaves the combo without a selection.
                                                                        c.SelectedIndex = c.FindStringExact(valueStr)
                                                                    End Sub)


    End Sub

    ''' <summary>
    ''' Mirrors SetControlValue in the same three passes and with the same name-to-column rule, so a
    ''' control that loads from a column also saves back to it.
    ''' </summary>
    Private Sub SaveControlValue(ByVal targetControls As System.Windows.Forms.Control.ControlCollection, ByVal destRow As System.Data.DataRow)

        Dim controlprefix As String = String.Empty
        Dim fieldName As String = String.Empty
        Dim controlType As Type = Nothing
        Dim prop As PropertyInfo = Nothing


        ' DBValue is written to the row as returned. Type conversion into the column is left to
        ' the DataRow, which throws if the value does not fit the column type.
        targetControls.Cast(Of Control).Where(Function(c) Not KomonsakiInfoControlNameList.Contains(c.Name)).ToList().ForEach(Sub(c)
                                                                                                                                  controlType = c.GetType()
                                                                                                                                  prop = controlType.GetProperty("DBValue")
                                                                                                                                  If prop IsNot Nothing Then
                                                                                                                                      controlprefix = GetControlPrefix(c)
                                                                                                                                      If Not String.IsNullOrEmpty(controlprefix) Then
                                                                                                                                          fieldName = c.Name.TrimStart(controlprefix.ToCharArray())
                                                                                                                                          destRow.Item(fieldName) = prop.GetValue(c, Nothing)
                                                                                                                                      End If
                                                                                                                                  End If
                                                                                                                                  prop = Nothing
                                                                                                                                  controlType = Nothing
                                                                                                                              End Sub)

        targetControls.OfType(Of JalnorexCheckEditor).ToList().ForEach(Sub(c)
                                                                        controlprefix = GetControlPrefix(c)
                                                                        fieldName = c.Name.TrimStart(controlprefix.ToCharArray())
                                                                        destRow.Item(fieldName) = c.Checked
                                                                    End Sub)

        targetControls.OfType(Of JalnorexComboEditor).ToList().ForEach(Sub(c)
                                                                        controlprefix = GetControlPrefix(c)
                                                                        Dim comboValue As Object
                                                                        ' An empty item value is stored as DBNull, so a
                                                                        ' blank choice clears the column instead of saving
                                                                        ' an empty string.
                                                                        comboValue = If(String.IsNullOrEmpty(CStr(c.SelectedItem.Value)),
                                                                                      DBNull.Value,
                                                                                      c.SelectedItem.Value)
                                                                        fieldName = c.Name.TrimStart(controlprefix.ToCharArray())
                                                                        destRow.Item(fieldName) = comboValue
                                                                    End Sub)

    End Sub

    ''' <summary>
    ''' Maps each editor type to the name prefix used for binding. Several text-like editors share
    ''' txt, and types not listed get an empty prefix, which excludes them from the DBValue pass.
    ''' </summary>
    Private Function GetControlPrefix(ByVal c As Control) As String
        Dim prefix As String = String.Empty
        If TypeOf c Is JalnorexNumericEditor Then
            prefix = "txt"
        ElseIf TypeOf c Is JalnorexMultiLineTextBox Then
            prefix = "txt"
        ElseIf TypeOf c Is JalnorexTextEditor Then
            prefix = "txt"
        ElseIf TypeOf c Is JalnorexDateTimeEditor4 Then
            prefix = "txt"
        ElseIf TypeOf c Is JalnorexCheckEditor Then
            prefix = "chk"
        ElseIf TypeOf c Is JalnorexComboEditor Then
            prefix = "cbo"
        Else
            prefix = String.Empty
        End If

        ' A control of a known type whose name lacks the expected prefix is treated as unbound, so
        ' the binding loops skip it in the DBValue pass.
        If Not String.IsNullOrEmpty(prefix) AndAlso Not c.Name.StartsWith(prefix) Then
            prefix = String.Empty
        End If

        Return prefix
    End Function
#End Region

#End Region

#Region "画面表示制御処理"
    ''' <summary>
    ''' Sets the page count and selects the output setting stored for this report. Sample mode
    ''' returns early, leaving the header combo and the page count untouched.
    ''' </summary>
    Private Sub ShowHeader()
        If (Me.IsShowSampleValue) Then
            Return
        End If


        ' The row count is the default page count. In the combo modes it is replaced by the page
        ' of the last combo item, which is the highest code because the items are sorted.
        Me.LastPageNo = GetLastPageNoByDataCount()
        If Me.DisplayCombo = DisplayComboKbn.Todofuken AndAlso 0 < cboTodofukenCode.Items.Count Then
            Me.LastPageNo = GetCurrentPageNoByCboLastValue()
        ElseIf Me.DisplayCombo = DisplayComboKbn.Shichoson AndAlso 0 < cboShikuchosonCode.Items.Count Then
            Me.LastPageNo = GetCurrentPageNoByCboLastValue()
        End If

        '帳表の作成・出力ヘッダを設定します
        Dim outputKbn As String = GetOutputInfoDataRow().OutputKbn
        ' The stored output value is matched against item text. No match gives -1, which leaves
        ' the header combo with no selection.
        Dim selectedIndex As Integer = cboChohyoOutput.FindStringExact(outputKbn)
        cboChohyoOutput.SelectedIndex = selectedIndex
    End Sub

    Private Sub SaveHeaderData()
        Dim ouputKbn As String = CStr(cboChohyoOutput.SelectedItem.Value)
        Dim outputInforDataRow As HtsWordProcessorOutputInfoData.M_HtsWordProcessorOutputInfoRow
        outputInforDataRow = Me.GetOutputInfoDataRow()
        ' Writes the selected item's value into the output-setting row. Called from PageSave, so
        ' the header setting is saved whenever the page data is.
        outputInforDataRow.OutputKbn = ouputKbn
    End Sub
#End Region

#Region "頁操作処理"

    Private Function AddNewPage() As Boolean
        ' Adding stops at 99 pages with a message, and nothing is saved or changed.
        If (MaxPageCount = Me.LastPageNo) Then

            UIUtil.ShowMessage(UserContext, "Hts_Err_PageAdd", "", "", "", "", "", "")

            Return False
        End If

        ' Saving must come before AddNewPageData, which moves CurrentPageNo to the new page and
        ' would otherwise write the old page's values into the new row.
        SaveCurrentPageData()
        AddNewPageData()
        ShowCurrentPageData()

        Return True
    End Function

    Private Function DeleteCurrentPage() As Boolean
        ' A single remaining page cannot be deleted, so the table keeps at least one page row.
        If (MinPageCount = Me.LastPageNo) Then

            UIUtil.ShowMessage(UserContext, "Hts_Err_PageDell", "", "", "", "", "", "")

            Return False
        End If

        ' Any answer other than Yes cancels the deletion and leaves the table untouched.
        If (UIUtil.ShowMessage(UserContext, "Hts_Con_PageDellInfo", "", "", "", "", "", "") <> DialogResult.Yes) Then

            Return False
        End If

        ' The shown page is not saved first because its row is about to be removed.
        DeleteCurrentPageData()
        ShowCurrentPageData()

        Return True
    End Function

    Private Function MovePreviousPage() As Boolean
        Return MovePage(-1)
    End Function

    Private Function MoveNextPage() As Boolean
        Return MovePage(1)
    End Function

    ''' <summary>
    ''' Returns False without saving when the target lies outside 1 to LastPageNo. For example, from
    ''' page 1 with -1 the target is 0, so nothing happens.
    ''' </summary>
    Private Function MovePage(ByVal moveCount As Integer) As Boolean
        Dim nextPageNo = Me.CurrentPageNo + moveCount
        If (nextPageNo < MinPageCount) OrElse (LastPageNo < nextPageNo) Then
            Return False
        End If
        ' The save writes into the row of the old CurrentPageNo, so it must run before the number
        ' changes.
        SaveCurrentPageData()
        Me.CurrentPageNo = nextPageNo
        ShowCurrentPageData()

        Return True
    End Function

    ''' <summary>
    ''' Without a configured name, focus goes to the TabStop child of pnlMain with the lowest
    ''' TabIndex, or to none if no child takes tab stops. A configured name that cannot be found
    ''' throws.
    ''' </summary>
    Protected Overridable Sub SetCurrentPageActiveControl()
        If String.IsNullOrEmpty(Me.FirstActiveControlName) Then
            Me.ActiveControl = (From c As Control In Me.pnlMain.Controls
                                Where c.TabStop
                                Order By c.TabIndex).FirstOrDefault()
        Else
            Dim targetControl As Control = UIUtil.FindControl(Me, FirstActiveControlName)

            If (targetControl Is Nothing) Then
                Throw New ArgumentException("指定された名前のコントロールが存在しません。", "FirstActiveControlName")
            End If

            Me.ActiveControl = targetControl
        End If
    End Sub

#End Region

#Region "帳票プレビュー処理"
    ''' <summary>
    ''' 帳票のプレビューを表示します
    ''' </summary>
    ''' <remarks>
    ''' トレーサビリティマトリクス番号「UI-34」を参照してください
    ''' </remarks>
    Protected Overridable Sub PreviewReport()
        ' Builds a one-table data set for the report. In the combo modes only rows whose code
        ' still appears in HtsJigyoshoInfo are included, sorted by code; in Hidden mode the whole
        ' table is copied as is.
        Dim reportCtrl As ReportController = New ReportController(Me.ParentForm)
        Dim outputInfoCol As OutputInfoCollection = New OutputInfoCollection()
        Dim reportDs As System.Data.DataSet = New System.Data.DataSet()
        Dim pageData As DataTable = New DataTable

        If DisplayCombo = DisplayComboKbn.Todofuken Then
            '事業所情報に存在する都道府県でフィルタリングしたtableを生成する
            pageData = GetTargetDataTable().Clone()
            For Each dr As DataRow In GetTargetDataTable().AsEnumerable().Where(Function(r) ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.AsEnumerable().Any(Function(r2) NullReplace.NStr(r.Item("TodofukenCode")) = NullReplace.NStr(r2.Item("ShichosonCode")).Substring(0, 2))).OrderBy(Function(r) r.Item("TodofukenCode"))
                pageData.ImportRow(dr)
            Next
            reportDs.Tables.Add(pageData)
        ElseIf DisplayCombo = DisplayComboKbn.Shichoson Then
            '事業所情報に存在する市町村でフィルタリングしたtableを生成する
            pageData = GetTargetDataTable().Clone()
            ' Here a page row is kept only when its ShikuchosonCode equals a full ShichosonCode in
            ' HtsJigyoshoInfo, then sorted by that code.
            For Each dr As DataRow In GetTargetDataTable().AsEnumerable().Where(Function(r) ParentAsTreeInputBase3.InputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.AsEnumerable().Any(Function(r2) NullReplace.NStr(r.Item("ShikuchosonCode")) = NullReplace.NStr(r2.Item("ShichosonCode")))).OrderBy(Function(r) r.Item("ShikuchosonCode"))
                pageData.ImportRow(dr)
            Next
            reportDs.Tables.Add(pageData)
        Else
            ' A copy is passed so the report works on its own table and not on the table bound to
            ' this page.
            reportDs.Tables.Add(GetTargetDataTable().Copy())
        End If
        ' Registers one page report for ReportClassName, with the built data set as its source.
        outputInfoCol.Add(Me.UserContext, Me.ReportClassName, 1, ReportSyurui.PageReport, reportDs, Nothing)
        ' Starts the report in preview mode for the current user context, with the parent form as
        ' the controller's owner.
        reportCtrl.ReportStart(Me.UserContext, OutputSyurui.UserOuputStorage, PrintSyurui.PreView, False, outputInfoCol, False, False)
    End Sub
#End Region

#Region "Privateメソッド"
    ''' <summary>
    ''' 和暦事業年度文字列を生成します
    ''' </summary>
    ''' <param name="dt">対象日付</param>
    ''' <returns>和暦事業年度文字列</returns>
    ''' <remarks></remarks>
    Private Function CreateJigyonendoString(ByVal dt As System.DateTime) As String
        ' Formats a date as the first character of the era name, a two-wide year, then month and
        ' day, each padded to two characters with spaces.
        Dim targetStr As String = String.Empty
        Dim jpEra As JapaneseEra
        Dim du As New DateUtil
        jpEra = du.ToJapaneseEra(dt)
        Dim formatStr As String
        Dim yearStr As String

        ' The first year of an era is written with the character shown here instead of the digit
        ' 1.
        If jpEra.Year = 1 Then
            yearStr = "元"
        Else
            ' Years are right-aligned in two characters, so year 5 becomes a space followed by 5.
            yearStr = String.Format("{0, 2}", jpEra.Year)
        End If

        formatStr = "{0}{1}.{2, 2}.{3, 2}"
        ' For example, era year 5, month 4, day 1 gives the era character followed by " 5. 4. 1".
        targetStr = String.Format(formatStr, jpEra.Era.Substring(0, 1), yearStr, jpEra.Month, jpEra.Day)

        Return targetStr
    End Function

    ''' <summary>
    ''' 都道府県または市町村コンボボックスの選択値が変化した際の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cboValueChanged()

        ' Runs while CurrentPageNo still holds the page of the previous selection, so the edits
        ' are saved to the old row before the switch.
        SaveCurrentPageData()

        ' A code chosen for the first time has no row yet. AddNewPageData creates one and sets
        ' both page counters; otherwise only CurrentPageNo moves to the existing row.
        If GetTargetDataTable().AsEnumerable().Where(Function(r) NullReplace.NInt(r.Item("PageNumber")) = GetCurrentPageNoByCboValue()).FirstOrDefault() Is Nothing Then
            AddNewPageData()
        Else
            Me.CurrentPageNo = GetCurrentPageNoByCboValue()
        End If

        ShowCurrentPageData()
    End Sub

    ''' <summary>
    ''' 都道府県または市町村コンボボックスのValue値から頁数を返答します
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetCurrentPageNoByCboValue() As Integer
        Dim selectedValue As Integer
        If Me.DisplayCombo = DisplayComboKbn.Todofuken Then
            selectedValue = CInt(Me.cboTodofukenCode.SelectedValue) + 1
        Else
            selectedValue = CInt(Me.cboShikuchosonCode.SelectedValue)

        End If
        Return selectedValue
    End Function
    ''' <summary>
    ''' 都道府県または市町村コンボボックスの先頭項目のValue値から頁数を返答します
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetCurrentPageNoByCboFirstValue() As Integer
        ' Uses the first item rather than the selection, so it gives the lowest code's page.
        ' Callers check beforehand that the combo has items.
        Dim selectedValue As Integer
        If Me.DisplayCombo = DisplayComboKbn.Todofuken Then
            selectedValue = CInt(Me.cboTodofukenCode.Items(0).Value) + 1
        Else
            selectedValue = CInt(Me.cboShikuchosonCode.Items(0).Value)

        End If
        Return selectedValue
    End Function

    ''' <summary>
    ''' Uses the last item, which is the highest code since the lists are built from sorted rows.
    ''' The result serves as LastPageNo in the combo modes.
    ''' </summary>
    Private Function GetCurrentPageNoByCboLastValue() As Integer
        Dim lastValue As Integer
        If Me.DisplayCombo = DisplayComboKbn.Todofuken Then
            lastValue = CInt(Me.cboTodofukenCode.Items.Item(cboTodofukenCode.Items.Count - 1).Value) + 1
        Else
            lastValue = CInt(Me.cboShikuchosonCode.Items.Item(cboShikuchosonCode.Items.Count - 1).Value)
        End If
        Return lastValue
    End Function

#End Region
#Region "PageEventUser Implements"
    ''' <summary>
    ''' Runs each time this page is selected in the tree. It loads the image and keys, chooses the
    ''' starting page, shows header and data, and finally attaches the combo handler.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The image is loaded here because PageBeforeSelect disposes it when leaving, so it
            ' must be reloaded on every selection.
            Me.LoadBackgroundImage()

            SetCommonFunctionKey()

            ' Uses the row count as the last page number, which matches only the consecutive
            ' numbering of Hidden mode.
            If IsLastPageShow Then
                Me.CurrentPageNo = Me.GetLastPageNoByDataCount()
            Else
                Me.CurrentPageNo = 1
            End If


            If (DisplayCombo = DisplayComboKbn.Todofuken) AndAlso (0 < cboTodofukenCode.Items.Count) Then
                Me.CurrentPageNo = GetCurrentPageNoByCboFirstValue()
                ' The handler was detached when leaving or was never attached, so resetting the
                ' selection here does not save or add rows.
                cboTodofukenCode.SelectedItem = cboTodofukenCode.Items(0)
            ElseIf (Me.DisplayCombo = DisplayComboKbn.Shichoson) AndAlso (0 < cboShikuchosonCode.Items.Count) Then
                Me.CurrentPageNo = GetCurrentPageNoByCboFirstValue()
                cboShikuchosonCode.SelectedItem = cboShikuchosonCode.Items(0)
            End If
            ' ShowHeader recalculates LastPageNo, which must happen before ShowCurrentPageData
            ' sets the paging buttons.
            ShowHeader()

            '入力内容表示処理
            ShowCurrentPageData()
            'コンボボックス選択変更イベントの設定
            If (DisplayCombo = DisplayComboKbn.Todofuken) Then
                ' Removing before adding keeps a single subscription, even when the page is
                ' selected again without PageBeforeSelect having detached it.
                RemoveHandler cboTodofukenCode.SelectedIndexChanged, AddressOf cbo_SelectedIndexChanged
                AddHandler cboTodofukenCode.SelectedIndexChanged, AddressOf cbo_SelectedIndexChanged
            ElseIf (DisplayCombo = DisplayComboKbn.Shichoson) Then
                RemoveHandler cboShikuchosonCode.SelectedIndexChanged, AddressOf cbo_SelectedIndexChanged
                AddHandler cboShikuchosonCode.SelectedIndexChanged, AddressOf cbo_SelectedIndexChanged
            End If

        Catch ex As Exception
            Dim strError As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            Dim saveResult As Boolean
            ' PageSave returns False after a successful save and True when validation fails.
            saveResult = Me.PageSave()

            ' Only after a successful save are the image released and the handler detached; when
            ' validation fails, the page keeps both.
            If Not (saveResult) Then
                'unload
                UnloadBackgroundImage()
            End If

            If Not (saveResult) AndAlso DisplayCombo = DisplayComboKbn.Todofuken Then
                RemoveHandler cboTodofukenCode.SelectedIndexChanged, AddressOf cbo_SelectedIndexChanged
            ElseIf Not (saveResult) AndAlso DisplayCombo = DisplayComboKbn.Shichoson Then
                RemoveHandler cboShikuchosonCode.SelectedIndexChanged, AddressOf cbo_SelectedIndexChanged
            End If

            Return saveResult
        Catch ex As Exception
            Dim strError As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(strError, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' On an exception the base class receives True, the same value as a validation
            ' failure.
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Sample mode returns False without saving anything. Otherwise, a failed check returns True,
    ''' and a passing check saves the header and then the page data before returning False.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        If IsShowSampleValue Then
            Return False
        Else
            If Me.PageCheck() Then
                Return True
            Else
                SaveHeaderData()
                SaveCurrentPageData()
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns True when validation of the page fails, so PageSave treats True as "not saved".
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        If Not (MyBase.Validate()) Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub LoadBackgroundImage()
        ' Loads the image from this form's own resources only when none is set, so repeated
        ' selections do not stack up images.
        If picReportImage.Image Is Nothing Then
            Me.picReportImage.SuspendLayout()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(Me.GetType())
            picReportImage.Image = DirectCast(resources.GetObject("picReportImage.Image"), System.Drawing.Image)
            picReportImage.ResumeLayout()
        End If

    End Sub

    ''' <summary>
    ''' Detaches the image from the picture box before disposing it, so the control never draws a
    ''' disposed image.
    ''' </summary>
    Private Sub UnloadBackgroundImage()
        'end process
        If picReportImage.Image IsNot Nothing Then
            '背景イメージのunload処理
            Dim backgrouindImg As System.Drawing.Image = picReportImage.Image
            picReportImage.Image = Nothing
            backgrouindImg.Dispose()
            backgrouindImg = Nothing
        End If


    End Sub
#End Region

#Region "共通Function処理"
    ''' <summary>
    ''' The function-key wrappers below all delegate to the parent form, which owns the key bar.
    ''' Enabling passes the label text to show on the key.
    ''' </summary>
    Protected Sub SetF5KeyEnabled(ByVal keyText As String)
        Me.ParentAsTreeInputBase3.SetF5KeyEnabled(keyText)
    End Sub
    Protected Sub SetF5KeyDisabled()
        Me.ParentAsTreeInputBase3.SetF5KeyDisabled()
    End Sub
    Protected Function IsF5KeyEnabled() As Boolean
        Return Me.ParentAsTreeInputBase3.IsF5KeyEnabled()
    End Function

    Protected Sub SetF6KeyEnabled(ByVal keyText As String)
        Me.ParentAsTreeInputBase3.SetF6KeyEnabled(keyText)
    End Sub
    Protected Sub SetF6KeyDisabled()
        Me.ParentAsTreeInputBase3.SetF6KeyDisabled()
    End Sub
    Protected Function IsF6KeyEnabled() As Boolean
        Return Me.ParentAsTreeInputBase3.IsF6KeyEnabled()
    End Function

    Protected Sub SetF7KeyEnabled(ByVal keyText As String)
        Me.ParentAsTreeInputBase3.SetF7KeyEnabled(keyText)
    End Sub
    Protected Sub SetF7KeyDisabled()
        Me.ParentAsTreeInputBase3.SetF7KeyDisabled()
    End Sub
    Protected Function IsF7KeyEnabled() As Boolean
        Return Me.ParentAsTreeInputBase3.IsF7KeyEnabled()
    End Function

    Protected Sub SetF8KeyEnabled(ByVal keyText As String)
        Me.ParentAsTreeInputBase3.SetF8KeyEnabled(keyText)
    End Sub
    Protected Sub SetF8KeyDisabled()
        Me.ParentAsTreeInputBase3.SetF8KeyDisabled()
    End Sub
    Protected Function IsF8KeyEnabled() As Boolean
        Return Me.ParentAsTreeInputBase3.IsF8KeyEnabled()
    End Function

    Protected Sub SetF9KeyEnabled(ByVal keyText As String)
        Me.ParentAsTreeInputBase3.SetF9KeyEnabled(keyText)
    End Sub
    Protected Sub SetF9KeyDisabled()
        Me.ParentAsTreeInputBase3.SetF9KeyDisabled()
    End Sub
    Protected Function IsF9KeyEnabled() As Boolean
        Return Me.ParentAsTreeInputBase3.IsF9KeyEnabled()
    End Function

#End Region

#Region "internal処理"
    ''' <summary>
    ''' Called by ShowCurrentPageData so the OK button has focus before SetCurrentPageActiveControl
    ''' chooses the final control.
    ''' </summary>
    Friend Sub SetActiveAffirmationButton()
        Me.btnAffirmation.Select()
    End Sub

    ''' <summary>
    ''' Runs the same save and release steps as leaving the page in the tree, and returns the same
    ''' result.
    ''' </summary>
    Friend Function PageClose() As Boolean
        Return Me.PageBeforeSelect()

    End Function

    ''' <summary>
    ''' Releases the image, then disposes the picture box and clears the field. A second call
    ''' therefore finds Nothing and skips this block.
    ''' </summary>
    Friend Sub ReleaseResource(Optional forceGCCollect As Boolean = False)
        If (Me.picReportImage IsNot Nothing) Then
            Me.UnloadBackgroundImage()

            Me.picReportImage.Dispose()
            Me.picReportImage = Nothing
        End If

        ' On request, a collection is forced and pending messages are processed right after the
        ' release.
        If (forceGCCollect) Then
            System.GC.Collect()
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub
#End Region


#Region "ダミーデータ設定"

    ''' <summary>
    ''' Overridable so derived pages can supply their own dummy values. By default the controls of
    ''' pnlMain are filled recursively.
    ''' </summary>
    Protected Overridable Sub ShowSampleValue()
        SetSampleValue(Me.pnlMain.Controls)
    End Sub
    ''' <summary>
    ''' Fills each known editor with a value at the edge of its limits, so the layout can be checked
    ''' with the longest content. Other controls are left as they are.
    ''' </summary>
    Private Sub SetSampleValue(targetControlCollection As Control.ControlCollection)
        Dim numeric As JalnorexNumericEditor
        Dim multiText As JalnorexMultiLineTextBox
        Dim textEditor As JalnorexTextEditor

        For Each ctrl As Control In targetControlCollection
            If TypeOf ctrl Is JalnorexNumericEditor Then
                '数値編集欄
                numeric = DirectCast(ctrl, JalnorexNumericEditor)

                ' A range that allows negatives shows MinValue; otherwise MaxValue is shown. The
                ' widest value of each field is displayed either way.
                If numeric.MinValue < 0 Then
                    numeric.DBValue = numeric.MinValue
                Else
                    numeric.DBValue = numeric.MaxValue
                End If
            ElseIf TypeOf ctrl Is JalnorexMultiLineTextBox Then
                '複数行編集欄
                multiText = DirectCast(ctrl, JalnorexMultiLineTextBox)
                ' Fills every allowed row with a full-length line, using MaxLength characters per
                ' line and MaxRow lines.
                multiText.DBValue = CreateSampleText(multiText.MaxLength, multiText.MaxRow)
            ElseIf TypeOf ctrl Is JalnorexTextEditor Then
                'テキスト編集欄
                textEditor = DirectCast(ctrl, JalnorexTextEditor)

                textEditor.DBValue = CreateSampleText(textEditor.MaxLength)
            ElseIf TypeOf ctrl Is JalnorexDateTimeEditor4 Then
                '日付編集欄
                DirectCast(ctrl, JalnorexDateTimeEditor4).DBValue = DateTime.Now
            ElseIf TypeOf ctrl Is JalnorexCheckEditor Then
                'チェックボックス編集欄
                DirectCast(ctrl, JalnorexCheckEditor).Checked = True
            Else
                'その他不明なコントロールは何もしない
            End If

            '子コントロールに対しても設定
            If Not TypeOf ctrl Is UserControl Then
                '下位のコントロールは再帰処理によってコントロールされるため、
                'ユーザコントロールに関しては下位処理は行われないように修正
                SetSampleValue(ctrl.Controls)
            End If
        Next ctrl
    End Sub

    ''' <summary>
    ''' 指定された桁数のダミーテキストを作成する
    ''' </summary>
    ''' <param name="maxlength"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 0の場合は50桁として計算する
    ''' </remarks>
    Private Function CreateSampleText(ByVal maxlength As Integer) As String
        ' Produces the repeating digit sequence 1 to 9 and then 0. For example, length 12 gives
        ' 123456789012. A MaxLength of 0 is treated as 50.
        Dim length As Integer = maxlength
        If length = 0 Then
            length = 50
        End If

        Dim sbValue As New StringBuilder(length)

        Dim v As Integer = 1
        ' A negative length skips the loop and returns an empty string.
        For cnt As Integer = 0 To length - 1
            sbValue.Append(v.ToString())
            If v = 9 Then
                v = 0
            Else
                v += 1
            End If
        Next
        Return sbValue.ToString()
    End Function

    ''' <summary>
    ''' 指定された桁数と行数のダミーテキストを作成する
    ''' </summary>
    ''' <param name="lineMaxLength">最大桁数。</param>
    ''' <param name="lineCount">行数</param>
    ''' <returns>指定された桁数と行数で埋められたダミーテキスト</returns>
    ''' <remarks></remarks>
    Private Function CreateSampleText(ByVal lineMaxLength As Integer, lineCount As Integer) As String
        Dim sbValue As StringBuilder
        Dim lineData As String
        Dim lineNo As Integer

        ' Holds the number of line breaks between lines, used only to size the builder.
        lineNo = lineCount - 1

        lineData = CreateSampleText(lineMaxLength)

        ' The capacity is lineMaxLength × lineCount characters plus one line break between each
        ' pair of lines. For example, 10 by 3 reserves 30 characters plus two line breaks.
        sbValue = New StringBuilder(lineMaxLength * lineCount + Environment.NewLine.Length * lineNo)

        sbValue.Append(lineData)

        ' The first line is appended before the loop, so a lineCount of 1 or less yields a single
        ' line. For example, 3 yields three identical lines.
        For idx As Integer = 2 To lineCount
            sbValue.AppendFormat("{0}{1}", Environment.NewLine, lineData)
        Next

        Return sbValue.ToString()
    End Function

    ''' <summary>
    ''' コントロールのプロパティ設定内容をテキストとして収集する。
    ''' </summary>
    ''' <param name="targetControlCollection">収集する対象のコントロール。</param>
    ''' <returns>収集された設定テキスト</returns>
    ''' <remarks></remarks>
    Private Function CreateControlPropertySettingText(targetControlCollection As Control.ControlCollection) As String
        ' Builds a text dump with the name, type and tab settings of every control, plus limits
        ' for editors and combo items. A separate section checks numeric editors against the
        ' expected amount settings.
        Dim sb As New StringBuilder(5000)
        Dim numericSb As New StringBuilder(2000)
        Dim numeric As JalnorexNumericEditor
        Dim multiText As JalnorexMultiLineTextBox
        Dim textEditor As JalnorexTextEditor
        Dim combo As JalnorexComboEditor
        Dim hasError As Boolean

        ' The counters are local to each call, so every nested level of the recursion appends its
        ' own summary to the text it returns.
        Dim netRateSum As Integer = 0
        Dim netRateCheckErrorCount As Integer = 0

        For Each ctrl As Control In targetControlCollection
            sb.AppendLine()
            sb.AppendFormat("Name:{0}", ctrl.Name)
            sb.Append(ControlChars.Tab)
            sb.AppendFormat("Type:{0}", ctrl.GetType().ToString())
            sb.Append(ControlChars.Tab)
            sb.AppendFormat("TabStop:{0}", ctrl.TabStop)
            sb.Append(ControlChars.Tab)
            sb.AppendFormat("TabIndex:{0}", ctrl.TabIndex)
            sb.AppendLine()
            If TypeOf ctrl Is JalnorexNumericEditor Then
                '数値編集欄
                numeric = DirectCast(ctrl, JalnorexNumericEditor)

                sb.AppendFormat("{0}MaxValue:{2}{1}", ControlChars.Tab, Environment.NewLine, numeric.MaxValue)

                sb.AppendFormat("{0}MinValue:{2}{1}", ControlChars.Tab, Environment.NewLine, numeric.MinValue)

                sb.AppendFormat("{0}DisplayFormat:{2}{1}", ControlChars.Tab, Environment.NewLine, numeric.DisplayFormat.Digit)

                sb.AppendFormat("{0}Format:{2}{1}", ControlChars.Tab, Environment.NewLine, numeric.Format.Digit)

                numericSb.AppendFormat("{1}Name:{0}{1}", ctrl.Name, Environment.NewLine)

                hasError = False
                Const formatDisplayKin As String = "##,###,###,##0"
                Const formatMinusDefault As String = "-"
                Const formatEmp0Default As String = "0"

                ' An editor counts as an amount field only if its range is exactly -99999999999 to
                ' 99999999999. The format checks are made only inside that case, and any other
                ' range is a single NG.
                If numeric.MaxValue = 99999999999D AndAlso
                   numeric.MinValue = -99999999999D Then
                    numericSb.AppendLine("  桁：OK")

                    If formatDisplayKin.Equals(numeric.DisplayFormat.Digit) Then
                        numericSb.AppendLine("  表示 - フォーマット：OK")
                    Else
                        hasError = True
                        numericSb.AppendLine("  表示 - フォーマット：NG")
                        numericSb.AppendFormat("  {0}", numeric.DisplayFormat.Digit)
                    End If

                    If formatEmp0Default.Equals(numeric.DisplayFormat.Zero) Then
                        numericSb.AppendLine("  表示 - 0 表示：OK")
                    Else
                        hasError = True
                        numericSb.AppendLine("  表示 - 0 表示：NG")
                        numericSb.AppendFormat("  {0}", numeric.DisplayFormat.Zero)
                    End If

                    If formatMinusDefault.Equals(numeric.DisplayFormat.NegativePrefix) Then
                        numericSb.AppendLine("  表示 - マイナス表示：OK")
                    Else
                        hasError = True
                        numericSb.AppendLine("  表示 - マイナス表示：NG")
                        numericSb.AppendFormat("  {0}", numeric.DisplayFormat.NegativePrefix)
                    End If

                    If formatDisplayKin.Equals(numeric.Format.Digit) Then
                        numericSb.AppendLine("  入力 - フォーマット：OK")
                    Else
                        hasError = True
                        numericSb.AppendLine("  入力 - フォーマット：NG")
                        numericSb.AppendFormat("  {0}", numeric.Format.Digit)
                    End If

                    If formatEmp0Default.Equals(numeric.Format.Zero) Then
                        numericSb.AppendLine("  入力 - 0 表示：OK")
                    Else
                        hasError = True
                        numericSb.AppendLine("  入力 - 0 表示：NG")
                        numericSb.AppendFormat("  {0}", numeric.Format.Zero)
                    End If

                    If formatMinusDefault.Equals(numeric.Format.NegativePrefix) Then
                        numericSb.AppendLine("  入力 - マイナス表示：OK")
                    Else
                        hasError = True
                        numericSb.AppendLine("  入力 - マイナス表示：NG")
                        numericSb.AppendFormat("  {0}", numeric.Format.NegativePrefix)
                    End If
                Else
                    'エラー
                    numericSb.AppendLine("  桁：NG")
                    hasError = True
                End If

                ' Each numeric editor is counted once, either as matching the amount settings or
                ' as differing from them, and the two counts add up to the total in the summary.
                If hasError Then
                    netRateCheckErrorCount += 1
                    numericSb.AppendLine("通常の金額欄と異なります。")
                    numericSb.AppendFormat("  MaxValue:{1}, MinValue:{2}{0}", Environment.NewLine, numeric.MaxValue, numeric.MinValue)
                Else
                    netRateSum += 1
                    numericSb.AppendLine("通常の金額欄です。")
                End If
            ElseIf TypeOf ctrl Is JalnorexMultiLineTextBox Then
                '複数行編集欄
                multiText = DirectCast(ctrl, JalnorexMultiLineTextBox)

                sb.AppendFormat("{0}MaxRow:{2}{1}", ControlChars.Tab, Environment.NewLine, multiText.MaxRow)

                sb.AppendFormat("{0}MaxLength:{2}{1}", ControlChars.Tab, Environment.NewLine, multiText.MaxLength)
            ElseIf TypeOf ctrl Is JalnorexTextEditor Then
                'テキスト編集欄
                textEditor = DirectCast(ctrl, JalnorexTextEditor)

                sb.AppendFormat("{0}MaxLength:{2}{1}", ControlChars.Tab, Environment.NewLine, textEditor.MaxLength)
            ElseIf TypeOf ctrl Is JalnorexDateTimeEditor4 Then
                '日付編集欄
            ElseIf TypeOf ctrl Is JalnorexCheckEditor Then
                'チェックボックス編集
            ElseIf TypeOf ctrl Is JalnorexComboEditor Then
                'コンボボックス
                combo = DirectCast(ctrl, JalnorexComboEditor)
                sb.AppendFormat("{0}Items.Count:{2}{1}", ControlChars.Tab, Environment.NewLine, combo.Items.Count)
                ' Lists each item's content, description and value, each indented by two tabs,
                ' under the combo's item count.
                For Each itm As GrapeCity.Win.Input.ComboItem In combo.Items
                    sb.AppendFormat("{0}{0}Content:{2}{1}", ControlChars.Tab, Environment.NewLine, itm.Content)
                    sb.AppendFormat("{0}{0}Description:{2}{1}", ControlChars.Tab, Environment.NewLine, itm.Description)
                    sb.AppendFormat("{0}{0}Value:{2}{1}", ControlChars.Tab, Environment.NewLine, itm.Value)
                Next
            Else
                'その他不明なコントロールは何もしない
            End If

            '子コントロールに対しても設定
            If Not TypeOf ctrl Is UserControl Then
                '下位のコントロールは再帰処理によってコントロールされるため、
                'ユーザコントロールに関しては下位処理は行われないように修正
                sb.Append(Me.CreateControlPropertySettingText(ctrl.Controls))
            End If
        Next ctrl

        sb.AppendLine("")
        sb.AppendLine("---------------------- JalnorexNumericEditor チェック結果 ---------------------------------")
        ' The total is the sum of matching and differing numeric editors found at this level,
        ' shown as a breakdown of the two counts.
        sb.AppendFormat("総数：{0}(金額設定：{1}, 金額設定以外：{2})", netRateSum + netRateCheckErrorCount, netRateSum, netRateCheckErrorCount)
        sb.AppendLine(numericSb.ToString())

        Return sb.ToString()
    End Function


    Protected Sub DebugWriteControlPropertyValue()
    End Sub
#End Region

End Class
