' Sends a fixed set of tables from the shared input dataset HtsShinkokushoYoteiInputData to a
' calculation gateway, then replaces the local copies with the results. It also configures the
' parent form's function-key bar and fills the prefecture combo box. HtsJigyoshoBunkatsuCalcLogic
' merges thirteen tables into one DataSet and passes it to
' HtsJigyoshoBunkatsuCalcLogicGW.CalcControl. It then clears twelve of those tables and refills
' them row by row from the result, and only after that calls UpdateZeiritsuChangeCheckData.
' SetData points the Tbl* fields at tables in the shared dataset and builds arrListText and
' arrListCode as index-parallel lists, with the combo box showing the text list.
Imports Jalnorex.Pap05.Framework.Library.ClassUtil
Imports Jalnorex.Pap05.Framework.Library.ExceptionManagement
Imports Jalnorex.Pap05.Framework.Library.ResourceCommon
Imports Jalnorex.Pap05.Framework.Library.MathematicsUtil
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.WinTreeUtil
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.FileUtil
Imports Jalnorex.Pap05.Framework.Library.Log
Imports Jalnorex.Pap05.Framework.Library.ExcelUtil
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI.ListUIControls
Imports Jalnorex.Pap05.Framework.UI.DateUIControlsForTerm
Imports Jalnorex.Pap05.Framework.UI.DateUIControls
Imports Jalnorex.Pap05.Framework.UI.GridUtil
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Framework.UI.CollapsiblePanel
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region " 変数定義 "

    ' ツリービューに表示する配列

#End Region

#Region " 処理 "

    ''' <summary>
    ''' 事業所分割対応
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HtsJigyoshoBunkatsuCalcLogic()
        '------------------------------------------
        '　インスタンス作成
        '------------------------------------------
        Dim gw As New HtsJigyoshoBunkatsuCalcLogicGW
        ' resultDataSet is replaced wholesale by the gateway's return value, so the empty DataSet
        ' created here is never read.
        Dim resultDataSet As New DataSet
        Dim pDatas As New DataSet

        ' Thirteen tables are sent, but M_HtsB010Common is the only one not copied back
        ' afterwards, so the gateway's output for it never reaches the screen data.
        With HtsShinkokushoYoteiInputData
            pDatas.Clear()
            resultDataSet.Clear()
            ' Merge copies each table's schema and rows into pDatas under the same table name. The
            ' local tables stay unchanged until the copy-back below clears them.
            pDatas.Merge(.HtsB010CommonData.M_HtsB010Common)
            pDatas.Merge(.HtsYoteiDofukenData.M_HtsYoteiDofuken)
            pDatas.Merge(.HtsY06x04x03Data.M_HtsY06x04x03)
            pDatas.Merge(.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)
            pDatas.Merge(.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)
            pDatas.Merge(.HtsBasicInfoData.M_HtsBasicInfo)
            pDatas.Merge(.HtsJigyoshoInfoData.M_HtsJigyoshoInfo)
            pDatas.Merge(.HtsC10xSeizoData.M_HtsC10xSeizo)
            pDatas.Merge(.HtsC10xHiSeizoData.M_HtsC10xHiSeizo)
            pDatas.Merge(.HtsC10Data.M_HtsC10)
            pDatas.Merge(.HtsC20MeisaiData.M_HtsC20Meisai)
            pDatas.Merge(.HtsC22x02MeisaiData.M_HtsC22x02Meisai)
            pDatas.Merge(.HtsC22x02Data.M_HtsC22x02)
            ' The call passes UserContext together with the merged set, and every step after this
            ' reads only the returned DataSet.
            resultDataSet = gw.CalcControl(UserContext, pDatas)
        End With

        Dim ii As Integer

        ' Each block below repeats one pattern: clear the local typed table, then create a new
        ' typed row for each row of the same-named result table, copy its values and add it. For
        ' example, if the local M_HtsC10 held 5 rows and the result holds 3, the local table ends
        ' with exactly those 3.
        With resultDataSet.Tables
            ' HTS予定都道府県データ
            HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Clear()
            ' Tables.Item returns Nothing for a name that is absent, so each of the twelve names
            ' must be present in the result or the Rows access fails.
            For ii = 0 To .Item("M_HtsYoteiDofuken").Rows.Count - 1
                Dim resultHtsYoteiDofukenData As HtsYoteiDofukenData.M_HtsYoteiDofukenRow = HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.NewM_HtsYoteiDofukenRow()
                ' ItemArray copies values by column position, so the returned table's column order
                ' must match the local typed table. The CType also requires the returned rows to
                ' be instances of the typed row class.
                resultHtsYoteiDofukenData.ItemArray = CType(resultDataSet.Tables("M_HtsYoteiDofuken").Rows(ii), HtsYoteiDofukenData.M_HtsYoteiDofukenRow).ItemArray
                ' Rows are added with RowState Added rather than merged by key, so any earlier
                ' change tracking on the old rows is lost with the Clear.
                HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Rows.Add(resultHtsYoteiDofukenData)
            Next

            ' HTS予定明細　都道府県データ一時保存
            HtsShinkokushoYoteiInputData.HtsY06x04x03Data.M_HtsY06x04x03.Clear()
            For ii = 0 To .Item("M_HtsY06x04x03").Rows.Count - 1
                Dim resultHtsY06x04x03Data As HtsY06x04x03Data.M_HtsY06x04x03Row = HtsShinkokushoYoteiInputData.HtsY06x04x03Data.M_HtsY06x04x03.NewM_HtsY06x04x03Row()
                resultHtsY06x04x03Data.ItemArray = CType(resultDataSet.Tables("M_HtsY06x04x03").Rows(ii), HtsY06x04x03Data.M_HtsY06x04x03Row).ItemArray
                HtsShinkokushoYoteiInputData.HtsY06x04x03Data.M_HtsY06x04x03.Rows.Add(resultHtsY06x04x03Data)
            Next

            ' 地方基本情報データ
            HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
            For ii = 0 To .Item("M_HtsChihoBasicInfo").Rows.Count - 1
                Dim resultHtsChihoBasicInfoData As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
                resultHtsChihoBasicInfoData.ItemArray = CType(resultDataSet.Tables("M_HtsChihoBasicInfo").Rows(ii), HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(resultHtsChihoBasicInfoData)
            Next

            ' 顧問先基本情報データ
            HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Clear()
            For ii = 0 To .Item("M_CmmKomonsakiInfo").Rows.Count - 1
                Dim resultCmmKomonsakiInfoData As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                resultCmmKomonsakiInfoData.ItemArray = CType(resultDataSet.Tables("M_CmmKomonsakiInfo").Rows(ii), CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).ItemArray
                HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Rows.Add(resultCmmKomonsakiInfoData)
            Next

            '基本情報データ
            HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
            For ii = 0 To .Item("M_HtsBasicInfo").Rows.Count - 1
                Dim resultHtsBasicInfoData As HtsBasicInfoData.M_HtsBasicInfoRow = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                resultHtsBasicInfoData.ItemArray = CType(resultDataSet.Tables("M_HtsBasicInfo").Rows(ii), HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(resultHtsBasicInfoData)
            Next

            ' HTS事業所情報データ
            HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Clear()
            For ii = 0 To .Item("M_HtsJigyoshoInfo").Rows.Count - 1
                Dim resultHtsJigyoshoInfoData As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.NewM_HtsJigyoshoInfoRow()
                resultHtsJigyoshoInfoData.ItemArray = CType(resultDataSet.Tables("M_HtsJigyoshoInfo").Rows(ii), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Add(resultHtsJigyoshoInfoData)
            Next


            ' HTS予定C10　製造列計算用情報データ
            HtsShinkokushoYoteiInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Clear()
            ' The M_HtsC10xSeizo and M_HtsC10xHiSeizo tables are refreshed separately from
            ' M_HtsC10 itself, which is the next block.
            For ii = 0 To .Item("M_HtsC10xSeizo").Rows.Count - 1
                Dim resultHtsC10xSeizoData As HtsC10xSeizoData.M_HtsC10xSeizoRow = HtsShinkokushoYoteiInputData.HtsC10xSeizoData.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow()
                resultHtsC10xSeizoData.ItemArray = CType(resultDataSet.Tables("M_HtsC10xSeizo").Rows(ii), HtsC10xSeizoData.M_HtsC10xSeizoRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsC10xSeizoData.M_HtsC10xSeizo.Rows.Add(resultHtsC10xSeizoData)
            Next

            ' HTS予定C10　非（製造列計算）用情報データ
            HtsShinkokushoYoteiInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Clear()
            For ii = 0 To .Item("M_HtsC10xHiSeizo").Rows.Count - 1
                Dim resultHtsC10xHiSeizoData As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow = HtsShinkokushoYoteiInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow()
                resultHtsC10xHiSeizoData.ItemArray = CType(resultDataSet.Tables("M_HtsC10xHiSeizo").Rows(ii), HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsC10xHiSeizoData.M_HtsC10xHiSeizo.Rows.Add(resultHtsC10xHiSeizoData)
            Next

            ' HTS予定C10データ
            HtsShinkokushoYoteiInputData.HtsC10Data.M_HtsC10.Clear()
            For ii = 0 To .Item("M_HtsC10").Rows.Count - 1
                Dim resultHtsC10Data As HtsC10Data.M_HtsC10Row = HtsShinkokushoYoteiInputData.HtsC10Data.M_HtsC10.NewM_HtsC10Row()
                resultHtsC10Data.ItemArray = CType(resultDataSet.Tables("M_HtsC10").Rows(ii), HtsC10Data.M_HtsC10Row).ItemArray
                HtsShinkokushoYoteiInputData.HtsC10Data.M_HtsC10.Rows.Add(resultHtsC10Data)
            Next

            ' HTS予定C20明細データ
            HtsShinkokushoYoteiInputData.HtsC20MeisaiData.M_HtsC20Meisai.Clear()
            For ii = 0 To .Item("M_HtsC20Meisai").Rows.Count - 1
                Dim resultHtsC20MeisaiData As HtsC20MeisaiData.M_HtsC20MeisaiRow = HtsShinkokushoYoteiInputData.HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow()
                resultHtsC20MeisaiData.ItemArray = CType(resultDataSet.Tables("M_HtsC20Meisai").Rows(ii), HtsC20MeisaiData.M_HtsC20MeisaiRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsC20MeisaiData.M_HtsC20Meisai.Rows.Add(resultHtsC20MeisaiData)
            Next

            ' HTS予定C22-02　明細データ
            HtsShinkokushoYoteiInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
            For ii = 0 To .Item("M_HtsC22x02Meisai").Rows.Count - 1
                Dim resultHtsC22x02MeisaiData As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow = HtsShinkokushoYoteiInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow()
                resultHtsC22x02MeisaiData.ItemArray = CType(resultDataSet.Tables("M_HtsC22x02Meisai").Rows(ii), HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(resultHtsC22x02MeisaiData)
            Next

            ' HTS予定C22-02データ
            HtsShinkokushoYoteiInputData.HtsC22x02Data.M_HtsC22x02.Clear()
            ' This is the last table replaced; the UpdateZeiritsuChangeCheckData call after the
            ' With block therefore runs only once all twelve tables hold the gateway's values.
            For ii = 0 To .Item("M_HtsC22x02").Rows.Count - 1
                Dim resultHtsC22x02Data As HtsC22x02Data.M_HtsC22x02Row = HtsShinkokushoYoteiInputData.HtsC22x02Data.M_HtsC22x02.NewM_HtsC22x02Row()
                resultHtsC22x02Data.ItemArray = CType(resultDataSet.Tables("M_HtsC22x02").Rows(ii), HtsC22x02Data.M_HtsC22x02Row).ItemArray
                HtsShinkokushoYoteiInputData.HtsC22x02Data.M_HtsC22x02.Rows.Add(resultHtsC22x02Data)
            Next

        End With

        ' DataSetを更新
        UpdateZeiritsuChangeCheckData()

    End Sub

#End Region


#Region " 規定処理 "

    ''' <summary>
    ''' ファンクションキー初期化
    ''' </summary>
    ''' <remarks>ファンクションキーの定義を行う</remarks>
    Private Sub InitFunctionButton()
        ' The function bar is looked up by the control name "uclBaseFunction" on ParentForm, so
        ' this method depends on the parent form hosting a JalnorexFunctionControl under that
        ' name.
        Dim uclFunc As JalnorexFunctionControl
        uclFunc = CType(Framework.UI.UIUtil.FindControl(ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        ' F1–F3, F10 and F12 are enabled with labels; F4–F6, F8 and F9 are disabled with empty
        ' text.
        uclFunc.F1Enabled = True
        uclFunc.F1KeyText = "ヘルプ"
        uclFunc.F2Enabled = True
        uclFunc.F2KeyText = "前へ"
        uclFunc.F3Enabled = True
        uclFunc.F3KeyText = "次へ"
        uclFunc.F4Enabled = False
        uclFunc.F4KeyText = ""
        uclFunc.F5Enabled = False
        uclFunc.F5KeyText = ""
        uclFunc.F6Enabled = False
        uclFunc.F6KeyText = ""
        ' F7's state is not fixed here but delegated to SetF7KeyEnable.
        Me.SetF7KeyEnable()
        uclFunc.F8Enabled = False
        uclFunc.F8KeyText = ""
        uclFunc.F9Enabled = False
        uclFunc.F9KeyText = ""
        uclFunc.F9Enabled = False
        uclFunc.F10Enabled = True
        uclFunc.F10KeyText = "確認へ"
        uclFunc.F12Enabled = True
        uclFunc.F12KeyText = "終了"

        ' Among the shift keys only SF1 (分割表示) and SF12 (全終了) are enabled; SF2–SF11 are disabled
        ' and blanked.
        uclFunc.SF1Enabled = True
        uclFunc.SF1KeyText = "分割表示"
        uclFunc.SF2Enabled = False
        uclFunc.SF2KeyText = ""
        uclFunc.SF3Enabled = False
        uclFunc.SF3KeyText = ""
        uclFunc.SF4Enabled = False
        uclFunc.SF4KeyText = ""
        uclFunc.SF5Enabled = False
        uclFunc.SF5KeyText = ""
        uclFunc.SF6Enabled = False
        uclFunc.SF6KeyText = ""
        uclFunc.SF7Enabled = False
        uclFunc.SF7KeyText = ""
        uclFunc.SF8Enabled = False
        uclFunc.SF8KeyText = ""
        uclFunc.SF9Enabled = False
        uclFunc.SF9KeyText = ""
        uclFunc.SF10Enabled = False
        uclFunc.SF10KeyText = ""
        uclFunc.SF11Enabled = False
        uclFunc.SF11KeyText = ""
        uclFunc.SF12Enabled = True
        uclFunc.SF12KeyText = "全終了"

        ' Turning TabStop off keeps Tab navigation from moving focus onto the function bar.
        CType(uclFunc, System.Windows.Forms.Control).TabStop = False
    End Sub

    ''' <summary>
    ''' コントロールデータ設定処理
    ''' </summary>
    ''' <remarks>データをコントロールに設定する</remarks>
    Private Sub SetData()
        Dim intLoop1 As Integer

        ' Both lists are cleared so that calling SetData again does not append a second copy of
        ' every prefecture.
        arrListText.Clear()
        arrListCode.Clear()

        ' The Tbl fields hold references to the table objects inside the shared dataset.
        ' HtsJigyoshoBunkatsuCalcLogic clears and refills those same objects, so these fields see
        ' its results without being reassigned.
        TblHtsYoteiDofukenData = HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken
        TblHtsBasicInfo = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo
        TblCmmKomonsakiInfo = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo
        TblCmmJimushoInfo = HtsShinkokushoYoteiInputData.CmmJimushoInfoData.M_CmmJimushoInfo
        TblHtsJigyoshoInfo = HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
        TblCmmKomonsakiKeiriTantosha = HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha
        TblHtsChihoBasicInfo = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo

        '都道府県リストボックスクリア
        cboToDoFuKen.Items.Clear()

        '----------------------------------------------------------------------
        '都道府県取得  
        '----------------------------------------------------------------------
        If TblHtsYoteiDofukenData.Rows.Count <> 0 Then
            ' Name and code are added in the same iteration, so index i in arrListText and
            ' arrListCode always refers to the same M_HtsYoteiDofuken row. For example, row 0's
            ' name and code both land at index 0.
            For intLoop1 = 0 To TblHtsYoteiDofukenData.Rows.Count - 1
                arrListText.Add(NStr(TblHtsYoteiDofukenData.Item(intLoop1).TodofukenName))
                arrListCode.Add(NStr(TblHtsYoteiDofukenData.Item(intLoop1).TodofukenCode))
            Next intLoop1
        End If

        '都道府県をリストボックスに表示
        For intLoop1 = 0 To arrListText.Count - 1
            cboToDoFuKen.Items.Add(CType(arrListText.Item(intLoop1), String))
        Next intLoop1

    End Sub

#End Region

End Class
