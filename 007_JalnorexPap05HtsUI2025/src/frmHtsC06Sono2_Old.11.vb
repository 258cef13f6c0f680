' Supports a tax-form page built on frmHtsTreePageBase: it looks up office details for the
' prefecture chosen in cboToDoFuKen, runs the calculation gateway, and builds data for two guide
' lookups. Each calculation hands ShinkokushoInputData to HtsC06Sono2CalcLogicGW as a DataSet,
' deep-copies the returned DataSet back, and then asks the parent input form to back up the page
' data. The calculations and the guides all read the shared ShinkokushoInputData tables, and both
' calculations do nothing while IsSettingData is set. Helper routines switch the F5, F6 and F8
' function keys and pad telephone numbers to fixed widths.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

#Region "定数"
#End Region
#Region "構造体"
    ''' <summary>
    ''' Office details filled by GetJigyoshoInfoInfo, where editRow holds the index of the matched
    ''' M_HtsJigyoshoInfo row or -1 when no row matched.
    ''' </summary>
    Private Structure jigyosyoType
        Public editRow As Integer
        Public code As String
        Public name As String
        Public address1 As String
        Public address2 As String
        Public tel As String
    End Structure

    Private Structure teishutsusakiType
        Public chihoKokyoCode As String
        Public zeimuJimushoCode As String
    End Structure

    Private Structure toDoFuKenType
        Public editRow As Integer
        Public code As String
        Public name As String
    End Structure
#End Region
#Region "ローカル変数"
#End Region

#Region "共通プロシージャ"
    ''' <summary>事業所略称から事業所情報を取得します </summary>
    ''' <returns>事業所コード</returns>
    ''' <remarks></remarks>
    Private Function GetJigyoshoInfoInfo() As String

        ' Resets every field first, so a blank prefecture or a failed match never leaves values
        ' from an earlier lookup in nowjigyosyo.
        With nowjigyosyo
            .editRow = -1
            .code = ""
            .name = Trim(cboToDoFuKen.Text)
            .address1 = ""
            .address2 = ""
            .tel = ""
            ' A blank prefecture name returns Nothing before any row is scanned.
            If Trim(.name) = "" Then
                Return Nothing
            End If

            Dim isGet As Boolean = False
            Dim jigyoshoCode As String

            Dim jigyoshoData = ShinkokushoInputData.HtsJigyoshoInfoData

            If jigyoshoData.M_HtsJigyoshoInfo.Count > 0 Then
                ' 事業所名と事業所名一致行を取得する
                For i As Integer = 0 To jigyoshoData.M_HtsJigyoshoInfo.Count - 1
                    If .editRow = -1 AndAlso _
                                 Trim(.name) = Trim(jigyoshoData.M_HtsJigyoshoInfo(i).Todoufuken) AndAlso _
                                jigyoshoData.M_HtsJigyoshoInfo(i).ShuJigyoshoKbn = True Then
                        .editRow = i
                        ' The prefecture code comes from the prefecture name through the code
                        ' table, not from the office row itself.
                        .code = GetTodofukenCode(.name, ShinkokushoInputData.CmmTodofukenCodeData)
                        .address1 = jigyoshoData.M_HtsJigyoshoInfo(i).Address
                        .tel = jigyoshoData.M_HtsJigyoshoInfo(i).Tel
                        isGet = True
                    End If
                    ' 納税地が複数ある場合、ガイドで選択した地区名(最初の2桁）を返す
                    If Trim(jigyoshoData.M_HtsJigyoshoInfo(i).Shurui) = "0" Then
                        .address2 = jigyoshoData.M_HtsJigyoshoInfo(i).Address
                        ' Keeps the first two bytes of NShichosonCode; for example, "13101" gives
                        ' "13".
                        jigyoshoCode = Jalnorex.Pap05.Framework.Library.Strings.MidB(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(jigyoshoData.M_HtsJigyoshoInfo(i).NShichosonCode), 1, 2)
                    End If

                    If isGet = True Then
                        Exit For
                    End If
                Next

                ' With a single office row, the Shurui "0" address would repeat that same office,
                ' so address2 is cleared.
                If (jigyoshoData.M_HtsJigyoshoInfo.Count = 1) _
                AndAlso .address2 <> "" Then
                    .address2 = ""
                End If

            End If

            jigyoshoData = Nothing
            Return jigyoshoCode
        End With

    End Function

    ''' <summary>
    ''' F6[税率],F8[資本金] ファンクション使用の変更
    ''' </summary>
    Private Sub EnabledFunction()

        ' Does nothing when the function-key bar is absent; F5 is left untouched here, unlike in
        ' DisabledFunction.
        If IsNothing(UclBaseFunction) = False Then
            ' 「F6:税率表示」の制御
            UclBaseFunction.F6KeyText = "税率表示"
            UclBaseFunction.F6Enabled = True

            ' 「F8:資本金等ガイド」の制御
            UclBaseFunction.F8KeyText = "資本金" & vbCrLf & "等の額"
            UclBaseFunction.F8Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' F5[計算],F6[税率],F8[資本金] ファンクション使用の変更
    ''' </summary>
    Private Sub DisabledFunction()

        If IsNothing(UclBaseFunction) = False Then
            ' 「F5:計算」の制御
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
            ' 「F6:税率表示」の制御
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False
            ' 「F8:資本金等ガイド」の制御
            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False
        End If

    End Sub

#End Region

#Region "計算処理"
    ''' <summary>項目を計算します </summary>
    ''' <remarks>オーナー帳票のマスタ参照ロジックでもコールされます</remarks>
    Private Sub CalcControlHtsC06Sono2()

        ' Skipped while screen values are being loaded, so filling controls does not start a
        ' calculation.
        If IsSettingData Then
            Exit Sub
        End If

        Dim calcLogicGW As New HtsC06Sono2CalcLogicGW
        Dim ds As New DataSet
        ' The gateway receives a DataSet copy of the input data, and its result only reaches the
        ' page through SetCalcData.
        ds = calcLogicGW.CalcControl(UserContext, ToDataSetShinkokushoData(ShinkokushoInputData))
        SetCalcData(ds, ShinkokushoInputData)        'データクラスにディープコピー

        ' 遍歴対象データをバックアップする
        UpdateZeiritsuChangeCheckData()

        ds.Dispose()
        ds = Nothing
        calcLogicGW = Nothing
    End Sub

    ''' <summary>項目及び別票を計算します </summary>
    Private Sub CalcBeppyoHtsC06Sono2()

        If IsSettingData Then
            Exit Sub
        End If

        Dim calcLogicGW As New HtsC06Sono2CalcLogicGW
        Dim ds As New DataSet

        ' GetData must run first so that edits on the screen are in ShinkokushoInputData before it
        ' is converted and sent for calculation.
        GetData()

        ds = calcLogicGW.CalcBeppyo(UserContext, ToDataSetShinkokushoData(ShinkokushoInputData))
        SetCalcData(ds, ShinkokushoInputData)        'データクラスにディープコピー

        ' SetData pushes the recalculated values back to the controls; without it the screen would
        ' show the values from before the calculation.
        SetData()

        ' 遍歴対象データをバックアップする
        UpdateZeiritsuChangeCheckData()

        ds.Dispose()
        ds = Nothing
        calcLogicGW = Nothing
    End Sub
#End Region

#Region "Private Sub"
    ''' <summary>
    ''' 税務署ガイドを表示します。
    ''' </summary>
    Private Sub ShowZeimuJimushoGuide()

        ' Builds a one-table DataSet with NarrowCode, NarrowName, Code and Name columns; the table
        ' stays empty, but is still handed to the guide, when no prefecture or local-government
        ' row matches.
        Dim ds As DataSet = New DataSet
        Dim dt As DataTable = New DataTable("DssELtaxZeimuJimusho")

        dt.Columns.Add(New DataColumn("NarrowCode", GetType(String)))
        dt.Columns.Add(New DataColumn("NarrowName", GetType(String)))
        dt.Columns.Add(New DataColumn("Code", GetType(String)))
        dt.Columns.Add(New DataColumn("Name", GetType(String)))

        Dim sb As New StringBuilder()
        sb.Append("TodofukenName = ")
        sb.Append("'")
        sb.Append(cboToDoFuKen.Text)
        sb.Append("'")

        Dim dr As DataRow()

        dr = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Select(sb.ToString())

        If 0 < dr.Length Then
            sb.Remove(0, sb.Length)
            sb.Append("TodofukenCode = ")
            sb.Append("'")
            sb.Append(dr(0).Item("TodofukenCode"))
            sb.Append("'")
            sb.Append(" AND ShikuchosonName = ")
            sb.Append("''")
            ' Matches the local-government row for that prefecture that has an empty
            ' ShikuchosonName, and only its first hit is used.
            Dim drChihoKokyoCode As DataRow() = ShinkokushoInputData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Select(sb.ToString())

            If 0 < drChihoKokyoCode.Length Then

                sb.Remove(0, sb.Length)
                sb.Append("ChihoKokyoCode = ")
                sb.Append("'")
                sb.Append(drChihoKokyoCode(0).Item("ChihoKokyoCode"))
                sb.Append("'")
                sb.Append(" AND ZeimokuKbn = '102'")
                ' Lists the tax offices for that local-government code with ZeimokuKbn '102',
                ' sorted by office code so guide rows keep a stable order.
                dr = ShinkokushoInputData.DssELtaxZeimuJimushoData.M_DssELtaxZeimuJimusho.Select(sb.ToString(), "ZeimuJimushoCode ASC")

                For i As Integer = 0 To dr.Length - 1
                    dt.Rows.Add(dt.NewRow())
                    dt.Rows(i)("NarrowCode") = ""
                    dt.Rows(i)("NarrowName") = ""
                    dt.Rows(i)("Code") = dr(i).Item("ZeimuJimushoCode")
                    dt.Rows(i)("Name") = dr(i).Item("ToriatsukaiShichoName")
                Next

            End If
        End If

        ds.Tables.Add(dt)

        guideResult.GuideView = ds

    End Sub

    ''' <summary>
    ''' Turns Nothing or "" into DBNull.Value so a blank can be stored in a DataRow column; any
    ''' other text is returned unchanged.
    ''' </summary>
    Private Function GetBlankString(ByVal stringData As String) As Object
        If stringData Is Nothing OrElse stringData = "" Then
            Return DBNull.Value
        Else
            Return stringData
        End If
    End Function

    ''' <summary>
    ''' '電話番号のフォーマットを整える
    ''' </summary>
    ''' <param name="tel"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FormatTel(ByVal tel As String) As String

        ' Splits on "-" and pads each part on the right with spaces, to 5 characters for the first
        ' part and 4 for the other two; for example, "03-1234-5678" becomes "03   -1234-5678". The
        ' input needs at least two hyphens, since parts 0 to 2 are indexed directly.
        Dim telArray As String()
        Dim delimiter As String = "-"
        Dim splitTel As Char() = delimiter.ToCharArray()
        ' result starts as Nothing, which VB string concatenation treats as empty.
        Dim result As String

        telArray = tel.Split(splitTel)

        '1桁目
        If telArray(0).Length = 5 Then
            result = result & telArray(0)
        ElseIf telArray(0).Length = 4 Then
            result = result & telArray(0)
            result = result & " "
        ElseIf telArray(0).Length = 3 Then
            result = result & telArray(0)
            result = result & "  "
        ElseIf telArray(0).Length = 2 Then
            result = result & telArray(0)
            result = result & "   "
        ElseIf telArray(0).Length = 1 Then
            result = result & telArray(0)
            result = result & "    "
        ElseIf telArray(0).Length = 0 Then
            result = result & "     "
        End If

        result = result & "-"

        '2桁目
        If telArray(1).Length = 4 Then
            result = result & telArray(1)
        ElseIf telArray(1).Length = 3 Then
            result = result & telArray(1)
            result = result & " "
        ElseIf telArray(1).Length = 2 Then
            result = result & telArray(1)
            result = result & "  "
        ElseIf telArray(1).Length = 1 Then
            result = result & telArray(1)
            result = result & "   "
        ElseIf telArray(1).Length = 0 Then
            result = result & "    "
        End If

        result = result & "-"

        '3桁目
        If telArray(2).Length = 4 Then
            result = result & telArray(2)
        ElseIf telArray(2).Length = 3 Then
            result = result & telArray(2)
            result = result & " "
        ElseIf telArray(2).Length = 2 Then
            result = result & telArray(2)
            result = result & "  "
        ElseIf telArray(2).Length = 1 Then
            result = result & telArray(2)
            result = result & "   "
        ElseIf telArray(2).Length = 0 Then
            result = result & "    "
        End If

        Return result

    End Function

    ''' <summary>
    ''' ガイド表示の為のデータを作成し、ガイドに渡します
    ''' </summary>
    Private Sub SetEltaxTeishutsusakiGuideData()
        ' 旧050より表示データ作成方法を流用
        Dim guideData As New GuideResultData

        With guideData
            ' The guide rows come from the taxpayer tax-item data and the tax-office data,
            ' narrowed by ZeimokuKbn and the selected prefecture code.
            .GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData _
            (ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
             ShinkokushoInputData.DssELtaxZeimuJimushoData, _
             ZeimokuKbn, selectedTodoufukenCode)
        End With

        ' When the first advisor row has a user ID and the guide has exactly one row, a message is
        ' shown, focus goes back to txtHeadSeiri and the guide is not opened.
        If Trim(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" AndAlso _
            guideData.GuideView.Tables(0).Rows.Count = 1 Then
            ShowMessage(UserContext, "Hts_Inf_DenTeishutsusaki", "", "", "", "", "", "")
            ' フォーカス設定
            With txtHeadSeiri
                .Focus()
                .SelectAll()
            End With
            Exit Sub
        End If

        guiTeishutsusakiObserver.ShowGuide(guideData)

    End Sub

    ''' <summary>
    ''' 遍歴対象データのバックアップ処理
    ''' </summary>
    Private Sub UpdateZeiritsuChangeCheckData()
        ' 遍歴対象データのバックアップ処理
        CType(ParentForm, frmHtsShinkokushoInput).BackupC06Sono2Data()

    End Sub

    ''' <summary>
    ''' 市区町村コードが東京23区(131)かを判定します
    ''' </summary>
    Private Shared Function IsTokyo23Ward(ByVal r As DataRow) As Boolean
        ' For example, a ShichosonCode of "13101" passes and "13201" fails.
        Return NullReplace.NStr(r("ShichosonCode")).StartsWith("131")
    End Function

#End Region

End Class
