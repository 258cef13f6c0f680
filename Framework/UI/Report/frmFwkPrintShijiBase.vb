Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI

Namespace Pap05.Framework.Report.Engine

    ''' <summary>
    ''' Base of the print-order screens: the list of forms (ReportListSheet: one row per form, keyed by its edit class,
    ''' with the copies wanted of each copy kind: for filing, received copy, two further kinds, the client's copy, the
    ''' office's copy) and the choice of output (preview, printer, PDF, Excel), print style, page layout and duplex.
    ''' ReportStartCallingAuto turns a print order into the jobs of the forms and copies chosen and starts them.
    ''' F2 adds one copy of each shown kind to the current form, F3 clears the current form's copies.
    ''' </summary>
    Partial Public Class frmFwkPrintShijiBase
        Inherits FormBase

        ''' <summary>The order in which the forms of a job are output.</summary>
        Public Enum Direction
            Vertical
            Horizontal
            normal
            Descending
            OrderTb
            TateMode
            TateYoko
            Yokorando
        End Enum

        ''' <summary>A column of the list: one copy kind, or Busu for every copy kind shown.</summary>
        Public Enum ColumnShurui
            Teishutsu
            Jumen
            Etc1
            Etc2
            Hikae
            JimushoHikae
            Busu
        End Enum

        Private Const ColKey As Integer = 0
        Private Const ColGroup As Integer = 1
        Private Const ColName As Integer = 2
        Private Const ColUra As Integer = 3
        ''' <summary>The first copy column (Teishutsu); the kinds follow in ColumnShurui's order.</summary>
        Private Const ColFirstCopy As Integer = 4
        Private Const CopyKinds As Integer = 6
        Private Const RowHeight As Integer = 20

        ''' <summary>The report kind each copy column prints as.</summary>
        Private Shared ReadOnly CopySyurui As ReportSyurui() = {ReportSyurui.Teishutsu, ReportSyurui.TeishutsuYouHikae, ReportSyurui.Etc1, ReportSyurui.Etc2, ReportSyurui.Hikae, ReportSyurui.JimushoHikae}

        Protected Friend WithEvents uclHeader As JalnorexHeaderControl
        Protected Friend WithEvents uclFunction As JalnorexFunctionControl
        Protected Friend WithEvents JalnorexStatusBar1 As JalnorexStatusBar
        Protected Friend WithEvents JalnorexPanel2 As JalnorexPanel
        Protected Friend WithEvents shtReportList As JalnorexSheetEx
        Protected Friend WithEvents btnAllSelect As JalnorexButton
        Protected Friend WithEvents btnAllClear As JalnorexButton
        Protected Friend WithEvents JalnorexGroupBox1 As JalnorexGroupBox
        Protected Friend WithEvents pnlOutputShurui As JalnorexPanel
        Protected Friend WithEvents lblOutput As JalnorexLabel
        Protected Friend WithEvents lblOutputColon As JalnorexLabel
        Protected Friend WithEvents optPrintOut As JalnorexRadioButton
        Protected Friend WithEvents optPreview As JalnorexRadioButton
        Protected Friend WithEvents optPdf As JalnorexRadioButton
        Protected Friend WithEvents optExcel As JalnorexRadioButton
        Protected Friend WithEvents pnlPrintShurui As JalnorexPanel
        Protected Friend WithEvents lblPrint As JalnorexLabel
        Protected Friend WithEvents lblPrintColon As JalnorexLabel
        Protected Friend WithEvents optDirectPrint As JalnorexRadioButton
        Protected Friend WithEvents optFormPrint As JalnorexRadioButton
        Protected Friend WithEvents optDirectPrintA3 As JalnorexRadioButton
        Protected Friend WithEvents JalnorexPanel1 As JalnorexPanel
        Protected Friend WithEvents lblMultiPage As JalnorexLabel
        Protected Friend WithEvents lblMultiPageColon As JalnorexLabel
        Protected Friend WithEvents optSinglePage As JalnorexRadioButton
        Protected Friend WithEvents optMultiPage As JalnorexRadioButton
        Protected Friend WithEvents pnlDuplex As JalnorexPanel
        Protected Friend WithEvents lblDuplex As JalnorexLabel
        Protected Friend WithEvents lblDuplexColon As JalnorexLabel
        Protected Friend WithEvents optSimplex As JalnorexRadioButton
        Protected Friend WithEvents optAutoDuplex As JalnorexRadioButton
        Protected Friend WithEvents optManualDuplex As JalnorexRadioButton
        ''' <summary>The place of a screen's My Number printing choice.</summary>
        Protected Friend WithEvents pnlMyNumber As JalnorexPanel

        Private ReadOnly m_Hidden As New HashSet(Of String)
        Private ReadOnly m_ColumnVisible As Boolean() = {True, False, False, False, True, True}

        Public Sub New()
            MyBase.New()
            Me.SuspendLayout()
            ' The print-order screens place their own header and key bar.
            Me.Controls.Remove(Me.uclBaseHeader)
            Me.Controls.Remove(Me.uclBaseFunction)
            uclHeader = New JalnorexHeaderControl With {.Name = "uclHeader", .Dock = DockStyle.Top, .TabStop = False}
            uclFunction = New JalnorexFunctionControl With {.Name = "uclFunction", .Dock = DockStyle.Bottom, .TabStop = False,
                                                            .F2KeyText = "部数加算", .F3KeyText = "部数ｸﾘｱ", .F9KeyText = "出力開始", .F12KeyText = "終了", .SF12KeyText = "全終了"}
            JalnorexStatusBar1 = New JalnorexStatusBar With {.Name = "JalnorexStatusBar1", .Dock = DockStyle.Bottom}

            shtReportList = New JalnorexSheetEx With {.Name = "shtReportList", .Dock = DockStyle.Fill, .MaxColumns = ColFirstCopy + CopyKinds, .MaxRows = 0}
            shtReportList.ColumnHeaders.Visible = True
            shtReportList.ColumnHeaders(ColName).Caption = "帳表名"
            For Each hiddenColumn As Integer In {ColKey, ColGroup, ColUra}
                shtReportList.Columns(hiddenColumn).Hidden = True
            Next
            shtReportList.Columns(ColName).Width = 250
            shtReportList.Columns(ColName).Lock = True
            Dim captions As String() = {"提出用", "受付用", "その他1", "その他2", "控用", "事務所控"}
            For i As Integer = 0 To CopyKinds - 1
                shtReportList.ColumnHeaders(ColFirstCopy + i).Caption = captions(i)
                shtReportList.Columns(ColFirstCopy + i).Width = 56
                shtReportList.Columns(ColFirstCopy + i).Editor = New Editors.NumberEditor With {.MaxValue = 99D, .MinValue = 0D}
            Next
            ' The screens' designers order the two buttons among the form's own controls (SetChildIndex): they lie on
            ' the form, below the list.
            ' Unless a designer places them, OnLoad puts them under the list's right end.
            btnAllSelect = New JalnorexButton With {.Name = "btnAllSelect", .Text = "全選択", .Location = Point.Empty, .Size = New Size(88, 26)}
            btnAllClear = New JalnorexButton With {.Name = "btnAllClear", .Text = "全解除", .Location = Point.Empty, .Size = New Size(88, 26)}
            ' The list stands on the right; the output choices and the screen's own settings on the left (x 5 to 485,
            ' where the screens' designers place their panels).
            JalnorexPanel2 = New JalnorexPanel With {.Name = "JalnorexPanel2", .Location = New Point(484, 44), .Size = New Size(527, 552)}
            JalnorexPanel2.Controls.Add(shtReportList)

            pnlOutputShurui = OptionPanel("pnlOutputShurui", 112, lblOutput, lblOutputColon, "出力", optPrintOut, "印刷", optPreview, "プレビュー", optPdf, "PDF", optExcel, "Excel")
            pnlPrintShurui = OptionPanel("pnlPrintShurui", 176, lblPrint, lblPrintColon, "印刷の種類", optDirectPrint, "ダイレクト印刷", optFormPrint, "フォーム印刷", optDirectPrintA3, "ダイレクトA3印刷", Nothing, Nothing)
            Dim none As JalnorexRadioButton = Nothing
            JalnorexPanel1 = OptionPanel("JalnorexPanel1", 144, lblMultiPage, lblMultiPageColon, "ページ", optSinglePage, "1ページ", optMultiPage, "複数ページ", none, Nothing, none, Nothing)
            pnlDuplex = OptionPanel("pnlDuplex", 208, lblDuplex, lblDuplexColon, "両面", optSimplex, "片面", optAutoDuplex, "自動両面", optManualDuplex, "手動両面", none, Nothing)
            optPreview.Checked = True
            optDirectPrint.Checked = True
            optSinglePage.Checked = True
            optSimplex.Checked = True
            ' Nothing of this program fills the My Number choice or the frame; they stay hidden.
            pnlMyNumber = New JalnorexPanel With {.Name = "pnlMyNumber", .Location = New Point(5, 240), .Size = New Size(480, 28), .Visible = False}
            JalnorexGroupBox1 = New JalnorexGroupBox With {.Name = "JalnorexGroupBox1", .Text = "出力方法", .Location = New Point(2, 104), .Size = New Size(486, 140), .Visible = False}

            Me.Controls.AddRange(New Control() {JalnorexPanel2, btnAllSelect, btnAllClear, pnlOutputShurui, pnlPrintShurui, JalnorexPanel1, pnlDuplex, pnlMyNumber, JalnorexGroupBox1, uclHeader, JalnorexStatusBar1, uclFunction})
            Me.ResumeLayout(False)
            ShowColumns()
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            PlaceListButtons()
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>
        ''' The select-all and clear buttons under the list's right end (the list gives up height when the form has
        ''' no room below it), unless the screen's designer placed them.
        ''' </summary>
        Private Sub PlaceListButtons()
            If btnAllSelect.Location <> Point.Empty OrElse btnAllClear.Location <> Point.Empty Then Return
            Dim bottomLimit As Integer = Me.ClientSize.Height - 2
            For Each bar As Control In New Control() {uclFunction, JalnorexStatusBar1}
                If bar IsNot Nothing AndAlso bar.Parent Is Me AndAlso bar.Dock = DockStyle.Bottom Then bottomLimit -= bar.Height
            Next
            Dim h As Integer = Math.Max(btnAllSelect.Height, btnAllClear.Height)
            If JalnorexPanel2.Bottom + 4 + h > bottomLimit Then
                JalnorexPanel2.Height = Math.Max(60, bottomLimit - h - 4 - JalnorexPanel2.Top)
            End If
            Dim top As Integer = JalnorexPanel2.Bottom + 4
            btnAllClear.Location = New Point(JalnorexPanel2.Right - btnAllClear.Width, top)
            btnAllSelect.Location = New Point(btnAllClear.Left - 4 - btnAllSelect.Width, top)
        End Sub

        ''' <summary>A row of output choices: its caption, a colon and up to four option buttons.</summary>
        Private Shared Function OptionPanel(ByVal name As String, ByVal top As Integer, ByRef caption As JalnorexLabel, ByRef colon As JalnorexLabel, ByVal captionText As String,
                                            ByRef option1 As JalnorexRadioButton, ByVal text1 As String, ByRef option2 As JalnorexRadioButton, ByVal text2 As String,
                                            ByRef option3 As JalnorexRadioButton, ByVal text3 As String, ByRef option4 As JalnorexRadioButton, ByVal text4 As String) As JalnorexPanel
            Dim panel As New JalnorexPanel With {.Name = name, .Location = New Point(5, top), .Size = New Size(480, 28)}
            caption = New JalnorexLabel With {.Text = captionText, .Location = New Point(0, 4), .Size = New Size(80, 20)}
            colon = New JalnorexLabel With {.Text = "：", .Location = New Point(80, 4), .Size = New Size(14, 20)}
            panel.Controls.Add(caption)
            panel.Controls.Add(colon)
            Dim texts As String() = {text1, text2, text3, text4}
            Dim options As JalnorexRadioButton() = New JalnorexRadioButton(3) {}
            ' Each option as wide as its text, every 100 pixels or after the one before (the screens' designers move some:
            ' a fixed width let an option cover the next one's button and text).
            Dim x As Integer = 100
            For i As Integer = 0 To 3
                If texts(i) Is Nothing Then Continue For
                options(i) = New JalnorexRadioButton With {.Text = texts(i), .Location = New Point(x, 4)}
                options(i).Size = New Size(TextRenderer.MeasureText(texts(i), options(i).Font).Width + 24, 20)
                panel.Controls.Add(options(i))
                x = Math.Max(x + 100, options(i).Right + 8)
            Next
            option1 = options(0) : option2 = options(1)
            If options(2) IsNot Nothing Then option3 = options(2)
            If options(3) IsNot Nothing Then option4 = options(3)
            Return panel
        End Function

#Region " The list "

        ''' <summary>The list of forms: column 0 the edit class, 2 the form's name, 4..9 the copies of each kind.</summary>
        Public ReadOnly Property ReportListSheet As JalnorexSheetEx
            Get
                Return shtReportList
            End Get
        End Property

        ''' <summary>
        ''' Lists the forms of infos (replacing the list, or adding to it when append). Added to the list, a form is listed
        ''' once: one already listed keeps its row and the copies typed there. A list replaced takes every info, as form 6's and
        ''' form 20's own output list a form of one edit class per prefecture or municipality.
        ''' </summary>
        Public Sub GetReportList(ByVal infos As PrintShijiManualSettingInfo(), ByVal append As Boolean)
            If Not append Then
                shtReportList.MaxRows = 0
                m_Hidden.Clear()
            End If
            For Each info As PrintShijiManualSettingInfo In infos
                If append AndAlso FindRow(info.ClassNameOmote) >= 0 Then Continue For
                Dim row As Integer = shtReportList.MaxRows
                shtReportList.MaxRows = row + 1
                shtReportList(ColKey, row).Value = info.ClassNameOmote
                shtReportList(ColGroup, row).Value = info.GroupCode
                shtReportList(ColName, row).Value = info.FormName
                shtReportList(ColUra, row).Value = info.ClassNameUra
                Dim uses As Boolean() = {info.TeishutsuUse, info.JumenUse, info.Etc1Use, info.Etc2Use, info.HikaeUse, info.JimushoHikaeUse}
                Dim saved As Decimal() = SavedBusu(info.ClassNameOmote)
                For i As Integer = 0 To CopyKinds - 1
                    Dim copies As Object = If(saved IsNot Nothing, If(saved(i) > 0D, CObj(saved(i)), Nothing), If(uses(i), CObj(1D), Nothing))
                    shtReportList(ColFirstCopy + i, row).Value = If(uses(i), copies, Nothing)
                    shtReportList(ColFirstCopy + i, row).CanActivate = uses(i)
                Next
            Next
        End Sub

        ''' <summary>Hides (True) or shows the row of the edit class className; hidden rows are not printed.</summary>
        Public Property RowHidden(ByVal className As String) As Boolean
            Get
                Return m_Hidden.Contains(className)
            End Get
            Set(ByVal value As Boolean)
                If value Then m_Hidden.Add(className) Else m_Hidden.Remove(className)
                Dim row As Integer = FindRow(className)
                If row >= 0 Then shtReportList.Rows(row).Height = If(value, 0, RowHeight)
            End Set
        End Property

        ''' <summary>Sets the name shown for the form of the edit class className.</summary>
        Public WriteOnly Property ChangeReportName(ByVal className As String) As String
            Set(ByVal value As String)
                Dim row As Integer = FindRow(className)
                If row >= 0 Then shtReportList(ColName, row).Value = value
            End Set
        End Property

        ''' <summary>Sets the copies of one kind (or of every kind shown, Busu) of the form of className.</summary>
        Public Sub set_ReportListSheet(ByVal className As String, ByVal column As ColumnShurui, ByVal value As Object)
            Dim row As Integer = FindRow(className)
            If row < 0 Then Return
            For i As Integer = 0 To CopyKinds - 1
                If column = ColumnShurui.Busu AndAlso m_ColumnVisible(i) OrElse column = CType(i, ColumnShurui) Then
                    shtReportList(ColFirstCopy + i, row).Value = value
                End If
            Next
        End Sub

        Private Function FindRow(ByVal className As String) As Integer
            For row As Integer = 0 To shtReportList.MaxRows - 1
                If CStr(shtReportList(ColKey, row).Value) = className Then Return row
            Next
            Return -1
        End Function

        Public Property ReportNameCaption As String
            Get
                Return shtReportList.ColumnHeaders(ColName).Caption
            End Get
            Set(ByVal value As String)
                shtReportList.ColumnHeaders(ColName).Caption = value
                shtReportList.Invalidate()
            End Set
        End Property

        Public Property Etc1Caption As String
            Get
                Return shtReportList.ColumnHeaders(ColFirstCopy + ColumnShurui.Etc1).Caption
            End Get
            Set(ByVal value As String)
                shtReportList.ColumnHeaders(ColFirstCopy + ColumnShurui.Etc1).Caption = value
                shtReportList.Invalidate()
            End Set
        End Property

        Public Property Etc2Caption As String
            Get
                Return shtReportList.ColumnHeaders(ColFirstCopy + ColumnShurui.Etc2).Caption
            End Get
            Set(ByVal value As String)
                shtReportList.ColumnHeaders(ColFirstCopy + ColumnShurui.Etc2).Caption = value
                shtReportList.Invalidate()
            End Set
        End Property

        ''' <summary>The font of the list (set with the first further kind's caption, which may be long).</summary>
        Public Property Etc1Font As Font
            Get
                Return shtReportList.Font
            End Get
            Set(ByVal value As Font)
                shtReportList.Font = value
            End Set
        End Property

        Public Property TeishutsuVisible As Boolean
            Get
                Return m_ColumnVisible(ColumnShurui.Teishutsu)
            End Get
            Set(ByVal value As Boolean)
                SetColumnVisible(ColumnShurui.Teishutsu, value)
            End Set
        End Property

        Public Property JumenVisible As Boolean
            Get
                Return m_ColumnVisible(ColumnShurui.Jumen)
            End Get
            Set(ByVal value As Boolean)
                SetColumnVisible(ColumnShurui.Jumen, value)
            End Set
        End Property

        Public Property Etc1Visible As Boolean
            Get
                Return m_ColumnVisible(ColumnShurui.Etc1)
            End Get
            Set(ByVal value As Boolean)
                SetColumnVisible(ColumnShurui.Etc1, value)
            End Set
        End Property

        Public Property Etc2Visible As Boolean
            Get
                Return m_ColumnVisible(ColumnShurui.Etc2)
            End Get
            Set(ByVal value As Boolean)
                SetColumnVisible(ColumnShurui.Etc2, value)
            End Set
        End Property

        Public Property HikaeVisible As Boolean
            Get
                Return m_ColumnVisible(ColumnShurui.Hikae)
            End Get
            Set(ByVal value As Boolean)
                SetColumnVisible(ColumnShurui.Hikae, value)
            End Set
        End Property

        Public Property JimushoHikaeVisible As Boolean
            Get
                Return m_ColumnVisible(ColumnShurui.JimushoHikae)
            End Get
            Set(ByVal value As Boolean)
                SetColumnVisible(ColumnShurui.JimushoHikae, value)
            End Set
        End Property

        Private Sub SetColumnVisible(ByVal kind As ColumnShurui, ByVal value As Boolean)
            m_ColumnVisible(kind) = value
            ShowColumns()
        End Sub

        Private Sub ShowColumns()
            For i As Integer = 0 To CopyKinds - 1
                shtReportList.Columns(ColFirstCopy + i).Hidden = Not m_ColumnVisible(i)
            Next
        End Sub

        ''' <summary>The order in which the forms of a job are output.</summary>
        Public Property OutputOrderDirection As Direction

        ''' <summary>The item settings (F7) apply to these forms, and their print-item choices show.</summary>
        Public Property IsKoumokuSettei As Boolean
        Public Property PrintItemVisible As Boolean
        ''' <summary>Every form of the list is shown, hidden rows included.</summary>
        Public Property IsAllReportView As Boolean

#End Region

#Region " Starting the jobs "

        ''' <summary>
        ''' Starts the jobs of a print order: for each of its forms listed and not hidden, the copies of every shown kind
        ''' (front and back edit classes), output as the options on the screen say.
        ''' </summary>
        Public Sub ReportStartCallingAuto(ByVal printShiji As PrintShijiDataInfo)
            Dim info As New OutputInfoCollection()
            For Each data As PrintShijiData In printShiji
                Dim row As Integer = FindRow(data.ClassName)
                If row < 0 OrElse m_Hidden.Contains(data.ClassName) Then Continue For
                For i As Integer = 0 To CopyKinds - 1
                    If Not m_ColumnVisible(i) Then Continue For
                    Dim count As Integer = CInt(Framework.Library.NullReplace.NDec(shtReportList(ColFirstCopy + i, row).Value))
                    If count <= 0 Then Continue For
                    info.Add(Me.UserContext, data.ClassName, count, CopySyurui(i), data.Data, data.Customize)
                    Dim ura As String = CStr(shtReportList(ColUra, row).Value)
                    If Not String.IsNullOrEmpty(ura) Then info.Add(Me.UserContext, ura, count, CopySyurui(i), data.Data, data.Customize)
                Next
            Next
            ReportStartCalling(info)
        End Sub

        ''' <summary>Starts the jobs of info with the output chosen on the screen.</summary>
        Public Sub ReportStartCalling(ByVal info As OutputInfoCollection)
            If info.OutputInfos.Length = 0 Then
                UIUtil.ShowInfomationMessage("出力する帳表がありません。部数を入力してください。")
                Return
            End If
            Dim output As OutputSyurui = If(optPdf.Checked, OutputSyurui.Pdf, If(optExcel.Checked, OutputSyurui.Excel, If(optPrintOut.Checked, OutputSyurui.PRINTER, OutputSyurui.Preview)))
            ' フォーム印刷 prints the forms whole; ダイレクト印刷 (and its A3 kind) the figures onto pre-printed forms.
            Dim print As PrintSyurui = If(optFormPrint.Checked, PrintSyurui.Normal, If(optDirectPrintA3.Checked, PrintSyurui.A3S, PrintSyurui.Direct))
            Call New ReportController(Me).ReportStart(Me.UserContext, output, print, True, info)
        End Sub

#End Region

#Region " Copies "

        ''' <summary>The user's copies saved last (BusuSave) for this screen's forms: one file per screen in the user's settings folder.</summary>
        Private ReadOnly Property BusuFile As String
            Get
                Dim folder As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Jalnorex", "PrintBusu")
                Return System.IO.Path.Combine(folder, Me.FormID & ".txt")
            End Get
        End Property

        ''' <summary>Keeps the copies of every listed form for the next time the screen lists it.</summary>
        Public Sub BusuSave()
            Dim lines As New List(Of String)
            For row As Integer = 0 To shtReportList.MaxRows - 1
                Dim copies As New List(Of String) From {CStr(shtReportList(ColKey, row).Value)}
                For i As Integer = 0 To CopyKinds - 1
                    copies.Add(Framework.Library.NullReplace.NDec(shtReportList(ColFirstCopy + i, row).Value).ToString(Globalization.CultureInfo.InvariantCulture))
                Next
                lines.Add(String.Join(vbTab, copies))
            Next
            System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(BusuFile))
            System.IO.File.WriteAllLines(BusuFile, lines)
        End Sub

        ''' <summary>The copies saved for the form of className, or Nothing.</summary>
        Private Function SavedBusu(ByVal className As String) As Decimal()
            If Not System.IO.File.Exists(BusuFile) Then Return Nothing
            For Each line As String In System.IO.File.ReadAllLines(BusuFile)
                Dim parts As String() = line.Split(ControlChars.Tab)
                If parts.Length = CopyKinds + 1 AndAlso parts(0) = className Then
                    Return parts.Skip(1).Select(Function(p) Decimal.Parse(p, Globalization.CultureInfo.InvariantCulture)).ToArray()
                End If
            Next
            Return Nothing
        End Function

        Private Sub btnAllSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAllSelect.Click
            For row As Integer = 0 To shtReportList.MaxRows - 1
                SetCopies(row, 1D)
            Next
        End Sub

        Private Sub btnAllClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAllClear.Click
            For row As Integer = 0 To shtReportList.MaxRows - 1
                SetCopies(row, Nothing)
            Next
        End Sub

        ''' <summary>F2: one more copy of every kind shown of the current form.</summary>
        Private Sub Me_F2KeyDown() Handles Me.F2KeyDown
            Dim row As Integer = shtReportList.ActivePosition.Row
            If row < 0 OrElse row >= shtReportList.MaxRows Then Return
            For i As Integer = 0 To CopyKinds - 1
                Dim cell As Cell = shtReportList(ColFirstCopy + i, row)
                If m_ColumnVisible(i) AndAlso cell.CanActivate Then cell.Value = System.Math.Min(99D, Framework.Library.NullReplace.NDec(cell.Value) + 1D)
            Next
        End Sub

        ''' <summary>F3: no copies of the current form.</summary>
        Private Sub Me_F3KeyDown() Handles Me.F3KeyDown
            Dim row As Integer = shtReportList.ActivePosition.Row
            If row >= 0 AndAlso row < shtReportList.MaxRows Then SetCopies(row, Nothing)
        End Sub

        Private Sub SetCopies(ByVal row As Integer, ByVal value As Object)
            For i As Integer = 0 To CopyKinds - 1
                Dim cell As Cell = shtReportList(ColFirstCopy + i, row)
                If m_ColumnVisible(i) AndAlso cell.CanActivate Then cell.Value = value
            Next
        End Sub

#End Region

    End Class

End Namespace
