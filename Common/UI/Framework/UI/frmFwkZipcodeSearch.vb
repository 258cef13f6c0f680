Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' 郵便番号検索: finds postal codes by prefecture, address and code. It opens searching by the
    ''' caller's address (SearchName) or, without one, by the code in TargetControl. F4 (Enter, double
    ''' click) takes the code and the address, F5 only the code; F12 or Esc close without a choice.
    ''' </summary>
    Public Class frmFwkZipcodeSearch
        Inherits FormBase

        ''' <summary>What the user took. The callers name each choice in their own words.</summary>
        Public Enum SelectedType
            ''' <summary>Closed without a choice.</summary>
            None = 0
            ''' <summary>The postal code and the address.</summary>
            SelectedAddress = 1
            [Select] = 1
            ZipCodeAndAddress = 1
            ''' <summary>Only the postal code.</summary>
            SelectedZipcode = 2
            Insert = 2
            OnlyZipCode = 2
        End Enum

        Private ReadOnly pnlCondition As New Panel()
        Private ReadOnly cboTodofuken As New ComboBox()
        Private WithEvents txtAddress As New TextBox()
        Private WithEvents txtZipcode As New TextBox()
        Private WithEvents btnSearch As New Button()
        Private WithEvents grdZipcode As New DataGridView()

        ''' <summary>The address to search by when the dialog opens.</summary>
        Public Property SearchName As String
        ''' <summary>The caller's postal-code box: its code is searched when no address is given.</summary>
        Public Property TargetControl As Control
        ''' <summary>The name of the first prefecture entry, which stands for every prefecture.</summary>
        Public Property CustomTodofukenName As String
        ''' <summary>Whether the prefecture list starts with CustomTodofukenName (chosen when the dialog opens).</summary>
        Public Property UseCustomTodofukenName As Boolean

        Public ReadOnly Property SelectKbn As SelectedType
        Public ReadOnly Property Zipcode As String
        Public ReadOnly Property Address As String

        Public Sub New()
            MyBase.New()
            Me.Text = "郵便番号検索"
            Me.ClientSize = New Size(720, 480)
            Me.MinimizeBox = False
            Me.MaximizeBox = False
            pnlCondition.Dock = DockStyle.Top
            pnlCondition.Height = 64
            AddLabel("都道府県", 8, 8)
            cboTodofuken.DropDownStyle = ComboBoxStyle.DropDownList
            cboTodofuken.SetBounds(80, 5, 140, 24)
            AddLabel("郵便番号", 236, 8)
            txtZipcode.SetBounds(308, 5, 100, 24)
            AddLabel("住所", 8, 38)
            txtAddress.SetBounds(80, 35, 520, 24)
            btnSearch.Text = "検索"
            btnSearch.SetBounds(612, 34, 92, 26)
            pnlCondition.Controls.AddRange(New Control() {cboTodofuken, txtZipcode, txtAddress, btnSearch})
            grdZipcode.Dock = DockStyle.Fill
            grdZipcode.ReadOnly = True
            grdZipcode.AllowUserToAddRows = False
            grdZipcode.AllowUserToDeleteRows = False
            grdZipcode.RowHeadersVisible = False
            grdZipcode.MultiSelect = False
            grdZipcode.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            grdZipcode.Columns.Add("colZipcode", "郵便番号")
            grdZipcode.Columns.Add("colAddress", "住所")
            grdZipcode.Columns(0).Width = 100
            grdZipcode.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Me.Controls.Add(pnlCondition)
            Me.Controls.Add(grdZipcode)
            ' Docked from the back: header, function bar, then the conditions under the header, the list in the rest.
            Me.Controls.SetChildIndex(grdZipcode, 0)
            Me.Controls.SetChildIndex(pnlCondition, 1)
            Me.uclBaseFunction.F4KeyText = "住所選択"
            Me.uclBaseFunction.F5KeyText = "〒のみ"
            Me.uclBaseFunction.SF12Enabled = False
        End Sub

        Private Sub AddLabel(ByVal text As String, ByVal x As Integer, ByVal y As Integer)
            Dim label As New Label()
            label.Text = text
            label.AutoSize = True
            label.Location = New Point(x, y)
            pnlCondition.Controls.Add(label)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            Dim todofuken As DataTable = New FwkZipcodeSearchDac().SelectTodofuken()
            If Me.UseCustomTodofukenName Then
                Dim all As DataRow = todofuken.NewRow()
                all("TodofukenCode") = ""
                all("TodofukenName") = Me.CustomTodofukenName
                todofuken.Rows.InsertAt(all, 0)
            End If
            cboTodofuken.DisplayMember = "TodofukenName"
            cboTodofuken.ValueMember = "TodofukenCode"
            cboTodofuken.DataSource = todofuken
            If Not Me.UseCustomTodofukenName Then
                ' Without an "every prefecture" entry, the prefecture the address begins with.
                For i As Integer = 0 To todofuken.Rows.Count - 1
                    If NStr(todofuken.Rows(i)("TodofukenName")) <> "" AndAlso NStr(Me.SearchName).StartsWith(NStr(todofuken.Rows(i)("TodofukenName"))) Then cboTodofuken.SelectedIndex = i
                Next
            End If
            txtAddress.Text = NStr(Me.SearchName).Trim()
            If txtAddress.Text = "" AndAlso Me.TargetControl IsNot Nothing Then txtZipcode.Text = Me.TargetControl.Text
            Search()
        End Sub

        Private Sub Search()
            Dim zipDigits As String = New String(txtZipcode.Text.Where(Function(c) Char.IsDigit(c)).ToArray())
            grdZipcode.Rows.Clear()
            For Each row As DataRow In New FwkZipcodeSearchDac().SelectZipcode(NStr(cboTodofuken.SelectedValue), zipDigits, txtAddress.Text.Trim()).Rows
                grdZipcode.Rows.Add(NStr(row("ZipCode")), NStr(row("Address")))
            Next
            Me.uclBaseFunction.F4Enabled = grdZipcode.Rows.Count > 0
            Me.uclBaseFunction.F5Enabled = grdZipcode.Rows.Count > 0
        End Sub

        Private Sub Choose(ByVal kind As SelectedType)
            If grdZipcode.CurrentRow Is Nothing Then Return
            _SelectKbn = kind
            _Zipcode = NStr(grdZipcode.CurrentRow.Cells(0).Value)
            _Address = NStr(grdZipcode.CurrentRow.Cells(1).Value)
            Me.DialogResult = DialogResult.OK
        End Sub

        Private Sub frmFwkZipcodeSearch_F4KeyDown() Handles MyBase.F4KeyDown
            Choose(SelectedType.SelectedAddress)
        End Sub

        Private Sub frmFwkZipcodeSearch_F5KeyDown() Handles MyBase.F5KeyDown
            Choose(SelectedType.SelectedZipcode)
        End Sub

        Private Sub frmFwkZipcodeSearch_F12KeyDown() Handles MyBase.F12KeyDown
            Me.DialogResult = DialogResult.Cancel
        End Sub

        Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click
            Search()
        End Sub

        Private Sub Condition_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtAddress.KeyDown, txtZipcode.KeyDown
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                Search()
            End If
        End Sub

        Private Sub grdZipcode_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdZipcode.CellDoubleClick
            If e.RowIndex >= 0 Then Choose(SelectedType.SelectedAddress)
        End Sub

        Private Sub grdZipcode_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles grdZipcode.KeyDown
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                Choose(SelectedType.SelectedAddress)
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then Me.DialogResult = DialogResult.Cancel
            MyBase.OnKeyDown(e)
        End Sub

    End Class

End Namespace
