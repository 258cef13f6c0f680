Option Strict On
Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' Cuts numeric cells of the return-form tables to the number of integer digits each form field
    ''' allows. Leading digits are dropped while the sign and the fraction are kept. This is
    ''' truncation, not clamping: 12345 with 4 digits becomes 2345, not 9999. Every method changes
    ''' the DataSet passed in and returns that same instance; nothing is copied.
    ''' </summary>
    <Framework.Library.Attribute.ClassVersion("11.4.3")> Public Class HtsLimitCheckLogic
        ''' <summary>
        ''' Cuts every Decimal column of tableName to limitDigit integer digits, row by row. ds is
        ''' changed in place and the same instance is returned. tableName must exist in ds;
        ''' otherwise ds.Tables(tableName) is Nothing and reading its Rows throws, so callers check
        ''' for the table first.
        ''' </summary>
        Public Function DatasetLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal tableName As String, ByVal limitDigit As Integer) As DataSet
            ' The row bound is read once when the loop starts, and the loop only assigns cells, so
            ' the row count cannot change under it. A table with no rows runs zero passes and
            ' comes back exactly as it went in. Cells are reached by position, Rows(i)(y), so the
            ' work is rows times columns: 50 rows and 40 columns mean 2000 type tests, and each
            ' Decimal hit costs one LimitCheck call.
            For i As Integer = 0 To ds.Tables(tableName).Rows.Count - 1
                ' Only the declared type of the column decides whether a cell is cut here. A
                ' column typed Double, Int64 or String is skipped even when it holds
                ' 123456789012345, so in such a column only the named-column pass of a helper can
                ' narrow a value. The type test is repeated for every row, although its answer for
                ' a given column never changes between rows.
                For y As Integer = 0 To ds.Tables(tableName).Columns.Count - 1
                    ''10/09/08 VB2005
                    If ds.Tables(tableName).Columns(y).DataType.Name.ToUpper = "DECIMAL" Then
                        ' Every Decimal cell is written back, even when it already fits or holds
                        ' DBNull. A read-only or expression column of type Decimal therefore makes
                        ' this assignment throw.
                        ds.Tables(tableName).Rows(i)(y) = LimitCheck(usercontext, ds.Tables(tableName).Rows(i)(y), limitDigit)
                    End If
                Next
            Next
            ' ds is the same reference that came in. Callers write ds = DatasetLimitCheck(...),
            ' which points the variable at the object it already held, so a caller that ignored
            ' the return value would see the same cut table.
            Return (ds)
        End Function

        '20110914 Limit check 対象外を指定
        Public Function DatasetLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet, ByVal tableName As String, _
                                                    ByVal limitDigit As Integer, _
                                                    ByVal notLimitCheckColumnsList As ArrayList) As DataSet

            ' Same as the overload above, except that columns named in notLimitCheckColumnsList
            ' keep their full value. ArrayList.IndexOf compares with Equals, so each entry must be
            ' a string that matches ColumnName exactly, including case. AndAlso consults the list
            ' only after a Decimal column is found, and from that point the list must not be
            ' Nothing.
            For i As Integer = 0 To ds.Tables(tableName).Rows.Count - 1
                ' IndexOf scans the whole exclusion list once for each Decimal cell. With 100
                ' rows, 10 Decimal columns and 5 excluded names, that is up to 1000 scans of 5
                ' entries. A name listed twice does no harm, because only whether some entry
                ' matches is used. An empty list excludes nothing, so this overload then behaves
                ' exactly like the one above.
                For y As Integer = 0 To ds.Tables(tableName).Columns.Count - 1
                    ''10/09/08 VB2005
                    If ds.Tables(tableName).Columns(y).DataType.Name.ToUpper = "DECIMAL" _
                      AndAlso notLimitCheckColumnsList.IndexOf(ds.Tables(tableName).Columns(y).ColumnName) < 0 Then


                        ' An excluded column is never assigned, so its cells keep both their value
                        ' and their original object. An included cell is replaced by the object
                        ' LimitCheck returns, which is a boxed Decimal whenever the cell held a
                        ' number.
                        ds.Tables(tableName).Rows(i)(y) = LimitCheck(usercontext, ds.Tables(tableName).Rows(i)(y), limitDigit)

                    End If
                Next
            Next
            ' The same instance as the ds argument, as in the other overload, so chaining or
            ' ignoring the result gives the same outcome.
            Return (ds)
        End Function

        ''' <summary>
        ''' usercontext is only handed on to DecimalLimitCheck, which never reads it, so any value,
        ''' Nothing included, gives the same result. The return type is Object so that one call can
        ''' give back either a cut Decimal or the untouched original, and every caller in this class
        ''' stores that object straight back into the DataRow cell it read.
        ''' </summary>
        Public Function LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal value As Object, ByVal limitDigit As Integer) As Object
            ' DBNull and Nothing are not numeric, so empty cells come back as the same object and
            ' stay empty. Text that does not parse as a number is also returned untouched.
            If IsNumeric(value) Then
                ' Any numeric input comes back as a boxed Decimal, whatever type it had, and that
                ' Decimal is what the callers store back into the cell.
                Return DecimalLimitCheck(usercontext, NullReplace.NDec(value), limitDigit)
            End If
            ' Reached for DBNull, Nothing and any text that does not parse, such as "abc". The
            ' same object reference is returned, so writing it back stores exactly what the cell
            ' held. Numeric text takes the other branch instead: the string "12345" with limit 4
            ' leaves as the Decimal 2345, not as text.
            Return value
        End Function

        ''' <summary>
        ''' Cuts the integer part of value to its rightmost limitDigit digits and keeps the sign and
        ''' the fraction. Example with limit 4: -1234567.89 splits into -1234567 and -0.89. The
        ''' rightmost four characters "4567" become 4567, the sign is put back to give -4567, and
        ''' the result is -4567.89. A value that already fits comes back unchanged. With limit 3,
        ''' -1000 keeps only "000", so the result is 0 and the sign is gone.
        ''' </summary>
        Public Function DecimalLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal value As Decimal, ByVal limitDigit As Integer) As Decimal
            ' output starts at the Decimal default of 0 and is always set from the cut text before
            ' the sign check, so no path returns it unset.
            Dim output As Decimal
            ' Fix truncates toward zero, so integerPart and decimalPart always share the sign of
            ' value and add back up to value. For example, -0.5 splits into 0 and -0.5, and the
            ' result stays -0.5 because the fraction carries the sign.
            Dim integerPart As Decimal = Fix(value)
            ' decimalPart is the exact remainder: 1234567.89 minus 1234567 gives 0.89, and a whole
            ' number such as 500 gives 0. Only integerPart goes through text, so the fraction
            ' keeps every digit it had and is never rounded to fit a form field; a rate of
            ' 0.123456 stays 0.123456 under any limit.
            Dim decimalPart As Decimal = value - integerPart
            ' The integer part is cut as text, keeping only its rightmost limitDigit characters,
            ' so the leading digits are the ones dropped. A negative number whose text is longer
            ' than limitDigit loses its minus sign here, while a shorter one keeps it. limitDigit
            ' must not be negative, because Strings.Right throws ArgumentException for a negative
            ' length.
            output = NullReplace.NDec(Strings.Right(NullReplace.NStr(integerPart), limitDigit))
            ' This puts back a sign that Right dropped. The 0 < output test leaves two results
            ' alone: a result that is already negative (for example, when the text "-12" fits
            ' whole under limit 3) and a result of zero. That way the sign is never flipped twice.
            If (value < 0 AndAlso 0 < output) Then
                ' Worked case with limit 4: value -12345 gives the integer text "-12345", whose
                ' rightmost four characters are "2345". output is 2345, value is negative and
                ' output positive, so it becomes -2345. With -1234 the text "-1234" also loses its
                ' minus sign, giving 1234 and then -1234, so a negative value whose digit count
                ' equals the limit comes back unchanged.
                output *= -1
            End If
            ' The fraction is added only after the sign fix, so both parts sit on the same side of
            ' zero: -4567 + -0.89 gives -4567.89. Fractional digits never count toward limitDigit.
            Return output + decimalPart
        End Function

        ''' <summary>
        ''' Full pass over every form table that ds may hold. Each line runs only when the table
        ''' exists and has rows; DataSet.Tables returns Nothing for an unknown name, so a DataSet
        ''' carrying only some forms passes through without error. Each step reads and writes only
        ''' its own table, so the order of the lines does not change the result. Plain tables get 13
        ''' digits on every Decimal column. Tables with a helper get that helper's widths instead.
        ''' </summary>
        Public Function HtsAllLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' Every line below follows one pattern. AndAlso reads Rows.Count only after the
            ' Nothing test passes, so a missing table never causes a NullReferenceException. An
            ' empty table is skipped, which gives the same values as calling the method, since its
            ' row loops would run zero times. Running the whole pass twice changes nothing more,
            ' because a cut value already fits: -12345 at width 4 becomes -2345 and then stays
            ' -2345.
            If Not ds.Tables("M_HtsBasicInfo") Is Nothing AndAlso Not ds.Tables("M_HtsBasicInfo").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsBasicInfo", 13)
            ' Plain 13-digit pass: 12345678901234, with 14 digits, becomes 2345678901234, while a
            ' 13-digit value such as 9999999999999 is left as it was. A negative value with 13
            ' digits, such as -1234567890123, also survives, because the sign is put back after
            ' the cut.
            If Not ds.Tables("M_HtsInyoKamoku") Is Nothing AndAlso Not ds.Tables("M_HtsInyoKamoku").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsInyoKamoku", 13)
            ' A table with its own helper is not also passed to DatasetLimitCheck on this line,
            ' because the helper runs the whole-table pass itself before applying its column
            ' widths.
            If Not ds.Tables("M_HtsJigyoshoInfo") Is Nothing AndAlso Not ds.Tables("M_HtsJigyoshoInfo").Rows.Count = 0 Then ds = HtsJigyoshoInfoLimitCheck(usercontext, ds)
            ' M_HtsB010Common has no named widths, so its Decimal columns get only the 13-digit
            ' cut, and a column of any other type in it is not cut at all.
            If Not ds.Tables("M_HtsB010Common") Is Nothing AndAlso Not ds.Tables("M_HtsB010Common").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB010Common", 13)
            ' M_HtsB01 rates end at 2 integer digits after the 13-digit pass: 9.9 and 30.5 fit and
            ' stay, while 100.25 keeps only "00" and becomes 0.25.
            If Not ds.Tables("M_HtsB01") Is Nothing AndAlso Not ds.Tables("M_HtsB01").Rows.Count = 0 Then ds = HtsB01LimitCheck(usercontext, ds)
            ' M_HtsB02 ratios end at 3 integer digits, so a ratio of 66.667 fits and is kept
            ' whole, fraction included.
            If Not ds.Tables("M_HtsB02") Is Nothing AndAlso Not ds.Tables("M_HtsB02").Rows.Count = 0 Then ds = HtsB02LimitCheck(usercontext, ds)
            ' The Meisai table gets only the plain 13-digit pass, even though M_HtsB02 has
            ' narrower ratio widths, so a ratio column here with the same name as one in M_HtsB02
            ' is not narrowed.
            If Not ds.Tables("M_HtsB02Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB02Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB02Meisai", 13)
            ' M_HtsB03x01 goes to a helper that narrows six rate columns to 2 integer digits:
            ' 10.35 stays, 110.35 becomes 10.35.
            If Not ds.Tables("M_HtsB03x01") Is Nothing AndAlso Not ds.Tables("M_HtsB03x01").Rows.Count = 0 Then ds = HtsB03x01LimitCheck(usercontext, ds)
            ' From M_HtsB04 through M_HtsB06x01 every table is plain, with 13 digits on each
            ' Decimal column and nothing narrower.
            If Not ds.Tables("M_HtsB04") Is Nothing AndAlso Not ds.Tables("M_HtsB04").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB04", 13)
            If Not ds.Tables("M_HtsB04KasanMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB04KasanMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB04KasanMeisai", 13)
            If Not ds.Tables("M_HtsB04GenzanMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB04GenzanMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB04GenzanMeisai", 13)
            If Not ds.Tables("M_HtsB05x01") Is Nothing AndAlso Not ds.Tables("M_HtsB05x01").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB05x01", 13)
            If Not ds.Tables("M_HtsB05x01f") Is Nothing AndAlso Not ds.Tables("M_HtsB05x01f").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB05x01f", 13)
            If Not ds.Tables("M_HtsB05x01fMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB05x01fMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB05x01fMeisai", 13)
            If Not ds.Tables("M_HtsB05x01Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB05x01Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB05x01Meisai", 13)
            If Not ds.Tables("M_HtsB05x02") Is Nothing AndAlso Not ds.Tables("M_HtsB05x02").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB05x02", 13)
            If Not ds.Tables("M_HtsB06x01") Is Nothing AndAlso Not ds.Tables("M_HtsB06x01").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x01", 13)
            ' M_HtsB06x01KobetsuMeisai narrows only ShoyuKikanRate to one integer digit after the
            ' 13-digit pass, so 0.75 and 9.5 stay as they are.
            If Not ds.Tables("M_HtsB06x01KobetsuMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x01KobetsuMeisai").Rows.Count = 0 Then ds = HtsB06x01KobetsuMeisaiLimitCheck(usercontext, ds)
            ' M_HtsB06x01KambenMeisai has a 9-digit whole-table width, so an amount of 1234567890
            ' there becomes 234567890, while the same amount in the neighbouring Kobetsu and Other
            ' detail tables passes the 13-digit cut untouched.
            If Not ds.Tables("M_HtsB06x01KambenMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x01KambenMeisai").Rows.Count = 0 Then ds = HtsB06x01KambenMeisaiLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB06x01OtherMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x01OtherMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x01OtherMeisai", 13)
            If Not ds.Tables("M_HtsB06x02x02") Is Nothing AndAlso Not ds.Tables("M_HtsB06x02x02").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x02x02", 13)
            ' M_HtsB06x02 narrows one rate column after the plain pass, while M_HtsB06x02x02
            ' before it and the Kasan and Genzan details after it stay plain.
            If Not ds.Tables("M_HtsB06x02") Is Nothing AndAlso Not ds.Tables("M_HtsB06x02").Rows.Count = 0 Then ds = HtsB06x02LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB06x02KasanMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x02KasanMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x02KasanMeisai", 13)
            If Not ds.Tables("M_HtsB06x02GenzanMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x02GenzanMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x02GenzanMeisai", 13)
            ' M_HtsB06x03 narrows two Zeiritsu columns to one digit; M_HtsB06x03Meisai on the next
            ' line gets only the plain 13-digit cut.
            If Not ds.Tables("M_HtsB06x03") Is Nothing AndAlso Not ds.Tables("M_HtsB06x03").Rows.Count = 0 Then ds = HtsB06x03LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB06x03Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x03Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x03Meisai", 13)
            ' M_HtsB06x03fx01 and its Meisai both narrow KimatsuJugyoshaSu to 6 digits, so 1000000
            ' keeps only "000000" and becomes 0.
            If Not ds.Tables("M_HtsB06x03fx01") Is Nothing AndAlso Not ds.Tables("M_HtsB06x03fx01").Rows.Count = 0 Then ds = HtsB06x03fx01LimitCheck(usercontext, ds)
            ' M_HtsB06x03fx01Meisai also narrows two Zeiritsu columns to 2 digits, on top of the
            ' 6-digit KimatsuJugyoshaSu.
            If Not ds.Tables("M_HtsB06x03fx01Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x03fx01Meisai").Rows.Count = 0 Then ds = HtsB06x03fx01MeisaiLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB06x04") Is Nothing AndAlso Not ds.Tables("M_HtsB06x04").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x04", 13)
            ' M_HtsB06x04 on the line above is plain, while its Meisai goes to a helper that
            ' narrows three rate columns to 3 integer digits.
            If Not ds.Tables("M_HtsB06x04Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x04Meisai").Rows.Count = 0 Then ds = HtsB06x04MeisaiLimitCheck(usercontext, ds)
            ' M_HtsB06x07 narrows a single rate column after the plain pass.
            If Not ds.Tables("M_HtsB06x07") Is Nothing AndAlso Not ds.Tables("M_HtsB06x07").Rows.Count = 0 Then ds = HtsB06x07LimitCheck(usercontext, ds)
            ' M_HtsB06x09 narrows ten rate columns to one integer digit each, so a value such as
            ' 7.25 fits and is kept.
            If Not ds.Tables("M_HtsB06x09") Is Nothing AndAlso Not ds.Tables("M_HtsB06x09").Rows.Count = 0 Then ds = HtsB06x09LimitCheck(usercontext, ds)
            ' M_HtsB06x10 narrows seven rate columns to one digit. Several column names match
            ' those of M_HtsB06x09, but each helper reads and writes only its own table, so the
            ' two calls do not affect each other.
            If Not ds.Tables("M_HtsB06x10") Is Nothing AndAlso Not ds.Tables("M_HtsB06x10").Rows.Count = 0 Then ds = HtsB06x10LimitCheck(usercontext, ds)
            ' M_HtsB06x11 through M_HtsTokubetsuKojoMeisai are all plain 13-digit tables.
            If Not ds.Tables("M_HtsB06x11") Is Nothing AndAlso Not ds.Tables("M_HtsB06x11").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x11", 13)
            If Not ds.Tables("M_HtsB06x11xUriageMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x11xUriageMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x11xUriageMeisai", 13)
            If Not ds.Tables("M_HtsB06x11xShikenMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x11xShikenMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x11xShikenMeisai", 13)
            If Not ds.Tables("M_HtsB06x12") Is Nothing AndAlso Not ds.Tables("M_HtsB06x12").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x12", 13)
            If Not ds.Tables("M_HtsB06x12Meisai2") Is Nothing AndAlso Not ds.Tables("M_HtsB06x12Meisai2").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x12Meisai2", 13)
            If Not ds.Tables("M_HtsB06x15") Is Nothing AndAlso Not ds.Tables("M_HtsB06x15").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x15", 13)
            If Not ds.Tables("M_HtsB06x15Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x15Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x15Meisai", 13)
            If Not ds.Tables("M_HtsB06x23") Is Nothing AndAlso Not ds.Tables("M_HtsB06x23").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x23", 13)
            If Not ds.Tables("M_HtsB06x23Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x23Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x23Meisai", 13)
            If Not ds.Tables("M_HtsTokubetsuKojoMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsTokubetsuKojoMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsTokubetsuKojoMeisai", 13)
            ' M_HtsB06x24 narrows nine rate columns, three in each of the Dai1, Dai2 and Dai3
            ' groups, to one integer digit.
            If Not ds.Tables("M_HtsB06x24") Is Nothing AndAlso Not ds.Tables("M_HtsB06x24").Rows.Count = 0 Then ds = HtsB06x24LimitCheck(usercontext, ds)
            ' M_HtsB06x24f1 and its Meisai get only the plain pass, not the one-digit rate cuts of
            ' M_HtsB06x24.
            If Not ds.Tables("M_HtsB06x24f1") Is Nothing AndAlso Not ds.Tables("M_HtsB06x24f1").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x24f1", 13)
            If Not ds.Tables("M_HtsB06x24f1Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB06x24f1Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x24f1Meisai", 13)
            ' From M_HtsChokaKoseigakuMeisai through M_HtsB07x04Meisai every table is plain.
            If Not ds.Tables("M_HtsChokaKoseigakuMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsChokaKoseigakuMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsChokaKoseigakuMeisai", 13)
            If Not ds.Tables("M_HtsB07x01") Is Nothing AndAlso Not ds.Tables("M_HtsB07x01").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB07x01", 13)
            If Not ds.Tables("M_HtsB07x01Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB07x01Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB07x01Meisai", 13)
            If Not ds.Tables("M_HtsB07x03") Is Nothing AndAlso Not ds.Tables("M_HtsB07x03").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB07x03", 13)
            If Not ds.Tables("M_HtsB07x03Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB07x03Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB07x03Meisai", 13)
            If Not ds.Tables("M_HtsB07x04") Is Nothing AndAlso Not ds.Tables("M_HtsB07x04").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB07x04", 13)
            If Not ds.Tables("M_HtsB07x04Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB07x04Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB07x04Meisai", 13)
            ' M_HtsB08x01 and M_HtsB08x01KankeiMeisai each narrow one rate column to one digit;
            ' M_HtsB08x01HiShihaiMeisai and M_HtsB08x01OtherMeisai, further down, stay plain.
            If Not ds.Tables("M_HtsB08x01") Is Nothing AndAlso Not ds.Tables("M_HtsB08x01").Rows.Count = 0 Then ds = HtsB08x01LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB08x01KankeiMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB08x01KankeiMeisai").Rows.Count = 0 Then ds = HtsB08x01KankeiMeisaiLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB08x01HiShihaiMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB08x01HiShihaiMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB08x01HiShihaiMeisai", 13)
            ' M_HtsB10x08, its Meisai and M_HtsB11x01Meisai are plain.
            If Not ds.Tables("M_HtsB10x08") Is Nothing AndAlso Not ds.Tables("M_HtsB10x08").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB10x08", 13)
            If Not ds.Tables("M_HtsB10x08Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB10x08Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB10x08Meisai", 13)
            If Not ds.Tables("M_HtsB11x01Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB11x01Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB11x01Meisai", 13)
            If Not ds.Tables("M_HtsB08x01OtherMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB08x01OtherMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB08x01OtherMeisai", 13)
            ' Of the three B11x01 tables, only M_HtsB11x01x02 has narrower widths; M_HtsB11x01 and
            ' M_HtsB11x01x02Meisai on the next lines stay plain.
            If Not ds.Tables("M_HtsB11x01x02") Is Nothing AndAlso Not ds.Tables("M_HtsB11x01x02").Rows.Count = 0 Then ds = HtsB11x01x02LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB11x01") Is Nothing AndAlso Not ds.Tables("M_HtsB11x01").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB11x01", 13)
            If Not ds.Tables("M_HtsB11x01x02Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB11x01x02Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB11x01x02Meisai", 13)
            ' M_HtsB11x02 narrows HempinRitsu and BaibaiRiekiRitsu to one integer digit.
            If Not ds.Tables("M_HtsB11x02") Is Nothing AndAlso Not ds.Tables("M_HtsB11x02").Rows.Count = 0 Then ds = HtsB11x02LimitCheck(usercontext, ds)
            ' M_HtsB14x02 narrows four columns whose names end in Bunshi or Bumbo to a single
            ' integer digit. The helper does not look at what the column holds, so a value of 25
            ' in one of them becomes 5.
            If Not ds.Tables("M_HtsB14x02") Is Nothing AndAlso Not ds.Tables("M_HtsB14x02").Rows.Count = 0 Then ds = HtsB14x02LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB14x02Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB14x02Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB14x02Meisai", 13)
            ' M_HtsB14x02Meisai on the line above and the tables through M_HtsB16x01 are plain.
            If Not ds.Tables("M_HtsB14x06") Is Nothing AndAlso Not ds.Tables("M_HtsB14x06").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB14x06", 13)
            If Not ds.Tables("M_HtsB14x06Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB14x06Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB14x06Meisai", 13)
            If Not ds.Tables("M_HtsB14x09") Is Nothing AndAlso Not ds.Tables("M_HtsB14x09").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB14x09", 13)
            If Not ds.Tables("M_HtsB15") Is Nothing AndAlso Not ds.Tables("M_HtsB15").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB15", 13)
            If Not ds.Tables("M_HtsB15Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB15Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB15Meisai", 13)
            If Not ds.Tables("M_HtsB16x01") Is Nothing AndAlso Not ds.Tables("M_HtsB16x01").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x01", 13)
            ' M_HtsB16x01Meisai and M_HtsB16x02Meisai both narrow ShokyakuRitsu to one digit,
            ' while M_HtsB16x01 and M_HtsB16x02 themselves stay plain.
            If Not ds.Tables("M_HtsB16x01Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB16x01Meisai").Rows.Count = 0 Then ds = HtsB16x01MeisaiLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB16x02") Is Nothing AndAlso Not ds.Tables("M_HtsB16x02").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x02", 13)
            If Not ds.Tables("M_HtsB16x02Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB16x02Meisai").Rows.Count = 0 Then ds = HtsB16x02MeisaiLimitCheck(usercontext, ds)
            ' M_HtsB16x04 through M_HtsB16x08 are plain.
            If Not ds.Tables("M_HtsB16x04") Is Nothing AndAlso Not ds.Tables("M_HtsB16x04").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x04", 13)
            If Not ds.Tables("M_HtsB16x04Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB16x04Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x04Meisai", 13)
            If Not ds.Tables("M_HtsB16x06") Is Nothing AndAlso Not ds.Tables("M_HtsB16x06").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x06", 13)
            If Not ds.Tables("M_HtsB16x06KintoMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB16x06KintoMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x06KintoMeisai", 13)
            If Not ds.Tables("M_HtsB16x06IchijiMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB16x06IchijiMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x06IchijiMeisai", 13)
            If Not ds.Tables("M_HtsB16x07") Is Nothing AndAlso Not ds.Tables("M_HtsB16x07").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x07", 13)
            If Not ds.Tables("M_HtsB16x07xMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsB16x07xMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x07xMeisai", 13)
            If Not ds.Tables("M_HtsB16x08") Is Nothing AndAlso Not ds.Tables("M_HtsB16x08").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x08", 13)
            ' M_HtsB16x10 narrows KazeiUriageWariai to 3 digits; its Meisai on the next line stays
            ' plain.
            If Not ds.Tables("M_HtsB16x10") Is Nothing AndAlso Not ds.Tables("M_HtsB16x10").Rows.Count = 0 Then ds = HtsB16x10LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB16x10Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsB16x10Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x10Meisai", 13)
            ' M_HtsKampuSeikyusho, the Saigai tables and M_HtsChihoBasicInfo all get only the
            ' plain 13-digit cut.
            If Not ds.Tables("M_HtsKampuSeikyusho") Is Nothing AndAlso Not ds.Tables("M_HtsKampuSeikyusho").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsKampuSeikyusho", 13)
            If Not ds.Tables("M_HtsSaigaiKampuSeikyu") Is Nothing AndAlso Not ds.Tables("M_HtsSaigaiKampuSeikyu").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsSaigaiKampuSeikyu", 13)
            If Not ds.Tables("M_HtsSaigaiKesson") Is Nothing AndAlso Not ds.Tables("M_HtsSaigaiKesson").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsSaigaiKesson", 13)
            If Not ds.Tables("M_HtsSaigaiSonkin") Is Nothing AndAlso Not ds.Tables("M_HtsSaigaiSonkin").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsSaigaiSonkin", 13)
            If Not ds.Tables("M_HtsSaigaiSonkinMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsSaigaiSonkinMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsSaigaiSonkinMeisai", 13)
            If Not ds.Tables("M_HtsSaigaiSonshitsu") Is Nothing AndAlso Not ds.Tables("M_HtsSaigaiSonshitsu").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsSaigaiSonshitsu", 13)
            If Not ds.Tables("M_HtsSaigaiSonshitsuMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsSaigaiSonshitsuMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsSaigaiSonshitsuMeisai", 13)
            If Not ds.Tables("M_HtsSaigaiEkikin") Is Nothing AndAlso Not ds.Tables("M_HtsSaigaiEkikin").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsSaigaiEkikin", 13)
            If Not ds.Tables("M_HtsSaigaiEkikinMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsSaigaiEkikinMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsSaigaiEkikinMeisai", 13)
            If Not ds.Tables("M_HtsChihoBasicInfo") Is Nothing AndAlso Not ds.Tables("M_HtsChihoBasicInfo").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsChihoBasicInfo", 13)
            ' M_HtsC06 and M_HtsC06Sono2 are cut by separate helpers even though they share
            ' several column names, so a rate of 7.48 fits in both and is never changed.
            If Not ds.Tables("M_HtsC06") Is Nothing AndAlso Not ds.Tables("M_HtsC06").Rows.Count = 0 Then ds = HtsC06LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC06Sono2") Is Nothing AndAlso Not ds.Tables("M_HtsC06Sono2").Rows.Count = 0 Then ds = HtsC06Sono2LimitCheck(usercontext, ds)
            ' M_HtsC06x02x05 and its Meisai are plain.
            If Not ds.Tables("M_HtsC06x02x05") Is Nothing AndAlso Not ds.Tables("M_HtsC06x02x05").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x02x05", 13)
            If Not ds.Tables("M_HtsC06x02x05Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x02x05Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x02x05Meisai", 13)
            ' M_HtsC06x04x03 gets the same widths as M_HtsY06x04x03 further down, each through its
            ' own helper, so the two tables are cut alike but independently.
            If Not ds.Tables("M_HtsC06x04x03") Is Nothing AndAlso Not ds.Tables("M_HtsC06x04x03").Rows.Count = 0 Then ds = HtsC06x04x03LimitCheck(usercontext, ds)
            ' M_HtsC06x05 narrows two ForeignKimatsu columns to 6 digits.
            If Not ds.Tables("M_HtsC06x05") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05").Rows.Count = 0 Then ds = HtsC06x05LimitCheck(usercontext, ds)
            ' M_HtsC06x05x02 is plain, while its x02, x03 and x04 sub-tables below each have a
            ' helper.
            If Not ds.Tables("M_HtsC06x05x02") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x02").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x02", 13)
            If Not ds.Tables("M_HtsC06x05x02x02") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x02x02").Rows.Count = 0 Then ds = HtsC06x05x02x02LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC06x05x02x03") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x02x03").Rows.Count = 0 Then ds = HtsC06x05x02x03LimitCheck(usercontext, ds)
            ' M_HtsC06x05x02x04 narrows its Touki and Zenki totals to 11 digits and one rate to 3;
            ' the 11-digit width also applies to every Decimal column of the two detail tables
            ' that follow.
            If Not ds.Tables("M_HtsC06x05x02x04") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x02x04").Rows.Count = 0 Then ds = HtsC06x05x02x04LimitCheck(usercontext, ds)
            ' The Zenki and Touki detail tables use 11, not 13, for every Decimal column, so a
            ' 12-digit amount there loses its leading digit even in columns that are not named.
            If Not ds.Tables("M_HtsC06x05x02x04ZenkiMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count = 0 Then ds = HtsC06x05x02x04ZenkiMeisaiLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC06x05x02x04ToukiMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count = 0 Then ds = HtsC06x05x02x04ToukiMeisaiLimitCheck(usercontext, ds)
            ' M_HtsC06x05x03 is plain, and its Meisai narrows KimatsuJugyosha to 6 digits.
            If Not ds.Tables("M_HtsC06x05x03") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x03").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x03", 13)
            If Not ds.Tables("M_HtsC06x05x03Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x03Meisai").Rows.Count = 0 Then ds = HtsC06x05x03MeisaiLimitCheck(usercontext, ds)
            ' M_HtsC06x05x03x02 is plain; the Hihaken and Haken details after it each have a
            ' helper with a 6-digit and a 7-digit column.
            If Not ds.Tables("M_HtsC06x05x03x02") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x03x02").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x03x02", 13)
            If Not ds.Tables("M_HtsC06x05x03x02HihakenMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count = 0 Then ds = HtsC06x05x03x02HihakenMeisaiLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC06x05x03x02HakenMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count = 0 Then ds = HtsC06x05x03x02HakenMeisaiLimitCheck(usercontext, ds)
            ' M_HtsC06x05x04 through M_HtsC06x11Meisai are all plain.
            If Not ds.Tables("M_HtsC06x05x04") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x04").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x04", 13)
            If Not ds.Tables("M_HtsC06x05x04ShiharaiMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x04ShiharaiMeisai", 13)
            If Not ds.Tables("M_HtsC06x05x04UketoriMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x04UketoriMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x04UketoriMeisai", 13)
            If Not ds.Tables("M_HtsC06x05x05") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x05").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x05", 13)
            If Not ds.Tables("M_HtsC06x05x05UketoriMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x05UketoriMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x05UketoriMeisai", 13)
            If Not ds.Tables("M_HtsC06x05x05ShiharaiMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x05ShiharaiMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x05ShiharaiMeisai", 13)
            If Not ds.Tables("M_HtsC06x05x06x03") Is Nothing AndAlso Not ds.Tables("M_HtsC06x05x06x03").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x06x03", 13)
            If Not ds.Tables("M_HtsC06x06") Is Nothing AndAlso Not ds.Tables("M_HtsC06x06").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x06", 13)
            If Not ds.Tables("M_HtsC06x06ShunyuMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x06ShunyuMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x06ShunyuMeisai", 13)
            If Not ds.Tables("M_HtsC06x06KojoMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x06KojoMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x06KojoMeisai", 13)
            If Not ds.Tables("M_HtsC06x09") Is Nothing AndAlso Not ds.Tables("M_HtsC06x09").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x09", 13)
            If Not ds.Tables("M_HtsC06x09Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x09Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x09Meisai", 13)
            If Not ds.Tables("M_HtsC06x11") Is Nothing AndAlso Not ds.Tables("M_HtsC06x11").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x11", 13)
            If Not ds.Tables("M_HtsC06x11Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC06x11Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x11Meisai", 13)
            ' M_HtsC06x14 narrows five Zeiritsu columns to one integer digit.
            If Not ds.Tables("M_HtsC06x14") Is Nothing AndAlso Not ds.Tables("M_HtsC06x14").Rows.Count = 0 Then ds = HtsC06x14LimitCheck(usercontext, ds)
            ' M_HtsC07x02 narrows four JugyoshaSu columns to 6 digits; M_HtsC07x02Meisai on the
            ' next line is plain.
            If Not ds.Tables("M_HtsC07x02") Is Nothing AndAlso Not ds.Tables("M_HtsC07x02").Rows.Count = 0 Then ds = HtsC07x02LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC07x02Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC07x02Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC07x02Meisai", 13)
            ' The Sono1 and Sono2 details each narrow their JugyoshaSu columns to 6 digits.
            If Not ds.Tables("M_HtsC07x02Sono1Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC07x02Sono1Meisai").Rows.Count = 0 Then ds = HtsC07x02Sono1MeisaiLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC07x02Sono2Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC07x02Sono2Meisai").Rows.Count = 0 Then ds = HtsC07x02Sono2MeisaiLimitCheck(usercontext, ds)
            ' M_HtsC20x04Meisai gets a 6-digit JugyoshaSu cut after the 13-digit pass.
            If Not ds.Tables("M_HtsC20x04Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC20x04Meisai").Rows.Count = 0 Then ds = HtsC20x04MeisaiLimitCheck(usercontext, ds)
            ' M_HtsC07x02x01 and its Meisai are plain.
            If Not ds.Tables("M_HtsC07x02x01") Is Nothing AndAlso Not ds.Tables("M_HtsC07x02x01").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC07x02x01", 13)
            If Not ds.Tables("M_HtsC07x02x01Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC07x02x01Meisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC07x02x01Meisai", 13)
            ' M_HtsC07x02x02 and M_HtsC20x04x02 use helpers with identical widths: JugyoshaSu and
            ' HoseigoJugyoshaSu at 6, TokyoSpecialZeiritsu and HoseigoJugyoshaSuCalcRitsu at 2.
            ' Their Meisai helpers do the same with a single Zeiritsu column.
            If Not ds.Tables("M_HtsC07x02x02") Is Nothing AndAlso Not ds.Tables("M_HtsC07x02x02").Rows.Count = 0 Then ds = HtsC07x02x02LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC07x02x02Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC07x02x02Meisai").Rows.Count = 0 Then ds = HtsC07x02x02MeisaiLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC20x04x02") Is Nothing AndAlso Not ds.Tables("M_HtsC20x04x02").Rows.Count = 0 Then ds = HtsC20x04x02LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC20x04x02Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC20x04x02Meisai").Rows.Count = 0 Then ds = HtsC20x04x02MeisaiLimitCheck(usercontext, ds)
            ' M_HtsC10 narrows its totals to the widths used for M_HtsJigyoshoInfo, so a
            ' JigyoShotoku800 total of 123456789 becomes 23456789.
            If Not ds.Tables("M_HtsC10") Is Nothing AndAlso Not ds.Tables("M_HtsC10").Rows.Count = 0 Then ds = HtsC10LimitCheck(usercontext, ds)
            ' M_HtsC20Meisai narrows two rate columns to 3 digits and seven Jugyo columns to 8.
            If Not ds.Tables("M_HtsC20Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC20Meisai").Rows.Count = 0 Then ds = HtsC20MeisaiLimitCheck(usercontext, ds)
            ' M_HtsC20JigyoshoMeisai uses 8 for the whole table, so a Decimal amount of 123456789
            ' in any of its columns becomes 23456789 before Jugyosha is narrowed further to 6.
            If Not ds.Tables("M_HtsC20JigyoshoMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsC20JigyoshoMeisai").Rows.Count = 0 Then ds = HtsC20JigyoshoMeisaiLimitCheck(usercontext, ds)
            ' M_HtsC22x02 is plain at 13, while M_HtsC22x02Meisai further down uses 8 for every
            ' Decimal column.
            If Not ds.Tables("M_HtsC22x02") Is Nothing AndAlso Not ds.Tables("M_HtsC22x02").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsC22x02", 13)
            ' The helper for M_HtsY06x04x03 repeats the column list and widths of the
            ' M_HtsC06x04x03 helper, reading its own table.
            If Not ds.Tables("M_HtsY06x04x03") Is Nothing AndAlso Not ds.Tables("M_HtsY06x04x03").Rows.Count = 0 Then ds = HtsY06x04x03LimitCheck(usercontext, ds)
            ' M_HtsYoteiDofuken and M_HtsYoteiDofukenSono2Jiyo have helpers;
            ' M_HtsYoteiDofukenSono2 between them is plain.
            If Not ds.Tables("M_HtsYoteiDofuken") Is Nothing AndAlso Not ds.Tables("M_HtsYoteiDofuken").Rows.Count = 0 Then ds = HtsYoteiDofukenLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsYoteiDofukenSono2") Is Nothing AndAlso Not ds.Tables("M_HtsYoteiDofukenSono2").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsYoteiDofukenSono2", 13)
            If Not ds.Tables("M_HtsYoteiDofukenSono2Jiyo") Is Nothing AndAlso Not ds.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count = 0 Then ds = HtsYoteiDofukenSono2JiyoLimitCheck(usercontext, ds)
            ' M_HtsC20x03 narrows three Jugyoin columns to 8 digits. Its Meisai is handled by
            ' HtsC20x03xMeisaiLimitCheck, whose name carries an extra x but whose code reads
            ' M_HtsC20x03Meisai.
            If Not ds.Tables("M_HtsC20x03") Is Nothing AndAlso Not ds.Tables("M_HtsC20x03").Rows.Count = 0 Then ds = HtsC20x03LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC20x03Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC20x03Meisai").Rows.Count = 0 Then ds = HtsC20x03xMeisaiLimitCheck(usercontext, ds)
            ' The Seizo and HiSeizo tables both use 8 for the whole table, so every Decimal column
            ' there, named or not, ends with at most 8 integer digits.
            If Not ds.Tables("M_HtsC10xSeizo") Is Nothing AndAlso Not ds.Tables("M_HtsC10xSeizo").Rows.Count = 0 Then ds = HtsC10xSeizoLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC10xHiSeizo") Is Nothing AndAlso Not ds.Tables("M_HtsC10xHiSeizo").Rows.Count = 0 Then ds = HtsC10xHiSeizoLimitCheck(usercontext, ds)
            ' M_HtsC22x02Meisai: 8 for the table, then 6 for BunkatsuKijunNin.
            If Not ds.Tables("M_HtsC22x02Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC22x02Meisai").Rows.Count = 0 Then ds = HtsC22x02MeisaiLimitCheck(usercontext, ds)
            ' M_HtsIryoHojinKeisansho and the six list tables that end the pass are all plain.
            If Not ds.Tables("M_HtsIryoHojinKeisansho") Is Nothing AndAlso Not ds.Tables("M_HtsIryoHojinKeisansho").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsIryoHojinKeisansho", 13)
            If Not ds.Tables("M_HtsNoufuList") Is Nothing AndAlso Not ds.Tables("M_HtsNoufuList").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsNoufuList", 13)
            If Not ds.Tables("M_HtsNoufuListMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsNoufuListMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsNoufuListMeisai", 13)
            If Not ds.Tables("M_HtsJigyoList") Is Nothing AndAlso Not ds.Tables("M_HtsJigyoList").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsJigyoList", 13)
            If Not ds.Tables("M_HtsJigyoListMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsJigyoListMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsJigyoListMeisai", 13)
            If Not ds.Tables("M_HtsShityoList") Is Nothing AndAlso Not ds.Tables("M_HtsShityoList").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsShityoList", 13)
            If Not ds.Tables("M_HtsShityoListMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsShityoListMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsShityoListMeisai", 13)
            ' The caller gets back the same DataSet object it passed in, with every present,
            ' non-empty table named above cut in place and every other table untouched.
            Return (ds)
        End Function

        ''' <summary>
        ''' Runs in two passes. First every Decimal column is cut to 13 digits, then the named
        ''' columns are cut to their own widths. Because cutting keeps the rightmost digits, a
        ''' narrower cut after the 13-digit one gives the same result as the narrower cut alone, but
        ''' a width above 13 would have no effect on a Decimal column. The named columns are cut
        ''' whatever their declared type, since LimitCheck tests the value, not the column. Every
        ''' named column must exist in the table, or the row's Item lookup throws ArgumentException.
        ''' Example: a Jugyoshasu value of 1234567 with width 6 becomes 234567.
        ''' </summary>
        Private Function HtsJigyoshoInfoLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' The whole-table pass runs before the row loop, so each named column already holds at
            ' most 13 integer digits when it is read, and the named cut then narrows it. Decimal
            ' columns of this table that are not named below keep 13 digits.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsJigyoshoInfo", 13)
            ' One pass over the rows. Inside a row each named column reads and writes only its own
            ' cell, so the order of the lines in the With block does not change the result.
            For i As Integer = 0 To ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
                ' With evaluates the table lookup and Rows(i) once per row, so each .Item below
                ' reads and writes that same row.
                With ds.Tables("M_HtsJigyoshoInfo").Rows(i)
                    ' Jugyoshasu and Jugyoshasu2 keep 6 digits: 999999 stays, while 1000000 keeps
                    ' only "000000" and becomes 0.
                    .Item("Jugyoshasu") = LimitCheck(usercontext, .Item("Jugyoshasu"), 6)
                    .Item("Jugyoshasu2") = LimitCheck(usercontext, .Item("Jugyoshasu2"), 6)
                    ' Jigyozei keeps 8 digits, Jigyoshosu 5 and Juminzei 6, so 123456 becomes
                    ' 23456 in Jigyoshosu but stays whole in Juminzei.
                    .Item("Jigyozei") = LimitCheck(usercontext, .Item("Jigyozei"), 8)
                    .Item("Jigyoshosu") = LimitCheck(usercontext, .Item("Jigyoshosu"), 5)
                    .Item("Juminzei") = LimitCheck(usercontext, .Item("Juminzei"), 6)
                    ' The 400-level income fields allow 4 digits while the 800-level ones allow 8,
                    ' so 12345 in a 400 field becomes 2345.
                    .Item("JigyoShotoku400UnderUp") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderUp"), 4)
                    .Item("JigyoShotoku400UnderDown") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderDown"), 4)
                    .Item("JigyoShotoku400UnderTotal") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderTotal"), 4)
                    ' From here the 800-level and remaining Up, Down and Total columns keep 8
                    ' digits: 123456789 becomes 23456789, and -123456789 becomes -23456789 once
                    ' the sign is put back.
                    .Item("JigyoShotoku800UnderUp") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderUp"), 8)
                    .Item("JigyoShotoku800UnderDown") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderDown"), 8)
                    .Item("JigyoShotoku800UnderTotal") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderTotal"), 8)
                    .Item("JigyoShotoku800OverUp") = LimitCheck(usercontext, .Item("JigyoShotoku800OverUp"), 8)
                    .Item("JigyoShotoku800OverDown") = LimitCheck(usercontext, .Item("JigyoShotoku800OverDown"), 8)
                    .Item("JigyoShotoku800OverTotal") = LimitCheck(usercontext, .Item("JigyoShotoku800OverTotal"), 8)
                    .Item("JigyoShotokuUp") = LimitCheck(usercontext, .Item("JigyoShotokuUp"), 8)
                    .Item("JigyoShotokuDown") = LimitCheck(usercontext, .Item("JigyoShotokuDown"), 8)
                    .Item("JigyoShotokuTotal") = LimitCheck(usercontext, .Item("JigyoShotokuTotal"), 8)
                    .Item("JigyoFukakachiUp") = LimitCheck(usercontext, .Item("JigyoFukakachiUp"), 8)
                    .Item("JigyoFukakachiDown") = LimitCheck(usercontext, .Item("JigyoFukakachiDown"), 8)
                    .Item("JigyoFukakachiTotal") = LimitCheck(usercontext, .Item("JigyoFukakachiTotal"), 8)
                    .Item("JigyoShihonkinUp") = LimitCheck(usercontext, .Item("JigyoShihonkinUp"), 8)
                    .Item("JigyoShihonkinDown") = LimitCheck(usercontext, .Item("JigyoShihonkinDown"), 8)
                    .Item("JigyoShihonkinTotal") = LimitCheck(usercontext, .Item("JigyoShihonkinTotal"), 8)
                    .Item("JigyoShunyuUp") = LimitCheck(usercontext, .Item("JigyoShunyuUp"), 8)
                    .Item("JigyoShunyuDown") = LimitCheck(usercontext, .Item("JigyoShunyuDown"), 8)
                    .Item("JigyoShunyuTotal") = LimitCheck(usercontext, .Item("JigyoShunyuTotal"), 8)
                    ' DofukenBunkatsuKijunNin keeps 6 digits while DofukenBunkatsuStandard keeps
                    ' 8, so 1234567 is cut to 234567 in the first and kept whole in the second.
                    .Item("DofukenBunkatsuKijunNin") = LimitCheck(usercontext, .Item("DofukenBunkatsuKijunNin"), 6)
                    .Item("DofukenBunkatsuStandard") = LimitCheck(usercontext, .Item("DofukenBunkatsuStandard"), 8)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' These rates keep 2 integer digits plus the fraction, so 123.45 becomes 23.45.
        ''' </summary>
        Private Function HtsB01LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' The 13-digit pass runs first, so the rate columns below are narrowed from values
            ' that already have at most 13 integer digits.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB01", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB01").Rows.Count - 1
                With ds.Tables("M_HtsB01").Rows(i)
                    ' A fraction-only rate such as 0.5, and one such as 99.99, fit in 2 digits and
                    ' come back as the same value; 100.5 keeps only "00" and becomes 0.5.
                    .Item("ChushoUnderRate") = LimitCheck(usercontext, .Item("ChushoUnderRate"), 2)
                    .Item("TokureiOverBillionRate") = LimitCheck(usercontext, .Item("TokureiOverBillionRate"), 2)
                    .Item("OtherShotokuRate") = LimitCheck(usercontext, .Item("OtherShotokuRate"), 2)
                    .Item("ChihoShotokuHojinRateJiyo") = LimitCheck(usercontext, .Item("ChihoShotokuHojinRateJiyo"), 2)
                    .Item("ChihoRyuhoHojinRateJiyo") = LimitCheck(usercontext, .Item("ChihoRyuhoHojinRateJiyo"), 2)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' These ratios keep 3 integer digits, so 100 still fits, but 1000.5 keeps only "000" and
        ''' becomes 0.5.
        ''' </summary>
        Private Function HtsB02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' Every Decimal column of M_HtsB02 first gets the 13-digit cut, and only the eight
            ' ratio columns below are narrowed further.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB02").Rows.Count - 1
                With ds.Tables("M_HtsB02").Rows(i)
                    ' A negative ratio such as -1234.5 splits into -1234 and -0.5; the text
                    ' "-1234" loses its sign to "234", the sign is put back, and the result is
                    ' -234.5.
                    .Item("DozokuHanteiRateKabushikiSu") = LimitCheck(usercontext, .Item("DozokuHanteiRateKabushikiSu"), 3)
                    .Item("DozokuHanteiRateGiketsukenSu") = LimitCheck(usercontext, .Item("DozokuHanteiRateGiketsukenSu"), 3)
                    .Item("DozokuHanteiRateShainSu") = LimitCheck(usercontext, .Item("DozokuHanteiRateShainSu"), 3)
                    .Item("DozokuHanteiRate") = LimitCheck(usercontext, .Item("DozokuHanteiRate"), 3)
                    .Item("TokuteiHanteiRateKabushikiSu") = LimitCheck(usercontext, .Item("TokuteiHanteiRateKabushikiSu"), 3)
                    .Item("TokuteiHanteiRateGiketsukenSu") = LimitCheck(usercontext, .Item("TokuteiHanteiRateGiketsukenSu"), 3)
                    .Item("TokuteiHanteiRateShainSu") = LimitCheck(usercontext, .Item("TokuteiHanteiRateShainSu"), 3)
                    .Item("TokuteiHanteiRate") = LimitCheck(usercontext, .Item("TokuteiHanteiRate"), 3)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB03x01LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' Whole-table 13-digit cut first, then six rate columns narrowed to 2 integer digits.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB03x01", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB03x01").Rows.Count - 1
                With ds.Tables("M_HtsB03x01").Rows(i)
                    ' 8.5 fits and stays, while 108.5 becomes 8.5.
                    .Item("TokiJuminZeiRate") = LimitCheck(usercontext, .Item("TokiJuminZeiRate"), 2)
                    .Item("TsumitateShihonkinRate") = LimitCheck(usercontext, .Item("TsumitateShihonkinRate"), 2)
                    .Item("ShotokuKijunGakuRate") = LimitCheck(usercontext, .Item("ShotokuKijunGakuRate"), 2)
                    .Item("KazeiRyuhoZei3000UnderRate") = LimitCheck(usercontext, .Item("KazeiRyuhoZei3000UnderRate"), 2)
                    .Item("KazeiRyuhoZeiOkuUnderRate") = LimitCheck(usercontext, .Item("KazeiRyuhoZeiOkuUnderRate"), 2)
                    .Item("KazeiRyuhoZeiOkuOverRate") = LimitCheck(usercontext, .Item("KazeiRyuhoZeiOkuOverRate"), 2)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' ShoyuKikanRate keeps a single integer digit, so 12.5 becomes 2.5.
        ''' </summary>
        Private Function HtsB06x01KobetsuMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x01KobetsuMeisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x01KobetsuMeisai").Rows.Count - 1
                With ds.Tables("M_HtsB06x01KobetsuMeisai").Rows(i)
                    ' Only ShoyuKikanRate gets a narrower width here; every other Decimal column
                    ' keeps the 13-digit cut.
                    .Item("ShoyuKikanRate") = LimitCheck(usercontext, .Item("ShoyuKikanRate"), 1)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Unlike its sibling tables, M_HtsB06x01KambenMeisai cuts every Decimal column to 9 digits
        ''' rather than 13 before ShoyuKikanRate is cut to 1.
        ''' </summary>
        Private Function HtsB06x01KambenMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' 9876543210 in any Decimal column becomes 876543210 in this pass.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x01KambenMeisai", 9)
            For i As Integer = 0 To ds.Tables("M_HtsB06x01KambenMeisai").Rows.Count - 1
                With ds.Tables("M_HtsB06x01KambenMeisai").Rows(i)
                    ' ShoyuKikanRate is then cut to one digit, so after the 9-digit pass a value
                    ' of 25.5 becomes 5.5.
                    .Item("ShoyuKikanRate") = LimitCheck(usercontext, .Item("ShoyuKikanRate"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB06x02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x02").Rows.Count - 1
                With ds.Tables("M_HtsB06x02").Rows(i)
                    ' The single rate keeps 2 integer digits: 16.1 stays, 116.1 becomes 16.1.
                    .Item("ChihoChihoHojinZeiZeritsu") = LimitCheck(usercontext, .Item("ChihoChihoHojinZeiZeritsu"), 2)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB06x03LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x03", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x03").Rows.Count - 1
                With ds.Tables("M_HtsB06x03").Rows(i)
                    ' Both Zeiritsu columns keep one integer digit: 5.5 stays, 15.5 becomes 5.5.
                    .Item("KojoGendogakuDofukenZeiritsu") = LimitCheck(usercontext, .Item("KojoGendogakuDofukenZeiritsu"), 1)
                    .Item("KojoGendogakuShichosonZeiritsu") = LimitCheck(usercontext, .Item("KojoGendogakuShichosonZeiritsu"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB06x03fx01LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x03fx01", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x03fx01").Rows.Count - 1
                With ds.Tables("M_HtsB06x03fx01").Rows(i)
                    ' Both KimatsuJugyoshaSu columns keep 6 digits: 654321 stays, 7654321 becomes
                    ' 654321.
                    .Item("KimatsuJugyoshaSu") = LimitCheck(usercontext, .Item("KimatsuJugyoshaSu"), 6)
                    .Item("TotalKimatsuJugyoshaSu") = LimitCheck(usercontext, .Item("TotalKimatsuJugyoshaSu"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB06x03fx01MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x03fx01Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x03fx01Meisai").Rows.Count - 1
                With ds.Tables("M_HtsB06x03fx01Meisai").Rows(i)
                    .Item("KimatsuJugyoshaSu") = LimitCheck(usercontext, .Item("KimatsuJugyoshaSu"), 6)
                    ' The two Zeiritsu columns keep 2 digits, so 3.75 stays and 103.75 becomes
                    ' 3.75.
                    .Item("ZeiritsuDofukenZei") = LimitCheck(usercontext, .Item("ZeiritsuDofukenZei"), 2)
                    .Item("ZeiritsuShichosonZei") = LimitCheck(usercontext, .Item("ZeiritsuShichosonZei"), 2)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' The exchange rate and the foreign tax rates keep 3 integer digits, so 1234.56 becomes
        ''' 234.56.
        ''' </summary>
        Private Function HtsB06x04MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x04Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x04Meisai").Rows.Count - 1
                With ds.Tables("M_HtsB06x04Meisai").Rows(i)
                    ' Only the integer part counts, so an exchange rate of 150.123456 fits in 3
                    ' digits and keeps every fractional digit.
                    .Item("YenExchangeRate") = LimitCheck(usercontext, .Item("YenExchangeRate"), 3)
                    .Item("NofuForeignZeiritsu") = LimitCheck(usercontext, .Item("NofuForeignZeiritsu"), 3)
                    .Item("MinashiForeignZeiritsu") = LimitCheck(usercontext, .Item("MinashiForeignZeiritsu"), 3)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB06x07LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x07", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x07").Rows.Count - 1
                With ds.Tables("M_HtsB06x07").Rows(i)
                    ' KeizokuKoyoZokaRate keeps 3 digits: 150.5 stays, 1150.5 becomes 150.5.
                    .Item("KeizokuKoyoZokaRate") = LimitCheck(usercontext, .Item("KeizokuKoyoZokaRate"), 3)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' All of these rates keep one integer digit, so a rate of 10 or more loses its tens digit:
        ''' 10.5 becomes 0.5.
        ''' </summary>
        Private Function HtsB06x09LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x09", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x09").Rows.Count - 1
                With ds.Tables("M_HtsB06x09").Rows(i)
                    ' A fraction-only rate such as 0.08 is unchanged by the one-digit cut, since
                    ' its integer part 0 already fits.
                    .Item("ShikenKenkyuhiRate") = LimitCheck(usercontext, .Item("ShikenKenkyuhiRate"), 1)
                    .Item("ZogenShikenKenkyuhiRate") = LimitCheck(usercontext, .Item("ZogenShikenKenkyuhiRate"), 1)
                    .Item("ZeigakuKojoSetsuRitsuJigyouNendo") = LimitCheck(usercontext, .Item("ZeigakuKojoSetsuRitsuJigyouNendo"), 1)
                    .Item("ZeigakuKojoRateOver10Per") = LimitCheck(usercontext, .Item("ZeigakuKojoRateOver10Per"), 1)
                    .Item("ZogenShikenKenkyuhiRateOver2") = LimitCheck(usercontext, .Item("ZogenShikenKenkyuhiRateOver2"), 1)
                    .Item("ZogenShikenKenkyuhiRateOver3") = LimitCheck(usercontext, .Item("ZogenShikenKenkyuhiRateOver3"), 1)
                    .Item("ZeigakuKojoRate") = LimitCheck(usercontext, .Item("ZeigakuKojoRate"), 1)
                    .Item("TokureiKasanRate") = LimitCheck(usercontext, .Item("TokureiKasanRate"), 1)
                    .Item("ZogenShikenKenkyuhiRateOver4") = LimitCheck(usercontext, .Item("ZogenShikenKenkyuhiRateOver4"), 1)
                    .Item("ZogenShikenKenkyuhiRateOver5") = LimitCheck(usercontext, .Item("ZogenShikenKenkyuhiRateOver5"), 1)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Same one-digit rule as the B06x09 rates; 15 becomes 5.
        ''' </summary>
        Private Function HtsB06x10LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x10", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x10").Rows.Count - 1
                With ds.Tables("M_HtsB06x10").Rows(i)
                    ' Each column is cut on its own; a rate of 2.5 fits, while 25 keeps only its
                    ' last digit and becomes 5.
                    .Item("ZogenShikenKenkyuhiRate") = LimitCheck(usercontext, .Item("ZogenShikenKenkyuhiRate"), 1)
                    .Item("ZeigakuKojoRate") = LimitCheck(usercontext, .Item("ZeigakuKojoRate"), 1)
                    .Item("ZeigakuKojoRateOver10Per") = LimitCheck(usercontext, .Item("ZeigakuKojoRateOver10Per"), 1)
                    .Item("ZeigakuKojoRateResult") = LimitCheck(usercontext, .Item("ZeigakuKojoRateResult"), 1)
                    .Item("ShikenKenkyuhiRate") = LimitCheck(usercontext, .Item("ShikenKenkyuhiRate"), 1)
                    .Item("TokureiKasanRate") = LimitCheck(usercontext, .Item("TokureiKasanRate"), 1)
                    .Item("ZeigakuKojoRateOver5Per") = LimitCheck(usercontext, .Item("ZeigakuKojoRateOver5Per"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB06x19LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x19", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x19").Rows.Count - 1
                With ds.Tables("M_HtsB06x19").Rows(i)
                    ' KijunKoyoshaWariai keeps 3 integer digits after the 13-digit pass, so 75.5
                    ' stays and 1075.5 becomes 75.5.
                    .Item("KijunKoyoshaWariai") = LimitCheck(usercontext, .Item("KijunKoyoshaWariai"), 3)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Each of the three application rows keeps one integer digit per rate.
        ''' </summary>
        Private Function HtsB06x24LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB06x24", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB06x24").Rows.Count - 1
                With ds.Tables("M_HtsB06x24").Rows(i)
                    ' The Dai1, Dai2 and Dai3 groups get the same width, so 2.5 fits in each and
                    ' 12.5 becomes 2.5.
                    .Item("Dai1TekiyoKeizokuKyuyoZokaRateOver2") = LimitCheck(usercontext, .Item("Dai1TekiyoKeizokuKyuyoZokaRateOver2"), 1)
                    .Item("Dai1TekiyoKyoikuKunrenhiZokaRateOver2") = LimitCheck(usercontext, .Item("Dai1TekiyoKyoikuKunrenhiZokaRateOver2"), 1)
                    .Item("Dai1KuruminEruboshiRate") = LimitCheck(usercontext, .Item("Dai1KuruminEruboshiRate"), 1)
                    .Item("Dai2TekiyoKeizokuKyuyoZokaRateOver2") = LimitCheck(usercontext, .Item("Dai2TekiyoKeizokuKyuyoZokaRateOver2"), 1)
                    .Item("Dai2TekiyoKyoikuKunrenhiZokaRateOver2") = LimitCheck(usercontext, .Item("Dai2TekiyoKyoikuKunrenhiZokaRateOver2"), 1)
                    .Item("Dai2KuruminEruboshiRate") = LimitCheck(usercontext, .Item("Dai2KuruminEruboshiRate"), 1)
                    .Item("Dai3TekiyoKeizokuKyuyoZokaRateOver2") = LimitCheck(usercontext, .Item("Dai3TekiyoKeizokuKyuyoZokaRateOver2"), 1)
                    .Item("Dai3TekiyoKyoikuKunrenhiZokaRateOver2") = LimitCheck(usercontext, .Item("Dai3TekiyoKyoikuKunrenhiZokaRateOver2"), 1)
                    .Item("Dai3KuruminEruboshiRate") = LimitCheck(usercontext, .Item("Dai3KuruminEruboshiRate"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB08x01LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB08x01", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB08x01").Rows.Count - 1
                With ds.Tables("M_HtsB08x01").Rows(i)
                    ' KankeiEkiFusannyuGakuRateTotal keeps one integer digit: 0.5 stays, 10.5
                    ' becomes 0.5.
                    .Item("KankeiEkiFusannyuGakuRateTotal") = LimitCheck(usercontext, .Item("KankeiEkiFusannyuGakuRateTotal"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB08x01KankeiMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB08x01KankeiMeisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB08x01KankeiMeisai").Rows.Count - 1
                With ds.Tables("M_HtsB08x01KankeiMeisai").Rows(i)
                    ' KankeiEkiFusannyuGakuRate keeps one digit, the same width as the total
                    ' column in M_HtsB08x01.
                    .Item("KankeiEkiFusannyuGakuRate") = LimitCheck(usercontext, .Item("KankeiEkiFusannyuGakuRate"), 1)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' HoteiKuriireRitsu keeps 3 integer digits and the other three rates keep 1.
        ''' </summary>
        Private Function HtsB11x01x02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB11x01x02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB11x01x02").Rows.Count - 1
                With ds.Tables("M_HtsB11x01x02").Rows(i)
                    .Item("KuriireKashidaoreJissekiRitsu") = LimitCheck(usercontext, .Item("KuriireKashidaoreJissekiRitsu"), 1)
                    ' With 3 digits HoteiKuriireRitsu keeps 100 whole but turns 1000 into 0,
                    ' whereas the one-digit rates around it already turn 10 into 0.
                    .Item("HoteiKuriireRitsu") = LimitCheck(usercontext, .Item("HoteiKuriireRitsu"), 3)
                    .Item("SaikenKojoRate") = LimitCheck(usercontext, .Item("SaikenKojoRate"), 1)
                    .Item("KashidaoreJissekiRitsu") = LimitCheck(usercontext, .Item("KashidaoreJissekiRitsu"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB11x02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB11x02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB11x02").Rows.Count - 1
                With ds.Tables("M_HtsB11x02").Rows(i)
                    ' Both rates keep one integer digit; 0.25 stays and 12.25 becomes 2.25.
                    .Item("HempinRitsu") = LimitCheck(usercontext, .Item("HempinRitsu"), 1)
                    .Item("BaibaiRiekiRitsu") = LimitCheck(usercontext, .Item("BaibaiRiekiRitsu"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB14x02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB14x02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB14x02").Rows.Count - 1
                With ds.Tables("M_HtsB14x02").Rows(i)
                    ' All four columns keep one integer digit, so 7 stays and 17 becomes 7.
                    .Item("OtherShishutsumaeShotokuPercentGakuBunshi") = LimitCheck(usercontext, .Item("OtherShishutsumaeShotokuPercentGakuBunshi"), 1)
                    .Item("OtherSonkinSannyuLimitGakuBumbo") = LimitCheck(usercontext, .Item("OtherSonkinSannyuLimitGakuBumbo"), 1)
                    .Item("OtherShishutsumaeShotokuGakuSubBunshi") = LimitCheck(usercontext, .Item("OtherShishutsumaeShotokuGakuSubBunshi"), 1)
                    .Item("OtherShihonTsukiAmbunGakuSub1Bunshi") = LimitCheck(usercontext, .Item("OtherShihonTsukiAmbunGakuSub1Bunshi"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB16x01MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x01Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB16x01Meisai").Rows.Count - 1
                With ds.Tables("M_HtsB16x01Meisai").Rows(i)
                    ' ShokyakuRitsu keeps one integer digit; 0.125 and 1.125 fit, while 10.125
                    ' becomes 0.125.
                    .Item("ShokyakuRitsu") = LimitCheck(usercontext, .Item("ShokyakuRitsu"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB16x02MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x02Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB16x02Meisai").Rows.Count - 1
                With ds.Tables("M_HtsB16x02Meisai").Rows(i)
                    ' The same one-digit width for ShokyakuRitsu as in M_HtsB16x01Meisai.
                    .Item("ShokyakuRitsu") = LimitCheck(usercontext, .Item("ShokyakuRitsu"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsB16x10LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsB16x10", 13)
            For i As Integer = 0 To ds.Tables("M_HtsB16x10").Rows.Count - 1
                With ds.Tables("M_HtsB16x10").Rows(i)
                    ' KazeiUriageWariai keeps 3 digits: 95.5 stays, 1095.5 becomes 95.5.
                    .Item("KazeiUriageWariai") = LimitCheck(usercontext, .Item("KazeiUriageWariai"), 3)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Tax rates keep 2 integer digits, except ShotokuwariZeiritsu and ShunyuwariZeiritsu,
        ''' which keep 3.
        ''' </summary>
        Private Function HtsC06LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06").Rows.Count - 1
                With ds.Tables("M_HtsC06").Rows(i)
                    ' The 2-digit rates keep values such as 7.48 whole, while 107.48 keeps only
                    ' "07" and becomes 7.48.
                    .Item("HojinZeiwariRitsu") = LimitCheck(usercontext, .Item("HojinZeiwariRitsu"), 2)
                    .Item("TokyoSpecialKazeiRitsu") = LimitCheck(usercontext, .Item("TokyoSpecialKazeiRitsu"), 2)
                    .Item("TokyoshichosonlKazeiRitsu") = LimitCheck(usercontext, .Item("TokyoshichosonlKazeiRitsu"), 2)
                    .Item("Shotokuwari400UnderZeiRitsu") = LimitCheck(usercontext, .Item("Shotokuwari400UnderZeiRitsu"), 2)
                    .Item("Shotokuwari800UnderZeiRitsu") = LimitCheck(usercontext, .Item("Shotokuwari800UnderZeiRitsu"), 2)
                    .Item("Shotokuwari800OverZeiRitsu") = LimitCheck(usercontext, .Item("Shotokuwari800OverZeiRitsu"), 2)
                    .Item("ShotokuwariKeigenZeiRitsu") = LimitCheck(usercontext, .Item("ShotokuwariKeigenZeiRitsu"), 2)
                    .Item("FukakachiZeiRitsu") = LimitCheck(usercontext, .Item("FukakachiZeiRitsu"), 2)
                    .Item("ShihonZeiRitsu") = LimitCheck(usercontext, .Item("ShihonZeiRitsu"), 2)
                    .Item("ShunyuZeiRitsu") = LimitCheck(usercontext, .Item("ShunyuZeiRitsu"), 2)
                    ' With 3 digits, 100.5 fits here, though the same value would become 0.5 in
                    ' one of the 2-digit rate columns above.
                    .Item("ShotokuwariZeiritsu") = LimitCheck(usercontext, .Item("ShotokuwariZeiritsu"), 3)
                    .Item("ShunyuwariZeiritsu") = LimitCheck(usercontext, .Item("ShunyuwariZeiritsu"), 3)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Same widths as M_HtsC06, applied to the D1 and D3 rate columns of the second sheet.
        ''' </summary>
        Private Function HtsC06Sono2LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06Sono2", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06Sono2").Rows.Count - 1
                With ds.Tables("M_HtsC06Sono2").Rows(i)
                    .Item("HojinZeiwariRitsu") = LimitCheck(usercontext, .Item("HojinZeiwariRitsu"), 2)
                    .Item("TokyoSpecialKazeiRitsu") = LimitCheck(usercontext, .Item("TokyoSpecialKazeiRitsu"), 2)
                    .Item("TokyoshichosonlKazeiRitsu") = LimitCheck(usercontext, .Item("TokyoshichosonlKazeiRitsu"), 2)
                    .Item("D1Shotokuwari400UnderZeiRitsu") = LimitCheck(usercontext, .Item("D1Shotokuwari400UnderZeiRitsu"), 2)
                    .Item("D1Shotokuwari800UnderZeiRitsu") = LimitCheck(usercontext, .Item("D1Shotokuwari800UnderZeiRitsu"), 2)
                    .Item("D1Shotokuwari800OverZeiRitsu") = LimitCheck(usercontext, .Item("D1Shotokuwari800OverZeiRitsu"), 2)
                    .Item("D1ShotokuwariKeigenZeiRitsu") = LimitCheck(usercontext, .Item("D1ShotokuwariKeigenZeiRitsu"), 2)
                    .Item("D1FukakachiZeiRitsu") = LimitCheck(usercontext, .Item("D1FukakachiZeiRitsu"), 2)
                    .Item("D1ShihonZeiRitsu") = LimitCheck(usercontext, .Item("D1ShihonZeiRitsu"), 2)
                    ' The D3 rates keep 2 digits, so D3ShotokuwariZeiRitsu is cut to 2 even though
                    ' the unprefixed ShotokuwariZeiritsu below keeps 3.
                    .Item("D3ShotokuwariZeiRitsu") = LimitCheck(usercontext, .Item("D3ShotokuwariZeiRitsu"), 2)
                    .Item("D3FukakachiZeiRitsu") = LimitCheck(usercontext, .Item("D3FukakachiZeiRitsu"), 2)
                    .Item("D3ShihonZeiRitsu") = LimitCheck(usercontext, .Item("D3ShihonZeiRitsu"), 2)
                    .Item("D3ShunyuZeiRitsu") = LimitCheck(usercontext, .Item("D3ShunyuZeiRitsu"), 2)
                    .Item("ShotokuwariZeiritsu") = LimitCheck(usercontext, .Item("ShotokuwariZeiritsu"), 3)
                    .Item("ShunyuwariZeiritsu") = LimitCheck(usercontext, .Item("ShunyuwariZeiritsu"), 3)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' ShuJugyoshaTotal keeps 5 digits and the 23 numbered JugyoshaTotal columns keep 6. All 24
        ''' columns must exist in the table.
        ''' </summary>
        Private Function HtsC06x04x03LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x04x03", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x04x03").Rows.Count - 1
                With ds.Tables("M_HtsC06x04x03").Rows(i)
                    ' ShuJugyoshaTotal keeps 5 digits, so 123456 becomes 23456 there, while the
                    ' same value in any numbered JugyoshaTotal column keeps all 6 digits.
                    .Item("ShuJugyoshaTotal") = LimitCheck(usercontext, .Item("ShuJugyoshaTotal"), 5)
                    .Item("JugyoshaTotal1") = LimitCheck(usercontext, .Item("JugyoshaTotal1"), 6)
                    .Item("JugyoshaTotal2") = LimitCheck(usercontext, .Item("JugyoshaTotal2"), 6)
                    .Item("JugyoshaTotal3") = LimitCheck(usercontext, .Item("JugyoshaTotal3"), 6)
                    .Item("JugyoshaTotal4") = LimitCheck(usercontext, .Item("JugyoshaTotal4"), 6)
                    .Item("JugyoshaTotal5") = LimitCheck(usercontext, .Item("JugyoshaTotal5"), 6)
                    .Item("JugyoshaTotal6") = LimitCheck(usercontext, .Item("JugyoshaTotal6"), 6)
                    .Item("JugyoshaTotal7") = LimitCheck(usercontext, .Item("JugyoshaTotal7"), 6)
                    .Item("JugyoshaTotal8") = LimitCheck(usercontext, .Item("JugyoshaTotal8"), 6)
                    .Item("JugyoshaTotal9") = LimitCheck(usercontext, .Item("JugyoshaTotal9"), 6)
                    .Item("JugyoshaTotal10") = LimitCheck(usercontext, .Item("JugyoshaTotal10"), 6)
                    .Item("JugyoshaTotal11") = LimitCheck(usercontext, .Item("JugyoshaTotal11"), 6)
                    .Item("JugyoshaTotal12") = LimitCheck(usercontext, .Item("JugyoshaTotal12"), 6)
                    .Item("JugyoshaTotal13") = LimitCheck(usercontext, .Item("JugyoshaTotal13"), 6)
                    .Item("JugyoshaTotal14") = LimitCheck(usercontext, .Item("JugyoshaTotal14"), 6)
                    .Item("JugyoshaTotal15") = LimitCheck(usercontext, .Item("JugyoshaTotal15"), 6)
                    .Item("JugyoshaTotal16") = LimitCheck(usercontext, .Item("JugyoshaTotal16"), 6)
                    .Item("JugyoshaTotal17") = LimitCheck(usercontext, .Item("JugyoshaTotal17"), 6)
                    .Item("JugyoshaTotal18") = LimitCheck(usercontext, .Item("JugyoshaTotal18"), 6)
                    .Item("JugyoshaTotal19") = LimitCheck(usercontext, .Item("JugyoshaTotal19"), 6)
                    .Item("JugyoshaTotal20") = LimitCheck(usercontext, .Item("JugyoshaTotal20"), 6)
                    .Item("JugyoshaTotal21") = LimitCheck(usercontext, .Item("JugyoshaTotal21"), 6)
                    .Item("JugyoshaTotal22") = LimitCheck(usercontext, .Item("JugyoshaTotal22"), 6)
                    .Item("JugyoshaTotal23") = LimitCheck(usercontext, .Item("JugyoshaTotal23"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC06x05LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05").Rows.Count - 1
                With ds.Tables("M_HtsC06x05").Rows(i)
                    ' Both ForeignKimatsu columns keep 6 digits: 123456 stays and 1234567 becomes
                    ' 234567.
                    .Item("ForeignKimatsuJugyosha") = LimitCheck(usercontext, .Item("ForeignKimatsuJugyosha"), 6)
                    .Item("ForeignKimatsuSoJugyosha") = LimitCheck(usercontext, .Item("ForeignKimatsuSoJugyosha"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC06x05x02x02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x02x02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05x02x02").Rows.Count - 1
                With ds.Tables("M_HtsC06x05x02x02").Rows(i)
                    ' Both columns keep 6 digits, the same width as the ForeignKimatsuJugyosha
                    ' column of M_HtsC06x05.
                    .Item("ForeignKimatsuJugyosha") = LimitCheck(usercontext, .Item("ForeignKimatsuJugyosha"), 6)
                    .Item("ForeignKimatsuJugyoshaTotal") = LimitCheck(usercontext, .Item("ForeignKimatsuJugyoshaTotal"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC06x05x02x03LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x02x03", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05x02x03").Rows.Count - 1
                With ds.Tables("M_HtsC06x05x02x03").Rows(i)
                    ' All eight columns keep 6 digits, so 2000000 keeps only "000000" and becomes
                    ' 0.
                    .Item("ShunyuOtherKimatsuJigyosha") = LimitCheck(usercontext, .Item("ShunyuOtherKimatsuJigyosha"), 6)
                    .Item("ShunyuKimatsuJigyoshaTotal") = LimitCheck(usercontext, .Item("ShunyuKimatsuJigyoshaTotal"), 6)
                    .Item("HikazeiJigyoKimatsuJugyosha") = LimitCheck(usercontext, .Item("HikazeiJigyoKimatsuJugyosha"), 6)
                    .Item("HikazeiKimatsuJugyosha") = LimitCheck(usercontext, .Item("HikazeiKimatsuJugyosha"), 6)
                    .Item("ForeignJigyoKimatsuJugyosha") = LimitCheck(usercontext, .Item("ForeignJigyoKimatsuJugyosha"), 6)
                    .Item("ForeignJigyoKimatsuJugyoshaTotal") = LimitCheck(usercontext, .Item("ForeignJigyoKimatsuJugyoshaTotal"), 6)
                    .Item("ForeignKokunaiHikazeiJigyoKimatsuJugyosha") = LimitCheck(usercontext, .Item("ForeignKokunaiHikazeiJigyoKimatsuJugyosha"), 6)
                    .Item("ForeignKokunaiJigyoKimatsuJugyosha") = LimitCheck(usercontext, .Item("ForeignKokunaiJigyoKimatsuJugyosha"), 6)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' The share-count and loan totals for both periods keep 11 digits, and
        ''' TokuteiKabuChoboRate keeps 3.
        ''' </summary>
        Private Function HtsC06x05x02x04LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x02x04", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05x02x04").Rows.Count - 1
                With ds.Tables("M_HtsC06x05x02x04").Rows(i)
                    ' TokuteiKabuChoboRate keeps 3 digits, so 250.75 stays and 1250.75 becomes
                    ' 250.75.
                    .Item("TokuteiKabuChoboRate") = LimitCheck(usercontext, .Item("TokuteiKabuChoboRate"), 3)
                    ' The Touki and Zenki totals keep 11 digits: 123456789012 becomes 23456789012,
                    ' and any 11-digit value stays.
                    .Item("ToukiHakkoKabuTotal") = LimitCheck(usercontext, .Item("ToukiHakkoKabuTotal"), 11)
                    .Item("ToukiHoyuJikoKabuTotal") = LimitCheck(usercontext, .Item("ToukiHoyuJikoKabuTotal"), 11)
                    .Item("ToukiHoyuKabuChoboTotal") = LimitCheck(usercontext, .Item("ToukiHoyuKabuChoboTotal"), 11)
                    .Item("ToukiKashitsukeTotal") = LimitCheck(usercontext, .Item("ToukiKashitsukeTotal"), 11)
                    .Item("ToukiShasaiTotal") = LimitCheck(usercontext, .Item("ToukiShasaiTotal"), 11)
                    .Item("ToukiKashitukeShasaiTotal") = LimitCheck(usercontext, .Item("ToukiKashitukeShasaiTotal"), 11)
                    .Item("ZenkiHakkoKabuTotal") = LimitCheck(usercontext, .Item("ZenkiHakkoKabuTotal"), 11)
                    .Item("ZenkiHoyuJikoKabuTotal") = LimitCheck(usercontext, .Item("ZenkiHoyuJikoKabuTotal"), 11)
                    .Item("ZenkiHoyuKabuChoboTotal") = LimitCheck(usercontext, .Item("ZenkiHoyuKabuChoboTotal"), 11)
                    .Item("ZenkiKashitsukeTotal") = LimitCheck(usercontext, .Item("ZenkiKashitsukeTotal"), 11)
                    .Item("ZenkiShasaiTotal") = LimitCheck(usercontext, .Item("ZenkiShasaiTotal"), 11)
                    .Item("ZenkiKashitukeShasaiTotal") = LimitCheck(usercontext, .Item("ZenkiKashitukeShasaiTotal"), 11)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Every Decimal column of this table is cut to 11 digits, not 13, before MochikabuRate is
        ''' cut to 3.
        ''' </summary>
        Private Function HtsC06x05x02x04ZenkiMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' A 12-digit amount such as 100000000000 keeps only "00000000000" here and becomes 0.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x02x04ZenkiMeisai", 11)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows.Count - 1
                With ds.Tables("M_HtsC06x05x02x04ZenkiMeisai").Rows(i)
                    ' MochikabuRate keeps 3 digits: 66.6 stays, 1066.6 becomes 66.6.
                    .Item("MochikabuRate") = LimitCheck(usercontext, .Item("MochikabuRate"), 3)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Same widths as the previous-period detail: 11 for the whole table, 3 for MochikabuRate.
        ''' </summary>
        Private Function HtsC06x05x02x04ToukiMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x02x04ToukiMeisai", 11)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows.Count - 1
                With ds.Tables("M_HtsC06x05x02x04ToukiMeisai").Rows(i)
                    ' The same 3-digit MochikabuRate cut as in the Zenki detail, applied to the
                    ' Touki rows.
                    .Item("MochikabuRate") = LimitCheck(usercontext, .Item("MochikabuRate"), 3)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC06x05x03MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x03Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05x03Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC06x05x03Meisai").Rows(i)
                    ' KimatsuJugyosha keeps 6 digits, so 7654321 becomes 654321.
                    .Item("KimatsuJugyosha") = LimitCheck(usercontext, .Item("KimatsuJugyosha"), 6)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Worker counts keep 6 digits and working time keeps 7.
        ''' </summary>
        Private Function HtsC06x05x03x02HihakenMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x03x02HihakenMeisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows.Count - 1
                With ds.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows(i)
                    .Item("HakenmotoRodoNin") = LimitCheck(usercontext, .Item("HakenmotoRodoNin"), 6)
                    ' HakenmotoRodoTime keeps 7 digits, one more than HakenmotoRodoNin: 1234567
                    ' stays, 12345678 becomes 2345678.
                    .Item("HakenmotoRodoTime") = LimitCheck(usercontext, .Item("HakenmotoRodoTime"), 7)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Same widths as the non-dispatch detail: 6 for the worker count, 7 for working time.
        ''' </summary>
        Private Function HtsC06x05x03x02HakenMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x05x03x02HakenMeisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x05x03x02HakenMeisai").Rows.Count - 1
                With ds.Tables("M_HtsC06x05x03x02HakenMeisai").Rows(i)
                    .Item("HakensakiRodoNin") = LimitCheck(usercontext, .Item("HakensakiRodoNin"), 6)
                    ' The Haken detail uses the Hakensaki columns with the same 6 and 7 widths as
                    ' the Hakenmoto columns of the Hihaken detail.
                    .Item("HakensakiRodoTime") = LimitCheck(usercontext, .Item("HakensakiRodoTime"), 7)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC06x14LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC06x14", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC06x14").Rows.Count - 1
                With ds.Tables("M_HtsC06x14").Rows(i)
                    ' All five Zeiritsu columns keep one integer digit; 3.75 stays, 13.75 becomes
                    ' 3.75.
                    .Item("Nen400ikaZeiritsu") = LimitCheck(usercontext, .Item("Nen400ikaZeiritsu"), 1)
                    .Item("Nen800ikaZeiritsu") = LimitCheck(usercontext, .Item("Nen800ikaZeiritsu"), 1)
                    .Item("Nen800ChoZeiritsu") = LimitCheck(usercontext, .Item("Nen800ChoZeiritsu"), 1)
                    .Item("KeigenZeiritsu") = LimitCheck(usercontext, .Item("KeigenZeiritsu"), 1)
                    .Item("ShunyugakuZeiritsu") = LimitCheck(usercontext, .Item("ShunyugakuZeiritsu"), 1)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC07x02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC07x02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC07x02").Rows.Count - 1
                With ds.Tables("M_HtsC07x02").Rows(i)
                    ' The four JugyoshaSu columns keep 6 digits each; 1000000 becomes 0.
                    .Item("SpecialTodofukenJugyoshaSu") = LimitCheck(usercontext, .Item("SpecialTodofukenJugyoshaSu"), 6)
                    .Item("SpecialShichosonJugyoshaSu") = LimitCheck(usercontext, .Item("SpecialShichosonJugyoshaSu"), 6)
                    .Item("TotalTodofukenJugyoshaSu") = LimitCheck(usercontext, .Item("TotalTodofukenJugyoshaSu"), 6)
                    .Item("TotalShichosonJugyoshaSu") = LimitCheck(usercontext, .Item("TotalShichosonJugyoshaSu"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC07x02Sono1MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC07x02Sono1Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC07x02Sono1Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC07x02Sono1Meisai").Rows(i)
                    ' JugyoshaSu keeps 6 digits, so 999999 is the largest value kept whole.
                    .Item("JugyoshaSu") = LimitCheck(usercontext, .Item("JugyoshaSu"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC07x02Sono2MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC07x02Sono2Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC07x02Sono2Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC07x02Sono2Meisai").Rows(i)
                    ' Both JugyoshaSu columns keep 6 digits, as in the Sono1 detail.
                    .Item("TodofukenJugyoshaSu") = LimitCheck(usercontext, .Item("TodofukenJugyoshaSu"), 6)
                    .Item("ShichosonJugyoshaSu") = LimitCheck(usercontext, .Item("ShichosonJugyoshaSu"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC20x04MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC20x04Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC20x04Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC20x04Meisai").Rows(i)
                    ' JugyoshaSu keeps 6 digits after the 13-digit pass.
                    .Item("JugyoshaSu") = LimitCheck(usercontext, .Item("JugyoshaSu"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC07x02x02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC07x02x02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC07x02x02").Rows.Count - 1
                With ds.Tables("M_HtsC07x02x02").Rows(i)
                    .Item("JugyoshaSu") = LimitCheck(usercontext, .Item("JugyoshaSu"), 6)
                    ' TokyoSpecialZeiritsu keeps 2 digits while the JugyoshaSu columns keep 6, so
                    ' 12.5 stays in the rate column and 1234567 becomes 234567 in a JugyoshaSu
                    ' column.
                    .Item("TokyoSpecialZeiritsu") = LimitCheck(usercontext, .Item("TokyoSpecialZeiritsu"), 2)
                    .Item("HoseigoJugyoshaSu") = LimitCheck(usercontext, .Item("HoseigoJugyoshaSu"), 6)
                    .Item("HoseigoJugyoshaSuCalcRitsu") = LimitCheck(usercontext, .Item("HoseigoJugyoshaSuCalcRitsu"), 2)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC07x02x02MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC07x02x02Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC07x02x02Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC07x02x02Meisai").Rows(i)
                    .Item("JugyoshaSu") = LimitCheck(usercontext, .Item("JugyoshaSu"), 6)
                    ' The single Zeiritsu column keeps 2 digits between the two 6-digit JugyoshaSu
                    ' columns.
                    .Item("Zeiritsu") = LimitCheck(usercontext, .Item("Zeiritsu"), 2)
                    .Item("HoseigoJugyoshaSu") = LimitCheck(usercontext, .Item("HoseigoJugyoshaSu"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC20x04x02LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC20x04x02", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC20x04x02").Rows.Count - 1
                With ds.Tables("M_HtsC20x04x02").Rows(i)
                    .Item("JugyoshaSu") = LimitCheck(usercontext, .Item("JugyoshaSu"), 6)
                    ' The same widths as M_HtsC07x02x02: 2 for the two rate columns, 6 for the two
                    ' JugyoshaSu columns.
                    .Item("TokyoSpecialZeiritsu") = LimitCheck(usercontext, .Item("TokyoSpecialZeiritsu"), 2)
                    .Item("HoseigoJugyoshaSu") = LimitCheck(usercontext, .Item("HoseigoJugyoshaSu"), 6)
                    .Item("HoseigoJugyoshaSuCalcRitsu") = LimitCheck(usercontext, .Item("HoseigoJugyoshaSuCalcRitsu"), 2)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC20x04x02MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC20x04x02Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC20x04x02Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC20x04x02Meisai").Rows(i)
                    .Item("JugyoshaSu") = LimitCheck(usercontext, .Item("JugyoshaSu"), 6)
                    ' The same widths as M_HtsC07x02x02Meisai: 2 for Zeiritsu, 6 for both
                    ' JugyoshaSu columns.
                    .Item("Zeiritsu") = LimitCheck(usercontext, .Item("Zeiritsu"), 2)
                    .Item("HoseigoJugyoshaSu") = LimitCheck(usercontext, .Item("HoseigoJugyoshaSu"), 6)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Same widths as the matching totals in HtsJigyoshoInfoLimitCheck: 4 for the 400-level
        ''' fields, 6 for the prefecture split headcount, and 8 for the rest.
        ''' </summary>
        Private Function HtsC10LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC10", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC10").Rows.Count - 1
                With ds.Tables("M_HtsC10").Rows(i)
                    ' The three 400-level columns keep 4 digits: 4000 stays, 40000 keeps only
                    ' "0000" and becomes 0.
                    .Item("JigyoShotoku400UnderTotalUp") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderTotalUp"), 4)
                    .Item("JigyoShotoku400UnderTotalDown") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderTotalDown"), 4)
                    .Item("JigyoShotoku400UnderTotal") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderTotal"), 4)
                    .Item("JigyoShotoku800UnderTotalUp") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderTotalUp"), 8)
                    .Item("JigyoShotoku800UnderTotalDown") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderTotalDown"), 8)
                    .Item("JigyoShotoku800UnderTotal") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderTotal"), 8)
                    .Item("JigyoShotoku800OverTotalUp") = LimitCheck(usercontext, .Item("JigyoShotoku800OverTotalUp"), 8)
                    .Item("JigyoShotoku800OverTotalDown") = LimitCheck(usercontext, .Item("JigyoShotoku800OverTotalDown"), 8)
                    .Item("JigyoShotoku800OverTotal") = LimitCheck(usercontext, .Item("JigyoShotoku800OverTotal"), 8)
                    .Item("JigyoShotokuTotalUp") = LimitCheck(usercontext, .Item("JigyoShotokuTotalUp"), 8)
                    .Item("JigyoShotokuTotalDown") = LimitCheck(usercontext, .Item("JigyoShotokuTotalDown"), 8)
                    .Item("JigyoShotokuTotal") = LimitCheck(usercontext, .Item("JigyoShotokuTotal"), 8)
                    .Item("JigyoFukakachiTotalUp") = LimitCheck(usercontext, .Item("JigyoFukakachiTotalUp"), 8)
                    .Item("JigyoFukakachiTotalDown") = LimitCheck(usercontext, .Item("JigyoFukakachiTotalDown"), 8)
                    .Item("JigyoFukakachiTotal") = LimitCheck(usercontext, .Item("JigyoFukakachiTotal"), 8)
                    .Item("JigyoShihonkinUp") = LimitCheck(usercontext, .Item("JigyoShihonkinUp"), 8)
                    .Item("JigyoShihonkinDown") = LimitCheck(usercontext, .Item("JigyoShihonkinDown"), 8)
                    .Item("JigyoShihonkinTotal") = LimitCheck(usercontext, .Item("JigyoShihonkinTotal"), 8)
                    .Item("JigyoShunyuTotalUp") = LimitCheck(usercontext, .Item("JigyoShunyuTotalUp"), 8)
                    .Item("JigyoShunyuTotalDown") = LimitCheck(usercontext, .Item("JigyoShunyuTotalDown"), 8)
                    .Item("JigyoShunyuTotal") = LimitCheck(usercontext, .Item("JigyoShunyuTotal"), 8)
                    .Item("DofukenBunkatsuKijunNinTotal") = LimitCheck(usercontext, .Item("DofukenBunkatsuKijunNinTotal"), 6)
                    .Item("DofukenBunkatsuStandardTotal") = LimitCheck(usercontext, .Item("DofukenBunkatsuStandardTotal"), 8)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' The two tax-rate columns keep 3 integer digits and the headcount columns keep 8.
        ''' </summary>
        Private Function HtsC20MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC20Meisai", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC20Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC20Meisai").Rows(i)
                    ' The two KazeiStandardHojinZeiritsu columns keep 3 digits, so 10.4 stays and
                    ' 1010.4 becomes 10.4.
                    .Item("KazeiStandardHojinZeiritsu") = LimitCheck(usercontext, .Item("KazeiStandardHojinZeiritsu"), 3)
                    .Item("KazeiStandardHojinZeiritsuMulti") = LimitCheck(usercontext, .Item("KazeiStandardHojinZeiritsuMulti"), 3)
                    ' The Jugyo columns keep 8 digits: 12345678 stays, 123456789 becomes 23456789.
                    .Item("JigyoshoShichosonJugyo1") = LimitCheck(usercontext, .Item("JigyoshoShichosonJugyo1"), 8)
                    .Item("JigyoshoKintowariJugyo1") = LimitCheck(usercontext, .Item("JigyoshoKintowariJugyo1"), 8)
                    .Item("JigyoshoShichosonJugyo2") = LimitCheck(usercontext, .Item("JigyoshoShichosonJugyo2"), 8)
                    .Item("JigyoshoKintowariJugyo2") = LimitCheck(usercontext, .Item("JigyoshoKintowariJugyo2"), 8)
                    .Item("AllJugyoTotal") = LimitCheck(usercontext, .Item("AllJugyoTotal"), 8)
                    .Item("ShichosonJugyoTotal") = LimitCheck(usercontext, .Item("ShichosonJugyoTotal"), 8)
                    .Item("KintowariJugyoTotal") = LimitCheck(usercontext, .Item("KintowariJugyoTotal"), 8)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsY06x04x03LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsY06x04x03", 13)
            For i As Integer = 0 To ds.Tables("M_HtsY06x04x03").Rows.Count - 1
                With ds.Tables("M_HtsY06x04x03").Rows(i)
                    ' Same columns and widths as the M_HtsC06x04x03 helper: 5 for ShuJugyoshaTotal
                    ' and 6 for each numbered JugyoshaTotal, and all 24 columns must exist in this
                    ' table too.
                    .Item("ShuJugyoshaTotal") = LimitCheck(usercontext, .Item("ShuJugyoshaTotal"), 5)
                    .Item("JugyoshaTotal1") = LimitCheck(usercontext, .Item("JugyoshaTotal1"), 6)
                    .Item("JugyoshaTotal2") = LimitCheck(usercontext, .Item("JugyoshaTotal2"), 6)
                    .Item("JugyoshaTotal3") = LimitCheck(usercontext, .Item("JugyoshaTotal3"), 6)
                    .Item("JugyoshaTotal4") = LimitCheck(usercontext, .Item("JugyoshaTotal4"), 6)
                    .Item("JugyoshaTotal5") = LimitCheck(usercontext, .Item("JugyoshaTotal5"), 6)
                    .Item("JugyoshaTotal6") = LimitCheck(usercontext, .Item("JugyoshaTotal6"), 6)
                    .Item("JugyoshaTotal7") = LimitCheck(usercontext, .Item("JugyoshaTotal7"), 6)
                    .Item("JugyoshaTotal8") = LimitCheck(usercontext, .Item("JugyoshaTotal8"), 6)
                    .Item("JugyoshaTotal9") = LimitCheck(usercontext, .Item("JugyoshaTotal9"), 6)
                    .Item("JugyoshaTotal10") = LimitCheck(usercontext, .Item("JugyoshaTotal10"), 6)
                    .Item("JugyoshaTotal11") = LimitCheck(usercontext, .Item("JugyoshaTotal11"), 6)
                    .Item("JugyoshaTotal12") = LimitCheck(usercontext, .Item("JugyoshaTotal12"), 6)
                    .Item("JugyoshaTotal13") = LimitCheck(usercontext, .Item("JugyoshaTotal13"), 6)
                    .Item("JugyoshaTotal14") = LimitCheck(usercontext, .Item("JugyoshaTotal14"), 6)
                    .Item("JugyoshaTotal15") = LimitCheck(usercontext, .Item("JugyoshaTotal15"), 6)
                    .Item("JugyoshaTotal16") = LimitCheck(usercontext, .Item("JugyoshaTotal16"), 6)
                    .Item("JugyoshaTotal17") = LimitCheck(usercontext, .Item("JugyoshaTotal17"), 6)
                    .Item("JugyoshaTotal18") = LimitCheck(usercontext, .Item("JugyoshaTotal18"), 6)
                    .Item("JugyoshaTotal19") = LimitCheck(usercontext, .Item("JugyoshaTotal19"), 6)
                    .Item("JugyoshaTotal20") = LimitCheck(usercontext, .Item("JugyoshaTotal20"), 6)
                    .Item("JugyoshaTotal21") = LimitCheck(usercontext, .Item("JugyoshaTotal21"), 6)
                    .Item("JugyoshaTotal22") = LimitCheck(usercontext, .Item("JugyoshaTotal22"), 6)
                    .Item("JugyoshaTotal23") = LimitCheck(usercontext, .Item("JugyoshaTotal23"), 6)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' The previous-year rates keep 2 integer digits, while ShotokuwariZeiritsu and
        ''' ShunyuwariZeiritsu keep 3.
        ''' </summary>
        Private Function HtsYoteiDofukenLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsYoteiDofuken", 13)
            For i As Integer = 0 To ds.Tables("M_HtsYoteiDofuken").Rows.Count - 1
                With ds.Tables("M_HtsYoteiDofuken").Rows(i)
                    ' The Zennen rates keep 2 digits: 9.6 stays, 109.6 becomes 9.6.
                    .Item("ZennenShotokuUnder400ZeiRitsu") = LimitCheck(usercontext, .Item("ZennenShotokuUnder400ZeiRitsu"), 2)
                    .Item("ZennenShotoku400To800ZeiRitsu") = LimitCheck(usercontext, .Item("ZennenShotoku400To800ZeiRitsu"), 2)
                    .Item("ZennenShotokuOver400ZeiRitsu") = LimitCheck(usercontext, .Item("ZennenShotokuOver400ZeiRitsu"), 2)
                    .Item("ZennenShotokuKeigenZeiritsuZeiRitsu") = LimitCheck(usercontext, .Item("ZennenShotokuKeigenZeiritsuZeiRitsu"), 2)
                    .Item("ZennenFukakachiwariZeiritsu") = LimitCheck(usercontext, .Item("ZennenFukakachiwariZeiritsu"), 2)
                    .Item("ZennenShihonwariZeiritsu") = LimitCheck(usercontext, .Item("ZennenShihonwariZeiritsu"), 2)
                    .Item("ZennenShunyuwariZeiritsu") = LimitCheck(usercontext, .Item("ZennenShunyuwariZeiritsu"), 2)
                    ' The two current rates keep 3 digits, so 100.5 fits whole here.
                    .Item("ShotokuwariZeiritsu") = LimitCheck(usercontext, .Item("ShotokuwariZeiritsu"), 3)
                    .Item("ShunyuwariZeiritsu") = LimitCheck(usercontext, .Item("ShunyuwariZeiritsu"), 3)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' The previous-year D1 and D3 rates keep 2 integer digits, and the two current Shotokuwari
        ''' rates keep 3.
        ''' </summary>
        Private Function HtsYoteiDofukenSono2JiyoLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsYoteiDofukenSono2Jiyo", 13)
            For i As Integer = 0 To ds.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows.Count - 1
                With ds.Tables("M_HtsYoteiDofukenSono2Jiyo").Rows(i)
                    ' A negative Zennen rate such as -123.4 splits into -123 and -0.4; "-123"
                    ' keeps "23", the sign is put back, and the result is -23.4.
                    .Item("D1ZennenFukakachiwariZeiritsu") = LimitCheck(usercontext, .Item("D1ZennenFukakachiwariZeiritsu"), 2)
                    .Item("D1ZennenShihonwariZeiritsu") = LimitCheck(usercontext, .Item("D1ZennenShihonwariZeiritsu"), 2)
                    .Item("D3ZennenShotokuwariZeiritsu") = LimitCheck(usercontext, .Item("D3ZennenShotokuwariZeiritsu"), 2)
                    .Item("D3ZennenFukakachiwariZeiritsu") = LimitCheck(usercontext, .Item("D3ZennenFukakachiwariZeiritsu"), 2)
                    .Item("D3ZennenShihonwariZeiritsu") = LimitCheck(usercontext, .Item("D3ZennenShihonwariZeiritsu"), 2)
                    .Item("D3ZennenShunyuwariZeiritsu") = LimitCheck(usercontext, .Item("D3ZennenShunyuwariZeiritsu"), 2)
                    ' D1ShotokuwariZeiritsu and D3ShotokuwariZeiritsu keep 3 digits, one more than
                    ' the Zennen rates above.
                    .Item("D1ShotokuwariZeiritsu") = LimitCheck(usercontext, .Item("D1ShotokuwariZeiritsu"), 3)
                    .Item("D3ShotokuwariZeiritsu") = LimitCheck(usercontext, .Item("D3ShotokuwariZeiritsu"), 3)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC20x03LimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC20x03", 13)
            For i As Integer = 0 To ds.Tables("M_HtsC20x03").Rows.Count - 1
                With ds.Tables("M_HtsC20x03").Rows(i)
                    ' The three Jugyoin columns keep 8 digits, the same width the
                    ' M_HtsC20x03Meisai helper uses for its whole table.
                    .Item("JimushoJigyoushoJugyoin1") = LimitCheck(usercontext, .Item("JimushoJigyoushoJugyoin1"), 8)
                    .Item("JimushoJigyoushoJugyoin2") = LimitCheck(usercontext, .Item("JimushoJigyoushoJugyoin2"), 8)
                    .Item("JimushoJigyoushoJugyoinTotal") = LimitCheck(usercontext, .Item("JimushoJigyoushoJugyoinTotal"), 8)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Every Decimal column is cut to 8 digits first. Each named width here is 8 or less, so
        ''' the second pass can only narrow a value further.
        ''' </summary>
        Private Function HtsC10xSeizoLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' 8 rather than 13 is the whole-table width here, so 123456789.5 in any Decimal column
            ' becomes 23456789.5.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC10xSeizo", 8)
            For i As Integer = 0 To ds.Tables("M_HtsC10xSeizo").Rows.Count - 1
                With ds.Tables("M_HtsC10xSeizo").Rows(i)
                    ' JigyoBunkatsuKijunJitsu keeps 6 digits while JigyoBunkatsuKijun keeps 8, so
                    ' 1234567 becomes 234567 in the first and stays whole in the second.
                    .Item("JigyoBunkatsuKijunJitsu") = LimitCheck(usercontext, .Item("JigyoBunkatsuKijunJitsu"), 6)
                    .Item("JigyoBunkatsuKijun") = LimitCheck(usercontext, .Item("JigyoBunkatsuKijun"), 8)
                    .Item("DofukenBunkatsuKijunNin") = LimitCheck(usercontext, .Item("DofukenBunkatsuKijunNin"), 6)
                    ' JigyoShotoku400Under keeps 4 digits and JigyoShotoku800Under keeps 8.
                    .Item("JigyoShotoku400Under") = LimitCheck(usercontext, .Item("JigyoShotoku400Under"), 4)
                    .Item("JigyoShotoku800Under") = LimitCheck(usercontext, .Item("JigyoShotoku800Under"), 8)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Whole-table width 8, then JigyoBunkatsuKijunUp 8, JigyoBunkatsuKijunTotal 6,
        ''' JigyoBunkatsuKijunDown 5, and the 400-level fields 4.
        ''' </summary>
        Private Function HtsC10xHiSeizoLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' 8 is the whole-table width, as in M_HtsC10xSeizo.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC10xHiSeizo", 8)
            For i As Integer = 0 To ds.Tables("M_HtsC10xHiSeizo").Rows.Count - 1
                With ds.Tables("M_HtsC10xHiSeizo").Rows(i)
                    .Item("JigyoBunkatsuKijunUp") = LimitCheck(usercontext, .Item("JigyoBunkatsuKijunUp"), 8)
                    .Item("JigyoBunkatsuKijunTotal") = LimitCheck(usercontext, .Item("JigyoBunkatsuKijunTotal"), 6)
                    .Item("DofukenBunkatsuKijunNin") = LimitCheck(usercontext, .Item("DofukenBunkatsuKijunNin"), 6)
                    ' JigyoBunkatsuKijunDown keeps 5 digits, so 123456 becomes 23456 there, while
                    ' the same value in JigyoBunkatsuKijunTotal keeps 6 digits and stays whole.
                    .Item("JigyoBunkatsuKijunDown") = LimitCheck(usercontext, .Item("JigyoBunkatsuKijunDown"), 5)
                    .Item("JigyoShotoku400UnderUp") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderUp"), 4)
                    .Item("JigyoShotoku400UnderDown") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderDown"), 4)
                    .Item("JigyoShotoku400UnderTotal") = LimitCheck(usercontext, .Item("JigyoShotoku400UnderTotal"), 4)
                    .Item("JigyoShotoku800UnderUp") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderUp"), 8)
                    .Item("JigyoShotoku800UnderDown") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderDown"), 8)
                    .Item("JigyoShotoku800UnderTotal") = LimitCheck(usercontext, .Item("JigyoShotoku800UnderTotal"), 8)
                End With
            Next
            Return (ds)
        End Function


        ''' <summary>
        ''' Whole table cut to 8 digits, then BunkatsuKijunNin cut to 6.
        ''' </summary>
        Private Function HtsC22x02MeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC22x02Meisai", 8)
            For i As Integer = 0 To ds.Tables("M_HtsC22x02Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC22x02Meisai").Rows(i)
                    ' BunkatsuKijunNin keeps 6 digits, so 9999999 becomes 999999.
                    .Item("BunkatsuKijunNin") = LimitCheck(usercontext, .Item("BunkatsuKijunNin"), 6)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Whole table cut to 8 digits, then Jugyosha cut to 6.
        ''' </summary>
        Private Function HtsC20JigyoshoMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC20JigyoshoMeisai", 8)
            For i As Integer = 0 To ds.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
                With ds.Tables("M_HtsC20JigyoshoMeisai").Rows(i)
                    ' Jugyosha keeps 6 digits after the 8-digit pass: 12345678 becomes 345678.
                    .Item("Jugyosha") = LimitCheck(usercontext, .Item("Jugyosha"), 6)
                End With
            Next
            Return (ds)
        End Function

        Private Function HtsC20x03xMeisaiLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' The same two widths as M_HtsC20JigyoshoMeisai, applied to M_HtsC20x03Meisai: 8 for
            ' the table, then 6 for Jugyosha.
            ds = DatasetLimitCheck(usercontext, ds, "M_HtsC20x03Meisai", 8)
            For i As Integer = 0 To ds.Tables("M_HtsC20x03Meisai").Rows.Count - 1
                With ds.Tables("M_HtsC20x03Meisai").Rows(i)
                    .Item("Jugyosha") = LimitCheck(usercontext, .Item("Jugyosha"), 6)
                End With
            Next
            Return (ds)
        End Function

        ''' <summary>
        ''' Narrower pass for the payment-list input. It covers the basic-info, business-office,
        ''' B01, local basic-info, C06, C06Sono2 and C20Meisai tables plus the payment-list tables,
        ''' with the same widths as HtsAllLimitCheck. Of the business and municipal lists, only the
        ''' detail tables are cut here. Any other table in ds is left as it was.
        ''' </summary>
        Public Function HtsNoufuListInputLimitCheck(ByVal usercontext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet
            ' Each line uses the same guard and the same method as the matching line of
            ' HtsAllLimitCheck, so a table cut here ends with the same values it would get in the
            ' full pass.
            If Not ds.Tables("M_HtsBasicInfo") Is Nothing AndAlso Not ds.Tables("M_HtsBasicInfo").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsBasicInfo", 13)
            ' M_HtsJigyoshoInfo goes to its helper, so the 4-, 5-, 6- and 8-digit widths apply
            ' here just as in the full pass.
            If Not ds.Tables("M_HtsJigyoshoInfo") Is Nothing AndAlso Not ds.Tables("M_HtsJigyoshoInfo").Rows.Count = 0 Then ds = HtsJigyoshoInfoLimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsB01") Is Nothing AndAlso Not ds.Tables("M_HtsB01").Rows.Count = 0 Then ds = HtsB01LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsChihoBasicInfo") Is Nothing AndAlso Not ds.Tables("M_HtsChihoBasicInfo").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsChihoBasicInfo", 13)
            If Not ds.Tables("M_HtsC06") Is Nothing AndAlso Not ds.Tables("M_HtsC06").Rows.Count = 0 Then ds = HtsC06LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC06Sono2") Is Nothing AndAlso Not ds.Tables("M_HtsC06Sono2").Rows.Count = 0 Then ds = HtsC06Sono2LimitCheck(usercontext, ds)
            If Not ds.Tables("M_HtsC20Meisai") Is Nothing AndAlso Not ds.Tables("M_HtsC20Meisai").Rows.Count = 0 Then ds = HtsC20MeisaiLimitCheck(usercontext, ds)
            ' M_HtsNoufuList and its Meisai get the plain 13-digit cut.
            If Not ds.Tables("M_HtsNoufuList") Is Nothing AndAlso Not ds.Tables("M_HtsNoufuList").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsNoufuList", 13)
            If Not ds.Tables("M_HtsNoufuListMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsNoufuListMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsNoufuListMeisai", 13)
            If Not ds.Tables("M_HtsJigyoListMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsJigyoListMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsJigyoListMeisai", 13)
            If Not ds.Tables("M_HtsShityoListMeisai") Is Nothing AndAlso Not ds.Tables("M_HtsShityoListMeisai").Rows.Count = 0 Then ds = DatasetLimitCheck(usercontext, ds, "M_HtsShityoListMeisai", 13)
            ' Returns ds, the same object that came in, with only the tables listed above cut in
            ' place.
            Return ds
        End Function

    End Class
End Namespace
