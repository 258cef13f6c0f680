' Backs a tax-return input page: it fills the prefecture combo from the return's prefecture rows,
' finds the matching business office entries, and feeds two selection guides, one for the tax
' office and one for the electronic-filing submission destination. The two calculation methods
' send the whole return data to a calculation gateway, merge the results back into
' ShinkokushoInputData, then ask the parent input form to back up its C06 data. Both calculations
' return at once while IsSettingData is true, so loading values into controls does not trigger a
' recalculation. Tax office guide rows are built into guideResult when a prefecture is chosen, and
' they are shown only later, when the header tax office box gains focus. State shared between
' handlers sits in fields such as _currentBusinessOffice, nowToDoFuKen and selectedTeishutsusaki.
Option Strict Off
Option Explicit On

Imports System
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Utility
Imports Jalnorex.Pap05.Framework.Excel
Imports Jalnorex.Pap05.Framework.UI.Spread
Imports Jalnorex.Pap05.Lib.Base.UI
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Lib.DA2.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data.JalnorexDataTable
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Text

Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

#Region "構造体"

    '事業所名
    Private Structure jigyosyoType

        '編集情報（Row)
        Public editRow As Integer
        '事業所コード
        Public code As String
        '事業所名
        Public name As String
        '郵便番号
        Public address1 As String
        '住所
        Public address2 As String
        '電話番号
        Public tel As String
    End Structure

    ''' <summary>
    ''' 都道府県
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure toDoFuKenType

        '編集情報（Row)
        Public editRow As Integer
        '都道府県コード
        Public code As String
        '都道府県名
        Public name As String
    End Structure

    ''' <summary>
    ''' 提出先構造体
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure teishutsusakiType
        ''' <summary>
        ''' Both codes are filled only by the submission destination guide's close handler:
        ''' chihoKokyoCode from the picked row's Code and zeimuJimushoCode from its NarrowCode, so a
        ''' cancelled guide keeps the previous pair.
        ''' </summary>
        Public chihoKokyoCode As String '地方公共団体コード
        Public zeimuJimushoCode As String '税務事務所コード 

    End Structure


#End Region


#Region "宣言"

    '----DB更新用データテーブル -----------------------

    '電子納付データ提出先ガイドのオブザーバー

#End Region

#Region "都道府県・事業所"

    ''' <summary>
    ''' 都道府県コンボの設定
    ''' </summary>
    Private Sub SetcboToDoFuKen()

        Me.cboToDoFuKen.Clear()
        If Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Count > 0 Then
            Dim index As Integer
            With Me.ShinkokushoInputData.HtsC06Data
                For index = 0 To .M_HtsC06.Count - 1
                    Me.cboToDoFuKen.Items.Add(.M_HtsC06(index).TodofukenName)
                Next
            End With
        End If
        ' Selection is reset to none after each refill and copied into nowToDoFuKen.editRow, so
        ' both start at -1 until the user picks a prefecture.
        Me.cboToDoFuKen.SelectedIndex = -1
        nowToDoFuKen.editRow = Me.cboToDoFuKen.SelectedIndex

    End Sub

    ''' <summary>
    ''' 都道府県選択時の税務事務所ガイドデータ設定
    ''' </summary>
    Private Sub SetDataTodofukenZeiJimusho()

        ' The guide data is rebuilt only when the combo has items and its text is not blank after
        ' trimming; otherwise guideResult keeps whatever it held before.
        If Me.cboToDoFuKen.Items.Count > 0 AndAlso Trim(Me.cboToDoFuKen.Text) <> "" Then
            ShowZeimuJimushoGuide()
        End If

    End Sub

    ''' <summary>
    ''' 選択された都道府県の事業所情報を取得する
    ''' </summary>
    ''' <returns>市町村コードの先頭２桁</returns>
    Private Function GetJigyoshoInfoInfo() As String

        ' Every field is reset before the search so that a failed lookup leaves no values from an
        ' earlier prefecture; only name is taken from the combo text.
        _currentBusinessOffice.editRow = -1
        _currentBusinessOffice.code = ""
        _currentBusinessOffice.name = Trim(Me.cboToDoFuKen.Text)
        _currentBusinessOffice.address1 = ""
        _currentBusinessOffice.address2 = ""
        _currentBusinessOffice.tel = ""

        Dim shichosonHead As String = Nothing

        ' A blank prefecture name returns Nothing, and the office fields stay in their reset
        ' state.
        If Trim(_currentBusinessOffice.name) = "" Then
            Return Nothing
        End If

        Dim isFound As Boolean = False
        Dim i As Integer
        With Me.ShinkokushoInputData.HtsJigyoshoInfoData
            If .M_HtsJigyoshoInfo.Count > 0 Then
                For i = 0 To .M_HtsJigyoshoInfo.Count - 1
                    If _currentBusinessOffice.editRow = -1 AndAlso Trim(_currentBusinessOffice.name) = Trim(.M_HtsJigyoshoInfo(i).Todoufuken) AndAlso .M_HtsJigyoshoInfo(i).ShuJigyoshoKbn Then
                        _currentBusinessOffice.editRow = i
                        _currentBusinessOffice.code = CStr(HtsCommon.GetTodofukenCode(_currentBusinessOffice.name, Me.ShinkokushoInputData.CmmTodofukenCodeData))
                        _currentBusinessOffice.address1 = .M_HtsJigyoshoInfo(i).Address
                        _currentBusinessOffice.tel = .M_HtsJigyoshoInfo(i).Tel
                        isFound = True
                    End If
                    ' A row with Shurui "0" that the loop reaches overwrites address2 and
                    ' shichosonHead, so the last such row up to the main office row wins; for
                    ' example, with main office at row 2 and Shurui "0" rows at 0 and 3, only row
                    ' 0 is used, because the loop stops after row 2.
                    If Trim(.M_HtsJigyoshoInfo(i).Shurui) = "0" Then
                        _currentBusinessOffice.address2 = .M_HtsJigyoshoInfo(i).Address
                        shichosonHead = Jalnorex.Pap05.Framework.Library.Strings.MidB(NStr(.M_HtsJigyoshoInfo(i).NShichosonCode), 1, 2)
                    End If
                    ' The check runs after the Shurui test, so the main office row itself can
                    ' still supply address2 before the loop ends.
                    If isFound Then
                        Exit For
                    End If
                Next
                ' With exactly one office row, address2 is always cleared, yet shichosonHead may
                ' still hold the code taken from that row.
                If .M_HtsJigyoshoInfo.Count = 1 And Not (_currentBusinessOffice.address2 = "") Then
                    _currentBusinessOffice.address2 = ""
                End If
            End If
        End With

        ' Returns the first two bytes of the municipality code (via MidB), or Nothing when no
        ' Shurui "0" row was reached.
        Return shichosonHead

    End Function

    ''' <summary>
    ''' 東京都特別区の行かどうか
    ''' </summary>
    Private Shared Function IsTokyoWardRow(ByVal r As DataRow) As Boolean
        ' A plain prefix test on the row's ShichosonCode turned to a string; the column must exist
        ' in the row passed in.
        Return NStr(r("ShichosonCode")).StartsWith("131")
    End Function

#End Region

#Region "ファンクション初期化"


    ''' <summary>
    ''' ファンクションキーの初期化を行う。
    ''' </summary>
    Private Sub EnabledFunction()

        ' UclBaseFunction may be Nothing, so both the enable and disable paths check it first;
        ' only F6 and F8 are turned on here, while DisabledFunction also blanks F5.
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F6KeyText = "税率表示"
            UclBaseFunction.F6Enabled = True
            UclBaseFunction.F8KeyText = "資本金" & vbCrLf & "等の額"
            UclBaseFunction.F8Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' ファンクションキーを無効にする。
    ''' </summary>
    Private Sub DisabledFunction()

        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False
        End If

    End Sub
#End Region


#Region "計算"

    ''' <summary>
    ''' 制御項目計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsC06()
        ' Setting data into controls fires change events; returning here keeps those from starting
        ' a round trip to the calculation gateway.
        If Me.IsSettingData Then
            Return
        End If
        Dim calcLogicGW As New HtsC06CalcLogicGW
        Dim ds As New DataSet

        ' The empty DataSet created above is replaced by the gateway result; SetCalcData then
        ' merges that result into ShinkokushoInputData. This path never calls GetData or SetData,
        ' so it uses only what is already in the data and shows nothing new on screen.
        ds = calcLogicGW.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        ' The backup is taken after every successful calculation, so the parent form always holds
        ' the latest calculated C06 data.
        UpdateZeiritsuChangeCheckData()

        ds.Dispose()
        ds = Nothing
        calcLogicGW = Nothing
    End Sub

    ''' <Summary>
    ''' 別表計算
    ''' </Summary>
    Private Sub CalcBeppyoHtsC06()

        If Me.IsSettingData Then
            Return
        End If

        Dim calcLogicGW As New HtsC06CalcLogicGW
        Dim ds As New DataSet

        ''実データ取得処理
        GetData()
        ' GetData first pulls the screen values into ShinkokushoInputData so the gateway sees the
        ' user's edits; SetData afterwards pushes the calculated values back to the controls.
        ds = calcLogicGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        SetData()

        UpdateZeiritsuChangeCheckData()

        ds.Dispose()
        ds = Nothing
        calcLogicGW = Nothing
    End Sub

#End Region


#Region "初期処理・再表示"


    ''' <summary>
    '''  金額項目フォーマットより、金額最少行の数値桁をオール"#”にして返す
    ''' <param name="format">Grid.GetFormat(columnNo)より取得したNumberFormatオブジェクト</param>
    ''' <param name="isRendoOnly">連動型項目かどうか</param>
    ''' <returns>設定したNumberFormatオブジェクト</returns>
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ConvertKingakuFormat(ByVal format As GrapeCity.Win.Input.NumberFormat, ByVal isRendoOnly As Boolean) As GrapeCity.Win.Input.NumberFormat

        ' The format object passed in is changed in place and also returned.
        Dim digit As String
        digit = format.Digit

        ' A digit pattern with a decimal point after the first character is returned untouched, so
        ' Zero and Null keep their settings for decimal formats.
        If 0 < digit.IndexOf("."c) Then
            Return format
        End If

        ' Only the last digit placeholder is replaced: "0" for linked-only items so one digit is
        ' always shown, "#" otherwise so zero shows blank; for example "###,###,##0" becomes
        ' "###,###,###" when isRendoOnly is False.
        If isRendoOnly Then
            Dim index As Integer = digit.Length - 1
            digit = digit.Substring(0, index) & "0"
        Else
            Dim index As Integer = digit.Length - 1
            digit = digit.Substring(0, index) & "#"
        End If

        ' Zero and Null are set to blank so a zero or missing amount shows as an empty field.
        format.Digit = digit
        format.Zero = ""
        format.Null = ""

        Return format

    End Function

    ''' <summary>
    ''' 外国税額控除別表４入力の表示制御を行う
    ''' </summary>
    ''' <remarks></remarks>
    ''' <returns>True:表示 False:非表示 </returns>
    Private Function DisplayCheck() As Boolean

        ' Only the first C06x05 row is checked: any listed amount that is not zero returns False,
        ' and True comes back when all are zero or when there is no row at all.
        If Me.ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05.Count > 0 Then
            Dim C06x05Row As HtsC06x05Data.M_HtsC06x05Row
            C06x05Row = ShinkokushoInputData.HtsC06x05Data.M_HtsC06x05(0)
            If Not (C06x05Row.KasanBumpaiChoseiForeignGaku = 0) Then Return False
            If Not (C06x05Row.KasanForeignZeigaku = 0) Then Return False
            If Not (C06x05Row.KasanItenShisanJotoRiekiGaku = 0) Then Return False
            If Not (C06x05Row.GenzanJigyoShotokuForeignZeigaku = 0) Then Return False
            If Not (C06x05Row.GenzanTokuteiHojinHaitoGaku = 0) Then Return False
            If Not (C06x05Row.GenzanTokuteiShintakuBumpaiGaku = 0) Then Return False
            If Not (C06x05Row.GenzanItenShisanJotoSonshitsuGaku = 0) Then Return False
            If Not (C06x05Row.ForeignKizokuShotoku = 0) Then Return False
            If Not (C06x05Row.HikazeiSubTotal = 0) Then Return False
            If Not (C06x05Row.ShinKoshoTankoSpecialKojo = 0) Then Return False
            If Not (C06x05Row.NogyoKeieiJumbiKinSonkinsannyu = 0) Then Return False
            If Not (C06x05Row.NoyochiAsshukuGakuSonkinsannyu = 0) Then Return False
            If Not (C06x05Row.KukoSeibiJumbiKinSonkinsannyu = 0) Then Return False
            If Not (C06x05Row.ChubuKukoSeibiJumbiKinSonkinsannyu = 0) Then Return False
            If Not (C06x05Row.SaitoshiJumbiKinSonkinsannyu = 0) Then Return False
            If Not (C06x05Row.TokubetsuJigyoEkikinsannyu = 0) Then Return False
            If Not (C06x05Row.TokubetsuJigyoSonkinsannyu = 0) Then Return False
            If Not (C06x05Row.ForeignKimatsuJugyosha = 0) Then Return False
            If Not (C06x05Row.ForeignKimatsuSoJugyosha = 0) Then Return False
            If Not (C06x05Row.SaikutsuSanteiShotokuGaku = 0) Then Return False
            If Not (C06x05Row.SaikutsuSeisanhinShunyuGaku = 0) Then Return False
            If Not (C06x05Row.SaikutsuKobutsuGaku = 0) Then Return False

            Return True

        End If

        Return True

    End Function

#Region "ガイド"

    '------------ 01 地方法人税申告書 第二十号様式〔旧第二十号の二様式〕-------------------------
    Private Sub ShowZeimuJimushoGuide()
        Dim dsJGyoTeishutsu As DataSet
        Dim dtJGyoTeishutsu As DataTable
        dsJGyoTeishutsu = New DataSet

        Dim drwT1() As DataRow
        Dim drwT2() As DataRow
        Dim drwT3() As DataRow

        ' The table uses the NarrowCode, NarrowName, Code and Name columns that the guide reads;
        ' it is added to the data set even when no rows are found, so the guide then shows an
        ' empty list.
        dtJGyoTeishutsu = New DataTable("DssELtaxZeimuJimusho")
        dtJGyoTeishutsu.Columns.Add(New DataColumn("NarrowCode", GetType(String)))
        dtJGyoTeishutsu.Columns.Add(New DataColumn("NarrowName", GetType(String)))
        dtJGyoTeishutsu.Columns.Add(New DataColumn("Code", GetType(String)))
        dtJGyoTeishutsu.Columns.Add(New DataColumn("Name", GetType(String)))

        Dim sbSql As New StringBuilder
        sbSql.Append("TodofukenName = ")
        sbSql.Append("'")
        ' Single quotes in the combo text are doubled so the name stays one string literal inside
        ' the DataTable.Select filter.
        sbSql.Append(Me.cboToDoFuKen.Text.Replace("'", "''"))
        sbSql.Append("'")
        drwT1 = Me.ShinkokushoInputData.HtsC06Data.M_HtsC06.Select(sbSql.ToString())    '都道府県コードを取得
        If 0 < drwT1.Length Then
            sbSql.Remove(0, sbSql.Length)
            sbSql.Append("TodofukenCode = ")
            sbSql.Append("'")
            sbSql.Append(drwT1(0)("TodofukenCode"))
            sbSql.Append("'")
            sbSql.Append(" AND ShikuchosonName = ")
            ' Matching a blank ShikuchosonName picks the row for the prefecture itself rather than
            ' a municipality within it.
            sbSql.Append("''")

            '地方公共団体コードを取得
            drwT2 = Me.ShinkokushoInputData.DssELtaxChihoKokyoData.M_DssELtaxChihoKokyo.Select(sbSql.ToString())
            If 0 < drwT2.Length Then

                sbSql.Remove(0, sbSql.Length)
                sbSql.Append("ChihoKokyoCode = ")
                sbSql.Append("'")
                sbSql.Append(drwT2(0)("ChihoKokyoCode"))
                sbSql.Append("'")
                ' Only tax office rows with ZeimokuKbn '102' for this local public body are taken.
                sbSql.Append(" AND ZeimokuKbn = '102'") '法人税の税務事務所コードデータを取得


                'drwT3()税務所コード順にソート
                drwT3 = Me.ShinkokushoInputData.DssELtaxZeimuJimushoData.M_DssELtaxZeimuJimusho.Select(sbSql.ToString(), "ZeimuJimushoCode ASC")

                Dim i As Integer
                For i = 0 To drwT3.Length - 1
                    ' The table starts empty, so the row added on pass i is Rows(i) and can be
                    ' filled by index; Name is taken from ToriatsukaiShichoName.
                    dtJGyoTeishutsu.Rows.Add(dtJGyoTeishutsu.NewRow)
                    dtJGyoTeishutsu.Rows(i)("NarrowCode") = ""        '絞込コード
                    dtJGyoTeishutsu.Rows(i)("NarrowName") = ""        '絞込名称
                    dtJGyoTeishutsu.Rows(i)("Code") = drwT3(i)("ZeimuJimushoCode")    'コード
                    dtJGyoTeishutsu.Rows(i)("Name") = drwT3(i)("ToriatsukaiShichoName")    '<-- (22所掌対応)　"ShichosonName"→"ToriatsukaiShichoName"

                Next

            End If

        End If

        dsJGyoTeishutsu.Tables.Add(dtJGyoTeishutsu)
        ' The data set is only stored here; the Enter handler of the tax office box passes
        ' guideResult to the guide when focus arrives.
        guideResult.GuideView = dsJGyoTeishutsu

    End Sub

'------------------------End 01 地方法人税申告書 第二十号様式〔旧第二十号の二様式〕-------------------------

#End Region


#End Region

#Region "イベント"

    '------------ 01 地方法人税申告書 第二十号様式〔旧第二十号の二様式〕-------------------------
    '●地方税務事務所名
    Private Sub txtHeadZeiJimusho_KeyExit(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeadZeiJimusho.Enter

        '検索内容無かったら、起動しない

        If Me.cboToDoFuKen.Text.Equals("") Then
        Else

            ' This handler runs on Enter despite its name; it shows the guide only when the combo
            ' text is not empty, using the rows prepared for the current prefecture.
            Me.ZeimuJimushoGuide.DisplayGuide(guideResult)
        End If

    End Sub

    '●地方税務事務所名
    Private Sub txtHeadZeiJimusho_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeadZeiJimusho.Leave

        ' Leaving the box always removes the guide, whether or not a row was chosen.
        Me.ZeimuJimushoGuide.DeleteGuide()

    End Sub

    '地方税務事務所名　クリック後処理
    Private Sub NofuBankNameGuide_GuideClose(ByVal SelectData As Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles ZeimuJimushoGuide.GuideClose
        ' On OK the chosen office name is copied and focus moves on; on cancel focus goes back to
        ' the box so the user can try again.
        If IsOKClose Then
            Me.txtHeadZeiJimusho.Text = SelectData.Name
            Me.SelectNextControl(Me.txtHeadZeiJimusho, True, True, True, True)
        Else
            Me.txtHeadZeiJimusho.Focus()
        End If

    End Sub

    '●電話番号
    Private Sub txtHeadTel_OverWriteCheckedChanged() Handles txtHeadTel.OverWriteCheckedChanged

        ' With a prefecture selected the phone value is set through SettxtHeadTel; with none, the
        ' bound value is cleared to DBNull.
        If cboToDoFuKen.SelectedIndex >= 0 Then
            Me.SettxtHeadTel()
        Else

            Me.txtHeadTel.DBValue = DBNull.Value
        End If

    End Sub

    '●電話番号
    Private Sub txtZeirishiTel_OverWriteCheckedChanged() Handles txtZeirishiTel.OverWriteCheckedChanged
        ' Same rule as the header phone: without a selected prefecture the value becomes DBNull.
        If cboToDoFuKen.SelectedIndex >= 0 Then
            Me.SettxtZeirishiTel()
        Else
            Me.txtZeirishiTel.DBValue = DBNull.Value
        End If
    End Sub

    '●電子納付データ提出先ガイド(国税抑制解除対応 2012/05/10 追加)
    Private Sub txtEltaxTeishutsusakiGuide_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEltaxTeishutsusakiGuide.Enter
        ' Any failure while building or showing the guide is shown as an error message instead of
        ' escaping the Enter event.
        Try
            SetEltaxTeishutsusakiGuideData()
        Catch ex As Exception
            Dim msg As String = ex.Message
            ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '********** ブランク項目を法令電文仕様に合わせてnullにする **********'
    Private Function GetBlankString(ByVal stringData As String) As Object

        ' Nothing and "" both become DBNull; any other string, including whitespace only, is
        ' returned unchanged.
        If stringData Is Nothing OrElse stringData = "" Then
            Return DBNull.Value
        End If
        Return stringData
    End Function


    '********** 使用不可設定 **********'
    Private Sub SetEnable()
        '取消金額控除超過額
        UIUtil.SetEnable(lblKingaku05, False, UIUtil.TextState.Normal)
        ' The number label is grayed directly, while the amount labels are disabled through
        ' UIUtil.SetEnable in Normal state.
        Me.lblKojoChokaKasanGakuNo.ForeColor = Color.Gray
        UIUtil.SetEnable(lblKojoChokaKasanGaku, False, UIUtil.TextState.Normal)


    End Sub

    '11.07.25 申告販売 特別措置法対応(電説(法)第313号 電連総第68号によるアップデート)ここから
    ''' <summary>
    ''' 電話番号のフォーマット
    ''' </summary>
    ''' <param name="tel"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FormatTel(ByVal tel As String) As String
        Dim defTel As String = ""

        Dim telArr() As String
        Dim spliter As String = "-"
        Dim arrSpliter() As Char = spliter.ToCharArray
        ' The number must not be Nothing and must hold at least two hyphens, since parts 0 to 2
        ' are read without a length check.
        telArr = tel.Split(arrSpliter)

        ' The first part is right-padded with spaces to width 5; a part longer than 5 matches no
        ' branch and adds nothing. For example "03-1234-5678" becomes "03   -1234-5678".
        If telArr(0).Length = 5 Then
            defTel &= telArr(0)
        ElseIf telArr(0).Length = 4 Then
            defTel &= telArr(0)
            defTel &= " "
        ElseIf telArr(0).Length = 3 Then
            defTel &= telArr(0)
            defTel &= "  "
        ElseIf telArr(0).Length = 2 Then
            defTel &= telArr(0)
            defTel &= "   "
        ElseIf telArr(0).Length = 1 Then
            defTel &= telArr(0)
            defTel &= "    "
        ElseIf telArr(0).Length = 0 Then
            defTel &= "     "
        End If

        defTel &= "-"

        ' The second and third parts are padded to width 4 in the same way, so valid input always
        ' gives a 15-character result (5 + 1 + 4 + 1 + 4).
        If telArr(1).Length = 4 Then
            defTel &= telArr(1)
        ElseIf telArr(1).Length = 3 Then
            defTel &= telArr(1)
            defTel &= " "
        ElseIf telArr(1).Length = 2 Then
            defTel &= telArr(1)
            defTel &= "  "
        ElseIf telArr(1).Length = 1 Then
            defTel &= telArr(1)
            defTel &= "   "
        ElseIf telArr(1).Length = 0 Then
            defTel &= "    "
        End If

        defTel &= "-"

        If telArr(2).Length = 4 Then
            defTel &= telArr(2)
        ElseIf telArr(2).Length = 3 Then
            defTel &= telArr(2)
            defTel &= " "
        ElseIf telArr(2).Length = 2 Then
            defTel &= telArr(2)
            defTel &= "  "
        ElseIf telArr(2).Length = 1 Then
            defTel &= telArr(2)
            defTel &= "   "
        ElseIf telArr(2).Length = 0 Then
            defTel &= "    "
        End If

        Return defTel

    End Function

    '11.07.25 申告販売 特別措置法対応(電説(法)第313号 電連総第68号によるアップデート)ここまで

#End Region

#Region "イベント_電子納付データ提出先ガイド"

#Region " 提出先ガイド"

    '電子納付データ提出先ガイド


    ''' <summary>
    ''' ガイドのクリック後処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <param name="IsOKClose"></param>
    ''' <remarks></remarks>
    Private Sub EltaxTeishutsusakiGuide_GuideClose(ByVal SelectData As Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuideRowData, ByVal IsOKClose As Boolean) Handles guiEltaxTeishutsusaki.GuideClose
        Try

            ' The observer turns the raw close into a result holding whether a name was picked and
            ' where focus should go.
            Dim rt As HtsGuideObserver.GuideResult = Me.guiTeishutsusakiObserver.GetGuideCloseInfo(SelectData, IsOKClose)

            '検索処理
            Me.guiEltaxTeishutsusaki.TargetControl.Text = Nothing
            ' The search text is cleared on every close, both on selection and on cancel.
            Me.txtEltaxTeishutsusakiGuide.Text = String.Empty

            ' Only a real selection replaces the shown destination and both stored codes;
            ' otherwise the earlier choice stays.
            If rt.NameSelected = True Then

                '電子納付データ提出先
                '選択内容 Me.txtEltaxTeishutsusakiに地方公共団体＋税務事務所名を設定
                Me.txtEltaxTeishutsusaki.Text = SelectData.Name

                Me.selectedTeishutsusaki.chihoKokyoCode = SelectData.Code '地方公共団体コード
                Me.selectedTeishutsusaki.zeimuJimushoCode = SelectData.NarrowCode '税務事務所コード 

            End If

            ' Focus moves backward for PrevControl, forward for NextControl or NameControl, and
            ' stays put after a mouse click.
            Select Case rt.FocusInfo
                Case HtsGuideObserver.FocusMethod.PrevControl
                    Me.SelectNextControl(Me.txtEltaxTeishutsusakiGuide, False, True, True, True)
                Case HtsGuideObserver.FocusMethod.NextControl, HtsGuideObserver.FocusMethod.NameControl
                    Me.SelectNextControl(Me.txtEltaxTeishutsusakiGuide, True, True, True, True)
                Case HtsGuideObserver.FocusMethod.MouseClick
            End Select

        Catch ex As Exception
            Dim msg As String = ex.Message
            ShowErrorMessage(HtsCommon.GetErrorMessage(msg, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 電子納付データ提出先ガイドに表示するデータを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEltaxTeishutsusakiGuideData()

        'ガイドデータを作成する
        Dim guideData As New GuideResultData
        'ガイドの表示設定
        guideData.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(Me.ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo, Me.ShinkokushoInputData.DssELtaxZeimuJimushoData, ZeimokuKbn, Me.selectedTodoufukenCode)
        ' Reads the first adviser row without a count check, so that table must hold at least one
        ' row; with a non-blank RiyoshaID and exactly one guide row, a message is shown and focus
        ' jumps to txtHeadSeiri instead of opening the guide.
        If Trim(Me.ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" Then
            If guideData.GuideView.Tables(0).Rows.Count = 1 Then
                ShowMessage(UserContext, "Hts_Inf_DenTeishutsusaki", "", "", "", "", "", "")
                With Me.txtHeadSeiri
                    .Focus()
                    .SelectAll()
                End With
            Else
                'オブザーバーにガイドデータ設定
                Me.guiTeishutsusakiObserver.ShowGuide(guideData)
            End If
        Else
            'オブザーバーにガイドデータ設定
            Me.guiTeishutsusakiObserver.ShowGuide(guideData)
        End If

    End Sub


    ''' <summary>
    ''' キー制御
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        'アクティブコントロールが電子納付データ提出先ガイドの時
        If Not (Me.guiEltaxTeishutsusaki Is Nothing) AndAlso Not (Me.guiEltaxTeishutsusaki.TargetControl Is Nothing) AndAlso Me.guiEltaxTeishutsusaki.TargetControl Is Me.ActiveControl Then
            ' While the guide's target control is active, Enter/Tab and their Shift forms are
            ' passed to the observer as notifications.
            If keyData = Windows.Forms.Keys.Enter OrElse keyData = Windows.Forms.Keys.Tab Then
                Me.guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.EnterOrTabKeyDown)
            ElseIf keyData = Windows.Forms.Keys.Shift + Windows.Forms.Keys.Enter OrElse keyData = Windows.Forms.Keys.Shift + Windows.Forms.Keys.Tab Then
                Me.guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
            End If
            ' Any key pressed while the target is active returns False without calling the base
            ' method, so the form's own Enter/Tab navigation does not run and focus moves are left
            ' to the guide's close handler.
            Return False

        End If

        'その他のキー制御は、スーパークラスに処理を任せる
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

#End Region

#Region "税率結合型"

    ''' <summary>
    ''' 税率切替計算チェックデータの更新
    ''' </summary>
    ''' <remarks>
    ''' 税率切替モードへの移行時判定ロジックの最初に表示されているデータを持つ
    ''' </remarks>
    Private Sub UpdateZeiritsuChangeCheckData()
        '税率切替計算チェックデータ更新

        DirectCast(MyBase.ParentForm, frmHtsShinkokushoInput).BackupC06Data()
    End Sub

#End Region


End Class
