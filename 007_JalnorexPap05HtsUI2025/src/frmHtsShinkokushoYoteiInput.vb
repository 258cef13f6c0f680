' Backs the input form for interim local-tax returns, which holds a tree of return pages over one
' shared dataset loaded and saved through a gateway. On load it takes an exclusive lock, fetches
' the data and snapshots each return table twice. It then builds the tree nodes, initializes every
' page, and runs the correction calculations. It compares the results with the load snapshot to
' report rate-driven changes, then refreshes the close snapshot. On close it recalculates with
' limit checks and saves. It then warns about missing tax rates or changed values, and the user
' may cancel. It releases the lock only when the form really closes.
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


<ClassVersion("1.8.1")>
Partial Public Class frmHtsShinkokushoYoteiInput
    Inherits frmHtsShinkokushoYoteiInputTreeInputBase

#Region "定数の定義"

    ''' <summary>
    ''' Form names shown in the missing-rate and changed-value messages; HtsYoteiDofukenName is used
    ''' for both the plain and the Sono2 variant of the prefectural return.
    ''' </summary>
    Private Const HtsYoteiDofukenName = "第六号の三様式"
    Private Const HtsC20x03Name = "第二十号の三様式"
    ''' <summary>バックアップデータ格納添え字（読込時）</summary>
    Private Const BackupDataIndexLoad As Integer = 0
    ''' <summary>バックアップデータ格納添え字（終了時）</summary>
    Private Const BackupDataIndexClose As Integer = 1
#End Region
    ''' <summary>
    ''' Set by CheckNotInputChihozei and read by the Closing handler to fill the BeppyoName
    ''' parameter of the missing-rate confirmation.
    ''' </summary>
    Private ChihozeiName As String = ""


#Region "メンバー変数"

    '変更前のデータ
    Private m_BackupDataY06x04x03(1) As HtsY06x04x03Data
    ''' <summary>
    ''' Each backup array has two slots: BackupDataIndexLoad holds the data as fetched, and
    ''' BackupDataIndexClose holds the data after the load-time recalculation. Comparing the live
    ''' data against one slot or the other tells load-time changes apart from changes since the form
    ''' opened.
    ''' </summary>
    Private m_BackupDataYoteiDofuken(1) As HtsYoteiDofukenData
    Private m_BackupDataYoteiDofukenSono2(1) As HtsYoteiDofukenSono2Data
    Private m_BackupDataC20x03(1) As HtsC20x03Data
    Private m_BackupDataC20x03Meisai(1) As HtsC20x03MeisaiData


#End Region

    ''' <summary>
    ''' The order of steps matters: backups must exist before CheckZeiritsuChange reads them, and
    ''' pages must be initialized before CalcHtsLimitCheck recalculates the shared dataset.
    ''' </summary>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception is reduced to an error dialog; the form still opens, possibly with a
        ' partly built tree.
        Try

            ' When the lock cannot be taken, nothing is loaded; the Closing handler also checks
            ' IsExclusionError and skips saving and lock release.
            ExclusionRegist()
            If IsExclusionError Then
                Return
            End If

            'ビジネスロジックのインスタンス生成
            Dim biz As New HtsShinkokushoYoteiInputBusinessLogicGW

            'データセットの取得
            HtsShinkokushoYoteiInputData = biz.GetData(Me.UserContext)

            '変更前データのバックアップを生成する
            For i As Integer = 0 To 1
                ' Fills both slot 0 and slot 1 with copies of the freshly loaded data;
                ' BackupC20x03Data also copies the detail table.
                Me.BackupY06x04x03Data(i)
                Me.BackupYoteiDofukenData(i)
                Me.BackupYoteiDofukenSono2Data(i)
                Me.BackupC20x03Data(i)
            Next

            '<treeのノード設定>-----------------------------------------------------------
            '◆Loadの処理順は変えないこと

            'ヘッダーノードの設定
            Me.SetNode()

            'インスタンス作成
            Me.CreateInstance()

            'treeの全ノードを開く
            treBase.ExpandAll()

            '画面表示前の処理
            For Each page As frmHtsTreePageBase2 In Pages
                ' Every page receives the same dataset instance, so edits on one page are visible
                ' to the calculations run from this form.
                page.Initialize(Me.UserContext, HtsShinkokushoYoteiInputData)
            Next
            ' The shared header is loaded with the current office, user, subsystem version and
            ' client identifiers.
            UclHtsHeader1.Load_control(Me.UserContext.JimushoID, Me.UserContext.User.UserID, Me.UserContext.User.Password, Me.UserContext.SubSystemVersion, Me.UserContext.Komonsaki.NaibuID)
            ' The base header, base function and shared header controls are kept out of the tab
            ' order.
            uclBaseFunction.TabStop = False
            uclBaseHeader.TabStop = False
            UclHtsHeader1.TabStop = False
            '補正計算実行・上限チェック追加
            CalcHtsLimitCheck(False)


            ' Slot 0 still holds the data as fetched, so any difference here comes from the
            ' recalculation just run by CalcHtsLimitCheck(False). This message is informational
            ' only.
            Dim beppyoName As String = Me.CheckZeiritsuChange(BackupDataIndexLoad)
            If Not String.IsNullOrEmpty(beppyoName) Then
                Dim msgParameter(0) As MessageParameter
                msgParameter(0) = New MessageParameter
                msgParameter(0).Parameter = "BeppyoName"
                msgParameter(0).ChangeString = beppyoName
                UIUtil.ShowMessage(Me.UserContext, "Hts_Inf_ZeiritsuChange", msgParameter)
            End If

            '変更前データのバックアップを生成する
            Me.BackupY06x04x03Data(BackupDataIndexClose)
            ' Refreshes slot 1 to the recalculated state, so the check at close reports only
            ' changes made after the form opened.
            Me.BackupYoteiDofukenData(BackupDataIndexClose)
            Me.BackupYoteiDofukenSono2Data(BackupDataIndexClose)
            Me.BackupC20x03Data(BackupDataIndexClose)

        Catch ex As Exception
            ' Load errors are shown, not rethrown.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ノードの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNode()

        'ヘッダーノードの作成
        NodeAdd("frmHtsShinkokushoYoteiInput", "予定申告書入力", "", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, Windows.Forms.CheckState.Indeterminate, Nothing, True)

        '申告書タブの作成
        MyNodeAdd("frmHtsY06x04x03", "第六号四の三 均等割額の計算に関する明細書（東京都特区）", "frmHtsY06x04x03", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, Windows.Forms.CheckState.Checked, "frmHtsShinkokushoYoteiInput", True)
        ' Only the nodes approved by chkNodeAdd are created, so either the Sono2 pair or the plain
        ' prefectural node appears, depending on JigyoYoshikiKbn.
        MyNodeAdd("frmHtsYoteiDofukenSono2", "第六号の三様式(その２) 道府県民税・事業税等の予定申告書", "frmHtsYoteiDofukenSono2", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, Windows.Forms.CheckState.Checked, "frmHtsShinkokushoYoteiInput", True)
        MyNodeAdd("frmHtsYoteiDofukenSono2Jiyo", "第六号の三様式(その２)次葉 道府県民税・事業税等の予定申告書(その２)次葉", "frmHtsYoteiDofukenSono2Jiyo", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, Windows.Forms.CheckState.Checked, "frmHtsShinkokushoYoteiInput", True)
        MyNodeAdd("frmHtsYoteiDofuken", "第六号の三様式　道府県民税・事業税等の予定申告書", "frmHtsYoteiDofuken", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, Windows.Forms.CheckState.Checked, "frmHtsShinkokushoYoteiInput", True)
        MyNodeAdd("frmHtsY20x03", "第二十号の三様式　市町村民税の予定申告書", "frmHtsY20x03", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, Windows.Forms.CheckState.Checked, "frmHtsShinkokushoYoteiInput", True)

    End Sub


    ''' <summary>
    ''' Wrapper over NodeAdd that skips keys rejected by chkNodeAdd. The state argument is ignored;
    ''' an added node always starts Checked.
    ''' </summary>
    Private Sub MyNodeAdd(ByVal key As String, ByVal name As String, ByVal tab1 As String, _
                             ByVal tab2 As String, ByVal tab3 As String, ByVal check As Infragistics.Win.UltraWinTree.NodeStyle, ByVal state As Windows.Forms.CheckState, _
                             ByVal target As String, _
                             ByVal isChild As Boolean)

        If chkNodeAdd(key) = False Then
            Exit Sub
        Else
            state = Windows.Forms.CheckState.Checked
        End If

        NodeAdd(key, name, tab1, tab2, tab3, check, state, target, isChild)

    End Sub

    ''' <summary>
    ''' Decides which page nodes exist for the current client, reading the first basic-info row (so
    ''' that row must exist). For example, with JigyoYoshikiKbn "0": frmHtsYoteiDofuken gives True
    ''' and frmHtsYoteiDofukenSono2 gives False. With any other value the result is reversed. Keys
    ''' matched by no branch fall through to the Boolean default, False.
    ''' </summary>
    Private Function chkNodeAdd(ByVal key As String) As Boolean
        Dim y12x02 As HtsBasicInfoData.M_HtsBasicInfoRow = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        '東京都特区様式６の四の三
        If key.Equals("frmHtsY06x04x03") = True Then
            ' The Y06x04x03 page is added regardless of JigyoYoshikiKbn.
            Return True
        End If
        ' The Y20x03 municipal page is likewise added regardless of JigyoYoshikiKbn.
        If key.Equals("frmHtsY20x03") = True Then
            Return True
        End If
        If y12x02.JigyoYoshikiKbn = "0" Then
            '鉱業
            If key.Equals("frmHtsYoteiDofuken") = True Then
                Return True

            End If
        Else
            If key.Equals("frmHtsYoteiDofuken") = True Then
                Return False
            End If
        End If

        If y12x02.JigyoYoshikiKbn = "0" Then
            If key.Equals("frmHtsYoteiDofukenSono2") Then
                Return False
            ElseIf key.Equals("frmHtsYoteiDofukenSono2Jiyo") Then
                Return False
            End If
        Else
            If key.Equals("frmHtsYoteiDofukenSono2") Then
                Return True
            ElseIf key.Equals("frmHtsYoteiDofukenSono2Jiyo") Then
                Return True
            End If
        End If
    End Function


#Region "Eventトリガー"

    ''' <summary>
    ''' フォーム終了時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' After a failed lock there is nothing to save or release; Finally is not reached because
        ' Return comes before Try.
        If IsExclusionError Then
            Return
        End If

        Try

            '外部アプリ起動の際終了処理を中止する
            If Me.IsAllCloseFlag Then
                ' Exit Sub inside Try still runs Finally, so the page close hook runs and the lock
                ' is released, since Cancel stays False.
                Exit Sub
            End If


            'ページの終了時処理
            If DirectCast(Me.CurrentPage, frmHtsShinkokushoYoteiInputTreePageBase).PageClose() = True Then
                ' The current page can veto closing; PageCloseAfter in Finally is told of the
                ' cancellation.
                e.Cancel = True
                Exit Sub
            End If

            '補正計算実行・上限チェック追加
            CalcHtsLimitCheck(True)

            'ビジネスロジックのインスタンス生成
            Dim biz As New HtsShinkokushoYoteiInputBusinessLogicGW
            'データセットの更新
            biz.SetData(Me.UserContext, HtsShinkokushoYoteiInputData)

            'メッセージの表示
            Dim chihozei As Boolean

            'データチェック
            chihozei = CheckNotInputChihozei()
            If chihozei = True Then
                ' Answering Yes keeps the form open so the missing rates can be entered; any other
                ' answer moves on to the change check.
                Me.DialogResult = UIUtil.ShowMessage(UserContext, "Hts_Con_ZeiritsuCheck", "BeppyoName", ChihozeiName, "", "", "", "")
                If Me.DialogResult = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' Compares against slot 1, so only changes since the end of loading are reported.
            Dim beppyoName As String = Me.CheckZeiritsuChange(BackupDataIndexClose)
            If Not String.IsNullOrEmpty(beppyoName) Then
                Dim msgParameter(0) As MessageParameter
                msgParameter(0) = New MessageParameter
                msgParameter(0).Parameter = "BeppyoName"
                msgParameter(0).ChangeString = beppyoName
                Dim result As Windows.Forms.DialogResult = UIUtil.ShowMessage(Me.UserContext, "Hts_Con_ZeiritsuChange", msgParameter)

                If result = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            ' After an error the close continues unless Cancel was already set before the
            ' exception.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'ページの終了時処理
            DirectCast(Me.CurrentPage, frmHtsShinkokushoYoteiInputTreePageBase).PageCloseAfter(e.Cancel)

            ' The lock is released only when the form really closes; a cancelled close keeps it
            ' for the still-open form.
            If Not e.Cancel Then
                ExclusionRelease()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' SF1キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmKktIn_SF1KeyDown() Handles MyBase.SF1KeyDown

        Try
            ' FormController errors are wrapped in a Pap05Exception and rethrown, unlike the load
            ' and close handlers, which only show a message.
            FormController.Instance.ShowWindow(Me)
        Catch ex As Exception
            Throw New Pap05Exception("SF1キー押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

#End Region

#Region "データチェック"
    ''' <summary>
    ''' Combines both missing-rate checks into ChihozeiName. For example, when both report a gap the
    ''' name becomes "第六号の三様式、第二十号の三様式"; when neither does it stays empty and False is returned.
    ''' </summary>
    Private Function CheckNotInputChihozei() As Boolean

        ChihozeiName = String.Empty
        Dim bReturnValue As Boolean = False
        If CheckNotInputHtsYoteiDofuken() Then
            ChihozeiName = HtsYoteiDofukenName
            bReturnValue = True
        End If
        If CheckNotInputHtsC20x03() Then
            If ChihozeiName.Equals(String.Empty) Then
                ChihozeiName = HtsC20x03Name
            Else
                ChihozeiName = ChihozeiName + "、" + HtsC20x03Name
            End If
            bReturnValue = True
        End If

        Return bReturnValue

    End Function

    ''' <summary>
    ''' Returns True at the first prefectural row with a gap. A gap is either zero equal-rate
    ''' amounts while the matching apportionment-basis row has a nonzero basis, or a nonzero taxable
    ''' amount with a zero rate. The table scanned is Sono2 when JigyoYoshikiKbn is "1", otherwise
    ''' the plain table.
    ''' </summary>
    Private Function CheckNotInputHtsYoteiDofuken() As Boolean

        If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            For i As Integer = 0 To HtsShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Count - 1
                Dim row As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row = HtsShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2(i)
                If row.TominzeiKintowariCalc = 0 AndAlso row.TominzeiKintowariKingaku = 0 Then
                    Dim c12 As HtsC06Sono2Data.M_HtsC06Sono2Row = _
                        HtsShinkokushoYoteiInputData.HtsC06Sono2Data.M_HtsC06Sono2.Where(Function(r) NullReplace.NStr(r("TodofukenCode")).Equals(row.TodofukenCode)).First()
                    ' For code "13" the basis is the sum of the Shichoson and Tokubetsuku figures;
                    ' for other codes it is BunkatsuKijunHojinzeiwari. A zero basis means the zero
                    ' amount is accepted; otherwise it is a gap.
                    If c12.TodofukenCode.Equals("13") AndAlso c12.BunkatsuKijunShichoson + c12.BunkatsuKijunTokubetsuku = 0 Then
                    ElseIf Not c12.TodofukenCode.Equals("13") AndAlso c12.BunkatsuKijunHojinzeiwari = 0 Then
                    Else
                        Return True
                    End If
                End If
                ' The Jiyo row is taken at the same index i as the Sono2 row, so the two tables
                ' must have rows in matching order and at least as many Jiyo rows.
                Dim r2 As HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow = _
                    HtsShinkokushoYoteiInputData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo(i)
                ' Each pair below flags a nonzero taxable base whose rate is still zero; for
                ' example, a taxable base of 1,000,000 with a rate of 0 returns True.
                If r2.D1ZennenShihonwariKazei <> 0 AndAlso r2.D1ZennenShihonwariZeiritsu = 0 Then
                    Return True
                End If
                If r2.D1ZennenFukakachiwariKazei <> 0 AndAlso r2.D1ZennenFukakachiwariZeiritsu = 0 Then
                    Return True
                End If
                If r2.D3ZennenShotokuwariShotokuGaku <> 0 AndAlso r2.D3ZennenShotokuwariZeiritsu = 0 Then
                    Return True
                End If
                If r2.D3ZennenShunyuwariKazei <> 0 AndAlso r2.D3ZennenShunyuwariZeiritsu = 0 Then
                    Return True
                End If
                If r2.D3ZennenShihonwariKazei <> 0 AndAlso r2.D3ZennenShihonwariZeiritsu = 0 Then
                    Return True
                End If
                If r2.D3ZennenFukakachiwariKazei <> 0 AndAlso r2.D3ZennenFukakachiwariZeiritsu = 0 Then
                    Return True
                End If
            Next
        Else
            For i As Integer = 0 To HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Count - 1
                Dim row As HtsYoteiDofukenData.M_HtsYoteiDofukenRow = HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken(i)
                If row.TominzeiKintowariCalc = 0 AndAlso row.TominzeiKintowariKingaku = 0 Then
                    '法人用
                    Dim c12 As HtsC06Data.M_HtsC06Row = _
                        HtsShinkokushoYoteiInputData.HtsC06Data.M_HtsC06.Where( _
                            Function(r) NullReplace.NStr(r("TodofukenCode")).Equals(row.TodofukenCode)).First()
                    ' Same basis test as the Sono2 branch, using the plain apportionment table.
                    If c12.TodofukenCode.Equals("13") AndAlso c12.BunkatsuKijunShichoson + c12.BunkatsuKijunTokubetsuku = 0 Then
                    ElseIf Not c12.TodofukenCode.Equals("13") AndAlso c12.BunkatsuKijunHojinzeiwari = 0 Then
                    Else
                        Return True
                    End If
                End If
                ' Each of the following pairs flags a nonzero base left without a rate.
                If row.ZennenFukakachiwariKazei <> 0 AndAlso row.ZennenFukakachiwariZeiritsu = 0 Then
                    Return True
                End If
                If row.ZennenShihonwariKazei <> 0 AndAlso row.ZennenShihonwariZeiritsu = 0 Then
                    Return True
                End If

                If row.ZennenShunyuwariKazei <> 0 AndAlso row.ZennenShunyuwariZeiritsu = 0 Then
                    Return True
                End If
                If row.ShotokuwariKazei <> 0 AndAlso row.ShotokuwariZeiritsu = 0 Then
                    Return True
                End If
                If row.ShunyuwariKazei <> 0 AndAlso row.ShunyuwariZeiritsu = 0 Then
                    Return True
                End If
            Next
        End If


        Return False

    End Function

    ''' <summary>
    ''' Returns True for the first municipal row whose two equal-rate amounts are both zero while
    ''' the matching detail row, found by ShikuchosonCode, has a nonzero ShichosonJugyoTotal; First
    ''' throws when no detail row matches.
    ''' </summary>
    Private Function CheckNotInputHtsC20x03() As Boolean

        For i As Integer = 0 To HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.Count - 1
            Dim row As HtsC20x03Data.M_HtsC20x03Row = _
                HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03(i)
            If row.KintoWarigakuKingaku = 0 AndAlso row.KintoWarigakuKingakuTekiyou = 0 Then
                Dim mei As HtsC20MeisaiData.M_HtsC20MeisaiRow = _
                    HtsShinkokushoYoteiInputData.HtsC20MeisaiData.M_HtsC20Meisai.Where(Function(r) NullReplace.NStr(r("ShikuchosonCode")).Equals(row.ShikuchosonCode)).First()

                If Not mei.ShichosonJugyoTotal = 0 Then
                    Return True
                End If

            End If
        Next

        Return False

    End Function

#End Region
#Region "補正計算_上限チェック実行処理"
    ''' <summary>補正計算_上限チェック実行処理</summary>
    Private Sub CalcHtsLimitCheck(isClose As Boolean)

        ' Runs the correction chain in a fixed order: Y06x04x03, prefectural, Sono2, then
        ' municipal. Each step takes the dataset returned by the previous one, so later
        ' calculations see earlier results.
        Dim biz As New HtsYoteiDofukenCalcLogicGW
        Dim bizSono2 As New HtsYoteiDofukenSono2CalcLogicGW
        Dim bizC20x03 As New HtsY20x03CalcLogicGW
        Dim bizY06x04x03 As New HtsY06x04x03CalcLogicGW

        Dim limitCheckGW As New HtsLimitCheckLogicGW

        Dim ds As DataSet
        ds = New DataSet

        '補正計算---------------------------------------

        '補正計算実行
        ds = bizY06x04x03.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(HtsShinkokushoYoteiInputData))

        '補正計算実行
        ds = biz.CalcControl(Me.UserContext, ds)

        '補正計算実行
        ds = bizSono2.CalcControl(Me.UserContext, ds)
        '補正計算実行
        ds = bizC20x03.CalcControl(Me.UserContext, ds)

        '上限チェック------------------------------------
        If isClose Then

            ' Limit checks run only when closing; the load-time call stops after the correction
            ' chain.
            ds = limitCheckGW.HtsAllLimitCheck(Me.UserContext, ds)

        End If

        ' Copies the calculated values back into the shared dataset used by the pages and by the
        ' backups.
        HtsCommon.SetCalcData(ds, HtsShinkokushoYoteiInputData)

        biz = Nothing
        bizC20x03 = Nothing
        bizY06x04x03 = Nothing
        limitCheckGW = Nothing
        ds.Dispose()
        ds = Nothing

    End Sub
#End Region

#Region "バックアップデータの生成処理"
    Friend Sub BackupY06x04x03Data(Optional ByVal idx As Integer = BackupDataIndexClose)
        ' Copy duplicates both structure and rows, so later edits to the live data do not reach
        ' the snapshot. The default idx is the close slot.
        m_BackupDataY06x04x03(idx) = CType(HtsShinkokushoYoteiInputData.HtsY06x04x03Data.Copy(), HtsY06x04x03Data)
    End Sub
    Friend Sub BackupYoteiDofukenData(Optional ByVal idx As Integer = BackupDataIndexClose)
        m_BackupDataYoteiDofuken(idx) = CType(HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.Copy(), HtsYoteiDofukenData)
    End Sub
    Friend Sub BackupYoteiDofukenSono2Data(Optional ByVal idx As Integer = BackupDataIndexClose)
        m_BackupDataYoteiDofukenSono2(idx) = CType(HtsShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data.Copy(), HtsYoteiDofukenSono2Data)
    End Sub
    Friend Sub BackupC20x03Data(Optional ByVal idx As Integer = BackupDataIndexClose)
        m_BackupDataC20x03(idx) = CType(HtsShinkokushoYoteiInputData.HtsC20x03Data.Copy(), HtsC20x03Data)
        ' The municipal snapshot also includes its detail table, because HasDifferenceHtsC20x03
        ' compares both tables.
        m_BackupDataC20x03Meisai(idx) = CType(HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.Copy(), HtsC20x03MeisaiData)
    End Sub
    ''' <summary>
    ''' Builds the list of forms whose data differs from snapshot slot idx, joined with "、". For
    ''' example, a changed Y06x04x03 (when HasTokubetsukuJigyosho is true) plus a changed municipal
    ''' table gives "第六号様式別表四の三、第二十号の三様式". No difference returns an empty string.
    ''' </summary>
    Private Function CheckZeiritsuChange(ByVal idx As Integer) As String
        Dim beppyoName As String = String.Empty
        Dim beppyoList As New List(Of String)

        If HtsCommon.HasTokubetsukuJigyosho(HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData) Then

            If HtsCommon.HasDifferenceHtsY06x04x03(m_BackupDataY06x04x03(idx), HtsShinkokushoYoteiInputData.HtsY06x04x03Data) Then
                beppyoList.Add("第六号様式別表四の三")
            End If
        End If

        ' Only the prefectural variant chosen by JigyoYoshikiKbn is compared, matching the page
        ' shown in the tree.
        If HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
            If HtsCommon.HasDifferenceHtsYoteiDofukenSono2(m_BackupDataYoteiDofukenSono2(idx), HtsShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data) Then
                beppyoList.Add(HtsYoteiDofukenName)
            End If
        Else
            If HtsCommon.HasDifferenceHtsYoteiDofuken(m_BackupDataYoteiDofuken(idx), HtsShinkokushoYoteiInputData.HtsYoteiDofukenData) Then
                beppyoList.Add(HtsYoteiDofukenName)
            End If
        End If

        If HtsCommon.HasDifferenceHtsC20x03(m_BackupDataC20x03(idx), m_BackupDataC20x03Meisai(idx), HtsShinkokushoYoteiInputData.HtsC20x03Data, HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData) Then
            beppyoList.Add(HtsC20x03Name)
        End If

        If 0 < beppyoList.Count Then
            beppyoName = String.Join("、", beppyoList.ToArray)
        End If

        Return beppyoName

    End Function
#End Region

End Class
