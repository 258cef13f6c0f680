Imports System.Drawing
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Framework.UI

Namespace Pap05.Common2.UI

    ''' <summary>
    ''' 適用条項ガイド: lists the clauses of the guide of the statement of applied special measures
    ''' (M_CmmTekiyogakuJokoGuide, handed over by the caller) that the calling screen can take, and hands
    ''' back the clause chosen when it closes with OK (F4, Enter or a double click; F12 or Esc cancel).
    ''' </summary>
    Public Class frmCmmTekiyogakuJokoGuide
        Inherits FormBase

        ''' <summary>The screen that calls the guide: the statement itself or a depreciation schedule.</summary>
        Public Enum CallFormKind
            ''' <summary>The statement of applied special measures: every clause of the guide.</summary>
            HtsShinkokushoInputFrom
            ''' <summary>Schedule 16(1): the clauses its details (M_HtsB16x01Meisai) take.</summary>
            B16
            ''' <summary>Schedule 16(2): the clauses its details (M_HtsB16x02Meisai) take.</summary>
            SettlementOfAccounts
            ''' <summary>Schedule 16(6), deferred assets amortised evenly: the clauses of M_HtsB16x06KintoMeisai.</summary>
            ContWedge
        End Enum

        ''' <summary>What the chosen clause fills on the calling screen.</summary>
        Public Enum ShokyakuMethodKind
            ''' <summary>The statement's clause-number column: only clauses that carry a number.</summary>
            ColumnKubunNumber
            ''' <summary>The special depreciation of a schedule 16(1) detail.</summary>
            Common
            ''' <summary>The special depreciation of a schedule 16(2) detail.</summary>
            Genka
            ''' <summary>The special amortisation of a schedule 16(6) detail.</summary>
            DecliningBalance
        End Enum

        Private WithEvents grdGuide As New DataGridView()
        Private m_Selected As CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow

        Public Property CallFormKbn As CallFormKind
        Public Property ShokyakuMethodKbn As ShokyakuMethodKind

        ''' <summary>The guide rows of the year (the caller's copy; the guide does not change them).</summary>
        Public Property CmmTekiyogakuJokoGuide As CmmTekiyogakuJokoGuideData

        ''' <summary>The clause chosen (after OK).</summary>
        Public ReadOnly Property SelectTekiyogakuJokoGuide As CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow
            Get
                Return m_Selected
            End Get
        End Property

        Public Sub New()
            MyBase.New()
            Me.Text = "適用条項ガイド"
            Me.ClientSize = New Size(800, 520)
            Me.StartPosition = FormStartPosition.CenterParent
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            grdGuide.Name = "grdGuide"
            grdGuide.Dock = DockStyle.Fill
            grdGuide.ReadOnly = True
            grdGuide.AllowUserToAddRows = False
            grdGuide.AllowUserToDeleteRows = False
            grdGuide.RowHeadersVisible = False
            grdGuide.MultiSelect = False
            grdGuide.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            grdGuide.Columns.Add("colKubunNumber", "区分番号")
            grdGuide.Columns.Add("colSochihoName", "措置法")
            grdGuide.Columns.Add("colTekiyojoko", "適用条項")
            grdGuide.Columns.Add("colBeppyo", "別表")
            grdGuide.Columns.Add("colKoban", "項目")
            grdGuide.Columns(0).Width = 80
            grdGuide.Columns(1).Width = 200
            grdGuide.Columns(2).Width = 220
            grdGuide.Columns(3).Width = 140
            grdGuide.Columns(4).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Me.Controls.Add(grdGuide)
            ' Docked last, so it fills what the header and the function bar leave.
            grdGuide.BringToFront()
            Me.uclBaseFunction.F4KeyText = "選択"
            Me.uclBaseFunction.SF12Enabled = False
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            If Me.CmmTekiyogakuJokoGuide Is Nothing Then Return
            For Each row As CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow In Me.CmmTekiyogakuJokoGuide.M_CmmTekiyogakuJokoGuide.Select("", "MeisaiID ASC")
                If Not IsOffered(row) Then Continue For
                Dim index As Integer = grdGuide.Rows.Add(row.KubunNumber, row.SochihoName, TekiyojokoText(row), row.BeppyoNumber & " " & row.BeppyoName, row.Koban & " " & row.KobanName)
                grdGuide.Rows(index).Tag = row
            Next
            Me.uclBaseFunction.F4Enabled = grdGuide.Rows.Count > 0
        End Sub

        ''' <summary>
        ''' A depreciation schedule offers the clauses whose amounts its details carry (the guide names that
        ''' table in BeppyoNumberButsuri); the statement's number column only clauses with a number.
        ''' </summary>
        Private Function IsOffered(ByVal row As CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow) As Boolean
            If Me.ShokyakuMethodKbn = ShokyakuMethodKind.ColumnKubunNumber AndAlso row.KubunNumber.Trim() = "" Then Return False
            Select Case Me.CallFormKbn
                Case CallFormKind.B16
                    Return row.BeppyoNumberButsuri = "M_HtsB16x01Meisai"
                Case CallFormKind.SettlementOfAccounts
                    Return row.BeppyoNumberButsuri = "M_HtsB16x02Meisai"
                Case CallFormKind.ContWedge
                    Return row.BeppyoNumberButsuri = "M_HtsB16x06KintoMeisai"
                Case Else
                    Return True
            End Select
        End Function

        ''' <summary>The clause as the statement writes it, e.g. 第42条の6第1項第1号.</summary>
        Private Shared Function TekiyojokoText(ByVal row As CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow) As String
            If row.TekiyojokoJo = "" Then Return row.TekiyojokoJoMae
            Dim text As String = row.TekiyojokoJoMae & "第" & row.TekiyojokoJo & "条" & row.TekiyojokoJoKo
            If row.TekiyoJokoKo <> "" Then text &= "第" & row.TekiyoJokoKo & "項"
            text &= row.TekiyoJokoKoGo
            If row.TekiyojokoGo <> "" Then text &= "第" & row.TekiyojokoGo & "号"
            Return text & row.TekiyojokoGoIko
        End Function

        Private Sub Choose()
            If grdGuide.CurrentRow Is Nothing Then Return
            m_Selected = DirectCast(grdGuide.CurrentRow.Tag, CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow)
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub frmCmmTekiyogakuJokoGuide_F4KeyDown() Handles MyBase.F4KeyDown
            Choose()
        End Sub

        Private Sub frmCmmTekiyogakuJokoGuide_F12KeyDown() Handles MyBase.F12KeyDown
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub grdGuide_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdGuide.CellDoubleClick
            If e.RowIndex >= 0 Then Choose()
        End Sub

        Private Sub grdGuide_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles grdGuide.KeyDown
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                Choose()
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then Me.DialogResult = DialogResult.Cancel
            MyBase.OnKeyDown(e)
        End Sub

    End Class

End Namespace
