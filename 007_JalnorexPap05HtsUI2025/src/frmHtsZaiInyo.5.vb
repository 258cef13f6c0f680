' Moves the quoted-account (引用科目) settings between the shared ShinkokushoInputData tables and five
' grid sheets on this form. It also tracks which accounts in shtKamoku are linked by colouring
' their rows. SetDataInyoKamoku fills each sheet from the M_HtsInyoKamoku rows that
' SelectInyoKamoku picks for that form. GetDataInyoKamoku does the reverse: it rebuilds the table
' from every sheet row and writes the checkbox flags into the first M_HtsBasicInfo row, so that
' row must exist. Saving sets ZaiNozeiJutoKinInitKbn, which makes the next load read the saved
' 納税充当金 rows instead of calling SetDefaultNozeiJutoKin. The link helpers keep no separate state: a
' row counts as linked exactly when its BackColor equals ASSIGN_COLOR.
Imports Jalnorex.Pap05.Hts.Data2025

Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025.HtsInyoKamokuData

Partial Public Class frmHtsZaiInyo
    Inherits FormBase

#Region "Controls"

#End Region

#Region "Private Member Declarations"

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' 引用科目データをシートに設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataInyoKamoku()
        Dim dataRows() As M_HtsInyoKamokuRow
        Dim i As Integer

        ' 一旦すべての連動割当を解除
        UnAssignAllKamoku()

        ' 納税充当金の初期化区分による処理
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiNozeiJutoKinInitKbn Then
            ' 保存済みの引用科目を設定
            dataRows = SelectInyoKamoku(ChohyoKbn.ZaiNozeiJutoKin)

            ' Redraw is switched off while the cells are written, so the sheet repaints once when
            ' it is switched back on. Every sheet below uses the same bracket.
            shtZaiNozeiJutoKin.Redraw = False
            For i = 0 To dataRows.Length - 1
                ' Sheet row i mirrors data row i: columns 0 and 1 take the two codes, column 2 the
                ' name and column 3 the amount. A null code leaves that cell as it was rather than
                ' blanking it.
                If Not dataRows(i).IsInyoKamokuCode1Null Then
                    HtsCommon.SetNValue(shtZaiNozeiJutoKin, New Position(0, i), dataRows(i).InyoKamokuCode1.ToString)
                End If
                If Not dataRows(i).IsInyoKamokuCode2Null Then
                    HtsCommon.SetNValue(shtZaiNozeiJutoKin, New Position(1, i), dataRows(i).InyoKamokuCode2.ToString)
                End If
                HtsCommon.SetNValue(shtZaiNozeiJutoKin, New Position(2, i), dataRows(i).NInyokamokuName)
                HtsCommon.SetNValue(shtZaiNozeiJutoKin, New Position(3, i), dataRows(i).NInyokamokuKingaku)
            Next
            shtZaiNozeiJutoKin.Redraw = True
        Else
            ' 未初期化の場合は初期値を設定
            SetDefaultNozeiJutoKin()
        End If

        ' 貸倒引当金繰入
        dataRows = SelectInyoKamoku(ChohyoKbn.KashidaoreHikiateSonyu)

        ' Unlike 納税充当金, this form has no init flag, so its saved rows are always loaded. An empty
        ' selection makes the loop run zero times and leaves the sheet as it was.
        shtKashidaoreHikiateSonyu.Redraw = False
        For i = 0 To dataRows.Length - 1
            If Not dataRows(i).IsInyoKamokuCode1Null Then
                HtsCommon.SetNValue(shtKashidaoreHikiateSonyu, New Position(0, i), dataRows(i).InyoKamokuCode1.ToString)
            End If
            If Not dataRows(i).IsInyoKamokuCode2Null Then
                HtsCommon.SetNValue(shtKashidaoreHikiateSonyu, New Position(1, i), dataRows(i).InyoKamokuCode2.ToString)
            End If
            HtsCommon.SetNValue(shtKashidaoreHikiateSonyu, New Position(2, i), dataRows(i).NInyokamokuName)
            HtsCommon.SetNValue(shtKashidaoreHikiateSonyu, New Position(3, i), dataRows(i).NInyokamokuKingaku)
        Next
        shtKashidaoreHikiateSonyu.Redraw = True

        ' 返品調整引当金
        dataRows = SelectInyoKamoku(ChohyoKbn.HenpinChoseiHikiate)

        shtHenpinChoseiHikiate.Redraw = False
        For i = 0 To dataRows.Length - 1
            If Not dataRows(i).IsInyoKamokuCode1Null Then
                HtsCommon.SetNValue(shtHenpinChoseiHikiate, New Position(0, i), dataRows(i).InyoKamokuCode1.ToString)
            End If
            If Not dataRows(i).IsInyoKamokuCode2Null Then
                HtsCommon.SetNValue(shtHenpinChoseiHikiate, New Position(1, i), dataRows(i).InyoKamokuCode2.ToString)
            End If
            HtsCommon.SetNValue(shtHenpinChoseiHikiate, New Position(2, i), dataRows(i).NInyokamokuName)
            HtsCommon.SetNValue(shtHenpinChoseiHikiate, New Position(3, i), dataRows(i).NInyokamokuKingaku)
        Next
        shtHenpinChoseiHikiate.Redraw = True

        ' 貸倒勘定
        dataRows = SelectInyoKamoku(ChohyoKbn.KashidaoreKanjo)

        shtKashidaoreKanjo.Redraw = False
        For i = 0 To dataRows.Length - 1
            If Not dataRows(i).IsInyoKamokuCode1Null Then
                HtsCommon.SetNValue(shtKashidaoreKanjo, New Position(0, i), dataRows(i).InyoKamokuCode1.ToString)
            End If
            If Not dataRows(i).IsInyoKamokuCode2Null Then
                HtsCommon.SetNValue(shtKashidaoreKanjo, New Position(1, i), dataRows(i).InyoKamokuCode2.ToString)
            End If
            HtsCommon.SetNValue(shtKashidaoreKanjo, New Position(2, i), dataRows(i).NInyokamokuName)
            HtsCommon.SetNValue(shtKashidaoreKanjo, New Position(3, i), dataRows(i).NInyokamokuKingaku)
        Next
        shtKashidaoreKanjo.Redraw = True

        ' 交際費勘定科目
        dataRows = SelectInyoKamoku(ChohyoKbn.KosaihiKanjoKamoku)

        shtKosaihiKanjoKamoku.Redraw = False
        For i = 0 To dataRows.Length - 1
            If Not dataRows(i).IsInyoKamokuCode1Null Then
                HtsCommon.SetNValue(shtKosaihiKanjoKamoku, New Position(0, i), dataRows(i).InyoKamokuCode1.ToString)
            End If
            If Not dataRows(i).IsInyoKamokuCode2Null Then
                HtsCommon.SetNValue(shtKosaihiKanjoKamoku, New Position(1, i), dataRows(i).InyoKamokuCode2.ToString)
            End If
            HtsCommon.SetNValue(shtKosaihiKanjoKamoku, New Position(2, i), dataRows(i).NInyokamokuName)
            HtsCommon.SetNValue(shtKosaihiKanjoKamoku, New Position(3, i), dataRows(i).NInyokamokuKingaku)
        Next
        ' This is written after the loop, so row 0's name is always 交際費. That holds even when no
        ' saved rows exist or a saved row held another name.
        HtsCommon.SetNValue(shtKosaihiKanjoKamoku, New Position(2, 0), "交際費")  ' 項目名は固定
        shtKosaihiKanjoKamoku.Redraw = True

        ' Link colours are re-applied only after every sheet holds its new codes. This pairs with
        ' the UnAssignAllKamoku reset at the start of this method.
        AssignAllKamoku()

    End Sub

    ''' <summary>
    ''' 画面値を引用科目データに設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataInyoKamoku()
        Dim newRowKamoku As HtsInyoKamokuData.M_HtsInyoKamokuRow
        Dim i As Integer
        ' meisaiID is never reset between sheets, so detail IDs run on across all five. For
        ' example, a 3-row 納税充当金 sheet followed by a 5-row 貸倒引当金繰入 sheet gives IDs 0 to 2, then 3
        ' to 7.
        Dim meisaiID As Integer = 0

        ' 一旦クリア
        ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Clear()

        ' 納税充当金の引用科目を取得
        For i = 0 To shtZaiNozeiJutoKin.MaxRows - 1
            ' Every sheet row up to MaxRows becomes a table row, blank rows included, because
            ' nothing here checks the cell values before adding.
            newRowKamoku = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow()
            ' The office and client IDs come from the current UserContext, not from the rows that
            ' were loaded earlier.
            newRowKamoku.JimushoID = UserContext.JimushoID
            newRowKamoku.NaibuID = UserContext.Komonsaki.NaibuID
            newRowKamoku.MeisaiID = meisaiID
            ' The form codes "0" to "4" set in these loops are the same strings SelectInyoKamoku
            ' maps each ChohyoKbn to.
            newRowKamoku.NInyoChohyoKbn = "4"
            newRowKamoku.NInyoKamokuCode1 = HtsCommon.GetNValue(shtZaiNozeiJutoKin, New Position(0, i))
            newRowKamoku.NInyoKamokuCode2 = HtsCommon.GetNValue(shtZaiNozeiJutoKin, New Position(1, i))
            newRowKamoku.NInyokamokuName = HtsCommon.GetNValue(shtZaiNozeiJutoKin, New Position(2, i))
            newRowKamoku.NInyokamokuKingaku = HtsCommon.GetNValue(shtZaiNozeiJutoKin, New Position(3, i))

            ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.AddM_HtsInyoKamokuRow(newRowKamoku)
            meisaiID += 1
        Next

        ' 貸倒引当金繰入の引用科目を取得
        For i = 0 To shtKashidaoreHikiateSonyu.MaxRows - 1
            newRowKamoku = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow()
            newRowKamoku.JimushoID = UserContext.JimushoID
            newRowKamoku.NaibuID = UserContext.Komonsaki.NaibuID
            newRowKamoku.MeisaiID = meisaiID
            newRowKamoku.NInyoChohyoKbn = "0"
            newRowKamoku.NInyoKamokuCode1 = HtsCommon.GetNValue(shtKashidaoreHikiateSonyu, New Position(0, i))
            newRowKamoku.NInyoKamokuCode2 = HtsCommon.GetNValue(shtKashidaoreHikiateSonyu, New Position(1, i))
            newRowKamoku.NInyokamokuName = HtsCommon.GetNValue(shtKashidaoreHikiateSonyu, New Position(2, i))
            newRowKamoku.NInyokamokuKingaku = HtsCommon.GetNValue(shtKashidaoreHikiateSonyu, New Position(3, i))

            ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.AddM_HtsInyoKamokuRow(newRowKamoku)
            meisaiID += 1
        Next

        ' 返品調整引当金の引用科目を取得
        For i = 0 To shtHenpinChoseiHikiate.MaxRows - 1
            newRowKamoku = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow()
            newRowKamoku.JimushoID = UserContext.JimushoID
            newRowKamoku.NaibuID = UserContext.Komonsaki.NaibuID
            newRowKamoku.MeisaiID = meisaiID
            newRowKamoku.NInyoChohyoKbn = "1"
            newRowKamoku.NInyoKamokuCode1 = HtsCommon.GetNValue(shtHenpinChoseiHikiate, New Position(0, i))
            newRowKamoku.NInyoKamokuCode2 = HtsCommon.GetNValue(shtHenpinChoseiHikiate, New Position(1, i))
            newRowKamoku.NInyokamokuName = HtsCommon.GetNValue(shtHenpinChoseiHikiate, New Position(2, i))
            newRowKamoku.NInyokamokuKingaku = HtsCommon.GetNValue(shtHenpinChoseiHikiate, New Position(3, i))

            ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.AddM_HtsInyoKamokuRow(newRowKamoku)
            meisaiID += 1
        Next

        ' 貸倒勘定の引用科目を取得
        For i = 0 To shtKashidaoreKanjo.MaxRows - 1
            newRowKamoku = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow()
            newRowKamoku.JimushoID = UserContext.JimushoID
            newRowKamoku.NaibuID = UserContext.Komonsaki.NaibuID
            newRowKamoku.MeisaiID = meisaiID
            newRowKamoku.NInyoChohyoKbn = "2"
            newRowKamoku.NInyoKamokuCode1 = HtsCommon.GetNValue(shtKashidaoreKanjo, New Position(0, i))
            newRowKamoku.NInyoKamokuCode2 = HtsCommon.GetNValue(shtKashidaoreKanjo, New Position(1, i))
            newRowKamoku.NInyokamokuName = HtsCommon.GetNValue(shtKashidaoreKanjo, New Position(2, i))
            newRowKamoku.NInyokamokuKingaku = HtsCommon.GetNValue(shtKashidaoreKanjo, New Position(3, i))

            ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.AddM_HtsInyoKamokuRow(newRowKamoku)
            meisaiID += 1
        Next

        ' 交際費勘定科目を取得
        For i = 0 To shtKosaihiKanjoKamoku.MaxRows - 1
            newRowKamoku = ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.NewM_HtsInyoKamokuRow()
            newRowKamoku.JimushoID = UserContext.JimushoID
            newRowKamoku.NaibuID = UserContext.Komonsaki.NaibuID
            newRowKamoku.MeisaiID = meisaiID
            newRowKamoku.NInyoChohyoKbn = "3"
            newRowKamoku.NInyoKamokuCode1 = HtsCommon.GetNValue(shtKosaihiKanjoKamoku, New Position(0, i))
            newRowKamoku.NInyoKamokuCode2 = HtsCommon.GetNValue(shtKosaihiKanjoKamoku, New Position(1, i))
            newRowKamoku.NInyokamokuName = HtsCommon.GetNValue(shtKosaihiKanjoKamoku, New Position(2, i))
            newRowKamoku.NInyokamokuKingaku = HtsCommon.GetNValue(shtKosaihiKanjoKamoku, New Position(3, i))

            ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.AddM_HtsInyoKamokuRow(newRowKamoku)
            meisaiID += 1
        Next

        ' 引用区分を取得
        ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiUriageKbn = cboZaiUriageInyo.Checked
        ' These two flags are stored exactly as the checkboxes read, unlike the NotInyo group that
        ' follows, which is inverted.
        ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiNozeiJutoKinKbn = cboZaiNozeiJutoKinInyo.Checked

        ' 各項目の引用採用区分を取得
        If cboKashidaoreKanjoNotInyo.Checked Then
            ' Each NotInyo checkbox is stored inverted: checked means the item is not quoted, so
            ' its flag becomes False, and unchecked gives True.
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KashidaoreInyoKbn = False
        Else
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KashidaoreInyoKbn = True
        End If
        If cboKashidaoreHikiateSonyuNotInyo.Checked Then
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KashidaoreHikiateInyoKbn = False
        Else
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KashidaoreHikiateInyoKbn = True
        End If
        If cboTokiRiekiNotInyo.Checked Then
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TokiriekiInyoKbn = False
        Else
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).TokiriekiInyoKbn = True
        End If
        If cboHenpinChoseiHikiateNotInyo.Checked Then
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HenpinInyoKbn = False
        Else
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).HenpinInyoKbn = True
        End If
        If cboKosaihiKanjoKamokuNotInyo.Checked Then
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KosaihiInyoKbn = False
        Else
            ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KosaihiInyoKbn = True
        End If

        ' 財務引用区分を設定
        ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiInyoKbn = "1"

        ' 納税充当金を初期化済みにする
        ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ZaiNozeiJutoKinInitKbn = True

    End Sub

    ''' <summary>
    ''' 指定した帳票に対応する引用科目を取得します。
    ''' </summary>
    ''' <param name="hyokbn">帳票区分</param>
    ''' <remarks></remarks>
    Private Function SelectInyoKamoku(ByVal hyokbn As ChohyoKbn) As HtsInyoKamokuData.M_HtsInyoKamokuRow()
        ' This starts as Nothing. A ChohyoKbn outside the five listed cases leaves it so, and the
        ' filter below then has no value after the equals sign.
        Dim inyoHyoKbn As String = Nothing
        ' 帳票区分から引用帳票区分に変換
        Select Case hyokbn
            Case ChohyoKbn.KashidaoreHikiateSonyu
                inyoHyoKbn = "0"
            Case ChohyoKbn.HenpinChoseiHikiate
                inyoHyoKbn = "1"
            Case ChohyoKbn.KashidaoreKanjo
                inyoHyoKbn = "2"
            Case ChohyoKbn.KosaihiKanjoKamoku
                inyoHyoKbn = "3"
            Case ChohyoKbn.ZaiNozeiJutoKin
                inyoHyoKbn = "4"
        End Select

        ' Filters the shared table by form code, with the value unquoted in the expression. No
        ' match returns an empty array, so the caller's fill loop simply does not run.
        Return DirectCast(ShinkokushoInputData.HtsInyoKamokuData.M_HtsInyoKamoku.Select("InyoChohyoKbn=" & inyoHyoKbn), M_HtsInyoKamokuRow())
    End Function
#End Region

#Region "引用科目の連動割当に関する処理"

    ''' <summary>
    ''' Marks a code as linked by colouring its shtKamoku row. It returns False and changes nothing
    ''' when the code has no row (FindRowByKamokuCode gives -1) or is already linked, so True means
    ''' the state actually changed.
    ''' </summary>
    Private Function AssignKamoku(ByVal kamokuCode As Integer) As Boolean
        Dim row As Integer = FindRowByKamokuCode(kamokuCode)
        If row = -1 OrElse IsAssignKamoku(kamokuCode) Then
            Return False
        End If
        shtKamoku.Rows(row).BackColor = ASSIGN_COLOR
        Return True
    End Function

    ''' <summary>
    ''' Mirrors AssignKamoku: it restores NON_ASSIGN_COLOR only for a row that is found and
    ''' currently linked, and returns True only when it did so.
    ''' </summary>
    Private Function UnAssignKamoku(ByVal kamokuCode As Integer) As Boolean
        Dim row As Integer = FindRowByKamokuCode(kamokuCode)
        If row = -1 OrElse Not IsAssignKamoku(kamokuCode) Then
            Return False
        End If
        shtKamoku.Rows(row).BackColor = NON_ASSIGN_COLOR
        Return True
    End Function

    ''' <summary>
    ''' The link state lives only in the row's BackColor, so anything that recolours shtKamoku rows
    ''' also changes what this reports. An unknown code reads as not linked, which makes
    ''' AssignKamoku and UnAssignKamoku look the row up twice per call.
    ''' </summary>
    Private Function IsAssignKamoku(ByVal kamokuCode As Integer) As Boolean
        Dim row As Integer = FindRowByKamokuCode(kamokuCode)
        If row = -1 Then
            Return False
        End If
        Return shtKamoku.Rows(row).BackColor.Equals(ASSIGN_COLOR)
    End Function

#End Region

End Class
