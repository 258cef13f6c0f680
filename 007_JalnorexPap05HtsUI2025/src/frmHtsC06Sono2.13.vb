' Holds the logic side of the "Other 2" form: it finds the main office for the prefecture chosen
' in cboToDoFuKen, switches the F5–F8 function keys, and runs the calculation gateway on
' ShinkokushoInputData. It also builds the tax office pick lists and pads phone numbers to
' fixed-width segments. ShinkokushoInputData is the shared state. Screen input is read into it, it
' is round-tripped through the gateway as a DataSet, and the results are written back into it.
' After every calculation the parent form backs up this data for the tax-rate change check. Both
' calculation methods do nothing while IsSettingData is set.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports System
Imports System.Drawing
Imports System.Data
Imports System.Text
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ControlChars
Imports System.Drawing.Printing
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

''' <summary>
''' [HTC]その他２のビジネスロジック層
''' </summary>
''' <remarks></remarks>
Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

#Region "■メンバー定数/変数"
    ''' <summary>超簡単納税手続</summary>
    Private Structure teishutsusakiType
        ''' <summary>
        ''' Plain pair of code strings: a local public body code and a tax office code.
        ''' </summary>
        Dim chihoKokyoCode As String
        Dim zeimuJimushoCode As String
    End Structure

    ''' <summary>
    ''' 事業場情報（事業所）
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure jigyosyoType
        ''' <summary>
        ''' Index into M_HtsJigyoshoInfo of the matched main office, or -1 while no match has been
        ''' found.
        ''' </summary>
        Dim editRow As Integer
        Dim code As String
        Dim name As String
        Dim address1 As String
        Dim address2 As String
        Dim tel As String
    End Structure

    Private Structure toDoFuKenType
        Dim editRow As Integer
        Dim code As String
        Dim name As String
    End Structure

    ''' <summary>
    ''' 現在の事業所
    ''' </summary>
    ''' <remarks></remarks>
    Private nowjigyosyo As jigyosyoType

    '2022 税目区分追加に伴う改修
    Const ZeimokuKbn As String = "102"

#End Region


#Region "事業所情報の取得"

    ''' <summary>
    ''' 事業所情報を取得する
    ''' </summary>
    ''' <returns>市町村コードの先頭２桁</returns>
    ''' <remarks></remarks>
    Private Function GetJigyoshoInfoInfo() As String
        ' Never assigned before use, so it stays Nothing when the combo text is blank or when no
        ' row with Shurui "0" is read before the loop ends.
        Dim retGengo As String

        ' Every field is reset first so that an office found on an earlier call cannot survive
        ' into this one; only the name comes from the combo.
        nowjigyosyo.editRow = -1
        nowjigyosyo.code = ""
        nowjigyosyo.name = Trim(cboToDoFuKen.Text)
        nowjigyosyo.address1 = ""
        nowjigyosyo.address2 = ""
        nowjigyosyo.tel = ""

        ' A blank prefecture skips the search entirely, and the caller receives Nothing.
        If Trim(nowjigyosyo.name) = "" Then
            Return retGengo
        End If

        Dim teKigengo As Boolean = False

        With ShinkokushoInputData.HtsJigyoshoInfoData
            If .M_HtsJigyoshoInfo.Count > 0 Then
                For i As Integer = 0 To .M_HtsJigyoshoInfo.Count - 1
                    If nowjigyosyo.editRow = -1 AndAlso Trim(nowjigyosyo.name) = Trim(.M_HtsJigyoshoInfo(i).Todoufuken) _
                        AndAlso .M_HtsJigyoshoInfo(i).ShuJigyoshoKbn = True Then
                        '主たる事業所区分
                        nowjigyosyo.editRow = i
                        ' The code is the prefecture code looked up from the name through
                        ' CmmTodofukenCodeData, not a field of the matched row.
                        nowjigyosyo.code = HtsCommon.GetTodofukenCode(nowjigyosyo.name, ShinkokushoInputData.CmmTodofukenCodeData)
                        nowjigyosyo.address1 = .M_HtsJigyoshoInfo(i).Address
                        nowjigyosyo.tel = .M_HtsJigyoshoInfo(i).Tel
                        teKigengo = True
                    End If

                    ' Each row with Shurui "0" overwrites address2 and the return value, so the
                    ' last such row read before the loop exits wins; the return value is the first
                    ' two positions of NShichosonCode as counted by MidB.
                    If Trim(.M_HtsJigyoshoInfo(i).Shurui) = "0" Then
                        nowjigyosyo.address2 = .M_HtsJigyoshoInfo(i).Address
                        retGengo = Framework.Library.Strings.MidB(NullReplace.NStr(.M_HtsJigyoshoInfo(i).NShichosonCode), 1, 2)
                    End If


                    ' The exit comes after the Shurui check, so the matched row can still supply
                    ' address2; rows after the match are never read.
                    If teKigengo Then
                        Exit For
                    End If
                Next i
            End If
            ' When there is only one office row, address2 is blanked, but the return value taken
            ' from that row is kept.
            If .M_HtsJigyoshoInfo.Count = 1 AndAlso nowjigyosyo.address2 <> "" Then
                nowjigyosyo.address2 = ""
            End If
        End With

        Return retGengo
    End Function

#End Region

#Region "■ファンクションキー制御"
    ''' <summary>
    ''' ファンクションキー制御-有効
    ''' </summary>
    Private Sub EnabledFunction()
        ' Only F6–F8 are set up here, and F5 is left as it was; DisabledFunction clears all four
        ' keys.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = "税率表示"
            UclBaseFunction.F6Enabled = True

            UclBaseFunction.F7KeyText = "所在地" & CrLf & "切替"
            UclBaseFunction.F7Enabled = True

            UclBaseFunction.F8KeyText = "資本金" & CrLf & "等の額"
            UclBaseFunction.F8Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ファンクションキー制御-無効
    ''' </summary>
    Private Sub DisabledFunction()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False

            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False

            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False

            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False
        End If
    End Sub

#End Region


    ''' <summary>
    ''' [HTC]その他２の画面入力項目値を使用して計算ロジックを呼び出します。
    ''' </summary>
    Private Sub CalcControlHtsC06Sono2()
        ' No calculation runs while data is being loaded onto the screen.
        If IsSettingData Then
            Exit Sub
        End If

        Dim calcLogicGW As New HtsC06Sono2CalcLogicGW()
        Dim dsCalcData As New DataSet()

        ' The whole input data is converted to a DataSet, calculated by the gateway, and
        ' SetCalcData copies the results back into ShinkokushoInputData.
        dsCalcData = calcLogicGW.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(dsCalcData, ShinkokushoInputData)


        ' The backup is refreshed after each calculation so that the tax-rate change check
        ' compares against the latest results.
        Call UpdateZeiritsuChangeCheckData()

        dsCalcData.Dispose()
        dsCalcData = Nothing

        calcLogicGW = Nothing
    End Sub

    ''' <summary>
    ''' [HTC]その他２の画面入力項目値を使用して計算ロジックを呼び出します。
    ''' </summary>
    Private Sub CalcBeppyoHtsC06Sono2()
        If IsSettingData Then
            Exit Sub
        End If

        Dim calcLogicGW As New HtsC06Sono2CalcLogicGW()
        Dim dsCalcData As New DataSet()

        ' Unlike CalcControlHtsC06Sono2, this method calls GetData before converting the data and
        ' SetData after the results are stored.
        GetData()
        dsCalcData = calcLogicGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(dsCalcData, ShinkokushoInputData)
        SetData()

        Call UpdateZeiritsuChangeCheckData()

        dsCalcData.Dispose()
        dsCalcData = Nothing

        calcLogicGW = Nothing
    End Sub


#Region "[E-LTAX]提出先"

    ''' <summary>
    ''' 納税地の所轄国税局が法人税を受け付ける税務署のみのリストを生成する
    ''' </summary>
    Private Sub ShowZeimuJimushoGuide()
        ' The list is built through three lookups: the chosen prefecture name gives its code, the
        ' code gives the prefecture-level public body, and that body gives the tax offices for
        ' ZeimokuKbn.
        Dim zeimuJimushoDataSet As New DataSet 'ガイド用データセット
        Dim zeimuJimushoDataTable As New DataTable("DssELtaxZeimuJimusho") 'ガイド用データセット
        With zeimuJimushoDataTable
            '狭隘項目のデータセットは必要ないが、データソース S_ELTAX_ZEIMU_JIMUSHO_COMBが狭隘項目をもつため、Columnのみ定義する
            .Columns.Add(New DataColumn("NarrowCode", GetType(System.String)))
            .Columns.Add(New DataColumn("NarrowName", GetType(System.String)))

            .Columns.Add(New DataColumn("Code", GetType(System.String)))
            .Columns.Add(New DataColumn("Name", GetType(System.String)))
        End With
        Dim selectedTodofukenData() As DataRow '選択されている納税地対応の都道府県データ
        Dim selectedDssELtaxChihoKokyoData() As DataRow '都道府県データに該当する地方公共団体データ
        Dim selectedDssELtaxZeimuJimushoData() As DataRow '地方公共団体データに該当する税務署データ
        Dim filter As New StringBuilder 'DataTable.Select用のフィルタ
        ' The filter matches on the prefecture name exactly as shown in the combo text.
        filter.Append("TodofukenName = ")
        filter.Append("'")
        filter.Append(cboToDoFuKen.Text)
        filter.Append("'")
        selectedTodofukenData = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Select(filter.ToString)
        If 0 < selectedTodofukenData.Length Then
            filter.Remove(0, filter.Length)
            filter.Append("TodofukenCode = ")
            filter.Append("'")
            filter.Append(selectedTodofukenData(0)("TodofukenCode"))
            filter.Append("'")
            ' An empty ShikuchosonName picks the prefecture-level public body row rather than a
            ' municipality row.
            filter.Append(" AND ShikuchosonName = ")
            filter.Append("''")
            selectedDssELtaxChihoKokyoData = ShinkokushoInputData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Select(filter.ToString)
            If 0 < selectedDssELtaxChihoKokyoData.Length Then
                filter.Remove(0, filter.Length)
                filter.Append("ChihoKokyoCode = ")
                filter.Append("'")
                filter.Append(selectedDssELtaxChihoKokyoData(0)("ChihoKokyoCode"))
                filter.Append("'")
                ' Offices are also filtered by the fixed tax category constant.
                filter.Append(" AND ZeimokuKbn = '" & ZeimokuKbn & "'") '2022 税目区分追加に伴う改修
                ' Results are sorted by ascending office code.
                selectedDssELtaxZeimuJimushoData = ShinkokushoInputData.DssELtaxZeimuJimushoData.M_DssELtaxZeimuJimusho.Select(filter.ToString, "ZeimuJimushoCode ASC")
                ' The table starts empty, so row i of the guide table always corresponds to result
                ' i.
                For i As Integer = 0 To selectedDssELtaxZeimuJimushoData.Length - 1
                    zeimuJimushoDataTable.Rows.Add(zeimuJimushoDataTable.NewRow)
                    zeimuJimushoDataTable.Rows(i)("NarrowCode") = ""
                    zeimuJimushoDataTable.Rows(i)("NarrowName") = ""
                    zeimuJimushoDataTable.Rows(i)("Code") = selectedDssELtaxZeimuJimushoData(i)("ZeimuJimushoCode")
                    zeimuJimushoDataTable.Rows(i)("Name") = selectedDssELtaxZeimuJimushoData(i)("ToriatsukaiShichoName")
                Next
            End If
        End If
        ' The table is attached even when a lookup found nothing, so the guide then receives an
        ' empty list instead of Nothing.
        zeimuJimushoDataSet.Tables.Add(zeimuJimushoDataTable)
        guideResult.GuideView = zeimuJimushoDataSet
    End Sub

#End Region

#Region "文字列をDBNULLに変換"
    ''' <summary>
    ''' Nothing and "" both become DBNull.Value, so a blank value can be stored as a database null;
    ''' any other string is returned unchanged.
    ''' </summary>
    Private Function GetBlankString(ByVal stringData As String) As Object
        If stringData Is Nothing OrElse stringData = "" Then
            Return DBNull.Value
        End If
        Return stringData
    End Function
#End Region


#Region "電話番号の書式調整"
    ''' <summary>
    ''' 電話番号の書式調整を行う
    ''' </summary>
    Public Function FormatTel(ByVal tel As String) As String
        ' The input is split on hyphens and must have at least three parts. The first part is
        ' padded with trailing spaces to width 5, the other two to width 4, and the parts are
        ' joined with hyphens. For example, "03-1234-5678" becomes "03   -1234-5678". A part
        ' longer than its width matches no branch, so it is dropped while its hyphen stays.
        Dim brakes As String = "-"
        Dim s() As Char = brakes.ToCharArray
        Dim telepho() As String = tel.Split(s)

        ' retstr starts as Nothing, which VB concatenation treats as an empty string.
        Dim retstr As String
        If telepho(0).Length = 5 Then
            retstr = retstr & telepho(0)
        ElseIf telepho(0).Length = 4 Then
            retstr = retstr & telepho(0)
            retstr = retstr & " "
        ElseIf telepho(0).Length = 3 Then
            retstr = retstr & telepho(0)
            retstr = retstr & "  "
        ElseIf telepho(0).Length = 2 Then
            retstr = retstr & telepho(0)
            retstr = retstr & "   "
        ElseIf telepho(0).Length = 1 Then
            retstr = retstr & telepho(0)
            retstr = retstr & "    "
        ElseIf telepho(0).Length = 0 Then
            retstr = retstr & "     "
        End If
        retstr = retstr & "-"

        ' Second segment: the same padding, to width 4.
        If telepho(1).Length = 4 Then
            retstr = retstr & telepho(1)
        ElseIf telepho(1).Length = 3 Then
            retstr = retstr & telepho(1)
            retstr = retstr & " "
        ElseIf telepho(1).Length = 2 Then
            retstr = retstr & telepho(1)
            retstr = retstr & "  "
        ElseIf telepho(1).Length = 1 Then
            retstr = retstr & telepho(1)
            retstr = retstr & "   "
        ElseIf telepho(1).Length = 0 Then
            retstr = retstr & "    "
        End If
        retstr = retstr & "-"

        ' Third segment: the same padding, to width 4, with no trailing hyphen.
        If telepho(2).Length = 4 Then
            retstr = retstr & telepho(2)
        ElseIf telepho(2).Length = 3 Then
            retstr = retstr & telepho(2)
            retstr = retstr & " "
        ElseIf telepho(2).Length = 2 Then
            retstr = retstr & telepho(2)
            retstr = retstr & "  "
        ElseIf telepho(2).Length = 1 Then
            retstr = retstr & telepho(2)
            retstr = retstr & "   "
        ElseIf telepho(2).Length = 0 Then
            retstr = retstr & "    "
        End If

        Return retstr
    End Function
#End Region


#Region "[E-LTAX]提出先"

    ''' <summary>
    ''' 納税地の所轄国税局が法人税を受け付ける税務署のみのリストを生成する
    ''' </summary>
    Private Sub SetEltaxTeishutsusakiGuideData()
        '############################################################################################################################################
        '
        '処理概要
        '納税地の都道府県コードに紐づく地方団体コードに所属する法人税を取り扱う税務署をエルタックス課税庁マスタより取得し、ドロップリストを生成する
        '
        '############################################################################################################################################

        Dim retGuide As New GuideResultData
        ' The gateway builds the candidate offices from the taxpayer tax-item info and the office
        ' data, filtered by ZeimokuKbn and the currently selected prefecture code.
        retGuide.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo,
                                                                                ShinkokushoInputData.DssELtaxZeimuJimushoData,
                                                                                ZeimokuKbn,
                                                                                selectedTodoufukenCode)

        ''担当者情報が入力されている場合 かつ 課税庁一覧に一件しか表示されない場合、税務署選択ガイドを表示せず メッセージを表示する
        If Trim(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" AndAlso retGuide.GuideView.Tables(0).Rows.Count = 1 Then
            'メッセージ表示
            UIUtil.ShowMessage(UserContext, "Hts_Inf_DenTeishutsusaki", "", "", "", "", "", "")

            ''提出先フォーカス移動
            With txtHeadSeiri
                ' The cursor moves to txtHeadSeiri with its text selected, so the user can type
                ' over it straight away.
                .Focus()
                .SelectAll()
            End With

            ' Returning here means the guide is not shown at all in this case.
            Return
        End If
        guiTeishutsusakiObserver.ShowGuide(retGuide)
    End Sub

#End Region

#Region "税率区分変更チェック用データバックアップ"


    ''' <summary>
    ''' 税率区分変更チェック用データの更新処理
    ''' </summary>
    Private Sub UpdateZeiritsuChangeCheckData()

        ' ParentForm must be a frmHtsShinkokushoInput, since CType throws InvalidCastException for
        ' any other form type.
        CType(ParentForm, frmHtsShinkokushoInput).BackupC06Sono2Data()

    End Sub
#End Region

    ''' <summary>
    ''' The click is forwarded to btnShozichiTeisei_Click, which holds the actual handling.
    ''' </summary>
    Private Sub ShozichiTeiseiButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnShozichiTeisei.Click
        btnShozichiTeisei_Click()
    End Sub

    ''' <summary>
    ''' True when ShichosonCode, after NullReplace.NStr, starts with the characters "131".
    ''' </summary>
    Private Shared Function IsShichosonCode131(ByVal r As DataRow) As Boolean
        Return NullReplace.NStr(r("ShichosonCode")).StartsWith("131")
    End Function


End Class
