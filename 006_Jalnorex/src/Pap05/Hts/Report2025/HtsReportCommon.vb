' Shared helpers for the 2025 HTS report classes. They turn dates into Japanese-era text, pad
' numbers and phone numbers into fixed-width strings, and write values or visibility onto named
' objects of an EngineBase report. Most setters take a DataRow and a column name and write to the
' report object with that same name. Electronic-filing setters write to the column name prefixed
' with "DEN-". Every date path goes through DateUtil.ToJapaneseEra. The ELTAX lookups filter two
' master tables through DataTable.Select, escaping quotes on the way in, and return at most one
' destination row.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports System.Text

Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' Every member is Shared or Const, so the class keeps no state between calls. The constant
    ''' DEN_TEKIYONENDO is the fixed text that SetEtaxTekiyoNendo writes.
    ''' </summary>
    <ClassVersion("11.4.2")> _
    Public Class HtsReportCommon

        '
        ' 令七・四・一
        '
        Friend Const DEN_TEKIYONENDO As String = "令七・四・一"

        ''' <summary>
        ''' Null値を置換し書式文字列にする
        ''' </summary>
        ''' <param name="value">値</param>
        ''' <param name="formatstring">書式</param>
        ''' <param name="length">戻り値全体の長さ(バイト数)</param>
        ''' <returns>文字列</returns>
        ''' <remarks></remarks>
        Friend Shared Function NRSetFormat(ByVal value As Object, ByVal formatstring As String, ByVal length As Integer, Optional ByVal minusReplacement As Boolean = False) As String
            ' DBNull becomes an empty string. Any other value goes through CDec, so it must be
            ' convertible to Decimal. Width, format and minus handling are left to
            ' Strings.RSetFormat.
            If value Is DBNull.Value Then
                Return ""
            Else
                Return Framework.Library.Strings.RSetFormat(CDec(value), formatstring, length, minusReplacement)
            End If
        End Function

        ''' <summary>
        ''' 和暦日付の作成
        ''' </summary>
        ''' <param name="dt">変換日付</param>
        ''' <param name="isNotEmpty">空欄でなく「平成  .  」を返す場合はTrue</param>
        ''' <param name="YmOnly">年月日でなく年月（出力指定）の場合はTrue</param>
        ''' <remarks></remarks>
        Friend Shared Function CreateDateString(ByVal dt As Object, Optional ByVal isNotEmpty As Boolean = False, _
            Optional ByVal YmOnly As Boolean = False) As String

            ' Builds "E YY.MM.DD", or "E YY.MM" when YmOnly is set. E is the first character of
            ' the era name, and each number is right-aligned in two characters.
            Dim cs As New Framework.Library.DateUtil

            Dim jpEra As New Framework.Library.JapaneseEra

            If dt Is DBNull.Value Then
                If isNotEmpty = False Then
                    Return String.Empty
                Else
                    ' The placeholder takes its era from today's date because no stored date
                    ' exists. It always has the day slots, even when YmOnly is True.
                    jpEra = cs.ToJapaneseEra(Now)

                    Return String.Format("{0}  .  .", jpEra.Era.Substring(0, 1))
                End If
            End If

            ' CDate throws when dt is neither DBNull nor convertible to a date.
            jpEra = cs.ToJapaneseEra(CDate(dt))

            Dim ret As String
            ' The first year of an era is written as "元" instead of a number, so that output has
            ' no year padding.
            If jpEra.Year = 1 Then
                If YmOnly = False Then
                    ret = jpEra.Era.Substring(0, 1) & "元." & RSet(jpEra.Month.ToString("##"), 2) & "." & RSet(jpEra.Day.ToString("##"), 2)
                Else
                    ret = jpEra.Era.Substring(0, 1) & "元." & RSet(jpEra.Month.ToString("##"), 2)
                End If
            Else
                If YmOnly = False Then
                    ' For era year 7, month 4 and day 1, the "##" format gives "7", "4" and "1",
                    ' and RSet pads each to two characters: E + " 7. 4. 1".
                    ret = jpEra.Era.Substring(0, 1) & RSet(jpEra.Year.ToString("##"), 2) & "." & RSet(jpEra.Month.ToString("##"), 2) & "." & RSet(jpEra.Day.ToString("##"), 2)
                Else
                    ret = jpEra.Era.Substring(0, 1) & RSet(jpEra.Year.ToString("##"), 2) & "." & RSet(jpEra.Month.ToString("##"), 2)
                End If
            End If

            Return ret
        End Function

        ''' <summary>
        ''' 年号・年・月・日のみの日付文字列
        ''' </summary>
        ''' <param name="dt"></param>
        ''' <param name="gymd"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Friend Shared Function CreateDateStringYmd(ByVal dt As Object, ByVal gymd As String) As String
            ' DBNull yields an empty string for every gymd code, so callers can blank a field
            ' without checking first.
            If dt Is DBNull.Value Then
                Return String.Empty
            End If

            Dim ymd As New DateUtil
            Dim jpEra As New JapaneseEra

            jpEra = ymd.ToJapaneseEra(CDate(dt))

            Dim ret As String

            ' "g" is the full era name, "y", "m" and "d" are single two-character parts, "gy" is
            ' the first era character plus the year, and "ggy" is the full era name plus the year.
            ' Any other code returns an empty string.
            Select Case gymd
                Case "g"
                    ret = jpEra.Era
                Case "y"
                    ' Year 1 gives "元" here as well. CreateDateStringYmdWakuAri relies on this
                    ' case to know when to swap in a number.
                    If jpEra.Year = 1 Then
                        ret = "元"
                    Else
                        ret = RSet(jpEra.Year.ToString("##"), 2)
                    End If
                Case "m"
                    ret = RSet(jpEra.Month.ToString("##"), 2)
                Case "d"
                    ret = RSet(jpEra.Day.ToString("##"), 2)
                Case "gy"
                    If jpEra.Year = 1 Then
                        ret = jpEra.Era.Substring(0, 1) & "元"
                    Else
                        ret = jpEra.Era.Substring(0, 1) & RSet(jpEra.Year.ToString("##"), 2)
                    End If
                Case "ggy"
                    If jpEra.Year = 1 Then
                        ret = jpEra.Era & "元"
                    Else
                        ret = jpEra.Era & RSet(jpEra.Year.ToString("##"), 2)
                    End If
                Case Else
                    Return String.Empty
            End Select

            Return ret
        End Function

        ''' <summary>
        ''' 年号・年・月・日のみの日付文字列（枠有り）
        ''' </summary>
        ''' <param name="dt"></param>
        ''' <param name="gymd"></param>
        ''' <returns></returns>
        Friend Shared Function CreateDateStringYmdWakuAri(ByVal dt As Object, ByVal gymd As String) As String
            ' Null input and unknown codes both come back empty from CreateDateStringYmd and are
            ' passed through unchanged.
            Dim ret As String = CreateDateStringYmd(dt, gymd)

            If String.IsNullOrEmpty(ret) Then
                Return ret
            End If

            ' For a boxed layout the year part must be a digit. The "y" result is rebuilt
            ' numerically, so year 1 becomes " 1" instead of "元". All other codes keep the
            ' CreateDateStringYmd output.
            If "y".Equals(gymd) Then
                Dim ymd As New DateUtil
                Dim jpEra As JapaneseEra = ymd.ToJapaneseEra(CDate(dt))
                ret = RSet(jpEra.Year.ToString("##"), 2)
            End If
            Return ret
        End Function

        ''' <summary>
        ''' 和暦の年号取得
        ''' </summary>
        ''' <param name="dt">西暦年月日</param>
        ''' <returns>和暦の年号</returns>
        ''' <remarks></remarks>
        Public Shared Function GetEra(ByVal dt As Object, ByVal userContext As UserContextData) As String

            Dim era As String = String.Empty

            ' A DBNull, Nothing or any non-Date value (including a date string) falls back to the
            ' era of the client's business-year start, not today's era.
            If dt Is DBNull.Value OrElse Not TypeOf dt Is Date Then
                era = HtsReportCommon.GetDefaultEra(userContext)
                Return era
            End If

            Dim cs As New Framework.Library.DateUtil

            Dim jpEra As New Framework.Library.JapaneseEra

            jpEra = cs.ToJapaneseEra(CDate(dt))

            era = jpEra.Era

            Return era
        End Function

        ''' <summary>
        '''  和暦年号数値を和暦年号文字列に変換する
        ''' </summary>
        ''' <param name="eraNumber"></param>
        ''' <returns>和暦年号文字列</returns>
        ''' <remarks></remarks>
        Public Shared Function ConvertEraNumbertToEra(ByVal eraNumber As Integer) As String

            Dim ret As String = String.Empty

            Dim dtUtil As New Framework.Library.DateUtil

            ' The scan stops at the first entry whose EraNumber matches. An unknown number returns
            ' an empty string.
            For i As Integer = 0 To dtUtil.JapaneseEraInfoCollectionCount - 1
                If dtUtil.JapaneseEraInfoCollectionInfo(i).EraNumber = eraNumber Then
                    ret = dtUtil.JapaneseEraInfoCollectionInfo(i).Name
                    Exit For
                End If
            Next

            Return ret
        End Function


        ''' <summary>
        ''' 和暦年月日を西暦日付に変換する
        ''' </summary>
        ''' <param name="eraNumber"></param>
        ''' <returns>西暦日付</returns>
        ''' <remarks></remarks>
        Public Shared Function ConvertToChristianEra(ByVal eraNumber As Integer, _
                                                     ByVal yearValue As Integer, _
                                                     ByVal monthValue As Integer, _
                                                     ByVal dateValue As Integer) As DateTime
            Dim util As New Framework.Library.DateUtil

            ' The conversion, including how it handles invalid era and date combinations, is
            ' entirely up to DateUtil.ToChristianEra.
            Return util.ToChristianEra(eraNumber, yearValue, monthValue, dateValue)
        End Function


        ''' <summary>
        ''' 対象事業年度から該当する年号を取得する
        ''' </summary>
        ''' <param name="userContext">ユーザー情報</param>
        ''' <returns>対象事業年度に該当する和暦年号</returns>
        Public Shared Function GetDefaultEra(ByVal userContext As Framework.Data.UserContextData) As String
            Dim dtUtil As New Framework.Library.DateUtil
            ' Uses Komonsaki.FromJigyoNendo, so userContext and its Komonsaki must be set.
            Return dtUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo).Era
        End Function


        ''' <summary>
        ''' 当日を基準とした年号を取得する
        ''' </summary>
        ''' <returns>当日に該当する和暦年号</returns>
        Public Shared Function GetDefaultTeishutsuEra() As String
            Dim dtUtil As New Framework.Library.DateUtil
            ' Uses the current system date, unlike GetDefaultEra, which uses the business-year
            ' start.
            Return dtUtil.ToJapaneseEra(Date.Now).Era
        End Function

        ''' <summary>
        ''' 電話番号のフォーマット変換
        ''' </summary>
        ''' <param name="tel"></param>
        ''' <returns></returns>
        Friend Shared Function FormatTel(ByVal tel As String) As String
            Dim telNumbers As String()
            Dim delimeter As String = "-"
            ' Splits on "-". Input without exactly three parts is returned with every hyphen
            ' removed and is not padded.
            telNumbers = tel.Split(delimeter.ToCharArray)

            If telNumbers.Length <> 3 Then
                Return tel.Replace("-", "")
            End If

            Dim retTel As String

            ' The first part is left-aligned in a 5-character field. Each shorter length adds
            ' spaces so the later parts start at a fixed column.
            If telNumbers(0).Length = 5 Then

                retTel &= telNumbers(0)

            ElseIf telNumbers(0).Length = 4 Then

                retTel &= telNumbers(0)
                retTel &= Space(1)

            ElseIf telNumbers(0).Length = 3 Then

                retTel &= telNumbers(0)
                retTel &= Space(2)

            ElseIf telNumbers(0).Length = 2 Then

                retTel &= telNumbers(0)
                retTel &= Space(3)

            ElseIf telNumbers(0).Length = 1 Then

                retTel &= telNumbers(0)
                retTel &= Space(4)

            ElseIf telNumbers(0).Length = 0 Then

                retTel &= Space(5)

            End If

            ' The second part is padded to 4 characters in the same way.
            If telNumbers(1).Length = 4 Then

                retTel &= telNumbers(1)

            ElseIf telNumbers(1).Length = 3 Then

                retTel &= telNumbers(1)
                retTel &= Space(1)

            ElseIf telNumbers(1).Length = 2 Then

                retTel &= telNumbers(1)
                retTel &= Space(2)

            ElseIf telNumbers(1).Length = 1 Then

                retTel &= telNumbers(1)
                retTel &= Space(3)

            ElseIf telNumbers(1).Length = 0 Then

                retTel &= Space(4)

            End If

            ' The third part is also padded to 4 characters, so a full result is 13 characters.
            ' For example, "03-1234-5678" becomes "03" + 3 spaces + "1234" + "5678".
            If telNumbers(2).Length = 4 Then

                retTel &= telNumbers(2)

            ElseIf telNumbers(2).Length = 3 Then

                retTel &= telNumbers(2)
                retTel &= Space(1)

            ElseIf telNumbers(2).Length = 2 Then
                retTel &= telNumbers(2)
                retTel &= Space(2)
            ElseIf telNumbers(2).Length = 1 Then
                retTel &= telNumbers(2)
                retTel &= Space(3)
            ElseIf telNumbers(2).Length = 0 Then
                retTel &= Space(4)
            End If

            Return retTel
        End Function

        ''' <summary>
        ''' 課税逓減控除額計算on/offを判定する
        ''' </summary>
        ''' <param name="shinkokushoData"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Friend Shared Function GetChiikiSaiseiShikobi(ByVal shinkokushoData As HtsShinkokushoInputData) As Object

            ' The filter is hard-coded (KomokuGuideNumber 2, guide 1) on the typed guide table.
            ' The caller only supplies the input data set.
            Dim selectRows As HtsKomokuGuideData.M_HtsKomokuGuideRow() = _
                CType( _
                    CType(shinkokushoData.HtsKomokuGuide.M_HtsKomokuGuide, DataTable).Select("KomokuGuideNumber = 2 AND GuideNumber = 1"), _
                    HtsKomokuGuideData.M_HtsKomokuGuideRow() _
                )

            ' Only the first matching row is read. With no match the caller gets DBNull, which
            ' NRSetFormat and similar helpers treat as blank.
            If 0 < selectRows.Length Then
                Return selectRows(0).NGuideItem
            End If

            Return DBNull.Value

        End Function

        ''' <summary>
        ''' 地域再生・課税逓減専用の
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="komokuGuideNumber"></param>
        ''' <param name="guideNumber"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Friend Shared Function GetChiikiSaiseiShikobi(ByVal ds As DataSet, ByVal komokuGuideNumber As Integer, ByVal guideNumber As Integer) As Object

            ' This overload takes both numbers as parameters and reads the table by name from an
            ' untyped DataSet. It returns the "GuideItem" column instead of the typed NGuideItem
            ' property.
            Dim filter As String = String.Format("KomokuGuideNumber = {0} AND GuideNumber = {1}", komokuGuideNumber, guideNumber)

            Dim selectRows As DataRow() = ds.Tables("M_HtsKomokuGuide").Select(filter)

            If 0 < selectRows.Length Then
                ' Returns the raw cell value, which can itself be DBNull.
                Return selectRows(0)("GuideItem")
            End If

            Return DBNull.Value

        End Function


#Region "帳票コントロール-項目表示/非表示"

        ''' <summary>
        ''' オブジェクトを非表示
        ''' </summary>
        ''' <param name="report">対象帳票</param>
        ''' <param name="objectNames">オブジェクト名一覧</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetObjectVisible(ByVal report As EngineBase, ByVal objectNames As String())

            ' Hides each named object one at a time. The effect is the same as HideObject.
            For Each item As String In objectNames
                report.Visible(item, False)
            Next

        End Sub

        ''' <summary>
        ''' オブジェクトを表示
        ''' </summary>
        ''' <param name="report">対象帳票</param>
        ''' <param name="objectNames">オブジェクト名一覧</param>
        ''' <remarks></remarks>
        Public Shared Sub ShowObject(ByVal report As EngineBase, ByVal objectNames As String())

            ' ShowObject and HideObject both go through SetObjectVisible, which is the only place
            ' that changes visibility for a whole list.
            SetObjectVisible(report, objectNames, True)

        End Sub

        ''' <summary>
        ''' オブジェクトを非表示
        ''' </summary>
        ''' <param name="report">対象帳票</param>
        ''' <param name="objectNames">オブジェクト名一覧</param>
        ''' <remarks></remarks>
        Public Shared Sub HideObject(ByVal report As EngineBase, ByVal objectNames As String())

            SetObjectVisible(report, objectNames, False)

        End Sub

        ''' <summary>
        ''' 帳票上のオブジェクト表示/非表示設定
        ''' </summary>
        ''' <param name="report">対象帳票</param>
        ''' <param name="objectNames">オブジェクト名一覧</param>
        ''' <param name="visible">表示・非表示</param>
        ''' <remarks></remarks>
        Private Shared Sub SetObjectVisible(ByVal report As EngineBase, ByVal objectNames As String(), ByVal visible As Boolean)

            ' Object names are used as given. Whatever EngineBase.Visible does with an unknown
            ' name applies to each entry.
            For Each item As String In objectNames
                report.Visible(item, visible)
            Next

        End Sub

        ''' <summary>
        ''' テキストオブジェクトに値をセット
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetTextValue(ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String)
            ' Relies on the report object having the same name as the source column. The raw cell
            ' value, including DBNull, is passed to the engine unformatted.
            report.Text(sourceColumnName, sourceRow(sourceColumnName))
        End Sub


        ''' <summary>
        ''' テキストオブジェクト(日付)に値をセット
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetDateValue(ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String)
            ' Uses the full "E YY.MM.DD" form. A DBNull cell is written as an empty string.
            report.Text(sourceColumnName, CreateDateString(sourceRow(sourceColumnName)))
        End Sub
        ''' <summary>
        ''' テキストオブジェクト(日付)に値をセット
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetDateValueYm(ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String)
            ' Same as SetDateValue, but passes YmOnly = True, so only era, year and month are
            ' written.
            report.Text(sourceColumnName, CreateDateString(sourceRow(sourceColumnName), False, True))
        End Sub

        ''' <summary>
        ''' テキストオブジェクト（地方税関連書類の日付表記）に値をセット
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetChihoZeiDateValue(ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String)
            Dim dateStr As String = String.Empty

            ' A DBNull cell still results in a write of an empty string, which clears the object,
            ' unlike SetNumericValue.
            If sourceRow(sourceColumnName) IsNot DBNull.Value Then
                Dim date_util As New DateUtil()
                Dim jp_era As JapaneseEra = date_util.ToJapaneseEra(CDate(sourceRow(sourceColumnName)))
                ' String.Format "{0, 2}" right-aligns the year in two characters, matching RSet in
                ' CreateDateString. Year 1 stays "元".
                Dim year As String = If(jp_era.Year = 1, "元", String.Format("{0, 2}", jp_era.Year))

                ' Local-tax forms use a half-width middle dot as separator. For era year 7, month
                ' 4 and day 1 the text is E + " 7･ 4･ 1".
                dateStr = String.Format("{0}{1}･{2, 2}･{3, 2}", jp_era.Era.Substring(0, 1), year, jp_era.Month, jp_era.Day)
            End If

            report.Text(sourceColumnName, dateStr)
        End Sub


        ''' <summary>
        ''' テキストオブジェクト（数値)に値をセット
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <param name="formatString"></param>
        ''' <param name="showLength"></param>
        ''' <remarks></remarks>
        Private Shared Sub SetNumericValue(ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String, _
                                    ByVal formatString As String, ByVal showLength As Integer, _
                                    ByVal replaceMinus As Boolean)
            ' A null cell skips the write entirely, so the object keeps whatever text the report
            ' template already had.
            If sourceRow.IsNull(sourceColumnName) = False Then
                report.Text(sourceColumnName, _
                            NRSetFormat(NullReplace.NDec(sourceRow(sourceColumnName)), _
                                        formatString, _
                                        showLength, _
                                        replaceMinus))
            End If
        End Sub

        ''' <summary>
        ''' テキストオブジェクトに数値をセット
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <param name="formatString"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetNumericValue(ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String, _
                                    ByVal formatString As String, Optional ByVal replaceMinus As Boolean = True)
            ' The display width is the format length plus one character, plus another when minus
            ' replacement is on. For "#,##0" (5 characters) that is 7, or 6 without replacement.
            Dim showLength As Integer = formatString.Length + If(replaceMinus, 2, 1)

            SetNumericValue(report, sourceRow, sourceColumnName, formatString, showLength, replaceMinus)
        End Sub

        ''' <summary>
        ''' テキストオブジェクトに金額をセット(円単位１３桁)
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetMoneyValueYenDigits13(ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String, _
                                            Optional ByVal showZero As Boolean = True, Optional ByVal replaceMinus As Boolean = True)
            ' Both formats are 17 characters, giving a width of 19 with minus replacement or 18
            ' without. showZero decides whether the last digit uses a "0" placeholder.
            Dim formatString As String = If(showZero, "#,###,###,###,##0", "#,###,###,###,###")
            Dim showLength As Integer = formatString.Length + If(replaceMinus, 2, 1)

            SetNumericValue(report, sourceRow, sourceColumnName, formatString, showLength, replaceMinus)
        End Sub

        ''' <summary>
        ''' テキストオブジェクトに顧問先情報をセット
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetKomonsakiInfo(ByVal report As EngineBase, ByVal userContext As UserContextData)
            ' Writes both business-year dates in the full "E YY.MM.DD" form plus the client name.
            ' These object names are fixed, not taken from a column.
            report.Text("FromJigyoNendo", CreateDateString(userContext.Komonsaki.FromJigyoNendo))
            report.Text("ToJigyoNendo", CreateDateString(userContext.Komonsaki.ToJigyoNendo))
            report.Text("KomonsakiName", userContext.Komonsaki.Name)
        End Sub

        ''' <summary>
        ''' テキストオブジェクトに地方税関連帳票用の顧問先情報をセット
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetChihoZeiKomonsakiInfo(ByVal report As EngineBase, ByVal userContext As UserContextData)
            Dim fromToJigyoNendo As New Dictionary(Of String, JapaneseEra)
            ' Each business-year boundary is converted once and kept under the report-object name
            ' prefix that it fills.
            fromToJigyoNendo.Add("FromJigyoNendo", New DateUtil().ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo))
            fromToJigyoNendo.Add("ToJigyoNendo", New DateUtil().ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo))

            For Each key As String In fromToJigyoNendo.Keys
                Dim jpEra As JapaneseEra = fromToJigyoNendo(key)
                ' The "-Y" object gets the full era name plus a two-character year ("元" for year
                ' 1). "-M" and "-D" get two-character right-aligned numbers.
                report.Text(key & "-Y", String.Format("{0}{1}", jpEra.Era, If(jpEra.Year = 1, "元", String.Format("{0, 2}", jpEra.Year))))
                report.Text(key & "-M", String.Format("{0, 2}", jpEra.Month))
                report.Text(key & "-D", String.Format("{0, 2}", jpEra.Day))
            Next
            fromToJigyoNendo = Nothing

            ' The electronic-data fields take the Gregorian dates as eight-digit yyyyMMdd text,
            ' independent of the era display.
            report.Text("DEN-DEN-SEIREKI-ZGYMD", userContext.Komonsaki.FromJigyoNendo.ToString("yyyyMMdd"))
            report.Text("DEN-DEN-SEIREKI-IGYMD", userContext.Komonsaki.ToJigyoNendo.ToString("yyyyMMdd"))

            report.Text("KomonsakiName", userContext.Komonsaki.Name)
        End Sub


#End Region


#Region "電子データ専用"

        ''' <summary>
        ''' 抹消線・取消線の描画オブジェクト制御
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="komokuBango"></param>
        ''' <param name="kubunObjectNameList"></param>
        Public Shared Sub SetStrikethroughObject( _
                  ByVal report As EngineBase _
                , ByVal sourceRow As DataRow _
                , ByVal komokuBango As String _
                , ByVal kubunObjectNameList As Dictionary(Of String, String()) _
            )

            '制御データの設定
            Dim kubunKey As String = komokuBango & "_Kbn"
            ' The classification is read from the column komokuBango + "_Kbn". A DBNull
            ' classification is normalized by NStr, and that value must match a dictionary key to
            ' count as printable.
            Dim kbn As String = NullReplace.NStr(sourceRow(kubunKey))

            '区分によって表示/非表示を制御
            '非印刷対象の場合
            If Not kubunObjectNameList.Keys.Contains(kbn) Then
                Dim ObjectNames As New List(Of String)
                For Each shousai As String() In kubunObjectNameList.Values
                    ObjectNames.AddRange(shousai)
                Next
                ' No key matched, so every object from every list is hidden, and no strike line of
                ' any kind is drawn.
                HideObject(report, ObjectNames.ToArray)
                ObjectNames = Nothing

            Else
                '印刷対象の場合
                For Each key As String In kubunObjectNameList.Keys
                    ' The objects under the matching key are hidden and all others are shown. For
                    ' lists {"1": {A}, "2": {B}} and kbn "1", A is hidden and B is shown. After
                    ' the loop the raw classification is copied to "DEN-" + komokuBango + "_Kbn".
                    Dim visibleFlag = If(kbn.Equals(key) = False, True, False)
                    SetObjectVisible(report, kubunObjectNameList(key), visibleFlag)
                Next

            End If

            'e-tax専用データ設定
            SetEtaxData(report _
                        , sourceRow _
                        , kubunKey _
                        )

        End Sub

        ''' <summary>
        ''' e-Tax専用データの設定
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        Public Shared Sub SetEtaxData( _
                  ByVal report As EngineBase _
                , ByVal sourceRow As DataRow _
                , ByVal sourceColumnName As String _
            )
            ' Copies the raw cell to the object named "DEN-" + column, with no date or number
            ' formatting.
            report.Text( _
                      "DEN-" & sourceColumnName _
                    , sourceRow(sourceColumnName) _
                )
        End Sub

        ''' <summary>
        ''' eltax専用データの設定
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetEltaxData( _
            ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String)
            ' Behaves the same as SetEtaxData. It is kept separate for the local-tax electronic
            ' forms.
            report.Text( _
                      "DEN-" & sourceColumnName _
                    , sourceRow(sourceColumnName) _
                )
        End Sub

        ''' <summary>
        ''' eltax専用データの設定
        ''' </summary>
        ''' <param name="report"></param>
        ''' <param name="sourceRow"></param>
        ''' <param name="sourceColumnName"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetEltaxDataDateValue( _
            ByVal report As EngineBase, ByVal sourceRow As DataRow, sourceColumnName As String)
            ' A missing or null date leaves the DEN- object untouched. Otherwise CDate must accept
            ' the cell, and the date is written as eight-digit yyyyMMdd.
            If sourceRow(sourceColumnName) Is Nothing OrElse sourceRow(sourceColumnName) Is DBNull.Value Then
                Exit Sub
            End If

            report.Text( _
                      "DEN-" & sourceColumnName _
                    , CDate(sourceRow(sourceColumnName)).ToString("yyyyMMdd") _
                )
        End Sub

        ''' <summary>
        ''' 適用年度
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetEtaxTekiyoNendo( _
            ByVal report As EngineBase)
            ' Always writes the class constant DEN_TEKIYONENDO, whatever the data rows contain.
            report.Text( _
                      "DEN-TEKIYONENDO" _
                    , DEN_TEKIYONENDO _
                )
        End Sub

        ''' <summary>
        ''' ELTAX仕様：都道府県コード
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetEltaxDataTodofukenCode( _
            ByVal report As EngineBase, ByVal sourceRow As DataRow)

            report.Text( _
                      "DEN-ZEI-TODOFUKEN-CD" _
                    , sourceRow("TodofukenCode") _
                )
        End Sub

        ''' <summary>
        ''' ELTAX仕様：都道府県名
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetEltaxDataTodofukenName( _
            ByVal report As EngineBase, ByVal sourceRow As DataRow)

            report.Text( _
                      "DEN-ZEI-TODOFUKEN-NM" _
                    , sourceRow("TodofukenName") _
                )
        End Sub

        ''' <summary>
        ''' ELTAX仕様：市区町村コード
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetEltaxDataShikuchosonCode( _
            ByVal report As EngineBase, ByVal sourceRow As DataRow)

            ' Copies the "ShikuchosonCode" column into the fixed object "DEN-ZEI-SHICHOSON-CD",
            ' even though the column and object names are spelled differently.
            report.Text( _
                      "DEN-ZEI-SHICHOSON-CD" _
                    , sourceRow("ShikuchosonCode") _
            )
        End Sub

        ''' <summary>
        ''' ELTAX仕様：市町村名
        ''' </summary>
        ''' <param name="report"></param>
        ''' <remarks></remarks>
        Public Shared Sub SetEltaxDataShichosonName( _
            ByVal report As EngineBase, ByVal sourceRow As DataRow)

            ' Reads the fixed column "ShichosonName" into its fixed DEN- object.
            report.Text( _
                      "DEN-ZEI-SHICHOSON-NM" _
                    , sourceRow("ShichosonName") _
                )
        End Sub

        ''' <summary>
        ''' Maps the report copy type to the purpose label printed on local-tax forms. A type not
        ''' listed leaves the label empty, and that empty text is still written.
        ''' </summary>
        Public Shared Sub SetChihoZeiTeishutsuKubun( _
                  ByVal report As EngineBase _
                , ByVal shurui As ReportSyurui)
            Dim insatsuYoto As String = String.Empty

            Select Case shurui
                Case ReportSyurui.teishutsuyou
                    insatsuYoto = "提出用"
                Case ReportSyurui.teishutsuyouutsushi
                    insatsuYoto = "提出用写"
                Case ReportSyurui.Jimushohikae
                    insatsuYoto = "事務所控用"
                Case ReportSyurui.Hikae
                    insatsuYoto = "控用"
            End Select
            report.Text("InsatsuYoto", insatsuYoto)
        End Sub


        ''' <summary>
        ''' 提出先情報１次元データ取得
        ''' </summary>
        ''' <param name="seimokuData">設定項目599　提出先個人事業税</param>
        ''' <param name="kanriData">設定項目599　提出先個人事業税</param>
        ''' <param name="zeimokuKbn">税目区分</param>
        ''' <param name="todofukenCode">都道府県コード</param>
        ''' <returns>提出先情報１次元データ</returns>
        Public Shared Function GetOneEltaxTeishutsusaki( _
            ByVal seimokuData As DssELtaxNozeishaZeimokuInfoData, _
            ByVal kanriData As DssELtaxZeimuJimushoData, _
            ByVal zeimokuKbn As String, _
            ByVal todofukenCode As String _
            ) As DataSet

            ' The result always has one table with columns NarrowCode, NarrowName, Code and Name.
            ' Callers get that shape even when nothing matches.
            Dim retDs As New DataSet

            retDs.Tables.Add(New DataTable)
            retDs.Tables(0).Columns.Add("NarrowCode")
            retDs.Tables(0).Columns.Add("NarrowName")
            retDs.Tables(0).Columns.Add("Code")
            retDs.Tables(0).Columns.Add("Name")

            '都道府県コードが空の場合は抽出対象外なので何もしない
            If Not todofukenCode = "" Then
                ' A VB comparison treats Nothing as equal to "", so a Nothing prefecture code also
                ' skips the search. Otherwise the code selects rows of the tax kind whose
                ' local-government code starts with the prefecture code.
                Dim whereText As String = String.Format("ZeimokuKbn='{0}' AND ChihoKokyoCode LIKE '{1}%'", _
                                                    EscapeFilterValue(zeimokuKbn), _
                                                    EscapeFilterValue(todofukenCode))

                ' Rows are sorted by local-government code, then tax-office code, so the scan
                ' order is deterministic.
                Dim rows As System.Data.DataRow() = CType(seimokuData.M_DssELtaxNozeishaZeimokuInfo, DataTable).Select(whereText, "ChihoKokyoCode ,ZeimuJimushoCode")

                For i As Integer = 0 To rows.Length - 1
                    Dim rowData As DataRow = rows(i)
                    ' Each candidate is kept only if the office master gives it a non-empty
                    ' handling-office name.
                    Dim eltaxCode As String = GetEltaxTeishutsusakiName(kanriData, zeimokuKbn, NullReplace.NStr(rowData("ChihoKokyoCode")), NullReplace.NStr(rowData("ZeimuJimushoCode")))

                    '提出先情報が存在しない場合はデータを編集する必要なし
                    If Not eltaxCode = "" Then
                        '一件を超える場合、エラーなのでデータをクリアする
                        If retDs.Tables(0).Rows.Count >= 1 Then
                            ' A second named candidate means the destination is ambiguous. The
                            ' table is cleared and returned empty, so callers see either zero or
                            ' exactly one row.
                            retDs.Clear()
                            Return retDs
                        End If

                        ' Fills the single row. NarrowCode holds the tax-office code, Code the
                        ' local-government code, Name the looked-up office name, and NarrowName is
                        ' left blank.
                        retDs.Tables(0).Rows.Add(retDs.Tables(0).NewRow)
                        retDs.Tables(0).Rows(0)("NarrowName") = ""
                        retDs.Tables(0).Rows(0)("Code") = NullReplace.NStr(rowData("ChihoKokyoCode"))
                        retDs.Tables(0).Rows(0)("Name") = eltaxCode
                        retDs.Tables(0).Rows(0)("NarrowCode") = NullReplace.NStr(rowData("ZeimuJimushoCode"))
                    End If
                    rowData = Nothing
                Next

            End If

            Return retDs
        End Function

        ''' <summary>
        ''' 設定項目599　提出先（個人事業税）から該当個所名を取得する
        ''' </summary>
        ''' <param name="kanriData">設定項目599　提出先個人事業税</param>
        ''' <param name="zeimokuKbn">税目区分</param>
        ''' <param name="chihoKokyoCode">地方公共団体コード</param>
        ''' <param name="zeimujimushocode">税務事務所コード</param>
        ''' <returns>提出先名称</returns>
        Private Shared Function GetEltaxTeishutsusakiName( _
            ByVal kanriData As DssELtaxZeimuJimushoData, _
            ByVal zeimokuKbn As String, _
            ByVal chihoKokyoCode As String, _
            ByVal zeimujimushocode As String) As String

            'WHERE文の作成
            Dim whereText As New StringBuilder
            ' All three keys must match exactly, unlike the prefix match used in
            ' GetOneEltaxTeishutsusaki. Each value is quote-escaped before it goes inside the
            ' quoted literal.
            whereText.Append(String.Format("ZeimokuKbn = '{0}'", EscapeFilterValue(zeimokuKbn)))
            whereText.Append(" AND ")
            whereText.Append(String.Format("ChihoKokyoCode = '{0}'", EscapeFilterValue(chihoKokyoCode)))
            whereText.Append(" AND ")
            whereText.Append(String.Format("ZeimuJimushoCode = '{0}'", EscapeFilterValue(zeimujimushocode)))

            ' Only the first matching row is used. No match, or a DBNull name, gives an empty
            ' string, which the caller treats as no destination.
            Dim seimokuDataRow As System.Data.DataRow() = CType(kanriData.M_DssELtaxZeimuJimusho, DataTable).Select(whereText.ToString)

            Dim toriatsukaiShichoName As String = ""

            If seimokuDataRow.Length > 0 Then
                toriatsukaiShichoName = NullReplace.NStr(seimokuDataRow(0)("ToriatsukaiShichoName"))
            End If

            Return toriatsukaiShichoName

        End Function

        ''' <summary>
        ''' 抽出条件の文字列値をエスケープする
        ''' </summary>
        ''' <param name="value">値</param>
        ''' <returns>エスケープ後の値</returns>
        Private Shared Function EscapeFilterValue(ByVal value As String) As String
            ' Nothing is returned as is. String.Format then turns it into an empty literal inside
            ' the filter.
            If value Is Nothing Then
                Return value
            End If
            ' DataTable.Select expressions escape a single quote by doubling it, so "O'X" becomes
            ' "O''X" and stays inside the quoted literal.
            Return value.Replace("'", "''")
        End Function

        Public Shared Function CnvToKansuji(ByVal val As Integer) As String
            ' Index 0 maps to an empty string, so a zero digit adds nothing.
            Dim kanji As String() = New String(9) {"", "一", "二", "三", "四", "五", "六", "七", "八", "九"}

            Dim ret As String = String.Empty

            ' A one-character value maps straight through the table: 7 becomes "七" and 0 becomes
            ' "".
            If val.ToString.Length = 1 Then
                ret = String.Format("{0}", kanji(val))
            Else
                ' Two-digit values become tens digit + "十" + units digit. Replacing "一十" drops the
                ' leading one, so 10 becomes "十", 15 becomes "十五" and 23 becomes "二十三".
                ret = String.Format("{0}十{1}", kanji(val \ 10), kanji(val Mod 10)).Replace("一十", "十")
            End If

            Return ret
        End Function

#End Region

    End Class


End Namespace
