' Copies the on-screen transfer settings into the rows of the auto-transfer data table and keeps a
' scrolled panel positioned around the control that raised an event. UpdateData first makes sure
' the table holds rows with MeisaiID 1 to 21 for the current UserContext JimushoID and Komonsaki
' NaibuID. It then writes each screen line's check box and two name boxes into a fixed row
' position, so the padding step must run before any write. panelScroll works alone: it scrolls the
' sender into view, then shifts the panel's AutoScrollPosition by a small margin that depends on
' the editor type.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Partial Public Class frmHtsBeppyoRelationTenki
    Inherits frmHtsBasicTreePageBase

#Region "内部変数"
#End Region

#Region "enum"
    ''' <summary>
    '''　通期繰越Enum
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum TenkiKbn
        ''' <summary>転記しない</summary>
        Tenkisinai = 0
        ''' <summary>転記する</summary>
        Tenkisuru = 1
    End Enum
#End Region

    ''' <summary>
    ''' Rows are written by position, not by MeisaiID, so the method relies on the table holding its
    ''' rows in MeisaiID order, with position n holding MeisaiID n + 1. The padding loop guarantees
    ''' positions 0 to 20 exist, and every write below stays inside that range.
    ''' </summary>
    Private Sub UpdateData()
        ' Count is read before any row is added, so the loop starts at the first missing position.
        ' With 10 rows, MeisaiID 11 to 21 are looked up and created if absent. With 21 or more
        ' rows nothing is added.
        Dim Count As Integer = TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Count
        If TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Count < 21 Then

            For i = Count To 20

                ' MeisaiID is 1-based while i follows the 0-based row count, hence i + 1; with
                ' Count 10 the first lookup is MeisaiID 11.
                Dim BeppyoAutoTenkiRow As HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow = TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, i + 1)

                If BeppyoAutoTenkiRow Is Nothing Then

                    ' A new row is only built when the three-part key lookup found nothing, so Add
                    ' never receives a key already in the table. The key columns are filled before
                    ' the row is added.
                    BeppyoAutoTenkiRow = TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.NewM_HtsBeppyoAutoTenkiRow
                    BeppyoAutoTenkiRow.JimushoID = UserContext.JimushoID
                    BeppyoAutoTenkiRow.NaibuID = UserContext.Komonsaki.NaibuID
                    BeppyoAutoTenkiRow.MeisaiID = i + 1
                    TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.AddM_HtsBeppyoAutoTenkiRow(BeppyoAutoTenkiRow)
                End If

            Next
        End If
        If Not chkTenkiKbn1.Checked Then
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = False
        Else
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = True

        End If
        ' The raw Text of each box is stored, so an empty box is saved as whatever Text returns.
        ' Rows from position 11 onward instead take each editor's DBValue through typed
        ' properties.
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("ShotokuCalcName") = txtShotokuCalcName1.Text
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(0), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("RiekiTsumitateName") = txtRiekiTsumitateName1.Text
        If Not chkTenkiKbn2.Checked Then
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = False
        Else
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = True
        End If
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("ShotokuCalcName") = txtShotokuCalcName2.Text
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(1), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("RiekiTsumitateName") = txtRiekiTsumitateName2.Text
        If Not chkTenkiKbn3.Checked Then
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = False
        Else
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = True
        End If
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("ShotokuCalcName") = txtShotokuCalcName3.Text
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(2), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("RiekiTsumitateName") = txtRiekiTsumitateName3.Text

        If Not chkTenkiKbn6.Checked Then
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = False
        Else
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = True
        End If

        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("ShotokuCalcName") = txtShotokuCalcName6.Text
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(5), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("RiekiTsumitateName") = txtRiekiTsumitateName6.Text

        If Not chkTenkiKbn7.Checked Then
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = False
        Else
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = True
        End If

        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("ShotokuCalcName") = txtShotokuCalcName7.Text
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(6), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("RiekiTsumitateName") = txtRiekiTsumitateName7.Text

        If Not chkTenkiKbn12.Checked Then
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = False
        Else
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = True
        End If

        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("ShotokuCalcName") = txtShotokuCalcName12.Text
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(9), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("RiekiTsumitateName") = txtRiekiTsumitateName12.Text

        If Not chkTenkiKbn13.Checked Then
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = False
        Else
            DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("TenkiKbn") = True
        End If

        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("ShotokuCalcName") = txtShotokuCalcName13.Text
        DirectCast(TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki.Rows(10), HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenkiRow)("RiekiTsumitateName") = txtRiekiTsumitateName13.Text

        ' The typed table's indexer returns the row at that position, so suffix 14 goes to
        ' position 11, continuing up to suffix 23 at position 20, the last row the padding
        ' guarantees.
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(11).NShotokuCalcName = txtShotokuCalcName14.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(11).NRiekiTsumitateName = txtRiekiTsumitateName14.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(11).TenkiKbn = chkTenkiKbn14.Checked
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(12).NShotokuCalcName = txtShotokuCalcName15.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(12).NRiekiTsumitateName = txtRiekiTsumitateName15.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(12).TenkiKbn = chkTenkiKbn15.Checked

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(13).NShotokuCalcName = txtShotokuCalcName16.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(13).NRiekiTsumitateName = txtRiekiTsumitateName16.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(13).TenkiKbn = chkTenkiKbn16.Checked

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(14).NShotokuCalcName = txtShotokuCalcName17.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(14).NRiekiTsumitateName = txtRiekiTsumitateName17.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(14).TenkiKbn = chkTenkiKbn17.Checked


        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(15).NShotokuCalcName = txtShotokuCalcName18.DBValue

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(15).TenkiKbn = chkTenkiKbn18.Checked

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(16).NShotokuCalcName = txtShotokuCalcName19.DBValue

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(16).TenkiKbn = chkTenkiKbn19.Checked

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(17).NShotokuCalcName = txtShotokuCalcName20.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(17).NRiekiTsumitateName = txtRiekiTsumitateName20.DBValue

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(17).TenkiKbn = chkTenkiKbn20.Checked

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(18).NShotokuCalcName = txtShotokuCalcName21.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(18).NRiekiTsumitateName = txtRiekiTsumitateName21.DBValue

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(18).TenkiKbn = chkTenkiKbn21.Checked


        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(19).NShotokuCalcName = txtShotokuCalcName22.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(19).NRiekiTsumitateName = txtRiekiTsumitateName22.DBValue

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(19).TenkiKbn = chkTenkiKbn22.Checked


        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(20).NShotokuCalcName = txtShotokuCalcName23.DBValue
        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(20).NRiekiTsumitateName = txtRiekiTsumitateName23.DBValue

        TblHtsBeppyoAutoTenki.M_HtsBeppyoAutoTenki(20).TenkiKbn = chkTenkiKbn23.Checked
    End Sub

    ''' <summary>
    ''' The sender must be a Control, or the DirectCast throws. offset is the margin kept above the
    ''' control and offset2 the margin below it. Both are 5 for a check editor, 3 and 2 for a text
    ''' editor, and 0 for any other type. The test uses GetType.Equals, so a subclass of either
    ''' editor falls into the zero case.
    ''' </summary>
    Private Sub panelScroll(ByVal sender As Object)
        Dim offset As Integer = 0
        Dim offset2 As Integer = 0
        Dim nowControl As Control = DirectCast(sender, Control)

        If nowControl.GetType.Equals(GetType(Framework.UI.JalnorexCheckEditor)) Then
            offset = 5
            offset2 = 5
        ElseIf nowControl.GetType.Equals(GetType(Framework.UI.JalnorexTextEditor)) Then
            offset = 3
            offset2 = 2
        End If

        ' The built-in scroll runs first, and the two checks below only add a margin to the
        ' position it leaves.
        pnlScroll.ScrollControlIntoView(nowControl)

        ' The AutoScrollPosition getter returns negative coordinates while the setter takes
        ' positive ones, hence the * -1. For example, with the getter at -200, a text editor at Y
        ' 198 gives 198 - 3 = 195 < 200, so the panel is set to 200 - 3 = 197.
        If nowControl.Location.Y - offset < Me.pnlScroll.AutoScrollPosition.Y * -1 Then
            Me.pnlScroll.AutoScrollPosition = New Point(0, Me.pnlScroll.AutoScrollPosition.Y * -1 - offset)
        Else

            ' This is the bottom-edge case, reached only when the top test fails. With scroll 200
            ' and panel height 300, a control at Y 480 with height 20 and offset2 2 gives 500 <
            ' 502, so the position becomes 202.
            If Me.pnlScroll.AutoScrollPosition.Y * -1 + Me.pnlScroll.Size.Height < nowControl.Location.Y + nowControl.Size.Height + offset2 Then
                Me.pnlScroll.AutoScrollPosition = New Point(0, Me.pnlScroll.AutoScrollPosition.Y * -1 + offset2)
            End If

        End If

    End Sub

End Class
