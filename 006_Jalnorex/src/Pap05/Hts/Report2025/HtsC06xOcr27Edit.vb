' Produces Osaka-prefecture OCR pages of the salary and fee payment summary table. OutputEdit
' reads the print-item settings for "HtsC06xOcr27" and calls EditDataSet, which loads the rows
' into c06Data and sets the jigyosho, hojinBan and teishutsusaki flags. Then, for each row whose
' prefecture code is "27", it opens a form, picks the layers and fills the OCR-only fields through
' EditDataSetC06Ocr27. It hands the shared fields to HtsC06Edit or HtsC06_OldEdit and closes the
' form. EditDataSet must run before the loop, because the OCR step reads the flags and the dataset
' it fills.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025

  <ClassVersion("11.4.1")> Public Class HtsC06xOcr27Edit
    Inherits EditBase

#Region "定数"

    ''' <summary>
    ''' Used as the settings key in PrintUmu and passed to the shared edit classes, so it must match
    ''' the name under which this form's print items are registered.
    ''' </summary>
    Private Const ClassName As String = "HtsC06xOcr27Edit"

    '大阪府 OsakaCode
    Private Const OsakaCode As String = "27"

#End Region

#Region "変数"

    '給与支払、報酬等の支払調書(総括表)DataSet
    Private c06Data As HtsC06Data

    '印字項目コントロール（事業所所在地）
    Private jigyosho As Boolean = True

    '印字項目コントロール（法人番号）
    Private hojinBan As Boolean = True

    '印字項目コントロール（提出先）
    Private teishutsusaki As Boolean = True

    Private m_ChihoBasicData As HtsChihoBasicInfoData = Nothing

#End Region

#Region "帳票作成処理"

    ''' <summary>帳票出力処理</summary>
    ''' <param name="info">印刷指示された情報リスト</param>
    ''' <remarks>総括表情報を帳票へ設定する。</remarks>
    Public Overrides Sub OutputEdit(Report As EngineBase, info As OutputInfoItem)
      ' Stays Nothing when no customization is supplied, and every later branch treats Nothing
      ' like YoshikiKbn = False.
      Dim customInfo As HtsReportDataHolderData

      If Not IsNothing(info.Customize) Then
        customInfo = CType(info.Customize, HtsReportDataHolderData)
      End If

      Dim printItemNames As New ArrayList
      Dim picResult As PrintItemSettingResultData

      Dim PicLogic As New FwkPrintItemSettingLogicGW

      ' 取得する項目を指定します
      Dim FORMNAME As String = "HtsC06xOcr27"

      ' 取得する項目を指定します
      printItemNames.Add(FORMNAME)

      '印字設定の取得
      picResult = PicLogic.GetPrintItemSetting(UserContext, printItemNames)

      ' A new dataset is made on each call so rows from a previous output are not printed again;
      ' EditDataSet fills it.
      c06Data = New HtsC06Data

      'データセット作成（帳票に印字するデータのセット）
      Call EditDataSet(Report, info, picResult)

      ' 給与支払、報酬等の支払調書(総括表)
      Dim edit As HtsC06Edit
      Dim editOld As HtsC06_OldEdit
      edit = New HtsC06Edit
      editOld = New HtsC06_OldEdit
      For i As Integer = 0 To c06Data.M_HtsC06.Count - 1
        ' Only Osaka rows produce a page. When the input is empty, the placeholder row added by
        ' EditDataSet has code "00", so no form is opened at all.
        If c06Data.M_HtsC06(i).TodofukenCode.Equals(OsakaCode) Then
          Try
            ' Touhen picks the form by YoshikiKbn (_7 when True, _4 otherwise) and always uses
            ' layers A,I. Midhen picks the form the same way, then picks layers by colour and
            ' report purpose. A Midhen purpose not listed here, such as Hikae, gets no LayerSet
            ' call.
            Select Case ReportCommonInfo.Instance.PrintSyurui
              Case PrintSyurui.Touhen
                If customInfo Is Nothing OrElse customInfo.YoshikiKbn = False Then
                  Report.FormOpen("HTC6A000_4", False)
                Else
                  Report.FormOpen("HTC6A000_7", False)
                End If
                Report.LayerSet("A,I")
              Case PrintSyurui.Midhen
                ' プレモニ
                If customInfo Is Nothing OrElse customInfo.YoshikiKbn = False Then
                  Report.FormOpen("HTC6B000_6", False)
                Else
                  Report.FormOpen("HTC6B000_7", False)
                End If
                ' Colour and monochrome use different layer sets for the same purpose. For
                ' example, a colour simulation uses A,B,C,I, and a monochrome one uses A,C,F,I.
                If ReportCommonInfo.Instance.Color = True Then
                  Select Case info.ReportSyurui
                    Case ReportSyurui.Simuration
                      ' シミュレーション用
                      Report.LayerSet("A,B,C,I")
                    Case ReportSyurui.Enfst
                      ' FAX用
                      Report.LayerSet("A,D,I")
                    Case ReportSyurui.Teishutsu
                      Report.LayerSet("A,E,I")
                  End Select
                Else
                  Select Case info.ReportSyurui
                    Case ReportSyurui.Simuration
                      ' シミュレーション用
                      Report.LayerSet("A,C,F,I")
                    Case ReportSyurui.Enfst
                      ' FAX用
                      Report.LayerSet("A,G,I")
                    Case ReportSyurui.Teishutsu
                      Report.LayerSet("A,H,I")
                  End Select
                End If
            End Select


            '用紙の印刷開始位置設定
            Call PositionSetting(Report, info)

            ' OCR用
            Call EditDataSetC06Ocr27(i, Report, info, customInfo)
            ' The shared layout is chosen by the start of the client's fiscal year. A year
            ' starting 2025/04/01 or later uses HtsC06Edit, while one starting 2025/03/01 uses
            ' HtsC06_OldEdit.
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
              ' 2025年4月以降
              edit.EditDataSetC06(i, Report, info, customInfo, FORMNAME, ClassName, UserContext)
            Else
              editOld.EditDataSetC06(i, Report, info, customInfo, FORMNAME, ClassName, UserContext)
            End If

          Finally
            ' Runs even when filling throws, so the form never stays open into the next row's
            ' FormOpen.
            Report.FormClose()
          End Try
        End If
      Next

      edit = Nothing
      editOld = Nothing

      c06Data.Dispose()
    End Sub

    ''' <summary>呼び出し元へ返却。</summary>
    ''' <remarks>総括表情報を帳票へ設定する。</remarks>
    Private Sub EditDataSet(Report As EngineBase, info As OutputInfoItem, printItemResult As PrintItemSettingResultData)
      Dim customInfo As HtsReportDataHolderData
      Dim blnSaiyoKbn As Boolean = False
      Dim viewFlg As Boolean = True

      If Not IsNothing(info.Customize) Then
        customInfo = CType(info.Customize, HtsReportDataHolderData)
        ' When printing from history, the submission and file-copy purposes pass viewFlg = False
        ' as the default to PrintUmu. The flags change only for Touhen. In every other case they
        ' keep their field values, which start as True.
        If customInfo.PrintKbn = True Then
          ' 履歴から印刷時
          If info.ReportSyurui = ReportSyurui.Teishutsu _
              OrElse info.ReportSyurui = ReportSyurui.Hikae Then
            ' 提出用、控用の場合
            viewFlg = False
          End If
          If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Touhen Then
            ' 事業所所在地の印字設定
            Me.jigyosho = printItemResult.PrintUmu(ClassName, "Jigyosho", viewFlg)
            ' 法人番号の印字設定
            If printItemResult.PrintUmu(ClassName, "HojinBan", viewFlg) = False Then
              ' hojinBan and teishutsusaki are only ever switched to False here and never reset to
              ' True, unlike jigyosho, which is assigned directly.
              Me.hojinBan = False
            End If
            ' 提出先の印字設定
            If printItemResult.PrintUmu(ClassName, "Teishutsusaki", viewFlg) = False Then
              Me.teishutsusaki = False
            End If
          End If
        End If
      End If

      ' Copies the rows of the M_HtsC06 table from the input into the typed dataset that
      ' OutputEdit loops over by index.
      c06Data.Merge(info.Data.Tables("M_HtsC06"))

      ' Ensures at least one row exists. Its code "00" never matches OsakaCode, so the row only
      ' keeps indexed access valid.
      If c06Data.M_HtsC06.Count = 0 Then
        Dim drC06 As HtsC06Data.M_HtsC06Row = c06Data.M_HtsC06.NewM_HtsC06Row()
        drC06.JimushoID = UserContext.JimushoID
        drC06.NaibuID = UserContext.Komonsaki.NaibuID
        '　都道府県コードのデフォルト値指定
        drC06.TodofukenCode = "00"
        c06Data.M_HtsC06.AddM_HtsC06Row(drC06)
      End If

      ' 地方公共団体情報
      m_ChihoBasicData = New HtsChihoBasicInfoData
      m_ChihoBasicData.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))

      ' Adds a placeholder row keyed to the current office and client when the input has no
      ' local-government information.
      If m_ChihoBasicData.M_HtsChihoBasicInfo.Count = 0 Then
        Dim drChihoBasicInfoRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = m_ChihoBasicData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
        drChihoBasicInfoRow.JimushoID = UserContext.JimushoID
        drChihoBasicInfoRow.NaibuID = UserContext.Komonsaki.NaibuID
        m_ChihoBasicData.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(drChihoBasicInfoRow)
      End If
    End Sub

    ' OCR用
    Private Sub EditDataSetC06Ocr27(ByVal outputRow As Integer, _
                                Report As EngineBase, _
                                info As OutputInfoItem, _
                                customInfo As HtsReportDataHolderData)

      Dim blnSaiyoKbn As Boolean = False
      Dim shinkokuShuseiFlg As Boolean = False

      '--------------------------------------------------------------------
      ' 提出書印字項目
      ' --- 書類の種別に応じた項目印字
      Select Case info.ReportSyurui
        ' Simuration and Teishutsu print "提出用", and every other purpose prints "提出用写".
        Case ReportSyurui.Simuration
          Report.Text("WR-YOUTO", "提出用")
        Case ReportSyurui.Teishutsu
          Report.Text("WR-YOUTO", "提出用")
        Case Else
          Report.Text("WR-YOUTO", "提出用写")
      End Select

      ' -- OCR用紙の項目設定
      Report.Visible("ID-27", True)
      ' The OCR form identifier field is made visible and given a fixed text.
      Report.Text("ID-27", "95006A42")

      ' --- 事業所所在区分
      Dim drM_HtsCO6 As HtsC06Data.M_HtsC06Row = c06Data.M_HtsC06.Item(outputRow)

      ' ---- 事務処理番号（事業所所在地）
      If jigyosho = True Then
        Report.Text("WA-C060-000-Z-ZIMUSYO", drM_HtsCO6.NJimushoNumber)
      End If

      ' --- 法人番号
      If hojinBan = True Then
        Report.Text("HojinNumber", drM_HtsCO6.NHojinNumber)
      End If

      ' Without customization, the submission date fields are left blank.
      If Not customInfo Is Nothing Then

        ' 提出年月日
        Dim strTeishutsuEra As String
        ' An empty or missing era falls back to the common default era.
        If Not String.IsNullOrEmpty(customInfo.TeishutsuEra) Then
          strTeishutsuEra = customInfo.TeishutsuEra
        Else
          strTeishutsuEra = HtsReportCommon.GetDefaultTeishutsuEra()
        End If
        Report.Text("WA-B000-000-TGG", strTeishutsuEra)
        If customInfo.TeishutsuYear > 0 Then
          ' Year 1 prints "元", the form for the first year of an era. Year 7 prints 7, and 0 or
          ' less leaves the field blank.
          If customInfo.TeishutsuYear = 1 Then
            Report.Text("WA-B000-000-TYY", "元")  ' 元
          Else
            Report.Text("WA-B000-000-TYY", customInfo.TeishutsuYear)
          End If
        End If
        ' A month or day of 0 or less leaves its field blank.
        If customInfo.TeishutsuMonth > 0 Then
          Report.Text("WA-B000-000-TMM", customInfo.TeishutsuMonth)
        End If
        If customInfo.TeishutsuDay > 0 Then
          Report.Text("WA-B000-000-TDD", customInfo.TeishutsuDay)
        End If
      End If

      '--- [3] 提出先
      Dim drC06 As HtsC06Data.M_HtsC06Row = c06Data.M_HtsC06.Item(outputRow)
      If Me.teishutsusaki = True Then
        If Not drC06.IsTeishutsuKenzeiNameNull Then
          ' The length is measured in Shift_JIS bytes, where full-width characters take 2 bytes. A
          ' name of 12 full-width characters (24 bytes) goes in the normal field, and 13 (26
          ' bytes) goes in the small-text field "Teishutsusaki-S".
          If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(drC06.TeishutsuKenzeiName) <= 24 Then
            Report.Text("Teishutsusaki", drC06.TeishutsuKenzeiName)
          Else
            Report.Text("Teishutsusaki-S", drC06.TeishutsuKenzeiName)
          End If
        Else
          ' When no tax office name is stored, the N-prefixed column is printed in the normal
          ' field without a length check.
          Report.Text("Teishutsusaki", drC06.NTeishutsuKenzeiName)
        End If
      End If

    End Sub

#End Region

  End Class
End Namespace
