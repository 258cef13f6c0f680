Imports System.ComponentModel
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data

<Framework.Library.Attribute.ClassVersionAttribute("1.5.1")>
Public Class frmHtsAddressSelect
    Inherits FormBase

    ''' <summary>
    ''' Maps each prefecture name to the first two characters of its ShichosonCode. SetData and
    ''' GetData use this prefix to filter office rows.
    ''' </summary>
    Private TodoufukenList As New Hashtable
    ''' <summary>
    ''' Prefecture whose offices are in the grid now. It stays empty until the first selection,
    ''' which tells the combo handler there is nothing to save yet.
    ''' </summary>
    Private NowTodofuken As String = ""
    ''' <summary>
    ''' Combo index of JigyoshoDataHolder.DefaultTodofuken, or -1 if no listed prefecture matches
    ''' it.
    ''' </summary>
    Private DefaultIndex As Integer = -1

    ''' <summary>
    ''' Column indexes of shtAddressSelect.
    ''' </summary>
    Public Enum AddressSelectCol
        Num = 0
        ShuJigyosho
        Name
        Address
    End Enum

    ''' <summary>
    ''' 事業所データ
    ''' </summary>
    Public ReadOnly Property JigyoshoDataHolder() As HtsJigyoshoInfoDataHolder
        Get
            Return CType(DataHolder, HtsJigyoshoInfoDataHolder)
        End Get
    End Property

    Private Sub frmHtsAddressSelect_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            '初期処理
            cboTodofuken.Clear()

            'FocusMove
            shtAddressSelect.Controller.IsFocusMoveOnEnter = False

            Dim Rows() As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
            Dim InputData As HtsJigyoshoInfoData = JigyoshoDataHolder.HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData

            Dim Index As Integer = 0
            ' Takes only rows with a non-empty office name, sorted by ShichosonCode. The combo
            ' items therefore follow code order, and each prefecture appears where its first
            ' office appears.
            Rows = CType(InputData.M_HtsJigyoshoInfo.Select("NOT ISNULL(JigyoshoName,'')=''", "ShichosonCode ASC,JigyoshoNumber ASC"), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow())
            For Each Row As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow In Rows
                'コンボボックス
                If TodoufukenList.ContainsKey(Row.Todoufuken) = False Then
                    ' Only the first row of each prefecture adds an entry. For example, an office
                    ' whose code begins "13" stores "13" as that prefecture's prefix.
                    TodoufukenList.Add(NullReplace.NStr(Row.Todoufuken), Row.ShichosonCode.Substring(0, 2))
                    cboTodofuken.Items.Add(Row.Todoufuken)
                    'デフォルト都道府県
                    If JigyoshoDataHolder.DefaultTodofuken = Row.Todoufuken Then
                        DefaultIndex = Index
                    End If

                    ' Index counts distinct prefectures added, so it matches the combo item
                    ' position used for DefaultIndex.
                    Index = Index + 1
                End If

            Next

            '破棄
            InputData = Nothing

            ' Choosing an item makes cboTodofuken_SelectedIndexChanged fill the grid. If no
            ' prefecture was found, the grid stays empty.
            If Not DefaultIndex = -1 Then
                'デフォルトIndex
                cboTodofuken.SelectedIndex = DefaultIndex
            Else
                If cboTodofuken.Items.Count > 0 Then
                    cboTodofuken.SelectedIndex = 0
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub frmHtsAddressSelect_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try

            ' Saves the marks of the prefecture on screen. Prefectures visited earlier were
            ' already saved when the combo selection changed.
            GetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub btnAffirmation_Click(sender As Object, e As System.EventArgs) Handles btnAffirmation.Click
        CloseMe()

    End Sub

    Private Sub cboTodofuken_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboTodofuken.SelectedIndexChanged
        Try

            ' GetData must run while NowTodofuken still names the prefecture being left, because
            ' it filters rows by that prefecture's prefix. Running it after the assignment would
            ' write the marks into the wrong prefecture's rows.
            If NowTodofuken <> "" Then
                GetData()
            End If

            NowTodofuken = cboTodofuken.Value

            If cboTodofuken.SelectedIndex <> -1 Then
                SetData()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtAddressSelect_EnterEdit(sender As Object, e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) Handles shtAddressSelect.EnterEdit
        Try
            '主たる事業所複数選択不可
            e.Cancel = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtAddressSelect_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtAddressSelect.LeaveCell
        Try
            '主たる事業所選択肢が無ければカーソル移動禁止

            If NowTodofuken <> JigyoshoDataHolder.HonshaTodofuken OrElse e.NewPosition.Row = 0 Then
                If NullReplace.NStr(shtAddressSelect.GetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.Name, e.NewPosition.Row))) = "" Then
                    e.Cancel = True
                End If
            Else
                e.Cancel = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtAddressSelect_BlockSelected(sender As Object, e As GrapeCity.Win.ElTabelle.BlockSelectedEventArgs) Handles shtAddressSelect.BlockSelected
        Try
            Dim i As Integer

            Try
                '画面表示を一時中断
                shtAddressSelect.Redraw = False

                ' Makes the mark single-choice: the active row gets 0 and every other row is
                ' cleared to DBNull. GetData later reads 0 as the main office.
                For i = 0 To shtAddressSelect.MaxRows - 1

                    If i = shtAddressSelect.ActivePosition.Row Then
                        shtAddressSelect.SetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.ShuJigyosho, i), 0)
                    Else
                        shtAddressSelect.SetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.ShuJigyosho, i), DBNull.Value)
                    End If
                Next

            Catch ex As Exception
                UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            End Try

        Finally
            '画面表示を再開
            shtAddressSelect.Redraw = True
        End Try

    End Sub

    Private Sub shtAddressSelect_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtAddressSelect.KeyDown
        ' Enter moves focus out of the grid instead of moving between cells, which matches
        ' IsFocusMoveOnEnter being turned off in Load.
        If e.KeyCode = Keys.Enter Then

            If e.Shift Then
                '前のコントロールへ
                cboTodofuken.Focus()
            Else
                '次のコントロールへ
                btnAffirmation.Focus()
            End If

            e.Handled = True
        End If
    End Sub

    Private Sub SetData()

        ' Selects offices whose code starts with the current prefecture's prefix, for example
        ' "13%".
        Dim Filter As String = String.Format("ShichosonCode LIKE '{0}%'", NullReplace.NStr(TodoufukenList.Item(NowTodofuken)))
        Dim Rows() As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow

        Dim DefaultJigyosho As Integer = 0

        '画面表示を一時中断
        shtAddressSelect.Redraw = False

        '１行目に移動
        shtAddressSelect.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.FirstRow)

        shtAddressSelect(0, 0).BackColor = SystemColors.Control
        shtAddressSelect(1, 0).BackColor = Color.Empty
        shtAddressSelect(1, 0).BackColor = Color.Empty
        shtAddressSelect(1, 0).BackColor = Color.Empty


        '■地方税申告書データ
        Dim InputDatas As HtsJigyoshoInfoData = JigyoshoDataHolder.HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData
        ' Sorted by JigyoshoNumber so that grid row i lines up with Rows(i) in GetData.
        Rows = CType(InputDatas.M_HtsJigyoshoInfo.Select(Filter, "JigyoshoNumber ASC"), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow())

        'シート初期化
        shtAddressSelect.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, shtAddressSelect.MaxColumns - 1, shtAddressSelect.MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.All)
        ' The grid always shows at least 10 rows. For example, 3 offices give 10 rows, and 14
        ' offices give 14 rows.
        If Rows.Length <= 10 Then
            shtAddressSelect.MaxRows = 10
        Else
            shtAddressSelect.MaxRows = Rows.Length
        End If

        For j As Integer = 1 To shtAddressSelect.MaxRows - 1
            'フォーマット設定
            shtAddressSelect.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtAddressSelect.MaxColumns - 1, 0), New GrapeCity.Win.ElTabelle.Position(0, j), GrapeCity.Win.ElTabelle.DataTransferMode.BlockSize)
            shtAddressSelect.Rows(j).Height = shtAddressSelect.Rows(0).Height
        Next

        'フォーマットを変更する場合必須
        shtAddressSelect.Controller.InitCell()

        '最大行数に合わせて枠内
        For i As Integer = 0 To Rows.Length - 1
            shtAddressSelect.SetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.Num, i), i + 1)

            ' Row 0 is the default active row when no office is flagged. If several offices are
            ' flagged, the last one sets the active row.
            If Rows(i).ShuJigyoshoKbn Then
                shtAddressSelect.SetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.ShuJigyosho, i), 0)
                DefaultJigyosho = i
            Else
                shtAddressSelect.SetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.ShuJigyosho, i), DBNull.Value)
            End If

            shtAddressSelect.SetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.Name, i), Rows(i).JigyoshoName)
            shtAddressSelect.SetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.Address, i), Rows(i).Shichoson & Rows(i).Address)
        Next

        ' Pads short lists. With 3 offices, rows 3 to 9 show the numbers 4 to 10 and their mark
        ' cells are disabled.
        If Rows.Length < 10 Then
            For j As Integer = Rows.Length To 9
                shtAddressSelect.SetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.Num, j), j + 1)
                shtAddressSelect(AddressSelectCol.ShuJigyosho, j).Enabled = False
            Next
        End If

        '主たる都道府県なら主たるは選択できない
        If NowTodofuken = JigyoshoDataHolder.HonshaTodofuken Then
            For j As Integer = 1 To shtAddressSelect.MaxRows - 1
                shtAddressSelect(AddressSelectCol.ShuJigyosho, j).Enabled = False
            Next
        End If

        'デフォルト事業所
        shtAddressSelect.ActivePosition = New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.ShuJigyosho, DefaultJigyosho)

        '破棄
        InputDatas = Nothing
        '画面表示を再開
        shtAddressSelect.Redraw = True
        Rows = Nothing

    End Sub

    Private Sub GetData()

        ' Must use the same filter and sort as SetData, so that grid row i refers to Rows(i).
        Dim Filter As String = String.Format("ShichosonCode LIKE '{0}%'", NullReplace.NStr(TodoufukenList.Item(NowTodofuken)))
        Dim Rows() As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        Dim i As Integer

        '■地方税申告書データ
        Dim InputDatas As HtsJigyoshoInfoData = JigyoshoDataHolder.HtsJigyoshoInfoEntryResult.HtsJigyoshoInfoData

        Rows = CType(InputDatas.M_HtsJigyoshoInfo.Select(Filter, "JigyoshoNumber ASC"), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow())

        For i = 0 To Rows.Length - 1
            ' A cell value of "0" means the office is marked as main. Each office in the
            ' prefecture gets its flag reset to true or false. Select returns the table's own
            ' rows, so the change stays in JigyoshoDataHolder's dataset.
            If NullReplace.NStr(shtAddressSelect.GetNValue(New GrapeCity.Win.ElTabelle.Position(AddressSelectCol.ShuJigyosho, i))) = "0" Then
                Rows(i).ShuJigyoshoKbn = True
            Else
                Rows(i).ShuJigyoshoKbn = False
            End If
        Next

        '破棄
        InputDatas = Nothing
        Rows = Nothing

    End Sub

End Class
