' Decides whether two versions of the same typed tables differ, and checks the input form data for
' special-ward offices and non-uniform taxation targets. Each HasDifference method first compares
' row counts, then walks the first dataset, looks up the second dataset's row with the same key,
' and compares a fixed list of columns by name. Each method stops at the first difference it
' finds. Some methods compare the cells directly with Object.Equals, and others compare what
' NullReplace.NDec returns for each cell. The combined HasDifferenceHtsC20x03 chains the header
' check and the detail check, and CheckFukinitsukazei may set a flag on the first basic-info row.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway


Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

Partial Public Class HtsCommon

    ''' <summary>
    ''' M_HtsC20Meisaiに差異有りかどうか判断する
    ''' </summary>
    Private Shared Function HasDifferenceHtsC20Meisai(ds1 As HtsC20MeisaiData, ds2 As HtsC20MeisaiData) As Boolean
        ' 件数が異なる場合は差異有り
        If ds1.M_HtsC20Meisai.Count <> ds2.M_HtsC20Meisai.Count Then
            ' Different counts settle the answer at once, but equal counts still need the keyed
            ' pass, because the same number of rows can hold different keys.
            Return True
        End If

        ' ret stays False unless a missing key or a differing column is found, so two empty tables
        ' skip the loop and report no difference.
        Dim ret As Boolean = False

        ' 各レコードの項目を比較する
        For Each row1 In ds1.M_HtsC20Meisai
            ' The key is ShikuchosonCode. FirstOrDefault takes only
            ' the first ds2 row with that key, and Nothing means ds1 has a row that ds2 lacks.
            Dim row2 = ds2.M_HtsC20Meisai.Where(Function(dsOfDest) _
                                                     dsOfDest.ShikuchosonCode = row1.ShikuchosonCode).Select(Function(dsOfDest) dsOfDest).FirstOrDefault

            ' 存在しない場合は差異有り
            If row2 Is Nothing Then
                ' Only ds1 rows drive the lookup, so a ds2 row is examined only if some ds1 row
                ' shares its key. For example, with ds1 keys {A, A} and ds2 keys {A, B}, the
                ' counts match and both ds1 rows pair with ds2's A.
                ret = True
                Exit For
            End If

            ' 比較対象
            Dim CompareList() As String = {"KazeiStandardHojinZeiritsu", "KazeiStandardHojinZeiritsuMulti", "KintoGaku"}
            ' Columns are read by name through the row indexer, so each name must exist in the
            ' table's schema or the indexer throws.
            For Each Column As String In CompareList
                ' NULL考慮込みで差異を調べる
                ' １つでも差異があれば差異有り
                If Not Object.Equals(row1(Column), row2(Column)) Then
                    ret = True
                    Exit For
                End If
            Next Column

            ' The inner Exit For leaves only the column loop, so this check carries the result out
            ' of the row loop.
            If ret Then Exit For
        Next row1
        Return ret
    End Function

    ''' <summary>
    ''' M_HtsC20JigyoshoMeisaiに差異有りかどうか判断する
    ''' </summary>
    Private Shared Function HasDifferenceHtsC20JigyoshoMeisai(ds1 As HtsC20JigyoshoMeisaiData, ds2 As HtsC20JigyoshoMeisaiData) As Boolean
        ' 件数が異なる場合は差異有り
        If ds1.M_HtsC20JigyoshoMeisai.Count <> ds2.M_HtsC20JigyoshoMeisai.Count Then
            ' This method follows the same count-then-keyed-lookup steps as
            ' HasDifferenceHtsC20Meisai, using this table's two-part key.
            Return True
        End If

        Dim ret As Boolean = False

        ' 各レコードの項目を比較する
        For Each row1 In ds1.M_HtsC20JigyoshoMeisai

            ' Here the key is ShikuchosonCode and MeisaiID.
            Dim row2 = ds2.M_HtsC20JigyoshoMeisai.Where(Function(dsOfDest) _
                                                        dsOfDest.ShikuchosonCode = row1.ShikuchosonCode AndAlso _
                                                        dsOfDest.MeisaiID = row1.MeisaiID).Select(Function(dsOfDest) dsOfDest).FirstOrDefault

            ' 存在しない場合は差異有り
            If row2 Is Nothing Then
                ret = True
                Exit For
            End If

            ' Only KintowariGaku is compared for each paired row.
            Dim CompareList() As String = {"KintowariGaku"}
            For Each Column As String In CompareList
                ' This comparison uses the stored cells as they are through Object.Equals, not
                ' through NullReplace.NDec as the methods below do.
                If Not Object.Equals(row1(Column), row2(Column)) Then
                    ret = True
                    Exit For
                End If
            Next Column

            If ret Then Exit For
        Next row1

        Return ret
    End Function

    ''' <summary>
    ''' Compares client-level rows paired on NaibuID across twenty amount columns. It is Friend, so
    ''' other code in the same assembly can call it.
    ''' </summary>
    Friend Shared Function HasDifferenceHtsY06x04x03(ds1 As HtsY06x04x03Data, ds2 As HtsY06x04x03Data) As Boolean
        ' 件数が異なる場合は差異有り
        If ds1.M_HtsY06x04x03.Count <> ds2.M_HtsY06x04x03.Count Then
            Return True
        End If

        Dim ret As Boolean = False

        For Each row1 In ds1.M_HtsY06x04x03

            ' One row per client: rows are paired on NaibuID. Each ds1 row scans all of
            ' ds2, so the cost grows with the product of the two row counts.
            Dim row2 = ds2.M_HtsY06x04x03.Where(Function(dsOfDest) _
                                                 dsOfDest.NaibuID = row1.NaibuID).Select(Function(dsOfDest) dsOfDest).FirstOrDefault

            If row2 Is Nothing Then
                ret = True
                Exit For
            End If

            ' NULL考慮込みで差異を調べる
            Dim CompareList() As String = _
            {"SpecialShuOverNengaku", "SpecialShuOverCalcUp", "SpecialShuOverCalcDown", "SpecialShuUnderNengaku", "SpecialShuUnderCalcUp", "SpecialShuUnderCalcDown", _
             "SpecialJuOverNengaku", "SpecialJuOverCalcUp", "SpecialJuOverCalcDown", "SpecialJuUnderNengaku", "SpecialJuUnderCalcUp", "SpecialJuUnderCalcDown", _
             "OtherDofukenNengaku", "OtherDofukenCalc", "OtherSpecialOverNengaku", "OtherSpecialOverCalcUp", "OtherSpecialOverCalcDown", _
             "OtherSpecialUnderNengaku", "OtherSpecialUnderCalcUp", "OtherSpecialUnderCalcDown"}
            For Each Column As String In CompareList
                ' Both cells pass through NullReplace.NDec before Equals, so the test is on the
                ' values that function returns rather than on the raw cells.
                If Not NullReplace.NDec(row1(Column)).Equals(NullReplace.NDec(row2(Column))) Then
                    ret = True
                    Exit For
                End If
            Next Column

            If ret Then Exit For
        Next row1

        Return ret
    End Function

    Friend Shared Function HasDifferenceHtsYoteiDofuken(ds1 As HtsYoteiDofukenData, ds2 As HtsYoteiDofukenData) As Boolean

        ' 件数が異なる場合は差異有り
        If ds1.M_HtsYoteiDofuken.Count <> ds2.M_HtsYoteiDofuken.Count Then
            Return True
        End If

        Dim ret As Boolean = False

        For Each row1 In ds1.M_HtsYoteiDofuken

            Dim row2 = ds2.M_HtsYoteiDofuken.Where(Function(dsOfDest) _
                                                 dsOfDest.TodofukenCode = row1.TodofukenCode).Select(Function(dsOfDest) dsOfDest).FirstOrDefault

            If row2 Is Nothing Then
                ret = True
                Exit For
            End If

            ' NULL考慮込みで差異を調べる
            Dim CompareList() As String = {"TominzeiKintowariCalc"}
            For Each Column As String In CompareList
                If Not NullReplace.NDec(row1(Column)).Equals(NullReplace.NDec(row2(Column))) Then
                    ret = True
                    Exit For
                End If
            Next Column

            If ret Then Exit For
        Next row1

        Return ret
    End Function

    Friend Shared Function HasDifferenceHtsYoteiDofukenSono2(ds1 As HtsYoteiDofukenSono2Data, ds2 As HtsYoteiDofukenSono2Data) As Boolean

        ' 件数が異なる場合は差異有り
        If ds1.M_HtsYoteiDofukenSono2.Count <> ds2.M_HtsYoteiDofukenSono2.Count Then
            Return True
        End If

        Dim ret As Boolean = False

        For Each row1 In ds1.M_HtsYoteiDofukenSono2

            Dim row2 = ds2.M_HtsYoteiDofukenSono2.Where(Function(dsOfDest) _
                                                 dsOfDest.TodofukenCode = row1.TodofukenCode).Select(Function(dsOfDest) dsOfDest).FirstOrDefault

            If row2 Is Nothing Then
                ret = True
                Exit For
            End If

            ' NULL考慮込みで差異を調べる
            Dim CompareList() As String = {"TominzeiKintowariCalc"}
            For Each Column As String In CompareList
                If Not NullReplace.NDec(row1(Column)).Equals(NullReplace.NDec(row2(Column))) Then
                    ret = True
                    Exit For
                End If
            Next Column

            If ret Then Exit For
        Next row1

        Return ret
    End Function

    ''' <summary>
    ''' The header table is checked first and the detail table second, and either one reporting True
    ''' returns at once. When neither does, execution reaches End Function with no Return, so the
    ''' function yields the default Boolean, False.
    ''' </summary>
    Friend Shared Function HasDifferenceHtsC20x03(ds1 As HtsC20x03Data,
                                                  dsMeisai1 As HtsC20x03MeisaiData,
                                                  ds2 As HtsC20x03Data,
                                                  dsMeisai2 As HtsC20x03MeisaiData) As Boolean
        'M_HtsC20x03の差異を調べる
        If HasDifferenceHtsC20x03(ds1, ds2) Then Return True

        'M_HtsC20x03Meisaiの差異を調べる
        If HasDifferenceHtsC20x03Meisai(dsMeisai1, dsMeisai2) Then Return True

    End Function

    ''' <summary>
    ''' M_HtsC20x03に差異有りかどうか判断する
    ''' </summary>
    Private Shared Function HasDifferenceHtsC20x03(ds1 As HtsC20x03Data, ds2 As HtsC20x03Data) As Boolean


        ' 件数が異なる場合は差異有り
        If ds1.M_HtsC20x03.Count <> ds2.M_HtsC20x03.Count Then
            Return True
        End If

        Dim ret As Boolean = False

        ' 各レコードの項目を比較する
        For Each row1 In ds1.M_HtsC20x03

            ' Header rows are paired on ShikuchosonCode alone, and detail rows are paired in
            ' HasDifferenceHtsC20x03Meisai.
            Dim row2 = ds2.M_HtsC20x03.Where(Function(dsOfDest) _
                                                        dsOfDest.ShikuchosonCode = row1.ShikuchosonCode).Select(Function(dsOfDest) dsOfDest).FirstOrDefault

            ' 存在しない場合は差異有り
            If row2 Is Nothing Then
                ret = True
                Exit For
            End If

            ' 比較対象
            Dim CompareList() As String = {"KintoWarigakuKingaku"}
            For Each Column As String In CompareList
                ' NULL考慮込みで差異を調べる
                ' １つでも差異があれば差異有り
                If Not NullReplace.NDec(row1(Column)).Equals(NullReplace.NDec(row2(Column))) Then
                    ret = True
                    Exit For
                End If
            Next Column
            ' This check carries a column difference out of the row loop after the inner Exit For.
            If ret Then Exit For
        Next row1
        Return ret
    End Function

    ''' <summary>
    ''' M_HtsC20x03Meisaiに差異有りかどうか判断する
    ''' </summary>
    Private Shared Function HasDifferenceHtsC20x03Meisai(ds1 As HtsC20x03MeisaiData, ds2 As HtsC20x03MeisaiData) As Boolean
        ' 件数が異なる場合は差異有り
        If ds1.M_HtsC20x03Meisai.Count <> ds2.M_HtsC20x03Meisai.Count Then
            ' Different detail counts return True before any row lookup is done.
            Return True
        End If

        ' ret stays False when both detail tables are empty.
        Dim ret As Boolean = False

        ' 各レコードの項目を比較する
        For Each row1 In ds1.M_HtsC20x03Meisai

            ' MeisaiID is part of the key, so detail rows that differ only by MeisaiID are
            ' paired separately.
            Dim row2 = ds2.M_HtsC20x03Meisai.Where(Function(dsOfDest) _
                                                         dsOfDest.ShikuchosonCode = row1.ShikuchosonCode AndAlso _
                                                         dsOfDest.MeisaiID = row1.MeisaiID).Select(Function(dsOfDest) dsOfDest).FirstOrDefault

            ' 存在しない場合は差異有り
            If row2 Is Nothing Then
                ret = True
                Exit For
            End If

            ' 比較対象
            Dim CompareList() As String = {"KintowariGaku"}
            For Each Column As String In CompareList
                ' NULL考慮込みで差異を調べる
                ' １つでも差異があれば差異有り
                If Not NullReplace.NDec(row1(Column)).Equals(NullReplace.NDec(row2(Column))) Then
                    ret = True
                    Exit For
                End If
            Next Column

            If ret Then Exit For
        Next row1
        Return ret
    End Function


    ''' <summary>
    ''' The IsTokubetsukuNull test comes first because reading a null typed column throws. AndAlso
    ''' skips the read for those rows, and an empty table gives False.
    ''' </summary>
    Public Shared Function HasTokubetsukuJigyosho(jigyoshoInfo As HtsJigyoshoInfoData) As Boolean

        Return jigyoshoInfo.M_HtsJigyoshoInfo.AsEnumerable.Any(Function(r1) Not r1.IsTokubetsukuNull AndAlso r1.Tokubetsuku = 1)

    End Function


    ''' <summary>
    ''' 不均一課税の対象となる地方団体がある場合にメッセージを表示する
    ''' </summary>
    Public Shared Sub CheckFukinitsukazei(userContext As UserContextData, shinkokushoData As HtsShinkokushoInputData)
        ' A flag already set on the first basic-info row ends the check before any lookup. That
        ' row must exist, or indexing it throws.
        If shinkokushoData.HtsBasicInfoData.M_HtsBasicInfo(0).FukinitsuMessageFlg Then Return

        Dim FukinitsuShichosonList As New List(Of String)

        ' Each detail row is checked against the target list by ShikuchosonCode. Every matching
        ' row adds its name to the list.
        For Each rMeisai As HtsC20MeisaiData.M_HtsC20MeisaiRow In shinkokushoData.HtsC20MeisaiData.M_HtsC20Meisai.Rows
            ' Each detail row scans the whole target table. Two detail rows with the same listed
            ' code each add their name, so a name can appear twice.
            If shinkokushoData.HtsFukinitsuTaishoInfoData.M_HtsFukinitsuTaishoInfo.AsEnumerable.Any(Function(r1) _
                                                                                                  r1.ShikuchosonCode = rMeisai.ShikuchosonCode) Then
                ' Trim removes leading and trailing spaces so the names line up when listed.
                FukinitsuShichosonList.Add(Trim(rMeisai.ShichosonName))
            End If
        Next

        Dim ShichosonName As String = String.Empty
        If 0 < FukinitsuShichosonList.Count Then
            ' Joining with Environment.NewLine puts each name on its own line. For example, two
            ' names "A" and "B" become "A", a line break, then "B".
            ShichosonName = String.Join(Environment.NewLine, FukinitsuShichosonList.ToArray()) ' {String}()として引数に渡す
        End If
        ' A list holding only one name that trims to empty joins to an empty string, so no message
        ' is shown in that case.
        If Not String.IsNullOrEmpty(ShichosonName) Then
            ' 不均一課税されてきた地方団体がある場合
            Dim messageParameters(0) As MessageParameter
            ' The message parameter named ShichosonName is paired with the joined name list as its
            ' replacement text.
            messageParameters(0) = New MessageParameter
            messageParameters(0).Parameter = "ShichosonName"
            messageParameters(0).ChangeString = ShichosonName
            ' エラー以外。以降requestでは呼び出さない
            Dim msgInfoResult As MessageInfoResultData = UIUtil.ShowBigMessage(userContext, "Hts_Inf_FukinitsuKazei", messageParameters, True)
            ' The flag changes only in memory here, and only when the checkbox result is set.
            If msgInfoResult.IsCheckBox Then
                ' 「次回から表示しない」チェックをONにした
                ' ※OKでもCancelでもチェックは更新する。
                ' 次の入力操作で「確定」か「一時保存」押した時にDB更新する
                shinkokushoData.HtsBasicInfoData.M_HtsBasicInfo(0).FukinitsuMessageFlg = True
            End If
        End If
    End Sub

End Class
