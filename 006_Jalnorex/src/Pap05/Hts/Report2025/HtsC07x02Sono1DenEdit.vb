Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

  ''' <summary>
  ''' Prints the foreign tax credit detail form, with regional and per-office rows.
  ''' </summary>
  <ClassVersion("11.4.0")> Public Class HtsC07x02Sono1DenEdit
    Inherits EditBase

#Region "変数"

    ''' <summary>
    ''' Created once with the instance and set to Nothing after OutputEdit, so each instance serves
    ''' a single OutputEdit call.
    ''' </summary>
    Private b06x03MeisaiData As New HtsB06x03MeisaiData
    ''' <summary>
    ''' Each of these typed datasets is empty until OutputEdit merges its matching table from
    ''' info.Data into it. EditData reads only from these fields, so the merges must run before it.
    ''' </summary>
    Private c07x02Data As New HtsC07x02Data
    Private c07x02MeisaiData As New HtsC07x02MeisaiData
    Private c07x02Sono1MeisaiData As New HtsC07x02Sono1MeisaiData

#End Region

#Region "帳票作成処理"

    ''' <summary>帳票出力処理</summary>
    ''' <param name="info">印刷指示された情報リスト</param>
    ''' <remarks>その他帳票を作成する</remarks>
    Public Overrides Sub OutputEdit(Report As EngineBase, info As OutputInfoItem)

      ' Merge copies the table with the given name into the typed dataset. Each call fills a
      ' separate field, so their order does not matter. Any exception from here or from printing
      ' reaches the Catch, and the outer Finally still releases all four datasets.
      Try
        b06x03MeisaiData.Merge(info.Data.Tables("M_HtsB06x03Meisai"))
        c07x02Data.Merge(info.Data.Tables("M_HtsC07x02"))
        c07x02MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Meisai"))
        c07x02Sono1MeisaiData.Merge(info.Data.Tables("M_HtsC07x02Sono1Meisai"))

        ' -----------------------
        ' 帳票印刷
        Try
          ' The form is opened inside its own Try, so FormClose runs even when PositionSetting or
          ' EditData throws. That inner Finally runs before the outer Finally disposes the data.
          Report.FormOpen("HTC72001", False)
          ' The form and layer set are fixed, whatever the print type, colour or purpose.
          Report.LayerSet("B,C,D")

          '用紙の印刷開始位置設定
          Call PositionSetting(Report, info)

          ' 帳票データの作成
          Call EditData(Report, info)
        Finally
          ' FORM定義の開放
          Report.FormClose()
        End Try

      Catch ex As Exception

        ' The exception is passed on to the caller. The outer Finally still runs before it leaves
        ' this method.
        Throw ex

      Finally
        ' Both statements on a line run in order, so a dataset is disposed before its field is
        ' cleared.
        Me.b06x03MeisaiData.Dispose() : Me.b06x03MeisaiData = Nothing
        Me.c07x02Data.Dispose() : Me.c07x02Data = Nothing
        Me.c07x02MeisaiData.Dispose() : Me.c07x02MeisaiData = Nothing
        Me.c07x02Sono1MeisaiData.Dispose() : Me.c07x02Sono1MeisaiData = Nothing
      End Try

    End Sub

    ''' <summary>呼び出し元へ返却。</summary>
    ''' <remarks>その他情報を帳票へ設定する。</remarks>
    Public Sub EditData(Report As EngineBase, info As OutputInfoItem)
      ' row is shared by the three detail loops below. Each loop uses it as a 1-based field suffix
      ' and as row - 1 for the table index.
      Dim ForeignVal As String
      Dim row As Integer

      '--------------------------------------------------------------------
      ' --- [1]　事業年度自
      ReportText(Report, "FromJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "ggy"))
      ' The start date is split into three fields with the "ggy", "m" and "d" patterns of
      ' CreateDateStringYmd. Going through ReportText, each part is also written to its "-S" twin.
      ReportText(Report, "FromJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
      ReportText(Report, "FromJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))

      '--------------------------------------------------------------------
      ' --- [2]　事業年度至
      ReportText(Report, "ToJigyoNendo-Y", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "ggy"))
      ReportText(Report, "ToJigyoNendo-M", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
      ReportText(Report, "ToJigyoNendo-D", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

      '--------------------------------------------------------------------
      ' --- [3]　顧問先名
      ReportText(Report, "KomonsakiName", UserContext.Komonsaki.Name)

      '--------------------------------------------------------------------
      ' --- [4]　印刷用途
      ReportText(Report, "InsatsuYoto", "提出用")

      ' Requires at least one M_HtsC07x02 row. Only the first row is used.
      Dim drC07x02 As HtsC07x02Data.M_HtsC07x02Row = c07x02Data.M_HtsC07x02(0)

      ' Exactly one of the Ari and Nashi marks is shown, along with its "-S" twin.
      If drC07x02.SeireiDofukenTekiyoUmu = True Then
        ReportVisible(Report, "SeireiDofukenTekiyoUmu-Ari", True)
        ReportVisible(Report, "SeireiDofukenTekiyoUmu-Nashi", False)
      Else
        ReportVisible(Report, "SeireiDofukenTekiyoUmu-Ari", False)
        ReportVisible(Report, "SeireiDofukenTekiyoUmu-Nashi", True)
      End If

      ' With kingakuFlag left at its default of True and no idx, each amount gets the long pattern
      ' of length 19. It goes to the plain field name and its "-S" twin, with no row suffix.
      ReportFormatText(Report, "KojoTaishoTokiKojoForeignZei", drC07x02.NKojoTaishoTokiKojoForeignZei)

      ReportFormatText(Report, "KojoTaishoGendoChokaForeignZei", drC07x02.NKojoTaishoGendoChokaForeignZei)

      ReportFormatText(Report, "KojoTaishoKei", drC07x02.NKojoTaishoKei)

      ReportFormatText(Report, "TokiKokuzeiKojoGendogaku", drC07x02.NTokiKokuzeiKojoGendogaku)

      ReportFormatText(Report, "TokiChokaForeignZeiJodan", drC07x02.NTokiChokaForeignZeiJodan)

      ReportFormatText(Report, "TokiDofukenKojoGendogaku", drC07x02.NTokiDofukenKojoGendogaku)

      ReportFormatText(Report, "TokiKojoYoyugakuJodan", drC07x02.NTokiKojoYoyugakuJodan)

      ReportFormatText(Report, "TokiKeiJodan", drC07x02.NTokiKeiJodan)

      ReportFormatText(Report, "TokibunKojoForeignZeiJodan", drC07x02.NTokibunKojoForeignZeiJodan)

      ReportFormatText(Report, "ToshoShinkokuZeiJodan", drC07x02.NToshoShinkokuZeiJodan)

      ' Both lines are shown unconditionally, whatever the row data.
      Report.Visible("DelLineTsusanHojin-O", True)
      Report.Visible("DelLineTsusanHojin-U", True)

      ReportFormatText(Report, "KojoMisaiForeignZeiJodan", drC07x02.NKojoMisaiForeignZeiJodan)

      ReportFormatText(Report, "TokiHojinzeiWarigakuJodan", drC07x02.NTokiHojinzeiWarigakuJodan)

      ReportFormatText(Report, "TokiKojoForeignZeiJodan", drC07x02.NTokiKojoForeignZeiJodan)

      ReportFormatText(Report, "YokukiKurikoshigakuTokiJodan", drC07x02.NYokukiKurikoshigakuTokiJodan)

      ReportFormatText(Report, "KojoMisaiForeignZeiKeiJodan", drC07x02.NKojoMisaiForeignZeiKeiJodan)

      ReportFormatText(Report, "TokiKojogakuKeiJodan", drC07x02.NTokiKojogakuKeiJodan)

      ReportFormatText(Report, "YokukiKurikoshigakuYokukiKeiJodan", drC07x02.NYokukiKurikoshigakuYokukiKeiJodan)

      ' A headcount, not an amount, so it uses the short count format.
      ReportFormatText(Report, "TotalTodofukenJugyoshaSu", drC07x02.NTotalTodofukenJugyoshaSu, False)
      ' These three totals are amounts, so unlike the headcount above they use the default long
      ' format.
      ReportFormatText(Report, "TotalTodofukenKojoSubekiForeignZei", drC07x02.NTotalTodofukenKojoSubekiForeignZei)
      ReportFormatText(Report, "TotalTodofukenHojinzeiWarigaku", drC07x02.NTotalTodofukenHojinzeiWarigaku)
      ReportFormatText(Report, "TotalTodofukenKojoForeignZei", drC07x02.NTotalTodofukenKojoForeignZei)

      ' --- 事業年度
      For row = 1 To b06x03MeisaiData.M_HtsB06x03Meisai.Rows.Count
        ' The first table row (index 0) fills the fields ending in "(01)", for example
        ' "JigyoNendoFrom-Year(01)". A table with no rows leaves every numbered date field
        ' untouched.
        With b06x03MeisaiData.M_HtsB06x03Meisai(row - 1)
          ' The N-prefixed values may be DBNull. SetDateValue checks for that and prints nothing
          ' for that date.
          SetDateValue(Report, "JigyoNendoFrom", .NJigyoNendoFrom, row)
          SetDateValue(Report, "JigyoNendoTo", .NJigyoNendoTo, row)
        End With
      Next

      ' -------------------------------------------------------------------------------
      ' 都道府県
      For row = 1 To c07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count
        With c07x02MeisaiData.M_HtsC07x02Meisai(row - 1)
          ' Each amount gets the row number as a two-digit suffix, for example
          ' "DofukenTokiKojogaku(02)" for the second table row.
          ReportFormatText(Report, "DofukenKojoMisaiGaikokuzei", .NDofukenKojoMisaiGaikokuzei, True, row)

          ReportFormatText(Report, "DofukenTokiKojogaku", .NDofukenTokiKojogaku, True, row)

          ' Row 1 never prints a carried-forward amount, so that field stays blank.
          If row > 1 Then
            ReportFormatText(Report, "DofukenYokukiKurikoshigaku", .NDofukenYokukiKurikoshigaku, True, row)
          End If
        End With
      Next

      ' --- 事業所
      For row = 1 To c07x02Sono1MeisaiData.M_HtsC07x02sono1Meisai.Rows.Count
        ' Visual Basic names are case-insensitive, so M_HtsC07x02sono1Meisai in the loop bound and
        ' M_HtsC07x02Sono1Meisai here are the same table.
        With c07x02Sono1MeisaiData.M_HtsC07x02Sono1Meisai(row - 1)
          If NullReplace.NInt(.NameKasho) > 0 Then
            ForeignVal = String.Format("{0}　外{1, 2}箇所", _
                                        .Name, _
                                        NullReplace.NInt(.NameKasho))
          Else
            ForeignVal = .Name
          End If
          ' The suffix is built here rather than through an idx argument, so the names look like
          ' "JigyoshaName(01)". ReportText then adds its twin after the suffix, as
          ' "JigyoshaName(01)-S".
          ReportText(Report, String.Format("JigyoshoName({0:00})", row), ForeignVal)
          ReportText(Report, String.Format("Address({0:00})", row), .Address)

          ' The headcount uses the short count format. The three tax columns that follow use the
          ' long amount format.
          ReportFormatText(Report, "JugyoshaSu", .NJugyoshaSu, False, row)
          ReportFormatText(Report, "KojoSubekiForeignZei", .NKojoSubekiForeignZei, True, row)
          ReportFormatText(Report, "HojinzeiWarigaku", .NHojinzeiWarigaku, True, row)
          ReportFormatText(Report, "KojoForeignZei", .NKojoForeignZei, True, row)
        End With
      Next

      ' Gregorian dates are concatenated from year, two-digit month and two-digit day, for example
      ' 20250401 for 1 April 2025.
      Report.Text("DEN-SEIREKI-ZGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Year, "####", 4) & _
                                       HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Month, "00", 2) & _
                                       HtsReportCommon.NRSetFormat(UserContext.Komonsaki.FromJigyoNendo.Day, "00", 2))
      ' Gregorian date strings are built from the fiscal-year dates in UserContext, not from the
      ' table rows. This field and the one above are written only once, with no "-S" twin, because
      ' they call Report.Text directly.
      Report.Text("DEN-SEIREKI-IGYMD", HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Year, "####", 4) & _
                                       HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Month, "00", 2) & _
                                       HtsReportCommon.NRSetFormat(UserContext.Komonsaki.ToJigyoNendo.Day, "00", 2))

    End Sub

    ' 金額項目の印字桁編集を行う
    Private Sub ReportFormatText(Report As EngineBase, _
                                 targetObjectName As String, _
                                 value As Object, _
                                 Optional kingakuFlag As Boolean = True, _
                                 Optional idx As Integer = -1)
      ' -1 means no suffix. Otherwise "JugyoshaSu" with idx 3 becomes "JugyoshaSu(03)".
      If idx <> -1 Then
        ' The {1:00} format pads the number to at least two digits: idx 3 gives "(03)", idx 12
        ' gives "(12)", and idx 100 gives "(100)". When ReportText writes the twin, "-S" goes
        ' after this suffix, as in "JugyoshaSu(03)-S".
        targetObjectName = String.Format("{0}({1:00})", targetObjectName, idx)
      End If

      ' Amounts get the long pattern and length 19. Counts get "###,###" and length 7. kingakuFlag
      ' is also passed on to NRSetFormat.
      Dim Format As String = "#,###,###,###,###"
      Dim FormatLength As Integer = 19
      If kingakuFlag = False Then
        Format = "###,###"
        FormatLength = 7
      End If
      ' kingakuFlag is passed to NRSetFormat along with the pattern and length. The formatted
      ' string then goes to both the field and its "-S" twin.
      Dim outValue As String = HtsReportCommon.NRSetFormat(value, Format, FormatLength, kingakuFlag)
      ReportText(Report, targetObjectName, outValue)
    End Sub

    ''' <summary>
    ''' Every item is written twice, to its own name and to the name with "-S", so both variants
    ''' carry the same value.
    ''' </summary>
    Private Sub ReportText(Report As EngineBase, targetObjectName As String, value As Object)
      Report.Text(targetObjectName, value)
      Report.Text(targetObjectName & "-S", value)
    End Sub

    ''' <summary>
    ''' Works like ReportText, but for visibility. The field and its "-S" twin are always shown or
    ''' hidden together, as the Ari and Nashi marks in EditData need.
    ''' </summary>
    Private Sub ReportVisible(Report As EngineBase, targetObjectName As String, setting As Boolean)
      Report.Visible(targetObjectName, setting)
      Report.Visible(targetObjectName & "-S", setting)
    End Sub

    ''' <summary>
    ''' データ値を帳票項目にセットする。
    ''' </summary>
    ''' <param name="report">帳票処理基底クラス</param>
    ''' <param name="targetObjectName">帳票項目名</param>
    ''' <param name="targetData">帳票項目データ値</param>
    ''' <param name="idx">帳票項目の連番</param>
    Private Sub SetDateValue(report As EngineBase, targetObjectName As String, targetData As Object, idx As Integer)
      ' A DBNull date leaves the year, month and day fields all blank.
      If targetData Is DBNull.Value = False Then
        ' The field names are built as the base name, the part, and a two-digit index, for example
        ' "JigyoNendoFrom-Month(02)". ReportText also writes the matching
        ' "JigyoNendoFrom-Month(02)-S".
        ReportText(report, String.Format("{0}-Year({1:00})", _
                                         targetObjectName, _
                                         idx), _
                   HtsReportCommon.CreateDateStringYmd(targetData, "ggy"))
        ReportText(report, String.Format("{0}-Month({1:00})", _
                                         targetObjectName, _
                                         idx), _
                   HtsReportCommon.CreateDateStringYmd(targetData, "m"))
        ReportText(report, String.Format("{0}-Day({1:00})", _
                                         targetObjectName, _
                                         idx), _
                   HtsReportCommon.CreateDateStringYmd(targetData, "d"))
      End If
    End Sub

#End Region

  End Class
End Namespace
