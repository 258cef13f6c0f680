Imports System.Drawing
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.UI

Namespace Pap05.Common.UI

    ''' <summary>
    ''' 法人名/事業所選択: the company (a client of the office and the fiscal year whose financial
    ''' accounting is cited) chosen from those whose accounts hold balances. On OK (F4, Enter or a double
    ''' click; F12 or Esc cancel) KomonsakiID, KomonsakiName and PapwinUnit describe the choice.
    ''' </summary>
    Public Class frmCmmZaiSelect
        Inherits FormBase

        Private WithEvents grdKomonsaki As New DataGridView()

        ''' <summary>The chosen client's ID (digits, e.g. "000001").</summary>
        Public ReadOnly Property KomonsakiID As String
        Public ReadOnly Property KomonsakiName As String
        ''' <summary>The unit the accounting keeps the chosen client-year's data under (its NaibuID).</summary>
        Public ReadOnly Property PapwinUnit As String

        Public Sub New()
            MyBase.New()
            Me.Text = "法人名／事業所選択"
            Me.ClientSize = New Size(640, 420)
            Me.StartPosition = FormStartPosition.CenterParent
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            grdKomonsaki.Name = "grdKomonsaki"
            grdKomonsaki.Dock = DockStyle.Fill
            grdKomonsaki.ReadOnly = True
            grdKomonsaki.AllowUserToAddRows = False
            grdKomonsaki.AllowUserToDeleteRows = False
            grdKomonsaki.RowHeadersVisible = False
            grdKomonsaki.MultiSelect = False
            grdKomonsaki.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            grdKomonsaki.Columns.Add("colKomonsakiID", "コード")
            grdKomonsaki.Columns.Add("colKomonsakiName", "法人名")
            grdKomonsaki.Columns.Add("colJigyoNendo", "事業年度")
            grdKomonsaki.Columns(0).Width = 90
            grdKomonsaki.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            grdKomonsaki.Columns(2).Width = 200
            Me.Controls.Add(grdKomonsaki)
            ' Docked last, so it fills what the header and the function bar leave.
            grdKomonsaki.BringToFront()
            Me.uclBaseFunction.F4KeyText = "選択"
            Me.uclBaseFunction.SF12Enabled = False
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            If Me.UserContext Is Nothing Then Return
            For Each row As DataRow In New CmmZaiSelectDac().SelectZaiKomonsaki(Me.UserContext.JimushoID).Rows
                Dim index As Integer = grdKomonsaki.Rows.Add(NStr(row("KomonsakiID")), NStr(row("KomonsakiName")), NendoText(row))
                grdKomonsaki.Rows(index).Tag = row
                ' The client the user works on comes first selected.
                If NInt(row("NaibuID")) = Me.UserContext.Komonsaki.NaibuID Then grdKomonsaki.CurrentCell = grdKomonsaki.Rows(index).Cells(0)
            Next
            Me.uclBaseFunction.F4Enabled = grdKomonsaki.Rows.Count > 0
        End Sub

        Private Shared Function NendoText(ByVal row As DataRow) As String
            If IsDBNull(row("FromJigyoNendo")) OrElse IsDBNull(row("ToJigyoNendo")) Then Return ""
            Return CDate(row("FromJigyoNendo")).ToString("yyyy/MM/dd") & " ～ " & CDate(row("ToJigyoNendo")).ToString("yyyy/MM/dd")
        End Function

        Private Sub Choose()
            If grdKomonsaki.CurrentRow Is Nothing Then Return
            Dim row As DataRow = DirectCast(grdKomonsaki.CurrentRow.Tag, DataRow)
            _KomonsakiID = NStr(row("KomonsakiID"))
            _KomonsakiName = NStr(row("KomonsakiName"))
            _PapwinUnit = NStr(row("NaibuID"))
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub frmCmmZaiSelect_F4KeyDown() Handles MyBase.F4KeyDown
            Choose()
        End Sub

        Private Sub frmCmmZaiSelect_F12KeyDown() Handles MyBase.F12KeyDown
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub grdKomonsaki_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdKomonsaki.CellDoubleClick
            If e.RowIndex >= 0 Then Choose()
        End Sub

        Private Sub grdKomonsaki_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles grdKomonsaki.KeyDown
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
