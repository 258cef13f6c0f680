' Lets the user copy shareholder rows from the client's shareholder-and-family list into the
' Beppyo 2 detail table of the return being edited. The form takes its data from the
' ShinkokushoInputData held in the base form's DataHolder. On load, both grids are set up and
' filled from that data: the source list on the left and the current detail rows on the right. F10
' reads the option buttons and either appends to or rebuilds the detail table. It then re-sorts
' that table by rank and closes the form. F12 closes the form and leaves the data as it was.
Option Explicit On 
Option Strict On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' Inherits FormBase, whose DataHolder and UserContext supply the input data and the office and
''' client IDs written into every new detail row.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Public Class frmHtsKabunushiInyo
    Inherits Framework.UI.FormBase

#Region "定数"
    ''' <summary>
    ''' Marks a missing integer. ConvertInteger returns it for Nothing or DBNull, and the sort
    ''' expressions substitute it for null ranks. A blank rank therefore fails the "= 1", "&lt; 4"
    ''' and "&lt;= 3" filters below, so blank-rank rows are removed in the partial append modes and
    ''' are not copied in the partial rebuild modes.
    ''' </summary>
    Private Const NullInteger As Integer = 9999
    Private Const ChkB2_JigyoNendo As String = "2006/04/01"
    Private Const ChkB2_Old_JigyoNendo As String = "2006/03/31"
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' True while SetData writes the two grids and False otherwise.
    ''' </summary>
    Protected IsSettingData As Boolean = False
    Protected HtsData As Hts.Data2025.HtsResultData
#End Region

#Region "コンストラクタ"
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "プライベートプロパティ"
    ''' <summary>
    ''' 申告書入力データを取得する
    ''' </summary>
    ''' <returns>申告書入力データ</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast throws if DataHolder holds any type other than
            ' HtsShinkokushoInputDataHolder. The property returns whatever that holder currently
            ' references, so it sees the new dataset after GetInyoData replaces HtsB02MeisaiData.
            Return DirectCast(Me.DataHolder, HtsShinkokushoInputDataHolder).ShinkokushoInputData
        End Get
    End Property
#End Region

#Region "フォーム渡し値"
#End Region

#Region "初期処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     すべてのコントロールを初期化します。 </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub frmHtsKabunushiInyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any exception during set-up or filling is caught below and shown as a message box, and
        ' the form stays open in whatever state it reached.
        Try
            ' ガイドの表示
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)
            Dim logic As New HtsFixGuideLogicGW()
            ' The guide text is looked up by the form's Name, both in the service call and in the
            ' returned data.
            Dim data As Hts.Data2025.HtsFixGuideData = logic.GetGuideData(Me.UserContext, Me.Name)
            Me.lblKoteiGuide.Text = data.GetGuideinfo(Me.Name)

            ' Both grids get the same Enter and Tab settings before InitCell, and this must happen
            ' before SetData fills them.
            Me.shtKomonsakiKabunushi.Controller.IsFocusMoveOnEnter = False
            shtKomonsakiKabunushi.Controller.IsCellMoveOnTab = True
            shtKomonsakiKabunushi.Controller.IsMoveOnTab = False
            Me.shtKomonsakiKabunushi.Controller.InitCell()

            Me.shtBeppyo2.Controller.IsFocusMoveOnEnter = False
            shtBeppyo2.Controller.IsCellMoveOnTab = True
            shtBeppyo2.Controller.IsMoveOnTab = False
            Me.shtBeppyo2.Controller.InitCell()

            ' 各コントロールへのデータ設定

            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                     MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "ファンクションキー処理"

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            ' Only the inner input data is checked here; the form closes in either case, so a
            ' Nothing value just skips the copy.
            If Not Me.ShinkokushoInputData Is Nothing Then
                Me.GetInyoData()
            End If
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                            MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without calling GetInyoData, so neither data table is changed.
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), _
                                            MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "データ取得処理"

    ''' <summary>
    ''' Fills the source grid and then the detail grid, keeping IsSettingData True for the whole
    ''' time.
    ''' </summary>
    Private Sub SetData()
        Me.IsSettingData = True
        Me.SetDataKomonsaki() ' 顧問先株主及び同族
        Me.SetB02() ' HTS別表2（一）
        Me.IsSettingData = False
    End Sub

    Private Sub SetDataKomonsaki()

        ' Copies the client's shareholder rows into shtKomonsakiKabunushi; when the source table
        ' is empty, the grid is left exactly as it was.
        Dim cmmKabunsuhisaiData As CmmKomonsakiKabunushiDozokuData = Me.ShinkokushoInputData.CmmKomonsakiKabunushiDozokuData
        Dim count As Integer = cmmKabunsuhisaiData.M_CmmKomonsakiKabunushiDozoku.Count
        If count > 0 Then
            Me.shtKomonsakiKabunushi.Redraw = False
            Me.shtKomonsakiKabunushi.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CtrlHome)
            ' idx is the last existing grid row index. The Clear range covers columns 0 to 1 from
            ' row 0 to idx before new values are written.
            Dim idx As Integer = Me.shtKomonsakiKabunushi.MaxRows - 1
            Me.shtKomonsakiKabunushi.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, 1, idx))

            ' count becomes the last data index. Example: a grid with 3 rows (idx 2) and 5 data
            ' rows (count 4) runs the loop for 2 and 3. That adds 2 lines, making 5 rows, and each
            ' new row gets row 0's height.
            count = count - 1
            If idx < count Then
                For rowCnt As Integer = idx To count - 1
                    Me.shtKomonsakiKabunushi.Controller.AddLine()
                    Me.shtKomonsakiKabunushi.Rows(rowCnt + 1).Height = Me.shtKomonsakiKabunushi.Rows(0).Height

                Next
            End If

            ' Writes order, code and name into columns 0, 1 and 2 of row i, using the grid row
            ' that matches each data row.
            For i As Integer = 0 To count
                Dim kabunushiRow As Hts.Data2025.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozokuRow = _
                    cmmKabunsuhisaiData.M_CmmKomonsakiKabunushiDozoku(i)

                HtsCommon.SetNValue(Me.shtKomonsakiKabunushi, New GrapeCity.Win.ElTabelle.Position(0, i), kabunushiRow.NKabunushiOrder)
                HtsCommon.SetNValue(Me.shtKomonsakiKabunushi, New GrapeCity.Win.ElTabelle.Position(1, i), kabunushiRow.NKabunushiCode)
                HtsCommon.SetNValue(Me.shtKomonsakiKabunushi, New GrapeCity.Win.ElTabelle.Position(2, i), kabunushiRow.NKabunushiName)
            Next

            Me.shtKomonsakiKabunushi.Controller.InitCell()
            ' After the values are written, the grid rows are sorted by column 0 (order) and then
            ' column 1 (code), both ascending. Only the display is reordered; the data table keeps
            ' its own row order.
            Dim keyList(1) As GrapeCity.Win.ElTabelle.SortItem
            keyList(0) = New GrapeCity.Win.ElTabelle.SortItem(0, True, GrapeCity.Win.ElTabelle.SortOrder.Ascending)  ' ソート基準（列1）
            keyList(1) = New GrapeCity.Win.ElTabelle.SortItem(1, True, GrapeCity.Win.ElTabelle.SortOrder.Ascending)  ' ソート基準（列2）
            Me.shtKomonsakiKabunushi.Sort(keyList)
            Me.shtKomonsakiKabunushi.Redraw = True

        End If
        cmmKabunsuhisaiData = Nothing
    End Sub

    ''' <summary>
    ''' Same fill pattern as SetDataKomonsaki for shtBeppyo2, showing rank, code and name from the
    ''' detail table. No sort is applied, so rows appear in table order, which GetInyoData leaves
    ''' sorted by rank.
    ''' </summary>
    Private Sub SetB02()

        Dim b02MeisaiData As HtsB02MeisaiData = Me.ShinkokushoInputData.HtsB02MeisaiData
        Dim count As Integer = b02MeisaiData.M_HtsB02Meisai.Count
        If count > 0 Then
            Me.shtBeppyo2.Redraw = False
            Me.shtBeppyo2.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CtrlHome)
            Dim idx As Integer = Me.shtBeppyo2.MaxRows - 1
            Me.shtBeppyo2.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, 1, idx))

            count = count - 1
            If idx < count Then
                For rowCnt As Integer = idx To count - 1
                    Me.shtBeppyo2.Controller.AddLine()
                    Me.shtBeppyo2.Rows(rowCnt + 1).Height = Me.shtBeppyo2.Rows(0).Height

                Next
            End If

            For i As Integer = 0 To count
                Dim meisaiRow As Hts.Data2025.HtsB02MeisaiData.M_HtsB02MeisaiRow = _
                    b02MeisaiData.M_HtsB02Meisai(i)

                HtsCommon.SetNValue(Me.shtBeppyo2, New GrapeCity.Win.ElTabelle.Position(0, i), meisaiRow.NJuniKabushikiSu)
                HtsCommon.SetNValue(Me.shtBeppyo2, New GrapeCity.Win.ElTabelle.Position(1, i), meisaiRow.NKabunushiCode)
                HtsCommon.SetNValue(Me.shtBeppyo2, New GrapeCity.Win.ElTabelle.Position(2, i), meisaiRow.NKabunushiName)
            Next

            Me.shtBeppyo2.Controller.InitCell()
            Me.shtBeppyo2.Redraw = True
        End If
        b02MeisaiData = Nothing
    End Sub

    ''' <summary>
    ''' Runs on F10. It copies source rows into the detail table and then replaces that table with a
    ''' copy ordered by share rank and then voting-rights rank.
    ''' </summary>
    Private Sub GetInyoData()
        '引用方式の判断
        Dim inyoHoshiki As Inyo

        ' The mode comes from the option buttons: optAll gives All, opt1inomi gives IchiiNomi, and
        ' any other state gives SaniMade.
        If optAll.Checked Then
            inyoHoshiki = Inyo.All
        ElseIf opt1inomi.Checked Then
            inyoHoshiki = Inyo.IchiiNomi
        Else
            inyoHoshiki = Inyo.SaniMade
        End If

        '引用
        If Me.optTsuikaInyo.Checked Then
            ' optTsuikaInyo checked keeps existing detail rows and appends to them; otherwise the
            ' table is cleared and rebuilt from the source list.
            Me.GetInyoDataAdd(inyoHoshiki)
        Else
            Me.GetInyoDataNew(inyoHoshiki)
        End If
        '順位順に並べ替える
        Dim sortedData As New HtsB02MeisaiData

        ' 仮キーを作成
        With Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai
            ' These are temporary expression columns that sort blank ranks as NullInteger, after
            ' every rank. Sorting on the raw columns would place the nulls differently.
            Dim column01 As New DataColumn("sortJuniKabushikiSu", GetType(System.Int32), "ISNULL(JuniKabushikiSu," & NullInteger.ToString() & ")")
            .Columns.Add(column01)
            Dim column02 As New DataColumn("sortJuniGiketsukenSu", GetType(System.Int32), "ISNULL(JuniGiketsukenSu," & NullInteger.ToString() & ")")
            .Columns.Add(column02)
            Dim JuniKabushikiSu As String = String.Format("{0},{1}", column01.ColumnName, column02.ColumnName)
            ' Select with a Nothing filter returns every row, ordered by the two temporary
            ' columns. For example, ranks 2, null and 1 come back as 1, 2, null.
            Dim sortWork() As HtsB02MeisaiData.M_HtsB02MeisaiRow = CType(.Select(Nothing, JuniKabushikiSu), HtsB02MeisaiData.M_HtsB02MeisaiRow())
            ' The temporary columns are removed before the merge, so the new dataset receives only
            ' the table's own columns.
            .Columns.Remove(column01)
            .Columns.Remove(column02)
            ' Merging into an empty dataset adds the rows in the order of sortWork, which is how
            ' the sorted order is kept.
            sortedData.Merge(sortWork)
        End With
        ' Assigning a new dataset replaces the old detail data object instead of reordering it in
        ' place.
        Me.ShinkokushoInputData.HtsB02MeisaiData = sortedData
    End Sub

    ''' <summary>
    ''' Append mode. In IchiiNomi and SaniMade it first drops existing rows outside the chosen
    ''' ranks. It then adds source rows within those ranks, numbering them from a fresh MeisaiID and
    ''' skipping any rank and code pair that is already present.
    ''' </summary>
    Private Sub GetInyoDataAdd(ByVal inyoHoushiki As Inyo)
        Dim Old_m_HtsB02MeisaiRow As HtsB02MeisaiData.M_HtsB02MeisaiRow

        Dim inputData As Hts.Data2025.HtsShinkokushoInputData = Me.ShinkokushoInputData
        Dim nCount As Integer = inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku.Count - 1
        Dim iCount As Integer = inputData.HtsB02MeisaiData.M_HtsB02Meisai.Count - 1
        Dim insertNo As Integer
        Dim meisaiRow As HtsB02MeisaiData.M_HtsB02MeisaiRow
        ' nCount and iCount are last indexes, so a count of 0 gives -1 and the loops that use them
        ' do not run.
        If inyoHoushiki = Inyo.IchiiNomi Then
            '１位の順位のみ
            insertNo = 0

            ' 既存データのクリア
            For i As Integer = 0 To iCount
                ' insertNo is the read position. A kept row advances it, and a removed row lets
                ' the next row shift into the same index. Example: ranks 1, 2, 1 leave rows 1 and
                ' 1 after three passes, one pass per original row.
                Dim junikabushikisu As Integer = Me.ConvertInteger(Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai(insertNo).NJuniKabushikiSu)
                If junikabushikisu = 1 Then
                    insertNo = insertNo + 1
                Else
                    Old_m_HtsB02MeisaiRow = Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai(insertNo)
                    Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.RemoveM_HtsB02MeisaiRow(Old_m_HtsB02MeisaiRow)
                End If
            Next

            ' New MeisaiIDs start at the original row count + 1, or after the highest existing ID
            ' if that is larger. For example, 5 existing rows with IDs 1 to 5 give new IDs 6, 7
            ' and so on.
            insertNo = System.Math.Max(iCount + 2, Me.GetNextMeisaiID())
            'データ挿入
            For i As Integer = 0 To nCount
                Dim kabunushiRow As Hts.Data2025.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozokuRow = _
                    inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku(i)
                ' A blank source order converts to NullInteger, so it is never 1 and is not copied
                ' in this mode.
                Dim junikabushikisu As Integer = Me.ConvertInteger(kabunushiRow.NKabunushiOrder)
                If junikabushikisu = 1 Then
                    ' The duplicate check also sees rows added earlier in this loop, so a repeated
                    ' rank and code pair in the source is copied only once.
                    If Me.CheckKabunushiCode(junikabushikisu, kabunushiRow.NKabunushiCode) Then
                        meisaiRow = Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
                        meisaiRow.NJimushoID = UserContext.JimushoID
                        meisaiRow.NNaibuID = UserContext.Komonsaki.NaibuID
                        meisaiRow.NMeisaiID = insertNo
                        meisaiRow.NKabunushiCode = kabunushiRow.NKabunushiCode
                        meisaiRow.NJuniKabushikiSu = kabunushiRow.NKabunushiOrder
                        meisaiRow.NKabunushiAddress = Me.ConvertAddress(kabunushiRow.NAddress1, _
                                                                                kabunushiRow.NAddress2)
                        meisaiRow.NKabunushiName = kabunushiRow.NKabunushiName
                        meisaiRow.NKabunushiZokugara = kabunushiRow.NTsudukigara

                        ' optKabushiki chooses the share count (NKabusu); otherwise the amount
                        ' (NKingaku) is used. When both class fields read "0", the value goes to
                        ' NHiShihaiHojinShusshiKingaku, and in any other case to
                        ' NSonotaKabunushiShusshiKingaku. The same rule is repeated in every copy
                        ' branch.
                        If Me.optKabushiki.Checked Then
                            If (kabunushiRow.NKabunushiKbn.ToString = "0" AndAlso _
                                kabunushiRow.NDozokuKaishaKbn.ToString = "0") Then
                                meisaiRow.NHiShihaiHojinShusshiKingaku = kabunushiRow.NKabusu
                            Else
                                meisaiRow.NSonotaKabunushiShusshiKingaku = kabunushiRow.NKabusu
                            End If
                        Else
                            If (kabunushiRow.NKabunushiKbn.ToString = "0" AndAlso _
                                kabunushiRow.NDozokuKaishaKbn.ToString = "0") Then
                                meisaiRow.NHiShihaiHojinShusshiKingaku = kabunushiRow.NKingaku
                            Else
                                meisaiRow.NSonotaKabunushiShusshiKingaku = kabunushiRow.NKingaku
                            End If
                        End If

                        Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.AddM_HtsB02MeisaiRow(meisaiRow)

                        ' Each added row takes the next ID, so IDs within one run are consecutive.
                        insertNo = insertNo + 1
                    End If
                End If
            Next
        ElseIf inyoHoushiki = Inyo.SaniMade Then
            '３位まで
            insertNo = 0

            ' 既存データのクリア
            For i As Integer = 0 To iCount
                ' Keeps rows whose rank converts to less than 4, which includes ranks 1 to 3 and
                ' also 0 or negative values. Blank ranks become NullInteger and are removed.
                Dim junikabushikisu As Integer = Me.ConvertInteger(inputData.HtsB02MeisaiData.M_HtsB02Meisai(insertNo).NJuniKabushikiSu)
                If junikabushikisu < 4 Then
                    insertNo = insertNo + 1
                Else
                    Old_m_HtsB02MeisaiRow = Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai(insertNo)
                    Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.RemoveM_HtsB02MeisaiRow(Old_m_HtsB02MeisaiRow)
                End If
            Next
            ' Same starting-ID rule as the rank-1 branch, taken after the removal pass.
            insertNo = System.Math.Max(iCount + 2, Me.GetNextMeisaiID())
            'データ挿入
            For i As Integer = 0 To nCount
                Dim kabunushiRow As Hts.Data2025.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozokuRow = _
                    inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku(i)
                Dim junikabushikisu As Integer = Me.ConvertInteger(kabunushiRow.NKabunushiOrder)
                ' The source filter matches the removal filter, so only ranks below 4 are added.
                If junikabushikisu < 4 Then
                    If Me.CheckKabunushiCode(junikabushikisu, kabunushiRow.NKabunushiCode) Then
                        meisaiRow = Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
                        meisaiRow.NJimushoID = UserContext.JimushoID
                        meisaiRow.NNaibuID = UserContext.Komonsaki.NaibuID
                        meisaiRow.NMeisaiID = insertNo
                        meisaiRow.NKabunushiCode = kabunushiRow.NKabunushiCode
                        meisaiRow.NJuniKabushikiSu = kabunushiRow.NKabunushiOrder
                        meisaiRow.NKabunushiAddress = Me.ConvertAddress(kabunushiRow.NAddress1, _
                                                                                kabunushiRow.NAddress2)
                        meisaiRow.NKabunushiName = kabunushiRow.NKabunushiName
                        meisaiRow.NKabunushiZokugara = kabunushiRow.NTsudukigara

                        If Me.optKabushiki.Checked Then
                            If (kabunushiRow.NKabunushiKbn.ToString = "0" AndAlso _
                                kabunushiRow.NDozokuKaishaKbn.ToString = "0") Then
                                meisaiRow.NHiShihaiHojinShusshiKingaku = kabunushiRow.NKabusu
                            Else
                                meisaiRow.NSonotaKabunushiShusshiKingaku = kabunushiRow.NKabusu
                            End If
                        Else
                            If (kabunushiRow.NKabunushiKbn.ToString = "0" AndAlso _
                                kabunushiRow.NDozokuKaishaKbn.ToString = "0") Then
                                meisaiRow.NHiShihaiHojinShusshiKingaku = kabunushiRow.NKingaku
                            Else
                                meisaiRow.NSonotaKabunushiShusshiKingaku = kabunushiRow.NKingaku
                            End If
                        End If

                        Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.AddM_HtsB02MeisaiRow(meisaiRow)

                        insertNo = insertNo + 1
                    End If
                End If
            Next
        Else
            '全て
            insertNo = System.Math.Max(iCount + 2, Me.GetNextMeisaiID())
            'データ挿入
            For i As Integer = 0 To nCount
                ' All mode removes nothing and tries every source row. A blank order converts to
                ' NullInteger, so it is checked against existing rows whose rank is also blank.
                Dim kabunushiRow As Hts.Data2025.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozokuRow = _
                    inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku(i)
                Dim junikabushikisu As Integer = Me.ConvertInteger(kabunushiRow.NKabunushiOrder)
                ' The duplicate check uses the converted rank, so two blank-rank rows with the
                ' same code count as a duplicate.
                If Me.CheckKabunushiCode(junikabushikisu, kabunushiRow.NKabunushiCode) Then
                    meisaiRow = Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
                    meisaiRow.NJimushoID = UserContext.JimushoID
                    meisaiRow.NNaibuID = UserContext.Komonsaki.NaibuID
                    meisaiRow.NMeisaiID = insertNo
                    meisaiRow.NKabunushiCode = kabunushiRow.NKabunushiCode
                    meisaiRow.NJuniKabushikiSu = kabunushiRow.NKabunushiOrder
                    meisaiRow.NKabunushiAddress = Me.ConvertAddress(kabunushiRow.NAddress1, _
                                                                            kabunushiRow.NAddress2)
                    meisaiRow.NKabunushiName = kabunushiRow.NKabunushiName
                    meisaiRow.NKabunushiZokugara = kabunushiRow.NTsudukigara

                    If Me.optKabushiki.Checked Then
                        If (kabunushiRow.NKabunushiKbn.ToString = "0" AndAlso _
                            kabunushiRow.NDozokuKaishaKbn.ToString = "0") Then
                            meisaiRow.NHiShihaiHojinShusshiKingaku = kabunushiRow.NKabusu
                        Else
                            meisaiRow.NSonotaKabunushiShusshiKingaku = kabunushiRow.NKabusu
                        End If
                    Else
                        If (kabunushiRow.NKabunushiKbn.ToString = "0" AndAlso _
                            kabunushiRow.NDozokuKaishaKbn.ToString = "0") Then
                            meisaiRow.NHiShihaiHojinShusshiKingaku = kabunushiRow.NKingaku
                        Else
                            meisaiRow.NSonotaKabunushiShusshiKingaku = kabunushiRow.NKingaku
                        End If
                    End If

                    Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.AddM_HtsB02MeisaiRow(meisaiRow)

                    insertNo = insertNo + 1
                End If
            Next
        End If

        inputData = Nothing
        meisaiRow = Nothing
    End Sub

    ''' <summary>
    ''' Rebuild mode clears the detail table and copies source rows for the chosen ranks. It does no
    ''' duplicate check.
    ''' </summary>
    Private Sub GetInyoDataNew(ByVal inyoHoushiki As Inyo)

        Dim meisaiRow As HtsB02MeisaiData.M_HtsB02MeisaiRow
        Dim inputData As Hts.Data2025.HtsShinkokushoInputData = Me.ShinkokushoInputData

        ' 既存データのクリア
        inputData.HtsB02MeisaiData.M_HtsB02Meisai.Clear()
        ' With an empty source list, the table is left empty after the Clear.
        Dim nCount As Integer = inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku.Count - 1
        If inyoHoushiki = Inyo.IchiiNomi Then
            '１位の順位のみ
            'データ挿入
            For i As Integer = 0 To nCount
                '１番、判定順位＝１のみ転写
                If Me.ConvertInteger(inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku(i).NKabunushiOrder) = 1 Then
                    ' Only source rows whose order converts to exactly 1 are copied; blank orders
                    ' become NullInteger and are skipped.
                    meisaiRow = inputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
                    With inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku(i)
                        meisaiRow.NJimushoID = UserContext.JimushoID
                        meisaiRow.NNaibuID = UserContext.Komonsaki.NaibuID
                        ' MeisaiID is the 0-based source index, so filtered modes leave gaps. For
                        ' example, if ranks 1 are at source indexes 0 and 3, the IDs are 0 and 3.
                        meisaiRow.NMeisaiID = i
                        meisaiRow.NKabunushiCode = .NKabunushiCode
                        meisaiRow.NJuniKabushikiSu = .NKabunushiOrder
                        meisaiRow.NKabunushiAddress = Me.ConvertAddress(.NAddress1, .NAddress2)
                        meisaiRow.NKabunushiName = .NKabunushiName
                        meisaiRow.NKabunushiZokugara = .NTsudukigara

                        If Me.optKabushiki.Checked Then
                            If (.NKabunushiKbn.ToString = "0" AndAlso _
                                .NDozokuKaishaKbn.ToString = "0") Then
                                meisaiRow.NHiShihaiHojinShusshiKingaku = .NKabusu
                            Else
                                meisaiRow.NSonotaKabunushiShusshiKingaku = .NKabusu
                            End If
                        Else
                            If (.NKabunushiKbn.ToString = "0" AndAlso _
                                .NDozokuKaishaKbn.ToString = "0") Then
                                meisaiRow.NHiShihaiHojinShusshiKingaku = .NKingaku
                            Else
                                meisaiRow.NSonotaKabunushiShusshiKingaku = .NKingaku
                            End If
                        End If
                    End With
                    inputData.HtsB02MeisaiData.M_HtsB02Meisai.AddM_HtsB02MeisaiRow(meisaiRow)
                End If
            Next
        ElseIf inyoHoushiki = Inyo.SaniMade Then
            '３位まで
            'データ挿入
            For i As Integer = 0 To nCount
                '１－３番、判定順位≦３を転写
                If Me.ConvertInteger(inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku(i).NKabunushiOrder) <= 3 Then
                    ' For integers, "<= 3" selects the same ranks as the "< 4" used in append
                    ' mode.
                    meisaiRow = inputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
                    With inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku(i)
                        meisaiRow.NJimushoID = UserContext.JimushoID
                        meisaiRow.NNaibuID = UserContext.Komonsaki.NaibuID
                        meisaiRow.NMeisaiID = i
                        meisaiRow.NKabunushiCode = .NKabunushiCode
                        meisaiRow.NJuniKabushikiSu = .NKabunushiOrder
                        meisaiRow.NKabunushiAddress = Me.ConvertAddress(.NAddress1, .NAddress2)
                        meisaiRow.NKabunushiName = .NKabunushiName
                        meisaiRow.NKabunushiZokugara = .NTsudukigara
                        If Me.optKabushiki.Checked Then
                            If (.NKabunushiKbn.ToString = "0" AndAlso _
                                .NDozokuKaishaKbn.ToString = "0") Then
                                meisaiRow.NHiShihaiHojinShusshiKingaku = .NKabusu
                            Else
                                meisaiRow.NSonotaKabunushiShusshiKingaku = .NKabusu
                            End If
                        Else
                            If (.NKabunushiKbn.ToString = "0" AndAlso _
                                .NDozokuKaishaKbn.ToString = "0") Then
                                meisaiRow.NHiShihaiHojinShusshiKingaku = .NKingaku
                            Else
                                meisaiRow.NSonotaKabunushiShusshiKingaku = .NKingaku
                            End If
                        End If
                    End With
                    inputData.HtsB02MeisaiData.M_HtsB02Meisai.AddM_HtsB02MeisaiRow(meisaiRow)
                End If
            Next
        Else
            '全て
            'データ挿入
            For i As Integer = 0 To nCount
                '１－最終行
                meisaiRow = inputData.HtsB02MeisaiData.M_HtsB02Meisai.NewM_HtsB02MeisaiRow
                With inputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku(i)
                    meisaiRow.NJimushoID = UserContext.JimushoID
                    meisaiRow.NNaibuID = UserContext.Komonsaki.NaibuID
                    ' Every source row is copied in source order, with MeisaiID running 0 up to
                    ' nCount.
                    meisaiRow.NMeisaiID = i
                    meisaiRow.NKabunushiCode = .NKabunushiCode
                    meisaiRow.NJuniKabushikiSu = .NKabunushiOrder
                    meisaiRow.NKabunushiAddress = Me.ConvertAddress(.NAddress1, .NAddress2)
                    meisaiRow.NKabunushiName = .NKabunushiName
                    meisaiRow.NKabunushiZokugara = .NTsudukigara
                    If Me.optKabushiki.Checked Then
                        If (.NKabunushiKbn.ToString = "0" AndAlso _
                            .NDozokuKaishaKbn.ToString = "0") Then
                            meisaiRow.NHiShihaiHojinShusshiKingaku = .NKabusu
                        Else
                            meisaiRow.NSonotaKabunushiShusshiKingaku = .NKabusu
                        End If
                    Else
                        If (.NKabunushiKbn.ToString = "0" AndAlso _
                            .NDozokuKaishaKbn.ToString = "0") Then
                            meisaiRow.NHiShihaiHojinShusshiKingaku = .NKingaku
                        Else
                            meisaiRow.NSonotaKabunushiShusshiKingaku = .NKingaku
                        End If
                    End If
                End With
                inputData.HtsB02MeisaiData.M_HtsB02Meisai.AddM_HtsB02MeisaiRow(meisaiRow)
            Next
        End If

        inputData = Nothing
        meisaiRow = Nothing

    End Sub

    ''' <summary>
    ''' Returns False when an existing detail row has the same converted rank and the same code,
    ''' compared as strings, and True otherwise. An empty table always gives True.
    ''' </summary>
    Private Function CheckKabunushiCode(ByVal jyuni As Integer, ByVal kabunushiCode As Object) As Boolean
        Dim index As Integer
        Dim j As Integer

        With Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai
            index = .Count - 1
            For i As Integer = 0 To index
                j = Me.ConvertInteger(Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai(i).NJuniKabushikiSu)
                If jyuni = j Then
                    ' Comparing ToString values makes codes stored with different object types
                    ' compare by their text.
                    If kabunushiCode.ToString = Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai(i).NKabunushiCode.ToString Then
                        Return False
                    End If
                End If
            Next
        End With

        Return True

    End Function

    ''' <summary>
    ''' Returns one more than the largest MeisaiID in the detail table, or 1 when the table is
    ''' empty.
    ''' </summary>
    Private Function GetNextMeisaiID() As Integer
        Dim maxId As Integer = 0
        For Each row As HtsB02MeisaiData.M_HtsB02MeisaiRow In Me.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai
            ' A blank MeisaiID converts to NullInteger, which makes the result at least 10000.
            Dim id As Integer = Me.ConvertInteger(row.NMeisaiID)
            If id > maxId Then maxId = id
        Next
        Return maxId + 1
    End Function

    ''' <summary>
    ''' Maps Nothing and DBNull to NullInteger. Any other value goes through CType, which throws if
    ''' it cannot become an Integer.
    ''' </summary>
    Private Function ConvertInteger(ByVal objectInteger As Object) As Integer
        If objectInteger Is Nothing OrElse objectInteger Is System.DBNull.Value Then
            Return NullInteger
        Else
            Return CType(objectInteger, Integer)
        End If
    End Function

    ''' <summary>
    ''' Joins both address parts, passes the result through the library's RemoveSpace, and then
    ''' through MidB from position 1 with length 40. ToString on a Nothing argument throws.
    ''' </summary>
    Private Function ConvertAddress(ByVal address1 As Object, ByVal address2 As Object) As Object
        Dim address As String = address1.ToString & address2.ToString
        address = Framework.Library.Strings.RemoveSpace(address)
        address = Framework.Library.Strings.MidB(address, 1, 40)
        Return address
    End Function

#End Region

#Region "内部列挙型定義"
    ''' <summary>
    ''' The numeric values are only compared inside this form; the choice is set from the option
    ''' buttons in GetInyoData.
    ''' </summary>
    Private Enum Inyo As Integer
        All = 0
        IchiiNomi = 1
        SaniMade = 2
    End Enum
#End Region

End Class
