' Loads the items and amounts that can be imported from the 'Zai' side into the shtKamoku sheet,
' and saves the user's import choices when the form closes. Load takes an exclusive lock and
' fetches the return data. When InyoMotoKbn is True it writes a request INI, runs the external
' EPRHT600.EXE and reads the tab-separated HTSKAMOKU.TXT that program writes. Otherwise it gets a
' DataSet from an object created by name. The m_KomonsakiID, m_EsmDir and isLoadError fields link
' the steps: the selection dialog sets or clears the ID, file paths are built from m_EsmDir, and
' Closing saves only when loading succeeded.
Option Explicit On

#Region " Imports "
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.FormController
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common.UI.ServiceGateway2025

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports System.IO
Imports System.Text.RegularExpressions
Imports GrapeCity.Win.ElTabelle
#End Region

Partial Public Class frmHtsZaiInyo
  Inherits Framework.UI.FormBase

#Region "ローカル変数宣言"

#Region "--コントロール various declarations--"

#End Region

#Region "--Members various declarations場合--"

  '法人名
  '事業所名

  Private Property ActiveSheet() As Framework.UI.JalnorexSheetEx
    Get
      Return m_ActiveSheet
    End Get
    Set(ByVal value As Framework.UI.JalnorexSheetEx)
      m_ActiveSheet = value
    End Set
  End Property


  ''' <summary>
  ''' Background colour RGB CC,FF,FF, built anew on each read.
  ''' </summary>
  Private ReadOnly Property ASSIGN_COLOR() As System.Drawing.Color
    Get
      Return Color.FromArgb(&HCC, &HFF, &HFF)
    End Get
  End Property

  ''' <summary>
  ''' Color.Empty, the same value ReadTxtFile uses to reset cell backgrounds.
  ''' </summary>
  Private ReadOnly Property NON_ASSIGN_COLOR() As System.Drawing.Color
    Get
      Return Color.Empty
    End Get
  End Property

#End Region

#End Region

#Region "--event procedure--"

#Region "Form"

  ''' <summary>
  ''' Load
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub frmKojZaiInyoSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' Any exception here sets isLoadError, which makes the Closing handler skip saving.
    Try

      ' InyoMotoKbn picks the external-program route (True) or the DataSet route (False); Load,
      ' Closing and ZaimuInitialize all branch on it.
      InyoMotoKbn = CType(DataHolder, HtsShinkokushoInputDataHolder).InyoMotoKbn

      ' On failure Load stops at once, and Closing then returns before its Try, so it neither
      ' saves nor releases.
      ExclusionRegist()
      If IsExclusionError Then
        Return
      End If

      Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())
      Dim gw As New HtsFixGuideLogicGW
      Dim guide As HtsFixGuideData
      guide = gw.GetGuideData(Me.UserContext, Me.Name)
      Me.lblKoteiGuide.Text = guide.GetGuideinfo(Me.Name)

      Dim logic As New HtsShinkokushoInputBusinessLogicGW
      ' This is the object that Closing later writes back with SetData.
      ShinkokushoInputData = logic.GetData(UserContext)

      If InyoMotoKbn Then

        '法人名と事業所を代入
        Dim row As CmmZaimuInyoKomonsakiData.M_CmmZaimuInyoKomonsakiRow
        ' Looks up the stored client row for this office and internal ID with serial 1; when there
        ' is none, the user is asked to pick a client.
        row = ShinkokushoInputData.CmmZaimuInyoKomonsakiData.M_CmmZaimuInyoKomonsaki.FindByJimushoIDNaibuIDRenban(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, 1)
        If row Is Nothing Then

          If Me.ShowMessage("ID_Con_KomonsakiSelect", MessageType.ConfirmMessage) = Windows.Forms.DialogResult.Yes Then

            '法人名／事業所の選択
            DisplayfrmZaiSel()
            ' DisplayfrmZaiSel leaves m_KomonsakiID as Nothing on cancel, so Nothing here means
            ' the user backed out.
            If m_KomonsakiID Is Nothing Then
              Me.CloseMe()
              Return
            End If
            '取得した情報を表示
            Dim table As DataTable
            ' A newly chosen client starts with an empty stored import-item table.
            table = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku
            table.Clear()

          Else
            'いいえの場合 画面を閉じる
            Me.CloseMe()
            Return
          End If
        Else


          ' Zero-padded to three digits, e.g. PapwinID 7 becomes "007", the same form
          ' DisplayfrmZaiSel produces and ReadIniFile writes as KMN.
          m_KomonsakiID = Format(row.PapwinID, "000")
          m_KomonsakiName = row.KomonsakiName

        End If

        ' Label格納
        lblKomonsakiName.Text = String.Format("{0} {1}", m_KomonsakiID, m_KomonsakiName)

        Call ZaimuInitialize()

      Else

        ' On this route there is no client selection, so the client labels are hidden and F8 is
        ' disabled with a blank caption.
        lblKomonsaki.Visible = False
        lblKomonsakiName.Visible = False
        JalnorexFunctionControl1.F8Enabled = False
        JalnorexFunctionControl1.F8KeyText = ""
        Call ZaimuInitialize()

      End If

    Catch ex As Exception
      Me.isLoadError = True
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' 閉じる
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub frmKojZaiInyoSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    ' This return is outside the Try, so ExclusionRelease is not called when the lock was never
    ' obtained.
    If IsExclusionError Then
      Return
    End If
    Try
      If InyoMotoKbn Then
        ' These returns are inside the Try, so the Finally still releases the lock even though
        ' nothing is saved.
        If m_KomonsakiID Is Nothing Then Return
      End If

      If isLoadError Then Return

      ' DBに渡す値を取得する。
      GetDataInyoKamoku()
      ' 保存する
      Dim logic As New HtsShinkokushoInputBusinessLogicGW
      ' Saves the whole data set, including the import items just gathered from the screen.
      logic.SetData(Me.UserContext, ShinkokushoInputData)

    Catch ex As Exception
      UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
    Finally
      Me.ExclusionRelease()
    End Try

  End Sub

#End Region

#End Region

#Region "--Function procedure--"

#Region "共通"

  ''' <summary>
  ''' 初期表示処理
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub ZaimuInitialize()

    ' Technical failures set isLoadError before CloseMe so Closing will not save; the user-cancel
    ' exits close without setting it.
    If InyoMotoKbn Then

      ' m_EsmDir is empty when Jalnorex.ini is missing; ReadIniFile and CallEPRHT600 both report
      ' that as a missing installation.
      m_EsmDir = JalnorexFolder()
      If ReadIniFile() = False Then
        Me.isLoadError = True
        Me.CloseMe()
        Return
      End If

      Dim ExecFlag As Boolean = True
      ' Runs the program and reads its output. If no readable output appears, it offers another
      ' client, rewrites the INI and runs again. It ends on a successful read, a cancel or an
      ' error.
      While ExecFlag

        If CallEPRHT600() = False Then
          Me.isLoadError = True
          Me.CloseMe()
          Return
        End If

        If ReadTxtFile() Then
          ExecFlag = False
        ElseIf Me.ShowMessage("Con_ZaiReSelection", MessageType.ConfirmMessage) = Windows.Forms.DialogResult.Yes Then

          '法人名／事業所の選択
          DisplayfrmZaiSel()
          If m_KomonsakiID Is Nothing Then
            Me.CloseMe()
            Return
          End If

          ' The INI is rewritten because its KMN must carry the newly chosen client.
          If ReadIniFile() = False Then
            Me.isLoadError = True
            Me.CloseMe()
            Return
          End If

          ExecFlag = True
        Else
          Me.CloseMe()
          Return
        End If
      End While

      If JigyoNendoFile() = False Then
        Me.isLoadError = True
        Me.CloseMe()
        Return
      End If


    Else

      Dim zaiUserContext = FormController.Instance.Copy2NewUserContext(Me.UserContext)
      zaiUserContext = FwkKomonsakiUtil.GetSubSystemUserContextbyJigyoNendoisMatch(zaiUserContext, "Zai")
      ' Three arguments: the Zai-adjusted copy of the user context, the constant 1, and the
      ' return's ShinkokuKbn passed through NullReplace.NInt.
      Dim args(2) As Object
      args(0) = zaiUserContext
      args(1) = 1
      args(2) = NullReplace.NInt(ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn)

      ' The class is created by DLL and class name and its method is invoked by name; the
      ' resulting DataSet in kamokuInfoDS is what ReadDs displays.
      Dim ins As Object = InstanceUtil.CreateInstance(ZaiFw2BLDLLName, ZaiFw2ZaimuInyoClass)

      kamokuInfoDS = InstanceUtil.ExcuteInstanceMethod(ins, GetKamokuInfoMethod, args)                  '項目情報用Dataset

      If ReadDs() = False Then                                                     '一位科目等の情報　項目情報用Datasetの情報を表示
        Me.isLoadError = True
        Me.CloseMe()
        Return
      End If

    End If

    ' An empty ZaiInyoKbn is treated as no saved settings: stored items are cleared here, and
    ' SetDefaultInyoKamoku is used below instead of SetDataInyoKamoku.
    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiInyoKbn = "" Then
      ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()
    End If

    RefreshInyoKamoku()

    ' 行クリア
    shtZaiNozeiJutoKin.Controller.InitCell()
    shtKashidaoreHikiateSonyu.Controller.InitCell()                   ' 貸倒引当金繰入額  ２
    shtHenpinChoseiHikiate.Controller.InitCell()                      ' 返品調整引当金   ３
    shtKashidaoreKanjo.Controller.InitCell()                          ' 貸倒損失に係る勘定科目 ４
    shtKosaihiKanjoKamoku.Controller.InitCell()                       ' 交際費等の損金不算入額の計算に係る勘定科目  ５

    ' All six sheets start at the top-left cell.
    shtKamoku.ActivePosition = New Position(0, 0)
    shtZaiNozeiJutoKin.ActivePosition = New Position(0, 0)
    shtKashidaoreHikiateSonyu.ActivePosition = New Position(0, 0)
    shtHenpinChoseiHikiate.ActivePosition = New Position(0, 0)
    shtKashidaoreKanjo.ActivePosition = New Position(0, 0)
    shtKosaihiKanjoKamoku.ActivePosition = New Position(0, 0)

    ' 項目テーブルの引用区分を表示
    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiInyoKbn = "" Then
      SetDefaultInyoKamoku()
    Else
      SetDataInyoKamoku()
    End If

    ' 法基法（貸倒引当金）
    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiUriageKbn = True Then
      cboZaiUriageInyo.Checked = True
    Else
      cboZaiUriageNotInyo.Checked = True
    End If

    ' 法基法（無形固定資産等売却損益及び旧令第139条）
    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiNozeiJutoKinKbn = True Then
      cboZaiNozeiJutoKinInyo.Checked = True
    Else
      cboZaiNozeiJutoKinNotInyo.Checked = True
    End If

    ' （租税特別措置法）貸倒損失に係る勘定科目
    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KashidaoreInyoKbn = True Then
      cboKashidaoreKanjoInyo.Checked = True
    Else
      cboKashidaoreKanjoNotInyo.Checked = True
    End If

    ' （租税特別措置法）貸倒引当金繰入額
    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KashidaoreHikiateInyoKbn = True Then
      cboKashidaoreHikiateSonyuInyo.Checked = True
    Else
      cboKashidaoreHikiateSonyuNotInyo.Checked = True
    End If

    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TokiriekiInyoKbn = True Then
      cboTokiRiekiInyo.Checked = True
    Else
      cboTokiRiekiNotInyo.Checked = True
    End If

    ' （租税特別措置法）返品調整引当金繰入額
    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HenpinInyoKbn = True Then
      cboHenpinChoseiHikiateInyo.Checked = True
    Else
      cboHenpinChoseiHikiateNotInyo.Checked = True
    End If

    ' （租税特別措置法）交際費等の損金不算入額の計算に係る勘定科目
    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KosaihiInyoKbn = True Then
      cboKosaihiKanjoKamokuInyo.Checked = True
    Else
      cboKosaihiKanjoKamokuNotInyo.Checked = True
    End If

    ' Reached only after every step succeeded; each failure path has already returned after
    ' CloseMe.
    Me.Show()

  End Sub

  ''' <summary>
  ''' 法人名/事業所選択画面
  ''' </summary>
  Private Sub DisplayfrmZaiSel()

    Dim frmztdsel = New frmCmmZaiSelect
    ' Only OK stores the selection; any other result clears all three fields, and callers test
    ' m_KomonsakiID for Nothing.
    Dim ret = FormController.Instance.ShowDialog(frmztdsel, Me)
    If ret = Windows.Forms.DialogResult.OK Then
      ' The ID passes through CInt before padding, e.g. "12" becomes "012".
      m_KomonsakiID = Format(CInt(frmztdsel.KomonsakiID), "000")
      m_KomonsakiName = frmztdsel.KomonsakiName
      m_PapwinUnit = frmztdsel.PapwinUnit

    Else
      m_KomonsakiID = Nothing
      m_KomonsakiName = Nothing
      m_PapwinUnit = Nothing
    End If
  End Sub

  ''' <summary>
  ''' ESSAM納品先フォルダ取得処理
  ''' </summary>
  ''' <remarks></remarks>
  Private Function JalnorexFolder() As String

    ' *** Jalnorex.Iniファイル名 *** 
    Dim JalnorexInifile As String

    ' *** Jalnorex.Iniファイルの場所を(HKEY_CURRENT_USERより)取得する *** 
    Dim ePath As String = ""
    ' "**" is returned only when the registry value is absent, which triggers the fallback to
    ' C:\Jalnorex.ini.
    ePath = GetSetting("JalnorexSoft", "Startup", "Path", "**")            ' レジストリキー読込
    'HKEY_CURRENT_USER\Software\VB and VBA Program Settings\JalnorexSoft\Startup,Path
    JalnorexInifile = ePath & "\Jalnorex.ini"

    ' The registry path is dropped and Jalnorex.ini is looked for in the root of C:.
    If ePath = "**" Then
      Dim JalnorexIni As String
      JalnorexIni = "C:"
      JalnorexInifile = JalnorexIni & "\Jalnorex.ini"

    End If

    Dim dirret As String
    ' Dir gives an empty string when the file is absent, and the empty result is what later steps
    ' treat as not installed.
    dirret = Dir(JalnorexInifile, vbNormal)
    If dirret = "" Then
      Return ""
    Else

      'プロファイル：Ini認識孔Essam.Iniファイル
      Return IniFileUtil.GetIni("ﾓﾊﾞｲﾙ情報", "MDIR", "", JalnorexInifile)
    End If

  End Function

  ''' <summary>
  ''' HTSiniファイル情報更新
  ''' </summary>
  ''' <remarks></remarks>
  Private Function ReadIniFile() As Boolean

    Dim KbnBuf As String
    Dim wkInifile As String
    Dim fumon As New FwkMessageInfoLogicGW
    Dim msginfo As MessageInfoData
    ' *** Jalnorex.Iniファイルの情報(プログラムフォルダ) *** 
    If m_EsmDir = "" Then
      '取得失敗の場合、nothingの場合
      msginfo = fumon.GetMessageInfo(UserContext, _
                                     "Koj_Err_PAPWinInstall", "", "", "", "", "", "")

      UIUtil.ShowWarningMessage(msginfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

      ' False makes ZaimuInitialize flag a load error and close the form.
      Return False
    End If

    ' The request file is deleted first, so it holds only the two keys written below.
    wkInifile = m_EsmDir & "\DATA\ZAI\D3\HTSKOMON.INI"
    If File.Exists(wkInifile) Then
      ' 削除する。
      File.Delete(wkInifile)
    End If

    IniFileUtil.SetIni("法人地方引用", "KMN", m_KomonsakiID, wkInifile)

    ' With no basic-info row, KBN is written as a single space.
    If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
      KbnBuf = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn
    Else
      KbnBuf = Space(1)
    End If
    IniFileUtil.SetIni("法人地方引用", "KBN", KbnBuf, wkInifile)

    Return True
  End Function

  ''' <summary>
  ''' Ｅ市販ソフトへコールする。
  ''' </summary>
  ''' <remarks></remarks>
  Private Function CallEPRHT600() As Boolean

    Dim wkInifile As String
    Dim papwinInstDir As String

    Dim msginfo As MessageInfoData
    msginfo = New MessageInfoData
    Dim fumon As New FwkMessageInfoLogicGW
    ' *** Jalnorex.Iniファイルの情報(プログラムフォルダ) *** 
    If m_EsmDir = "" Then
      '取得失敗の場合、nothingの場合
      msginfo = fumon.GetMessageInfo(UserContext, _
                                     "Koj_Err_PAPWinInstall", "", "", "", "", "", "")

      UIUtil.ShowWarningMessage(msginfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)


      Return False
    End If

    ' Output from any earlier run is deleted before the launch. A file found afterwards therefore
    ' comes from this run, and a missing HTSKAMOKU.TXT reads as no data.
    wkInifile = m_EsmDir & "\DATA\ZAI\D3\HTSKAMOKU.TXT"
    Dim wkZaiJigyoNendoInifile As String
    wkZaiJigyoNendoInifile = m_EsmDir & "\DATA\ZAI\D3\ZaiJigyoNendo.TXT"

    Try
      Dim ePapFolder As String = ""
      Dim regPath As String = "HKEY_LOCAL_MACHINE\SOFTWARE\JalnorexSoftWare\ePap\SystemInfo"
      ePapFolder = RegUtil.GetGeneralSettingString(regPath, "ePAPFolder")
      ' The folder value is joined with no separator, so it must end in a backslash.
      papwinInstDir = ePapFolder & "COBOL\EPRHT600.EXE"

      '既存ファイルがある場合は削除する。
      If (File.Exists(wkInifile)) Then
        File.Delete(wkInifile)
      End If
      If (File.Exists(wkZaiJigyoNendoInifile)) Then
        File.Delete(wkZaiJigyoNendoInifile)
      End If

      ' With Wait set to True, Shell blocks until EPRHT600.EXE exits, so its output is complete
      ' before ReadTxtFile runs.
      Call Shell(papwinInstDir, AppWinStyle.MinimizedFocus, True)

      Return True
    Catch ex As Exception

      ' Any exception from the registry read, the deletions or the launch gives this one warning
      ' and returns False.
      msginfo = fumon.GetMessageInfo(UserContext, _
                                     "Koj_Err_PGChushutsu", "", "", "", "", "", "")

      UIUtil.ShowWarningMessage(msginfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

      Return False
    End Try


  End Function

  ''' <summary>
  ''' HTSKAMOKU.TXTファイル情報更新
  ''' </summary>
  ''' <remarks></remarks>
  Private Function ReadTxtFile() As Boolean

    Dim i As Integer = 0
    Dim msginfo As New MessageInfoData
    Dim fumon As New FwkMessageInfoLogicGW
    Dim InputFile As String
    InputFile = m_EsmDir & "\DATA\ZAI\D3\HTSKAMOKU.TXT"
    Try
      ' 存在しない場合、FALSE
      If (File.Exists(InputFile) = False) Then
        ' No message here; the caller turns False into the re-select prompt.
        Return False
      End If
      ' 事前処理
      Me.hsTblRow.Clear()
      Me.hsTblName.Clear()
      Me.hsTblKingaku.Clear()
      Me.hsTblIchiCD.Clear()

      Me.shtKamoku.Redraw = False
      Dim brdL As New BorderLine(Color.Gray, BorderLineStyle.Thin)
      ' Values and backgrounds of columns A to C are cleared on every existing row; the rows are
      ' reused, not removed.
      Dim rng1 As New Range("A1:C" & Me.shtKamoku.Rows.Count)
      Me.shtKamoku.SetCellInfo(rng1, CellInfo.BackColor, Color.Empty)
      Me.shtKamoku.Clear(rng1, DataTransferMode.Value)

      Dim sr As New StreamReader(InputFile, System.Text.Encoding.Default)   ' 読み込みに使用する文字コードは Shift-JIS
      Dim strRead As String
      Dim words As String()

      Try
        While sr.Peek <> -1 'FILEの FINAL 行になるまで

          ' 読み込み
          strRead = sr.ReadLine()
          words = strRead.Split(ControlChars.Tab)

          ' The header line, whose first field is 使用区分, is skipped and uses no row index.
          If words(0).CompareTo("使用区分") <> 0 Then
            ' 行出力
            If i > Me.shtKamoku.MaxRows - 1 Then

              Me.shtKamoku.InsertRow(i, False)        ' 新規行追加
              Me.shtKamoku.Rows(i).Height = 25        ' 高さを２５に設定する。
              Me.shtKamoku.Copy(Me.shtKamoku, New Range("A1:C1"), New Position(0, i), DataTransferMode.Formula)               ' SHEET1の書式COPY

              ' 値クリア
              Me.shtKamoku(0, i).Value = Nothing
              Me.shtKamoku(1, i).Value = Nothing
              Me.shtKamoku(2, i).Value = Nothing
            End If

            ' Each line needs at least ten tab-separated fields: field 1 goes to column A, 2 to B,
            ' 9 is the amount and 7 the code; a shorter line throws and the read fails.
            If words(1) = "" Then
              Me.shtKamoku(0, i).Value = ""
            Else
              Me.shtKamoku(0, i).Value = words(1).TrimStart(" "c)
            End If
            ' Every space is removed from the name, and hsTblName stores the same cleaned text.
            Me.shtKamoku(1, i).Value = Replace(Trim(words(2)), " ", "")

            ' An empty amount shows as 0. Otherwise it is parsed with CDec and shown with
            ' separators, e.g. "1234567" becomes "1,234,567"; a non-numeric amount throws.
            If words(9) = "" Then
              Me.shtKamoku(2, i).Value = 0
            Else
              Me.shtKamoku(2, i).Text = Format(CDec(words(9)), "#,##0")
            End If
            Me.hsTblName.Add(i, Replace(Trim(words(2)), " ", ""))
            If words(9) = "" Then
              Me.hsTblKingaku.Add(i, 0)
            Else
              Me.hsTblKingaku.Add(i, CDec(words(9)))

            End If

            Me.hsTblRow.Add(i, i)

            ' Only an all-digit code is recorded, e.g. "0012" is stored as 12, so hsTblIchiCD can
            ' have gaps where the other collections have entries.
            If Regex.IsMatch(words(7), "^[0-9]+$") Then
              Me.hsTblIchiCD.Add(i, CInt(words(7)))
            End If

            i = i + 1
          End If

        End While
      Finally
        ' Closed in Finally, so the file is released even when a line fails to parse.
        sr.Close()
      End Try

      ' Borders and cleared backgrounds are applied over all rows, including any appended above.
      Dim rng2 As New Range("A1:C" & Me.shtKamoku.Rows.Count)
      Me.shtKamoku.SetBorder(rng2, brdL, Borders.All)
      Me.shtKamoku.SetCellInfo(rng2, CellInfo.BackColor, Color.Empty)

      Me.shtKamoku.EditType = EditType.Select
      Me.shtKamoku.Columns(0).AlignHorizontal = AlignHorizontal.Center
      Me.shtKamoku.Columns(1).AlignHorizontal = AlignHorizontal.Left
      Me.shtKamoku.Columns(2).AlignHorizontal = AlignHorizontal.Right

      Me.shtKamoku.Redraw = True

      Return True

    Catch ex As Exception

      ' A malformed line fails silently, just like a missing file, and sends the caller to the
      ' re-select prompt.
      Return False
    End Try

  End Function

#End Region

#End Region

End Class
