' Covers part of the office-entry form: it takes and releases the exclusion lock, checks the entry
' fields for the active sheet row, loads a client office row into the input controls, compares two
' office data sets, and runs the full recalculation chain. Several members share form state. The
' exclusion parameters are filled by ExclusionRegist and reused by ExclusionRelease, so
' registration must come first. DeleteFlag and SF8Flag affect only one CoulmNameAdd call.
' Jugyoshasu2 is reset alongside the employee and business-tax fields. The office and municipality
' tables are read by the lookups and also changed in place by SetShuJigyosho.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input

Partial Public Class frmHtsJigyoshoInfoEntry
    Inherits HtsBase

    ''' <summary>
    ''' Values are set explicitly and 2 has no name, so a stored 2 matches none of these members.
    ''' </summary>
    Enum Bunkatsu
        EmployeeCount = 0
        koteisisan = 1
        kidounoentyou = 3
    End Enum
    ''' <summary>
    ''' 業種区分タブの状態 0=製造業  1=非製造業
    ''' </summary>
    Enum IndustryKind
        seizougyou = 0
        hiseizougyou = 1
    End Enum

    ''' <summary>
    ''' Column positions run from 0 (Name) to 8 (Number) and are used as the column argument of
    ''' shtJigyoshoInfo.Item. JimushoID, NaibuID and Number are the key columns that SetShuJigyosho
    ''' matches against a table row.
    ''' </summary>
    Public Enum JigyoshoInfoCol
        Name
        ShuJigyosho
        Address
        Jigyozei
        Jigyoshosu
        Juminzei
        JimushoID
        NaibuID
        Number
    End Enum

    ''' <summary>
    ''' Holds the same three parts as FindByJimushoIDNaibuIDJigyoshoNumber, so a sheet row can be
    ''' turned into a table lookup in IsShuJigyosho.
    ''' </summary>
    Private Structure JigyoshoPrimaryKey
        Public JimushoID As String
        Public NaibuID As Integer
        Public JigyoshoNumber As Integer
    End Structure

    ''' <summary>
    ''' Fills the shared exParam from the user context and registers a system-level lock. Exceptions
    ''' from the controller are rethrown wrapped in Pap05Exception. If the lock is refused, the form
    ''' shows a message, sets IsExclusionError and closes itself.
    ''' </summary>
    Protected Sub ExclusionRegist()
        Dim mc As New ExclusionController()
        Dim msg As New MessageInfoData()
        Dim msgobj As New FwkMessageInfoLogicGW

        ' A new GUID on every call identifies this registration, and ExclusionRelease later passes
        ' the same exParam back.
        exParam.ExclusionGuid = Guid.NewGuid().ToString
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "HtsF"
        Dim mcdata As ExclusionResultData
        Try
            mcdata = mc.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.SYSTEM, False)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try
        ' A False CheckResult means the lock was not granted, so the form cannot stay open for
        ' editing.
        If mcdata.CheckResult = False Then
            msg = msgobj.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            IsExclusionError = True
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Relies on exParam as ExclusionRegist left it. It checks at level NONE and calls release only
    ''' when that check reports CheckResult False.
    ''' </summary>
    Protected Sub ExclusionRelease()
        Dim mc As New ExclusionController()
        Dim after As Boolean

        Dim mcdata As ExclusionResultData = mc.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.NONE, False)
        If mcdata.CheckResult = False Then
            after = mc.ExclusionRelease(UserContext, exParam, True)
        End If
    End Sub

    ''' <summary>
    ''' マルチロー列名追加
    ''' </summary>
    Private Sub CoulmNameAdd()
        ' Captions are 1-based, so sheet row 0 shows "1" and the last of MaxMRows rows shows
        ' MaxMRows.
        Dim maxCol As Integer = shtJigyoshoInfo.MaxMRows
        For i As Integer = 1 To maxCol
            shtJigyoshoInfo.RowHeaders(i - 1, 0, 0).Caption = i.ToString()
        Next
        ' The "有" default is applied only when neither flag is set and the name is blank. Both
        ' flags are then cleared, so each flag suppresses the default for this one call only.
        If Me.DeleteFlag = False And Me.SF8Flag = False Then
            If txtJigyoshoName.Text.Equals("") Then
                cboMatsujitsuKbn.Value = "有"
            End If
        End If
        Me.DeleteFlag = False
        Me.SF8Flag = False
    End Sub

    ''' <summary>
    ''' カスタムコントロールメッセージ処理
    ''' </summary>
    Private Function ShowMessage() As Boolean
        ' The result starts as True and becomes False only when an error box returns OK. In that
        ' case the offending combo gets focus and an error mark.
        ShowMessage = True
        Dim activeRow As Integer
        Dim msg As New MessageInfoData()
        Dim msgobj As New FwkMessageInfoLogicGW()

        activeRow = shtJigyoshoInfo.ActivePosition.MRow

        cboTodoufuken.ClearError()
        cboShichoson.ClearError()
        cboShurui.ClearError()
        If cboTodoufuken.Text.Equals("") Or cboTodoufuken.Text Is Nothing Then
            msg = msgobj.GetMessageInfo(UserContext, "Hts_Err_TodofukenErr", "", "", "", "", "", "")
            If UIUtil.ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False) = System.Windows.Forms.DialogResult.OK Then
                cboTodoufuken.Focus()
                cboTodoufuken.SetError()
                Return False
            End If
        End If
        If cboShichoson.Text.Equals("") Or cboShichoson.Text Is Nothing Then
            msg = msgobj.GetMessageInfo(UserContext, "Hts_Err_ShichosonErr", "", "", "", "", "", "")
            If UIUtil.ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False) = System.Windows.Forms.DialogResult.OK Then
                cboShichoson.Focus()
                cboShichoson.SetError()
                Return False
            End If
        End If

        ' Row 0 must have cboShurui index 0 and every other row must not. For example, choosing
        ' index 0 on row 2 raises Hts_Err_NextHonshaErr.
        If activeRow = 0 Then
            If cboShurui.SelectedIndex <> 0 Then
                msg = msgobj.GetMessageInfo(UserContext, "Hts_Err_TopHonshaErr", "", "", "", "", "", "")
                If UIUtil.ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False) = System.Windows.Forms.DialogResult.OK Then
                    cboShurui.Focus()
                    cboShurui.SetError()
                    Return False
                End If
            End If
        Else
            If cboShurui.SelectedIndex = 0 Then
                msg = msgobj.GetMessageInfo(UserContext, "Hts_Err_NextHonshaErr", "", "", "", "", "", "")
                If UIUtil.ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False) = System.Windows.Forms.DialogResult.OK Then
                    cboShurui.Focus()
                    cboShurui.SetError()
                    Return False
                End If
            End If
        End If
    End Function
#Region " フォームフィールド "
#End Region

#Region "      イベント定義"
    ''' <summary>
    ''' The Modified flag gates the recalculation and is reset afterwards, so leaving the box again
    ''' without editing does not recalculate.
    ''' </summary>
    Private Sub txtJugyoshasu_Validated(sender As Object, e As EventArgs) Handles txtJugyoshasu.Validated
        Try
            If Me.txtJugyoshasu.Modified = True Then
                CalcJigyoshoInfo()
                Me.txtJugyoshasu.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTsukisu_Validated(sender As Object, e As EventArgs) Handles txtTsukisu.Validated
        Try
            If Me.txtTsukisu.Modified = True Then
                CalcJigyoshoInfo()
                Me.txtTsukisu.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub cboShichoson_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShichoson.SelectedIndexChanged
        Me.cboShichoson.ClearError()
    End Sub


    ''' <summary>
    ''' Clearing the error mark here undoes the SetError applied by ShowMessage once the user picks
    ''' a new type.
    ''' </summary>
    Private Sub cboShurui_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShurui.SelectedIndexChanged
        Try
            cboShurui.ClearError()
            CalcJigyoshoInfo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' For "寮等", read-only fields are forced to "0". Jugyoshasu2 is zeroed together with
    ''' txtJigyozei.
    ''' </summary>
    Private Sub cboShurui_Validated(sender As Object, e As EventArgs) Handles cboShurui.Validated
        If cboShurui.Text = "寮等" Then
            If txtJigyozei.ReadOnly = True Then
                txtJigyozei.Value = "0"
                Jugyoshasu2 = 0
            End If
            If txtJigyoshosu.ReadOnly = True Then
                txtJigyoshosu.Value = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' 指定県の市町村データテーブルを取得
    ''' </summary>
    Private Function GetShikuchosonName(ByVal str As String, ByVal dt As DataTable) As ArrayList
        ' Filters the given table by prefecture, excluding rows whose ShikuchosonKbn is '2'. It
        ' joins code and name into one string and sorts the list as strings, so entries are
        ' ordered by their code prefix. When nothing matches, the result is an empty list, not
        ' Nothing.
        Dim SQLstr As String
        Dim dr() As DataRow

        SQLstr = String.Format("Todofuken='{0}' AND ShikuchosonKbn <> '2'", str)
        GetShikuchosonName = New ArrayList

        dr = dt.Select(SQLstr)
        If dr.Length > 0 Then
            For i As Integer = 0 To dr.Length - 1
                GetShikuchosonName.Add(CStr(dr(i).Item("ShikuchosonCode")) & CStr(dr(i).Item("ShikuchosonName")))
            Next i
            GetShikuchosonName.Sort()
            Return GetShikuchosonName
        End If

        ' Returns an empty list when the prefecture has no municipalities.
        Return GetShikuchosonName
    End Function

    ''' <summary>
    ''' Returns the name of the first matching code row, or String.Empty when the code is not in the
    ''' table.
    ''' </summary>
    Private Function FindShichosonByCode(ShichosonCode As String) As String
        Dim SQLstr As String = "ShikuchosonCode ='" & ShichosonCode & "'"
        Dim tblShikuchosonCode() As DataRow = TblCmmShikuchosonCode.M_CmmShikuchosonCode.Select(SQLstr)
        If (0 < tblShikuchosonCode.Length) Then
            Return CType(tblShikuchosonCode(0).Item("ShikuchosonName"), String)
        End If
        Return String.Empty
    End Function
    ''' <summary>
    ''' 種類
    ''' </summary>
    Private Function GetShuruiString(shurui As String) As String
        ' Maps type codes "0" to "3" to their labels. Any other code, including an empty one,
        ' yields Nothing.
        Select Case shurui
            Case "0"
                Return "本社"
            Case "1"
                Return "支社"
            Case "2"
                Return "工場"
            Case "3"
                Return "寮等"
            Case Else
                Return Nothing
        End Select
    End Function


    ''' <summary>
    ''' Compares by ToString on both sides, so a value of 1 matches an item whose value is "1". The
    ''' result is -1 when no item matches.
    ''' </summary>
    Private Function FindIndexFromValue(ByVal val As Object) As Integer
        For i As Integer = 0 To cboMatsujitsuKbn.Items.Count - 1
            If cboMatsujitsuKbn.Items(i).Value.ToString() = val.ToString() Then
                Return i
            End If
        Next i
        Return -1
    End Function

    ''' <summary>
    ''' 主事業所であれば、設定値を取得する
    ''' </summary>
    Private Function SetShuJigyosho(TodofukenCode As String) As Integer
        ' Matches by prefix: a prefecture code matches every ShichosonCode that starts with it.
        ' The result is -1 if a row under that prefix is already marked as the main office, or if
        ' there are no rows. Otherwise the row with the lowest JigyoshoNumber is flagged, and its
        ' sheet row index is returned (-1 if no sheet row matches). Example: unflagged numbers 3
        ' and 5 under the prefix lead to number 3 being flagged.
        Dim mIndex As Integer = -1
        Dim ShuJigyoshoSelectCol As String = String.Format("ShuJigyoshoKbn = 'True' AND ShichosonCode LIKE '{0}%'", TodofukenCode)
        Dim Data() As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = Nothing
        Dim SelectCol As String = String.Format("ShichosonCode LIKE '{0}%'", TodofukenCode)

        Data = (TblHtsJigyoshoInfo.M_HtsJigyoshoInfo).Select(ShuJigyoshoSelectCol)
        If Data.Length > 0 Then
            Return mIndex
        End If

        Data = (TblHtsJigyoshoInfo.M_HtsJigyoshoInfo).Select(SelectCol, "JigyoshoNumber ASC")
        If Data.Length > 0 Then
            Dim shuData As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow = Data(0)
            ' Only the table row is changed here; the sheet cells are not updated by this method.
            shuData.ShuJigyoshoKbn = True
            For rowIndex As Integer = 0 To shtJigyoshoInfo.MaxMRows - 1
                With shtJigyoshoInfo
                    If NStr(.Item(rowIndex, JigyoshoInfoCol.JimushoID, 0).Value) = shuData.JimushoID _
                    AndAlso NInt(.Item(rowIndex, JigyoshoInfoCol.NaibuID, 0).Value) = shuData.NaibuID _
                    AndAlso NInt(.Item(rowIndex, JigyoshoInfoCol.Number, 0).Value) = shuData.JigyoshoNumber Then
                        mIndex = rowIndex
                        Exit For
                    End If
                End With
            Next

        End If

        Data = Nothing
        Return mIndex

    End Function

    ''' <summary>
    ''' 主事業所かどうかの判断
    ''' </summary>
    Private Function IsShuJigyosho(mIndex As Integer) As Boolean
        ' Reads the key from the given sheet row and returns the flag of the table row found with
        ' it.
        Dim tmpData As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        Dim primaryKey As JigyoshoPrimaryKey = funGetJigyoshoPk(mIndex)
        tmpData = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.FindByJimushoIDNaibuIDJigyoshoNumber(primaryKey.JimushoID, primaryKey.NaibuID, primaryKey.JigyoshoNumber)
        Return tmpData.ShuJigyoshoKbn
    End Function

    ''' <summary>
    ''' 事業所情報の設定
    ''' </summary>
    Private Sub SetKomonsakiJigyoshoInfo(ByVal komonsakiJigyoshoInfo As CmmKomonsakiJigyoshoInfoData.M_CmmKomonsakiJigyoshoInfoRow)
        '事業所番号
        txtNumber.Text = NStr(shtJigyoshoInfo.RowHeaders(shtJigyoshoInfo.ActivePosition.MRow, 0, 0).Caption)
        '事業所名称
        txtJigyoshoName.Text = komonsakiJigyoshoInfo.JigyoshoName
        '都道府県
        Me.cboTodoufuken.ClearError()
        ' The office number comes from the active row's header caption, not from the data row. All
        ' count, tax and month fields are cleared, and their IsOverWrite flags are reset to False.
        Me.cboTodoufuken.Text = komonsakiJigyoshoInfo.Todofuken
        '指定県の市町村データテーブルを取得
        Dim ary As New ArrayList
        ary.Clear()
        '市町村未選択
        Me.cboShichoson.Enabled = False
        ' The municipality combo stays disabled and empty unless a prefecture is present, and its
        ' item list is rebuilt from scratch each time.
        If Not cboTodoufuken.Text.Equals("") Then
            '市町村名
            Me.cboShichoson.Enabled = True
            Me.cboShichoson.Items.Clear()
            ary = GetShikuchosonName(cboTodoufuken.Text, TblCmmShikuchosonCode.M_CmmShikuchosonCode)
            For i As Integer = 0 To ary.Count - 1
                If Not CStr(ary(0)).Equals("") Then
                    ' MidB cuts each combined entry into the part starting at position 7 and the
                    ' part at positions 1 to 6. These are passed to Items.Add with an empty first
                    ' argument.
                    Me.cboShichoson.Items.Add(String.Empty, MidB(CStr(ary(i)), 7, 0), MidB(CStr(ary(i)), 1, 6))
                End If

            Next
            Me.cboShichoson.ClearError()
            If komonsakiJigyoshoInfo.IsShikuchosonCodeNull Then
                Me.cboShichoson.Text = ""
            Else
                ' FindObject locates the entry for the stored municipality code, and the combo
                ' selects it.
                Me.cboShichoson.SelectedIndex = Me.cboShichoson.FindObject(komonsakiJigyoshoInfo.ShikuchosonCode)
            End If
        Else
            Me.cboShichoson.Text = ""
        End If

        '所在地　町村名称、字・大字通称名　枝番
        Me.txtAddress.Text = komonsakiJigyoshoInfo.Address2
        '電話番号
        SetNValue(txtTel, komonsakiJigyoshoInfo.NTel)
        '種類
        Me.cboShurui.ClearError()
        ' SetcboShurui(True) shows item 0 and locks the combo before index 0 is selected, so a
        ' loaded office always starts as type index 0.
        SetcboShurui(True)
        cboShurui.SelectedIndex = 0

        '12月1日現在の静的情報　月数、５業種分類別の従業者数　製造業、非製造業　従業者数
        '月数
        txtTsukisu.Value = Nothing
        '末日調査月
        cboMatsujitsuKbn.SelectedIndex = 0
        '従業者数
        txtJugyoshasu.Value = Nothing
        ' Kept in step with txtJugyoshasu, which is cleared just above.
        Me.Jugyoshasu2 = 0
        '事業税
        txtJigyozei.DBValue = Nothing
        Me.txtJigyozei.IsOverWrite = False
        '事業所数
        txtJigyoshosu.DBValue = Nothing
        Me.txtJigyoshosu.IsOverWrite = False
        '住民税
        txtJuminzei.DBValue = Nothing
        Me.txtJuminzei.IsOverWrite = False
    End Sub

    ''' <summary>
    ''' 月数、従業者数のチェックおよびメッセージ表示
    ''' </summary>
    ''' <returns>チェック結果</returns>
    Private Function CheckTsukiJugyoshasu(ByVal IsClose As Boolean) As Boolean
        ' Checks only when name, prefecture and municipality are all filled and the row/type pair
        ' is valid. Months are checked before employees, and the employee check is skipped for
        ' "寮等". The result is True only when the user answers Yes and focus has moved to the blank
        ' field. IsClose chooses the action wording shown in the message.
        Dim msgParam1 As String = ""
        Dim msgParam2 As String = ""
        Dim msgParam3 As String = ""
        Dim hasError As Boolean = False
        If Not Me.txtJigyoshoName.Text.Equals("") AndAlso Not Me.cboTodoufuken.Text.Equals("") AndAlso Not Me.cboShichoson.Text.Equals("") Then
            Dim mpos As MPosition

            mpos = shtJigyoshoInfo.ActivePosition
            ' Together with the next line, this accepts row 0 only with type index 0 and other
            ' rows only with index not 0. For example, row 3 with index 0 fails the second test,
            ' so no message is shown.
            If mpos.MRow <> 0 OrElse cboShurui.SelectedIndex = 0 Then
                If shtJigyoshoInfo.ActivePosition.MRow = 0 OrElse cboShurui.SelectedIndex <> 0 Then
                    If IsClose Then
                        msgParam3 = "メニューに戻ります。"
                    Else
                        msgParam3 = "次の明細へ進みます。"
                    End If
                    If NInt(txtTsukisu.Value) = 0 Then
                        msgParam1 = "「月数」"
                        msgParam2 = "「月数」"
                        If UIUtil.ShowMessage(UserContext, "Hts_Con_TsukisuJugyoshaCheck", "BlankParam", msgParam1, "FocusParam", msgParam2, "Action", msgParam3) = System.Windows.Forms.DialogResult.Yes Then
                            Me.txtTsukisu.Focus()
                            hasError = True
                        End If
                    ElseIf cboShurui.Value <> "寮等" AndAlso NInt(txtJugyoshasu.Value) = 0 Then
                        msgParam1 = "「従業者」"
                        msgParam2 = "「従業者」"
                        If UIUtil.ShowMessage(UserContext, "Hts_Con_TsukisuJugyoshaCheck", "BlankParam", msgParam1, "FocusParam", msgParam2, "Action", msgParam3) = System.Windows.Forms.DialogResult.Yes Then
                            Me.txtJugyoshasu.Focus()
                            hasError = True
                        End If
                    End If
                End If
            End If
        End If
        Return hasError
    End Function

    ''' <summary>
    ''' HtsJigyoshoInfoDataクラスの等価比較
    ''' </summary>
    ''' <param name="ds1">比較データ</param>
    ''' <param name="ds2">比較データ</param>
    ''' <returns>True:差分あり</returns>
    Private Function HasDifferenceHtsJigyoshoInfo(ByVal ds1 As HtsJigyoshoInfoData, ByVal ds2 As HtsJigyoshoInfoData) As Boolean
        ' Different row counts count as a difference straight away. After that, each ds1 row is
        ' looked up in ds2 by its key, and a missing partner also counts as a difference.
        If ds1.M_HtsJigyoshoInfo.Count <> ds2.M_HtsJigyoshoInfo.Count Then
            Return True
        End If
        Dim hasError As Boolean = False
        Dim tmpData As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow
        ' Columns are grouped by type so that each one is compared after conversion by NStr, NInt,
        ' NBool or NDec. The first differing column ends both loops.
        Dim compareStr() = {"Todoufuken", "ShichosonCode", "Shurui"}
        Dim compareInt() = {"Tsukisu"}
        Dim compareBool() = {"MatsujitsuKbn"}
        Dim compareDec() = {"Jugyoshasu", "Jigyozei", "Jigyoshosu", "Juminzei"}
        For Each d As HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow In ds1.M_HtsJigyoshoInfo
            ' The filter embeds JimushoID in quotes and the two numeric key parts without quotes.
            Dim matchRows() As DataRow = ds2.M_HtsJigyoshoInfo.Select(String.Format("JimushoID = '{0}' and NaibuID = {1} and JigyoshoNumber = {2}", NStr(d("JimushoID")), NInt(d("NaibuID")), NInt(d("JigyoshoNumber"))))
            If matchRows.Length = 0 Then
                Return True
            End If
            tmpData = CType(matchRows(0), HtsJigyoshoInfoData.M_HtsJigyoshoInfoRow)
            If tmpData Is Nothing Then
                Return True
            End If
            For Each c As String In compareStr
                If Not NStr(d(c)).Equals(NStr(tmpData(c))) Then
                    hasError = True
                    Exit For
                End If
            Next
            For Each c As String In compareInt
                Dim value As Integer = NInt(d(c))
                If Not value.Equals(NInt(tmpData(c))) Then
                    hasError = True
                    Exit For
                End If
            Next
            For Each c As String In compareBool
                Dim value As Boolean = NBool(d(c))
                If Not value.Equals(NBool(tmpData(c))) Then
                    hasError = True
                    Exit For
                End If
            Next
            For Each c As String In compareDec
                Dim value As Decimal = NDec(d(c))
                If Not value.Equals(NDec(tmpData(c))) Then
                    hasError = True
                    Exit For
                End If
            Next
            If hasError Then
                Exit For
            End If
        Next
        Return hasError
    End Function
#End Region

#Region "      プライベート関数"

    ''' <summary>
    ''' 事業所の計算処理
    ''' </summary>
    Private Sub CalcHtsAllCalc()
        ' Shows a progress dialog while the data goes through a fixed chain: get data, convert to
        ' a DataSet, run the calculations, run the limit check, write results back, save. Each
        ' step takes the previous step's DataSet. If a step throws, the Finally block still
        ' disposes the dialog, and SetData is not reached.
        Dim baseData As DataSet
        '進捗ダイアログ構築
        Dim ps As New JalnorexProgressDialog
        Dim bl As New HtsShinkokushoInputBusinessLogicGW()
        Try
            ps.Title = "処理中"
            ps.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            ps.UseWaitMessage = True
            ps.Show()
            'データ取得
            Dim baseInfo As HtsShinkokushoInputData = bl.GetData(UserContext)
            baseData = ToDataSetShinkokushoData(baseInfo)

            ' The no-limit check calculation runs first, and the calculation steps below depend on
            ' its output.
            baseData = (New HtsAllNoLimitCheckCalcLogicGW).CalcControl(UserContext, baseData)
            '一覧に計算
            baseData = (New HtsY06x04x03CalcLogicGW).CalcControl(UserContext, baseData)
            baseData = (New HtsYoteiDofukenCalcLogicGW).CalcControl(UserContext, baseData)
            baseData = (New HtsYoteiDofukenSono2CalcLogicGW).CalcControl(UserContext, baseData)
            baseData = (New HtsY20x03CalcLogicGW).CalcControl(UserContext, baseData)

            ' The limit check runs only after every calculation step, so it sees the final
            ' figures.
            baseData = (New HtsLimitCheckLogicGW).HtsAllLimitCheck(UserContext, baseData)
            'データセットへの結果の反映
            SetCalcData(baseData, baseInfo)

            ' SetCalcData has already copied the DataSet results into baseInfo, which is the
            ' object persisted here.
            bl.SetData(UserContext, baseInfo)
        Finally
            ps.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' せん定区分が主事業所かどうか
    ''' </summary>
    Private Sub SetcboShurui(isHonsha As Boolean)
        ' True shows item 0, disables the combo and sets fixed colors. False hides item 0 and
        ' enables the combo but leaves the colors as they are.
        If isHonsha Then
            Me.cboShurui.Items(0).Visible = True
            UIUtil.SetEnable(Me.cboShurui, False, Nothing)
            Me.cboShurui.BackColor = Color.FromArgb(220, 210, 255)
            Me.cboShurui.ForeColor = Color.Black
        Else
            Me.cboShurui.Items(0).Visible = False
            UIUtil.SetEnable(Me.cboShurui, True, Nothing)
        End If

    End Sub

#End Region

End Class
