' Upgrades the page-order table M_HtsTreePageOrder in a DataSet from one release layout to the
' next. Upgrading renumbers MeisaiID and DefaultOrder to open gaps, inserts new page rows, renames
' groups and shifts CustomOrder so a user's ordering stays consistent. The first row's
' ReleaseVersion is taken as the version of the whole table, and each step routine stamps every
' row it returns with the version it produces. The yearly dispatchers VersionUpdate2013 and
' VersionUpdate2014 read that version once and may first bring an older-release DataSet forward
' with the previous year's dispatcher. They then run the numbered step routines in ascending
' order. A step routine either stamps the existing DataSet in place or builds a new DataSet from a
' schema clone, copying rows and adding new ones.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class HtsOrderConvertLogic

#Region "共通処理"


#Region "バージョンアップ"

    ''' <summary>
    ''' 別表並び順テーブルのバージョンアップを行う
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="OriginalData">元データ</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Private Function VersionUpdate2012_2(ByVal UserContext As UserContextData, _
                                         ByVal OriginalData As DataSet _
                                         ) As DataSet

        Dim targetData As DataSet
        Dim newRow As DataRow
        Dim customOrder As Integer

        'NOTE：1：既存のfor文の外側で宣言されている変数名を内側でも使用しても問題ないか
        Dim rowIndex As Integer

        'NOTE：1：既存のfor文の外側で宣言されている変数名を内側でも使用しても問題ないか
        Dim targetRow As DataRow()

        ' Only the first row's ReleaseVersion is read, so the table is treated as one version and
        ' must hold at least one row. A value of 0 takes the in-place path: IDs and orders are
        ' kept, every row is only stamped 2, and the same DataSet instance is returned.
        If NullReplace.NInt(OriginalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 Then
            'すでに最新バージョンなので、何もしなで返す
            'とはいえID以外は違うものに入れ替えるため、日本語表記のもの以外は書きかえる
            targetData = OriginalData
            For rowIndex = 0 To targetData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                targetData.Tables("M_HtsTreePageOrder").Rows(rowIndex)("ReleaseVersion") = 2
            Next rowIndex
            Return targetData
        End If

        ' Clone copies only the schema. Every row is re-added below from OriginalData with new
        ' numbers, and the later shifts select from targetData, so OriginalData's rows are left
        ' unchanged.
        targetData = OriginalData.Clone()

        '新しい項目を追加する
        '法人税のバージョンアップは下から順々に、子供が親になるように追加するのが鉄則！
        'プログラムを見やすくするため納得いかないけど総合メニュー、集計名、項目等の先にやらせる
        '連結計算、添付書類
        '集約名
        '総合メニュー
        '項目


        '===================ここから===================
        '様式の追加や様式順序が変わった場合に以下を記入


        targetRow = OriginalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")
        Dim row As DataRow
        Dim i As Integer
        Dim tempGroup As String
        ' Each copied row is stamped 2 and renumbered so that MeisaiID 38 and 39 and DefaultOrder
        ' 17 and 39 become free for the two rows added after the loop.
        For Each row In targetRow
            newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
            newRow.ItemArray = row.ItemArray
            newRow("ReleaseVersion") = 2

            ' MeisaiID remap: 38..41 become 40..43, 43..53 become 44..54, 54 and 55 become 56 and
            ' 57, and 42 takes the gap left at 55; other IDs stay. Each case tests the value
            ' before remapping, so no row is moved twice.
            Select Case NullReplace.NInt(newRow("MeisaiID"))
                Case 38, 39, 40, 41, 54, 55
                    '38~41、54、55はindex2つずらす
                    newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 2
                Case 43, 44, 45, 46, 47, 48, 49, 50, 51, 52, 53
                    'それ以外はindex1つずらす
                    newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 1
                Case 42
                    'SummaryWithStepはindex1つ（53）使用しているため54にずらすことはできないので
                    '空いている2つにつめる
                    newRow("MeisaiID") = 55
            End Select


            '復興相当に２つずつ追加するため対象行の並び順を2つ開ける
            i = NullReplace.NInt(newRow("DefaultOrder"))
            ' Example: 17 becomes 18 and 37 becomes 38, while 38 becomes 40, leaving DefaultOrder
            ' 17 and 39 unused for FukkoHojinB02 and FukkoHojinB01.
            If i >= 17 AndAlso i <= 37 Then
                newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 1
            ElseIf i >= 38 Then
                newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 2
            End If

            'グループ名をリプレース、ついでにツールチップもリプレースしておく
            tempGroup = NullReplace.NStr(newRow("GroupName"))
            ' The tests use the row's original group name, so a row just renamed to Chiho09x02 is
            ' not renamed again to Chiho09x03. Chiho06x09 keeps its group and only gets a new
            ' tooltip.
            If tempGroup = "Chiho06x04x04" Then
                newRow("GroupName") = "Chiho09x02"
                newRow("DisplayGroupName") = "第九号の二様式"
                newRow("ToolTip") = "九号の二 利子割額の控除・充当・還付に関する明細書"
            ElseIf tempGroup = "Chiho09x02" Then
                newRow("GroupName") = "Chiho09x03"
                newRow("DisplayGroupName") = "第九号の三様式"
                newRow("ToolTip") = "九号の三 利子割額の都道府県別明細書"
            ElseIf tempGroup = "Chiho06x09" Then
                newRow("ToolTip") = "六号九 欠損金額等及び災害損失金の控除明細書"
            End If


            targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
        Next row

        '復興特別法人税別表一　カスタム表示順のひとつ目を作成
        newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
        ' NewRow fills the columns not set here with the table's defaults.
        newRow("JimushoID") = UserContext.JimushoID
        newRow("MeisaiID") = 38
        newRow("ReleaseVersion") = 2
        newRow("DefaultOrder") = 39
        ' Placement follows HojinB01. When it is hidden, the new page goes to the top (1);
        ' otherwise it goes directly after it, e.g. HojinB01 at CustomOrder 3 gives 4. The code
        ' requires a HojinB01 row to exist.
        targetRow = targetData.Tables("M_HtsTreePageOrder").Select("GroupName='HojinB01'")
        'ターゲットのPageが通常表示されていない場合
        If NullReplace.NBool(targetRow(0)("DisplayKbn")) = False Then
            '表示順を一番上にもっていく
            newRow("CustomOrder") = 1
        Else
            '通常表示されている場合、その一つ下に表示
            newRow("CustomOrder") = NullReplace.NInt(targetRow(0)("CustomOrder")) + 1
        End If
        ' customOrder keeps the slot just taken so that the following shift starts there.
        customOrder = NullReplace.NInt(newRow("CustomOrder"))
        newRow("DisplayKbn") = True
        newRow("GroupName") = "FukkoHojinB01"
        newRow("DisplayGroupName") = "復興特別法人税別表一"
        newRow("ToolTip") = "別一 各課税事業年度の復興特別法人税に関する申告書"
        targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)


        '自分(復興特別法人税別表一)より小さい順位でカスタム順位に存在するページは
        '自分の分順位をいれるために一つずらす
        targetRow = targetData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'FukkoHojinB01')", customOrder))
        ' Every other displayed row at or after that slot moves down one, e.g. the row formerly at
        ' 4 becomes 5. Hidden rows keep their CustomOrder because DisplayKbn = 1 filters them out.
        For Each row In targetRow
            row("CustomOrder") = NullReplace.NInt(row("CustomOrder")) + 1
        Next

        '復興特別法人税別表二　カスタム表示順のひとつ目を作成
        newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
        newRow("JimushoID") = UserContext.JimushoID
        newRow("MeisaiID") = 39
        newRow("ReleaseVersion") = 2
        newRow("DefaultOrder") = 17
        ' Placement follows HojinB06x01, read after the previous shift, so its CustomOrder already
        ' accounts for FukkoHojinB01.
        targetRow = targetData.Tables("M_HtsTreePageOrder").Select("GroupName='HojinB06x01'")
        'ターゲットのPageが通常表示されていない場合
        If NullReplace.NBool(targetRow(0)("DisplayKbn")) = False Then
            'ページの表示指定なし＆別一がなし
            targetRow = targetData.Tables("M_HtsTreePageOrder").Select("GroupName='FukkoHojinB01'")
            ' With HojinB06x01 hidden, the page goes to the top, unless FukkoHojinB01 already
            ' holds slot 1; in that case it goes to 2, just below it.
            If NullReplace.NInt(targetRow(0)("CustomOrder")) = 1 Then
                newRow("CustomOrder") = 2
            Else
                newRow("CustomOrder") = 1
            End If

        Else
            newRow("CustomOrder") = NullReplace.NInt(targetRow(0)("CustomOrder")) + 1
        End If
        customOrder = NullReplace.NInt(newRow("CustomOrder"))
        newRow("DisplayKbn") = True
        newRow("GroupName") = "FukkoHojinB02"
        newRow("DisplayGroupName") = "復興特別法人税別表二"
        newRow("ToolTip") = "別二 復興特別所得税額の控除に関する明細書"
        targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
        ' Same shift as for FukkoHojinB01: displayed rows at or after the new slot, except
        ' FukkoHojinB02 itself, move down one.
        targetRow = targetData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'FukkoHojinB02')", customOrder))
        For Each row In targetRow
            row("CustomOrder") = NullReplace.NInt(row("CustomOrder")) + 1
        Next

        Return targetData
    End Function

    ''' <summary>
    ''' ver24.0アップデートの内容が動いていなかったため作成(Denから)
    ''' </summary>
    Private Function CheckVer24_0Den(ByVal originalData As DataSet) As DataSet

        ' Works in place. When the first row says 0, no FukkoHojinB01 row exists and at least one
        ' row has DefaultOrder different from CustomOrder, all rows are stamped 1; otherwise the
        ' DataSet is returned untouched. A table stamped 1 then takes the remapping path of
        ' VersionUpdate2012_2 and VersionUpdate2013_2 rather than their stamp-only path, since
        ' both test for 0.
        If (NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 AndAlso _
            originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'FukkoHojinB01'").Length = 0 AndAlso _
            originalData.Tables("M_HtsTreePageOrder").Select("NOT DefaultOrder = CustomOrder").Length > 0) Then
            For Each row As DataRow In originalData.Tables("M_HtsTreePageOrder").Rows
                row("ReleaseVersion") = 1
            Next row
        End If

        Return originalData
    End Function
#End Region
#Region "Ver18（H25年版）"

    ''' <summary>
    ''' 別表並び順テーブルのバージョンアップを行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalData">元データ</param>
    ''' <param name="oldData">戻ってくる並び順を作るために使用する過去データ</param>
    ''' <param name="ToVersion">更新先バージョン</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Private Function VersionUpdate2013(ByVal userContext As UserContextData, _
                                       ByVal originalData As DataSet, _
                                       ByVal oldData As DataSet, _
                                       ByVal ToVersion As Integer) As DataSet

        Dim fromVersion As Integer

        'H23版の場合
        fromVersion = NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))
        ' Old data is used only when the table starts at version 0; it is first brought through
        ' VersionUpdate2012 to release 2 so VersionUpdate2013_1 can rebuild from it. For any other
        ' start it is disposed here and set to Nothing.
        If fromVersion = 0 AndAlso IsNothing(oldData) = False Then
            'oldDataを2012後データに変更(既存メソッドVersionUpdate2012を利用する)
            oldData = Me.VersionUpdate2012(userContext, oldData, Nothing, 2)
        ElseIf fromVersion <> 0 AndAlso IsNothing(oldData) = False Then
            'H25版の場合、oldDataは不要
            oldData.Dispose()
            oldData = Nothing
        End If

        'バージョンアップ（１）
        If 1 <= ToVersion AndAlso fromVersion = 0 Then
            ' Step 1 runs when old data is supplied or when HojinB06x18 is missing. HojinB06x18 is
            ' one of the rows VersionUpdate2013_2 adds, so a version-0 table that already has it,
            ' with no old data, goes straight to step 2.
            If IsNothing(oldData) = False OrElse originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x18'").Length = 0 Then
                originalData = Me.VersionUpdate2013_1(userContext, originalData, oldData)
                ' oldData is needed only by step 1, so it is disposed as soon as that step has
                ' built its result.
                If IsNothing(oldData) = False Then
                    'メモリ解放
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If
        End If

        'バージョンアップ（２）
        If 2 <= ToVersion AndAlso fromVersion <= 1 Then
            ' Step 2 runs for starting versions 0 and 1. If step 1 ran, the rows now carry 1 and
            ' VersionUpdate2013_2 takes its full path; if step 1 was skipped, they still carry 0
            ' and are only stamped 2. Step 1 must come first: it renames HojinB06x20 to
            ' HojinB06x23, and step 2 then adds a new HojinB06x20 that must not be renamed.
            originalData = Me.VersionUpdate2013_2(userContext, originalData)
        End If

        Return originalData
    End Function

    ''' <summary>
    ''' 別表並び順テーブルのバージョンアップを行う（１）
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="OriginalData">元データ</param>
    ''' <param name="OldData">戻ってくる並び順を作るために使用する過去データ</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Private Function VersionUpdate2013_1(ByVal UserContext As UserContextData, _
                                         ByVal OriginalData As DataSet, _
                                         ByVal OldData As DataSet _
                                         ) As DataSet

        Dim targetData As DataSet
        Dim newRow As DataRow
        Dim oldRows() As DataRow

        ' These are captured while copying rows: the visibility and CustomOrder of the page
        ' renamed to HojinB06x23, and the visibility of HojinB11x01. They are used to place the
        ' two added rows.
        Dim flag21_6f As Boolean = False
        Dim order21_6f As Integer = 0

        Dim flag22_1 As Boolean = False
        Dim order22 As Integer = 0
        Dim customOrder As Integer = 0

        ' Without old data, nothing is rebuilt: every row of OriginalData is stamped 1 in place
        ' and the same instance is returned.
        If IsNothing(OldData) Then
            '旧テーブルがない場合、すべてのReleaseVersionを更新
            targetData = OriginalData
            For i As Integer = 0 To targetData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                targetData.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 1

            Next
        Else
            '旧テーブルがある場合、MeisaiIDを基準にプロクリアデータを結合する
            targetData = OriginalData.Clone()
            ' The result is built from OldData's rows, not OriginalData's; OriginalData supplies
            ' only the schema through Clone.
            oldRows = OldData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID ASC")
            'NOTE：iはVBAコードと合わせるため
            Dim i As Integer
            For Each oldRow In oldRows
                '■Ver13で番号が変わった分のシフト
                newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
                newRow.ItemArray = oldRow.ItemArray

                newRow("ReleaseVersion") = 1

                '別表追加やidずれがおきまくった場合ここを修正する
                i = NullReplace.NInt(newRow("MeisaiID"))
                ' MeisaiID 18..21 become 19..22, and 22 and above shift by 2 (22 becomes 24). This
                ' leaves 18 and 23 free for HojinB06x23f and HojinB10x07.
                If i >= 22 Then
                    newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 2
                ElseIf i >= 18 AndAlso i <= 21 Then
                    newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 1
                End If

                ' DefaultOrder 16..35 become 17..36, and 36 and above shift by 2 (36 becomes 38).
                ' This frees 16 and 37 for HojinB10x07 and HojinB06x23f.
                i = NullReplace.NInt(newRow("DefaultOrder"))
                '２増えた分シフト
                'NOTE：37~39～37~40へ増加するので、増えた後の値である37を変換対象にしないと追加した分が
                '　　　3つずれる
                If i >= 36 Then
                    newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 2
                ElseIf i >= 16 AndAlso i <= 35 Then
                    newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 1
                End If

                ' The switch reads the copied name before renaming, so the captured DisplayKbn and
                ' CustomOrder belong to the page that becomes HojinB06x23.
                Select Case NullReplace.NStr(newRow("GroupName"))
                    Case "HojinB06x20"
                        flag21_6f = NullReplace.NBool(newRow("DisplayKbn"))
                        order21_6f = NullReplace.NInt(newRow("CustomOrder"))

                        newRow("GroupName") = "HojinB06x23"
                        newRow("DisplayGroupName") = "別表六(二十三)"
                        newRow("ToolTip") = "別六(二十三) 法人税の額から控除される特別控除額に関する明細書"
                    Case "HojinB11x01"
                        flag22_1 = NullReplace.NBool(newRow("DisplayKbn"))
                    Case "HojinB12x11"
                        newRow("GroupName") = "HojinB12x12"
                        newRow("DisplayGroupName") = "別表十二(十二)"
                        newRow("ToolTip") = "別十二(十二) 特別修繕準備金の損金算入に関する明細書"

                End Select

                targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
            Next

            ' HojinB06x23f takes the visibility of HojinB06x23. If hidden, it gets CustomOrder 0;
            ' if shown, it goes right after it, e.g. 10 gives 11.
            newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
            newRow("JimushoID") = UserContext.JimushoID
            newRow("MeisaiID") = 18
            newRow("ReleaseVersion") = 1
            newRow("DefaultOrder") = 37
            newRow("DisplayKbn") = flag21_6f
            If Not flag21_6f Then
                newRow("CustomOrder") = 0
            Else
                newRow("CustomOrder") = order21_6f + 1
            End If
            order22 = NullReplace.NInt(newRow("CustomOrder"))

            newRow("GroupName") = "HojinB06x23f"
            newRow("DisplayGroupName") = "別表六(二十三)付表"
            newRow("ToolTip") = "別六(二十三)付表 前期繰越分に係る法人税額超過構成額に関する明細書"

            targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

            ' A hidden page takes no visible slot, so no shift is done; otherwise displayed rows
            ' at or after its slot move down one.
            If flag21_6f Then
                oldRows = targetData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB06x23f')", order22))
                For Each row In oldRows
                    row("CustomOrder") = NullReplace.NInt(row("CustomOrder")) + 1
                Next
            End If


            ' HojinB10x07 is always displayed. It goes to the top when HojinB11x01 is hidden;
            ' otherwise it goes right after HojinB11x01's CustomOrder, read after the previous
            ' shift.
            newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
            newRow("JimushoID") = UserContext.JimushoID
            newRow("MeisaiID") = 23
            newRow("ReleaseVersion") = 1
            newRow("DefaultOrder") = 16
            If Not flag22_1 Then
                newRow("CustomOrder") = 1
            Else
                oldRows = targetData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB11x01'")
                newRow("CustomOrder") = NullReplace.NInt(oldRows(0)("CustomOrder")) + 1
            End If
            'NOTE：CustomOrderがずれる
            customOrder = NullReplace.NInt(newRow("CustomOrder"))

            newRow("DisplayKbn") = True
            newRow("GroupName") = "HojinB10x07"
            newRow("DisplayGroupName") = "別表十(七)"
            newRow("ToolTip") = "別十(七) 社会保険診療報酬に係る損金算入、農業生産法人の肉用牛の売却に係る所得又は連結所得の特別控除及び特定の基金に対する負担金等の損金算入に関する明細書"

            targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

            ' Displayed rows from the new slot on, except HojinB10x07 itself, move down one to
            ' make room.
            oldRows = targetData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName = 'HojinB10x07')", customOrder))
            For Each row In oldRows
                row("CustomOrder") = NullReplace.NInt(row("CustomOrder")) + 1
            Next

        End If
        Return targetData
    End Function

    ''' <summary>
    ''' 別表並び順テーブルのバージョンアップを行う(2)
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="OriginalData">元データ</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Private Function VersionUpdate2013_2(ByVal UserContext As UserContextData, _
                                         ByVal OriginalData As DataSet _
                                         ) As DataSet

        Dim targetData As DataSet
        Dim newRow As DataRow
        Dim targetRow() As DataRow

        ' The visibility and CustomOrder of HojinB06x17, captured during the copy, anchor the
        ' three added pages.
        Dim flagWithCustomOrder As Boolean = False
        Dim orderWithCustomOrder As Integer = 0
        Dim customOrder As Integer = 0

        ' Version 0 gets only a stamp of 2 on the same instance; any other version is rebuilt into
        ' a schema clone of OriginalData.
        If NullReplace.NInt(OriginalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion")) = 0 Then
            'すでに最新バージョンなので、何もしなで返す
            'とはいえID以外は違うものに入れ替えるため、日本語表記のもの以外は書きかえる
            targetData = OriginalData
            For i As Integer = 0 To targetData.Tables("M_HtsTreePageOrder").Rows.Count - 1
                targetData.Tables("M_HtsTreePageOrder").Rows(i)("ReleaseVersion") = 2
            Next
        Else

            targetData = OriginalData.Clone()

            targetRow = OriginalData.Tables("M_HtsTreePageOrder").Select("", "MeisaiID DESC")
            For Each row In targetRow
                newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
                newRow.ItemArray = row.ItemArray
                newRow("ReleaseVersion") = 2

                ' MeisaiID 17 and above shift by 3 (17 becomes 20), freeing 17, 18 and 19 for the
                ' three rows added below.
                Dim i As Integer = NullReplace.NInt(newRow("MeisaiID"))
                '３増えた分シフト
                '追加したことによって17以降にずれたやつを３つずつずらす
                '（更に18に追加するため、それ以上の値のものまで変換してしまうと、追加した分ずれる）
                If i >= 17 Then
                    newRow("MeisaiID") = NullReplace.NInt(newRow("MeisaiID")) + 3
                End If

                ' DefaultOrder 36 and above shift by 3, freeing 36, 37 and 38. HojinB06x20 takes
                ' 36, HojinB06x18 takes 37 and HojinB06x19 takes 38.
                i = NullReplace.NInt(newRow("DefaultOrder"))
                '３増えた分シフト
                '追加したことによって36（以降にずれた）のをカスタムオーダーを移設する目的で３つずつずらす
                'NOTE：37以降は目的としているカスタムオーダーより下になってしまうためシフトしない
                If i >= 36 Then
                    newRow("DefaultOrder") = NullReplace.NInt(newRow("DefaultOrder")) + 3
                End If

                Select Case NullReplace.NStr(newRow("GroupName"))
                    Case "HojinB06x17"
                        flagWithCustomOrder = NullReplace.NBool(newRow("DisplayKbn"))
                        orderWithCustomOrder = NullReplace.NInt(newRow("CustomOrder"))
                End Select

                targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)
            Next

            'keyword:STEP18：sampleName(18)(19)(20)
            '-------・移設手順Bの行---------

            newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
            ' The three new pages are always displayed. Let base be HojinB06x17's CustomOrder when
            ' it is shown, or 0 when it is hidden. HojinB06x20 gets base+1, HojinB06x18 base+2 and
            ' HojinB06x19 base+3; e.g. base 5 gives 6, 7 and 8.
            newRow("JimushoID") = UserContext.JimushoID
            newRow("MeisaiID") = 17
            newRow("ReleaseVersion") = 2
            newRow("DefaultOrder") = 37
            newRow("DisplayKbn") = True
            If Not flagWithCustomOrder Then
                newRow("CustomOrder") = 2
            Else
                newRow("CustomOrder") = orderWithCustomOrder + 2
            End If
            newRow("GroupName") = "HojinB06x18"
            newRow("DisplayGroupName") = "別表六(十八)"
            newRow("ToolTip") = "別六(十八) 国内の設備投資額が増加した場合の機械等に係る法人税額の特別控除に関する明細書"
            targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

            newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
            newRow("JimushoID") = UserContext.JimushoID
            newRow("MeisaiID") = 18
            newRow("ReleaseVersion") = 2
            newRow("DefaultOrder") = 38
            newRow("DisplayKbn") = True
            If Not flagWithCustomOrder Then
                newRow("CustomOrder") = 3
            Else
                newRow("CustomOrder") = orderWithCustomOrder + 3
            End If
            newRow("GroupName") = "HojinB06x19"
            newRow("DisplayGroupName") = "別表六(十九)"
            newRow("ToolTip") = "別六(十九) 特定中小企業者等が経営改善設備を取得した場合の法人税額の特別控除に関する明細書"
            targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

            newRow = targetData.Tables("M_HtsTreePageOrder").NewRow()
            newRow("JimushoID") = UserContext.JimushoID
            newRow("MeisaiID") = 19
            newRow("ReleaseVersion") = 2
            newRow("DefaultOrder") = 36
            newRow("DisplayKbn") = True
            If Not flagWithCustomOrder Then
                newRow("CustomOrder") = 1
            Else
                newRow("CustomOrder") = orderWithCustomOrder + 1
            End If
            ' customOrder is base+1, the lowest of the three new slots, and marks where the shift
            ' begins.
            customOrder = NullReplace.NInt(newRow("CustomOrder"))
            newRow("GroupName") = "HojinB06x20"
            newRow("DisplayGroupName") = "別表六(二十)"
            newRow("ToolTip") = "別六(二十) 雇用者給与等支給額が増加した場合の法人税額の特別控除に関する明細書"
            targetData.Tables("M_HtsTreePageOrder").Rows.Add(newRow)

            '自分(別表六(十八)～(二十))以降の順位でカスタム順位に存在するページは
            '自分の分順位をいれるためにずらす シフト分3つ
            targetRow = targetData.Tables("M_HtsTreePageOrder").Select(String.Format("DisplayKbn = 1 AND CustomOrder >= {0} AND (NOT GroupName IN ('HojinB06x18','HojinB06x19','HojinB06x20'))", customOrder))
            ' Displayed rows from base+1 on, other than the three new pages, move down 3, so a row
            ' formerly at 6 becomes 9.
            For Each row In targetRow
                row("CustomOrder") = NullReplace.NInt(row("CustomOrder")) + 3
            Next
        End If

        Return targetData
    End Function

#End Region

#Region "Ver19（H26年版）"

    ''' <summary>
    ''' 別表並び順テーブルのバージョンアップを行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="originalData">元データ</param>
    ''' <param name="oldData">戻ってくる並び順を作るために使用する過去データ</param>
    ''' <param name="toVersion">更新先バージョン</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Private Function VersionUpdate2014(ByVal userContext As UserContextData, _
                                       ByVal originalData As DataSet, _
                                       ByVal oldData As DataSet, _
                                       ByVal toVersion As Integer) As DataSet

        ' Same dispatch pattern as VersionUpdate2013, one release later. fromVersion is read once,
        ' before any step runs.
        Dim fromVersion As Integer

        'H25版の場合
        fromVersion = NullReplace.NInt(originalData.Tables("M_HtsTreePageOrder").Rows(0)("ReleaseVersion"))
        ' When the table starts at 0, old data is first passed through VersionUpdate2013 with
        ' target 2 and no old data of its own. Its step 1, if taken, therefore only stamps rows 1
        ' in place.
        If fromVersion = 0 AndAlso IsNothing(oldData) = False Then
            'oldDataを2013後データに変更(既存メソッドVersionUpdate2013を利用する)
            oldData = Me.VersionUpdate2013(userContext, oldData, Nothing, 2)
        ElseIf fromVersion <> 0 AndAlso IsNothing(oldData) = False Then
            'H26版の場合、oldDataは不要
            oldData.Dispose()
            oldData = Nothing
        End If

        'バージョンアップ（１）
        If 1 <= toVersion AndAlso fromVersion = 0 Then
            ' Step 1 runs when old data is supplied or no HojinB06x21 row exists yet. Old data is
            ' disposed once the step has used it.
            If IsNothing(oldData) = False OrElse originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB06x21'").Length = 0 Then
                originalData = Me.VersionUpdate2014_1(userContext, originalData, oldData)
                If IsNothing(oldData) = False Then
                    oldData.Dispose()
                    oldData = Nothing
                End If
            End If
        End If

        'バージョンアップ（２）
        If 2 <= toVersion AndAlso fromVersion <= 1 AndAlso originalData.Tables("M_HtsTreePageOrder").Select("GroupName = 'HojinB01Jiyo'").Length = 0 Then
            ' Step 2 runs for starting versions up to 1, and only while no HojinB01Jiyo row
            ' exists, so a table already holding that row is not changed by this step.
            originalData = Me.VersionUpdate2014_2(userContext, originalData)
        End If

        'バージョンアップ（３）
        If 3 <= toVersion AndAlso fromVersion <= 2 Then
            ' Step 3 runs for starting versions up to 2. The steps run in ascending order, so each
            ' receives the previous step's result.
            originalData = Me.VersionUpdate2014_3(userContext, originalData)
        End If

        Return originalData
    End Function


#End Region

#End Region

End Class
