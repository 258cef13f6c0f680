' Prints detail rows five per page onto form CORHT640, with four yen totals on the first page
' only. Each row holds country, income type, tax item and dates, plus foreign-currency amounts,
' yen amounts and rates. OutputEdit first fills the column-name arrays that drive both the layer
' choice and the body writing. It then checks every detail row and picks layer "B,C" over "A,C"
' when any amount is outside a fixed range. After that it edits each page in turn. Values and
' visibility go through SetReportObjectValue and SetObjectVisible, which set both an object and
' its "-S" twin. The arrays are cleared when output ends.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Public
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data


Namespace Pap05.Hts.Report2025
<ClassVersion("10.1.0")> Public Class HtsB06x04Edit
  Inherits EditBase

  ''' <summary>
  ''' Column lists grouped by how each value is formatted; each name is also the base of its report
  ''' object name. MyInitialize fills them at the start of OutputEdit and MyDispose sets them back
  ''' to Nothing, so the methods that loop over them work only during OutputEdit.
  ''' </summary>
  Private m_TextValueColumnNames() As String
  Private m_DateValueColumnNames() As String
  Private m_MoneyForeignValueColumnNames() As String
  Private m_MoneyYenValueColumnNames() As String
  Private m_rateValueColumnNames() As String



#Region " Method "

  Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
    Try
      ' Must run first, because IsShukushoLayer and EditBody both loop over the column arrays.
      Me.MyInitialize()

      Dim xLayerName As String
      Dim xPageCount As Integer
      Dim xTotalMeisaiCount As Integer

      xTotalMeisaiCount = info.Data.Tables("M_HtsB06x04Meisai").Rows.Count
      ' Five detail rows per page, rounded up. 12 rows give 2.4, so 3 pages, with the last page
      ' holding rows 10 and 11.
      xPageCount = Math.RoundUp(xTotalMeisaiCount / 5, 0)
      ' With no detail rows, one page is still printed, holding the header, the footer and hidden
      ' marks.
      If xPageCount = 0 Then
        xPageCount = 1
      End If

      xLayerName = "A,C"
      ' Checked once over all rows before any page, so every page uses the same layer. B is used
      ' when any amount is outside the printable range, otherwise A, each alongside C.
      If Me.IsShukushoLayer(info.Data.Tables("M_HtsB06x04Meisai")) = True Then
        xLayerName = "B,C"
      End If


      Dim xCurrentMeisaiIndex As Integer = 0
      For xPageIndex As Integer = 1 To xPageCount
        Try
          'オブジェクト設定
          report.FormOpen("CORHT640", False)
          report.LayerSet(xLayerName)

          'レイアウト設定ファイルの内容を設定する
          Me.PositionSetting(report, info)

          Me.EditHeader(report, info)
          Me.EditBody(report, info, xCurrentMeisaiIndex, 5)
          If xPageIndex = 1 Then
            Me.EditFooter(report, info)
          End If

          ' 電子申告
          Me.EditDenshiShinkoku(report)

        Finally
          report.FormClose()
        End Try

        ' Advances by the same 5 passed to EditBody, so consecutive pages take consecutive rows.
        xCurrentMeisaiIndex = xCurrentMeisaiIndex + 5
      Next

    Finally
      ' Runs even when output fails, so the column arrays are always released.
      Me.MyDispose()
    End Try
  End Sub

#End Region

#Region " 初期化/後処理 "
  ''' <summary>
  ''' Array order sets the order in which EditBody writes each group. Adding a name to a list is
  ''' enough for it to be printed. A name added to a money list also takes part in the layout check.
  ''' </summary>
  Private Sub MyInitialize()
    Me.m_TextValueColumnNames = New String() {"CountryName", _
                                              "ShotokuShurui", _
                                              "ZeiShumoku", _
                                              "NofuForeignKazeiHyojunCurrencyName", _
                                              "MinashiForeigKisoJoyaku" _
                                             }

    Me.m_DateValueColumnNames = New String() {"NofuKakuteibi", _
                                              "JigyoNendoCalcKikanFrom", _
                                              "JigyoNendoCalcKikanTo" _
                                             }


    Me.m_MoneyForeignValueColumnNames = New String() {"NofuForeignKazeiHyojun", _
                                                      "NofuForeignZeigaku", _
                                                      "NofuForeignZeigakuKojo", _
                                                      "NofuForeignNofuZeigaku", _
                                                      "MinashiForeignKaziHyojun", _
                                                      "MinashiForeignZeigaku", _
                                                      "MinashiForeignZeigakuKojo", _
                                                      "MinashiForeignNofuZeigaku", _
                                                      "MinashiForeignHojinZeigaku", _
                                                      "KojoTaishoForeignHojinZeigaku", _
                                                      "KojoTaishoForeignKojoHojinzeiGaku", _
                                                      "KojoTaishoForeignNofuDown", _
                                                      "KojoTaishoForeignMinashiDown", _
                                                      "ForeignIdoNofuZogenKingaku", _
                                                      "ForeignIdoNofuZogenKingakuCalc1Down", _
                                                      "ForeignIdoNofuZogenKingakuCalc2Down", _
                                                      "ForeignIdoMinashiZogenKingaku", _
                                                      "ForeignIdoMinashiZogenKingakuCalc1Down", _
                                                      "ForeignIdoMinashiZogenKingakuCalc2Down" _
                                                     }

    Me.m_MoneyYenValueColumnNames = New String() {"KojoTaishoForeignNofuUp", _
                                                  "KojoTaishoForeignMinashiUp", _
                                                  "ForeignIdoNofuZogenKingakuCalc1Up", _
                                                  "ForeignIdoNofuZogenKingakuCalc2Up", _
                                                  "ForeignIdoMinashiZogenKingakuCalc1Up", _
                                                  "ForeignIdoMinashiZogenKingakuCalc2Up" _
                                                 }

    Me.m_rateValueColumnNames = New String() {"NofuForeignZeiritsu", _
                                               "MinashiForeignZeiritsu" _
                                              }


  End Sub

  Private Sub MyDispose()
    Me.m_TextValueColumnNames = Nothing
    Me.m_DateValueColumnNames = Nothing
    Me.m_MoneyForeignValueColumnNames = Nothing
    Me.m_MoneyYenValueColumnNames = Nothing
    Me.m_rateValueColumnNames = Nothing
  End Sub
#End Region

#Region " ヘッダ部の処理を実装するメソッド "
  ''' <summary>
  ''' Writes the business year range and the client name on every page.
  ''' </summary>
  Private Sub EditHeader(ByVal report As EngineBase, ByVal info As OutputInfoItem)
    Me.SetReportObjectValue(report, "FromJigyoNendo", HtsReportCommon.CreateDateString(Me.UserContext.Komonsaki.FromJigyoNendo, False, False))
    Me.SetReportObjectValue(report, "ToJigyoNendo", HtsReportCommon.CreateDateString(Me.UserContext.Komonsaki.ToJigyoNendo, False, False))
    Me.SetReportObjectValue(report, "KomonsakiName", Me.UserContext.Komonsaki.Name)
  End Sub

#End Region

#Region " ボディ部の処理を実装するメソッド "
  Private Sub EditBody(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal startMeisaiRowIndex As Integer, ByVal maxOutputCount As Integer)
    Dim xSourceRow As DataRow
    Dim xMeisaiRowCount As Integer
    Dim xLastRowIndex As Integer = info.Data.Tables("M_HtsB06x04Meisai").Rows.Count - 1
    ' Index of the last row for this page, clamped to the last existing row. Start 10 with 5 slots
    ' gives 14, cut to 11 when the table has 12 rows. An empty table gives -1, so the loop does
    ' not run.
    xMeisaiRowCount = startMeisaiRowIndex + (maxOutputCount - 1)
    If xLastRowIndex < xMeisaiRowCount Then
      xMeisaiRowCount = xLastRowIndex
    End If


    xSourceRow = Nothing
    ' Slot number on the form, counting from 1 to maxOutputCount, separate from the row index.
    Dim xMeisaiCount As Integer = 1
    Dim xGensenShinkokuFukaKbn As String = String.Empty

    For xMeisaiIndex As Integer = startMeisaiRowIndex To xMeisaiRowCount
      ' 一行分取得
      xSourceRow = info.Data.Tables("M_HtsB06x04Meisai").Rows(xMeisaiIndex)

      ' 文字
      For Each xColumnName As String In Me.m_TextValueColumnNames
        Me.SetMeisaiObjectValue(report, xSourceRow, xColumnName, xMeisaiCount)
      Next

      ' 日付設定
      For Each xColumnName As String In Me.m_DateValueColumnNames
        Me.SetMeisaiDateValue(report, xSourceRow, xColumnName, xMeisaiCount)
      Next

      '源泉、申告、賦課区分
      xGensenShinkokuFukaKbn = NullReplace.NStr(xSourceRow.Item("GensenShinkokuFukaKbn"))

      ' Exactly one of the three marks shows for a code of "1", "2" or "3". Any other value,
      ' including empty, hides all three.
      Me.SetVisibleMeisaiKubunObject(report, xMeisaiCount, _
                               "1".Equals(xGensenShinkokuFukaKbn) _
                               , "2".Equals(xGensenShinkokuFukaKbn) _
                               , "3".Equals(xGensenShinkokuFukaKbn))

      ' 金額表示（外貨）
      For Each xColumnName As String In Me.m_MoneyForeignValueColumnNames
        ' Foreign-currency amounts of zero are left unwritten.
        Me.SetMeisaiMoneyForeignValue(report, xSourceRow, xColumnName, xMeisaiCount)
      Next

      ' 金額表示（円貨）
      For Each xColumnName As String In Me.m_MoneyYenValueColumnNames
        ' Yen amounts are written whatever their value.
        Me.SetMeisaiMoneyYenValue(report, xSourceRow, xColumnName, xMeisaiCount)
      Next

      ' 税率表示
      For Each xColumnName As String In Me.m_rateValueColumnNames
        Me.SetMeisaiRateValue(report, xSourceRow, xColumnName, xMeisaiCount)
      Next

      xMeisaiCount = xMeisaiCount + 1
    Next

    '余ったオブジェクトは消去
    For idx As Integer = xMeisaiCount To maxOutputCount
      Me.SetVisibleMeisaiKubunObject(report, idx, False, False, False)
    Next

  End Sub

#Region " ボディ部の処理を実装する小処理 "
#End Region

#End Region

#Region " フッタ部の処理を実装するメソッド "
  Private Sub EditFooter(ByVal report As EngineBase, ByVal info As OutputInfoItem)
    ' The footer reads the first row of the header table, which must hold at least one row.
    Dim xSourceRow As DataRow = info.Data.Tables("M_HtsB06x04").Rows(0)

    ' 合計（納付分）
    Me.SetMoneyValueYen(report, xSourceRow, "NofuKojoForeignHojinZeigaku")

    ' 合計（みなし分）
    Me.SetMoneyValueYen(report, xSourceRow, "MinashiKojoForeignHojinZeigaku")

    ' 合計減額（納付分）
    Me.SetMoneyValueYen(report, xSourceRow, "GengakuNofuKojoForeignHojinZeigaku")

    ' 合計減額（みなし分）
    Me.SetMoneyValueYen(report, xSourceRow, "GengakuMinashiKojoForeignHojinZeigaku")

  End Sub
#End Region

#Region " 電子申告を実装するメソッド "
  Private Sub EditDenshiShinkoku(ByVal report As EngineBase)

    ' When ReportCommonInfo.Instance.Etax is set, a fixed date text is written to the attachment
    ' date object.
    If ReportCommonInfo.Instance.Etax = True Then
      ' 電子添付用日付
      report.Text("DEN-TEKIYONENDO", "令七・四・一")

    End If
  End Sub
#End Region

#Region " 凡例縮小表示出力判定処理 "


  ''' <summary>
  ''' Yen columns are checked first. The result is True as soon as either group has a value out of
  ''' range.
  ''' </summary>
  Private Function IsShukushoLayer(ByVal dt As DataTable) As Boolean

    Dim xRetVal As Boolean = False

    ' Yen values above 999,999,999 or below -99,999,999 match. So 1,000,000,000 selects layer B,
    ' while 999,999,999 itself does not.
    xRetVal = Me.IsMatchShukushoCondition(dt, Me.m_MoneyYenValueColumnNames, 999999999D, -99999999D)
    If xRetVal = True Then
      Return True
    End If

    ' Foreign values allow two decimals; the accepted range is -9,999,999.99 to 99,999,999.99
    ' inclusive.
    xRetVal = Me.IsMatchShukushoCondition(dt, Me.m_MoneyForeignValueColumnNames, 99999999.99D, -9999999.99D)
    If xRetVal = True Then
      Return True
    End If

    ' Reached only when both checks returned False.
    Return xRetVal

  End Function


  ''' <summary>
  ''' Scans every row and every listed column, reading values through NullReplace.NDec. It stops at
  ''' the first value strictly outside the bounds; an empty table gives False.
  ''' </summary>
  Private Function IsMatchShukushoCondition(ByVal dt As DataTable, ByVal targetColumnNames() As String, ByVal upperValue As Decimal, ByVal lowerValue As Decimal) As Boolean


    Dim xRetVal As Boolean = False
    Dim xValue As Decimal = 0

    For xIndex As Integer = 0 To dt.Rows.Count - 1
      For Each xColumnName As String In targetColumnNames
        xValue = NullReplace.NDec(dt.Rows(xIndex).Item(xColumnName))

        If upperValue < xValue OrElse xValue < lowerValue Then
          xRetVal = True
          Exit For
        End If

      Next

      If xRetVal = True Then
        Exit For
      End If

    Next

    Return xRetVal

  End Function


#Region " 設定情報取得小処理 "


#End Region

#End Region

#Region " レポート出力情報設定処理 "

  ''' <summary>
  ''' レポートオブジェクトに値をセットします。
  ''' </summary>
  ''' <param name="report">レポート</param>
  ''' <param name="targetObjectName">設定対象オブジェクト名</param>
  ''' <param name="value">設定値</param>
  ''' <remarks>
  ''' 「オブジェクト名」、「オブジェクト名 + "-S"」にセットします。
  ''' </remarks>
  Private Sub SetReportObjectValue(ByVal report As EngineBase, _
                                   ByVal targetObjectName As String, _
                                   ByVal value As String _
                                   )

    report.Text(targetObjectName, value)
    report.Text(targetObjectName & "-S", value)

  End Sub

  ''' <summary>
  ''' レポートオブジェクトの可視属性を設定します。
  ''' </summary>
  ''' <param name="report">レポート</param>
  ''' <param name="targetObjectName">設定対象オブジェクト名</param>
  ''' <param name="isVisible">可視属性</param>
  ''' <remarks>
  ''' 「オブジェクト名」、「オブジェクト名 + "-S"」にセットします。
  ''' </remarks>
  Private Sub SetObjectVisible(ByVal report As EngineBase, _
                               ByVal targetObjectName As String, _
                               ByVal isVisible As Boolean _
                               )

    report.Visible(targetObjectName, isVisible)
    report.Visible(targetObjectName & "-S", isVisible)

  End Sub


#Region " ヘッダ部 "
  Private Sub SetMoneyValueYen(ByVal report As EngineBase, _
                               ByVal sourceRow As DataRow, _
                               ByVal sourceColumnName As String _
                              )

    ' Footer totals use the same yen format and 16-character width as the yen detail amounts.
    Me.SetReportObjectValue(report, sourceColumnName, HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow(sourceColumnName)), "##,###,###,###", 16, True))

  End Sub

#End Region

#Region " ボディ部 "
  Private Sub SetMeisaiObjectValue(ByVal report As EngineBase, _
                                   ByVal sourceRow As DataRow, _
                                   ByVal sourceColumnName As String, _
                                   ByVal objectIndex As Integer _
                                  )

    ' Object names take a two-digit slot suffix, for example CountryName(03). The text is read
    ' through NullReplace.NStr.
    Me.SetReportObjectValue(report, String.Format("{0}({1:00})", sourceColumnName, objectIndex), NullReplace.NStr(sourceRow.Item(sourceColumnName)))

  End Sub

  Private Sub SetMeisaiDateValue(ByVal report As EngineBase, _
                                ByVal sourceRow As DataRow, _
                                ByVal sourceColumnName As String, _
                                ByVal objectIndex As Integer _
                                )


    ' The raw column value is passed unconverted to CreateDateString.
    Me.SetReportObjectValue(report, String.Format("{0}({1:00})", sourceColumnName, objectIndex), HtsReportCommon.CreateDateString(sourceRow.Item(sourceColumnName), False, False))

  End Sub

  Private Sub SetMeisaiMoneyForeignValue(ByVal report As EngineBase, _
                                         ByVal sourceRow As DataRow, _
                                         ByVal sourceColumnName As String, _
                                         ByVal objectIndex As Integer _
                                        )

    Dim xValue As Decimal = NullReplace.NDec(sourceRow(sourceColumnName))
    Dim xTargetObjectName As String = String.Format("{0}({1:00})", sourceColumnName, objectIndex)

    ' A zero amount is treated as no amount, and the object is not written.
    If xValue <> Decimal.Zero Then

      Me.SetReportObjectValue(report, xTargetObjectName, HtsReportCommon.NRSetFormat(xValue, "##,###,###,##0.00", 19, True))

    End If

  End Sub

  Private Sub SetMeisaiMoneyYenValue(ByVal report As EngineBase, _
                                     ByVal sourceRow As DataRow, _
                                     ByVal sourceColumnName As String, _
                                     ByVal objectIndex As Integer _
                                    )


    Me.SetReportObjectValue(report, String.Format("{0}({1:00})", sourceColumnName, objectIndex), HtsReportCommon.NRSetFormat(NullReplace.NDec(sourceRow(sourceColumnName)), "##,###,###,###", 16, True))

  End Sub

  Private Sub SetMeisaiRateValue(ByVal report As EngineBase, _
                                        ByVal sourceRow As DataRow, _
                                        ByVal sourceColumnName As String, _
                                        ByVal objectIndex As Integer _
                                       )

    Dim xValue As Decimal = NullReplace.NDec(sourceRow(sourceColumnName))
    Dim xTargetObjectName As String = String.Format("{0}({1:00})", sourceColumnName, objectIndex)

    If xValue <> Decimal.Zero Then

      ' Rates use format ##0.00 at width 6 and are printed only when non-zero.
      Me.SetReportObjectValue(report, xTargetObjectName, HtsReportCommon.NRSetFormat(xValue, "##0.00", 6, False))

    End If

  End Sub


  Private Sub SetVisibleMeisaiKubunObject(ByVal report As EngineBase, _
                                          ByVal objectIndex As Integer, _
                                          ByVal isGensenVisible As Boolean, _
                                          ByVal isShinkokuVisible As Boolean, _
                                          ByVal isFukaVisible As Boolean _
                                         )

    ' Object names end in -Gen, -Shin and -Fu plus the two-digit slot number. Each is set through
    ' SetObjectVisible, so the -S twins follow.
    Me.SetObjectVisible(report, String.Format("GensenShinkokuFukaKbn-Gen({0:00})", objectIndex), isGensenVisible)
    Me.SetObjectVisible(report, String.Format("GensenShinkokuFukaKbn-Shin({0:00})", objectIndex), isShinkokuVisible)
    Me.SetObjectVisible(report, String.Format("GensenShinkokuFukaKbn-Fu({0:00})", objectIndex), isFukaVisible)
  End Sub

#End Region

#End Region

End Class
End Namespace
