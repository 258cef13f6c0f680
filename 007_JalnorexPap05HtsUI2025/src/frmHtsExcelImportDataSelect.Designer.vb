Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsExcelImportDataSelect
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsExcelExportImportBase
    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance55 = New Infragistics.Win.Appearance
        Appearance56 = New Infragistics.Win.Appearance
        Appearance58 = New Infragistics.Win.Appearance
        Appearance59 = New Infragistics.Win.Appearance
        Me.gpbRiekiTsumitateKampuTenkiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.btnSelectImportFile = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.txtImportFile = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblMessage1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMessage1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMessage1x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMessage2x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMessage2x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMessage2x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMessage2x4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnkFormatFile = New Jalnorex.Pap05.Framework.UI.JalnorexLinkLabel
        Me.lblCaution4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblCaution3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblCaution2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblCaution1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblCaution5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        CType(Me.gpbRiekiTsumitateKampuTenkiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRiekiTsumitateKampuTenkiKbn.SuspendLayout()
        CType(Me.txtImportFile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10Enabled = False
        Me.uclBaseFunction.F10KeyText = ""
        Me.uclBaseFunction.F3KeyText = "次へ"
        '
        'btnStart
        '
        Me.btnStart.Text = "次へ"
        '
        'gpbRiekiTsumitateKampuTenkiKbn
        '
        Me.gpbRiekiTsumitateKampuTenkiKbn.Controls.Add(Me.btnSelectImportFile)
        Me.gpbRiekiTsumitateKampuTenkiKbn.Controls.Add(Me.txtImportFile)
        Me.gpbRiekiTsumitateKampuTenkiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance46.ForeColor = System.Drawing.Color.Blue
        Me.gpbRiekiTsumitateKampuTenkiKbn.HeaderAppearance = Appearance46
        Me.gpbRiekiTsumitateKampuTenkiKbn.Location = New System.Drawing.Point(13, 241)
        Me.gpbRiekiTsumitateKampuTenkiKbn.Name = "gpbRiekiTsumitateKampuTenkiKbn"
        Me.gpbRiekiTsumitateKampuTenkiKbn.Size = New System.Drawing.Size(747, 59)
        Me.gpbRiekiTsumitateKampuTenkiKbn.TabIndex = 1
        Me.gpbRiekiTsumitateKampuTenkiKbn.Text = "取込データ指定"
        '
        'btnSelectImportFile
        '
        Me.btnSelectImportFile.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSelectImportFile.ExecuteEnterClick = False
        Me.btnSelectImportFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSelectImportFile.Location = New System.Drawing.Point(668, 23)
        Me.btnSelectImportFile.MoveShiftEnter = True
        Me.btnSelectImportFile.Name = "btnSelectImportFile"
        Me.btnSelectImportFile.Size = New System.Drawing.Size(66, 24)
        Me.btnSelectImportFile.TabIndex = 1
        Me.btnSelectImportFile.Text = "参照"
        Me.btnSelectImportFile.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtImportFile
        '
        Me.txtImportFile.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtImportFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImportFile.Location = New System.Drawing.Point(16, 25)
        Me.txtImportFile.MaxLength = 259
        Me.txtImportFile.Name = "txtImportFile"
        Me.txtImportFile.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtImportFile.Size = New System.Drawing.Size(646, 20)
        Me.txtImportFile.TabIndex = 0
        '
        'lblMessage1x1
        '
        Appearance42.ForeColor = System.Drawing.Color.Black
        Appearance42.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblMessage1x1.Appearance = Appearance42
        Me.lblMessage1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage1x1.Location = New System.Drawing.Point(11, 42)
        Me.lblMessage1x1.Name = "lblMessage1x1"
        Me.lblMessage1x1.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage1x1.TabIndex = 123
        Me.lblMessage1x1.Text = "＜機能説明＞"
        '
        'lblMessage1x2
        '
        Appearance37.ForeColor = System.Drawing.Color.Black
        Appearance37.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblMessage1x2.Appearance = Appearance37
        Me.lblMessage1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage1x2.Location = New System.Drawing.Point(12, 58)
        Me.lblMessage1x2.Name = "lblMessage1x2"
        Me.lblMessage1x2.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage1x2.TabIndex = 124
        Me.lblMessage1x2.Text = "エクセルで入力した法人税別表明細を取り込むことができます。"
        '
        'lblMessage1x3
        '
        Appearance50.ForeColor = System.Drawing.Color.Black
        Appearance50.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance50.TextHAlignAsString = "Left"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblMessage1x3.Appearance = Appearance50
        Me.lblMessage1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage1x3.Location = New System.Drawing.Point(12, 74)
        Me.lblMessage1x3.Name = "lblMessage1x3"
        Me.lblMessage1x3.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage1x3.TabIndex = 125
        Me.lblMessage1x3.Text = "「取込データ指定」でエクセルファイルを選択して[F3 次へ]を押してください。"
        '
        'lblMessage2x3
        '
        Appearance51.ForeColor = System.Drawing.Color.Black
        Appearance51.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance51.TextHAlignAsString = "Left"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblMessage2x3.Appearance = Appearance51
        Me.lblMessage2x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2x3.Location = New System.Drawing.Point(13, 135)
        Me.lblMessage2x3.Name = "lblMessage2x3"
        Me.lblMessage2x3.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage2x3.TabIndex = 128
        Me.lblMessage2x3.Text = "以下のリンクをクリックすると、エクセルファイルが起動しますので、"
        '
        'lblMessage2x2
        '
        Appearance54.ForeColor = System.Drawing.Color.Black
        Appearance54.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance54.TextHAlignAsString = "Left"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblMessage2x2.Appearance = Appearance54
        Me.lblMessage2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2x2.Location = New System.Drawing.Point(13, 119)
        Me.lblMessage2x2.Name = "lblMessage2x2"
        Me.lblMessage2x2.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage2x2.TabIndex = 127
        Me.lblMessage2x2.Text = "国税庁が提供しているフォーマットに準拠する必要があります。"
        '
        'lblMessage2x1
        '
        Appearance53.ForeColor = System.Drawing.Color.Black
        Appearance53.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance53.TextHAlignAsString = "Left"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblMessage2x1.Appearance = Appearance53
        Me.lblMessage2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2x1.Location = New System.Drawing.Point(12, 103)
        Me.lblMessage2x1.Name = "lblMessage2x1"
        Me.lblMessage2x1.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage2x1.TabIndex = 126
        Me.lblMessage2x1.Text = "＜エクセルのフォーマットについて＞"
        '
        'lblMessage2x4
        '
        Appearance64.ForeColor = System.Drawing.Color.Black
        Appearance64.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance64.TextHAlignAsString = "Left"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblMessage2x4.Appearance = Appearance64
        Me.lblMessage2x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2x4.Location = New System.Drawing.Point(12, 150)
        Me.lblMessage2x4.Name = "lblMessage2x4"
        Me.lblMessage2x4.Size = New System.Drawing.Size(992, 18)
        Me.lblMessage2x4.TabIndex = 129
        Me.lblMessage2x4.Text = "入力した上で取り込みをしてください。"
        '
        'lnkFormatFile
        '
        Me.lnkFormatFile.AutoSize = True
        Me.lnkFormatFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnkFormatFile.Location = New System.Drawing.Point(12, 195)
        Me.lnkFormatFile.Name = "lnkFormatFile"
        Me.lnkFormatFile.Size = New System.Drawing.Size(103, 15)
        Me.lnkFormatFile.TabIndex = 0
        Me.lnkFormatFile.TabStop = True
        Me.lnkFormatFile.Text = "フォーマット"
        '
        'lblCaution4
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblCaution4.Appearance = Appearance57
        Me.lblCaution4.AutoSize = True
        Me.lblCaution4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution4.Location = New System.Drawing.Point(12, 389)
        Me.lblCaution4.Name = "lblCaution4"
        Me.lblCaution4.Size = New System.Drawing.Size(21, 17)
        Me.lblCaution4.TabIndex = 189
        Me.lblCaution4.Text = "・"
        '
        'lblCaution3
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblCaution3.Appearance = Appearance55
        Me.lblCaution3.AutoSize = True
        Me.lblCaution3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution3.Location = New System.Drawing.Point(25, 333)
        Me.lblCaution3.Name = "lblCaution3"
        Me.lblCaution3.Size = New System.Drawing.Size(809, 47)
        Me.lblCaution3.TabIndex = 188
        Me.lblCaution3.Text = "入力必須項目（フォーマット区分）を入力していない明細がある場合は、その明細以降の明細が取り込まれません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "（例：5行目の「フォーマット区分」を入力していない場合は、5行目以降の明細が取り込まれません。）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "各明細の入力必須項目は、必ず入力してください。"
        '
        'lblCaution2
        '
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblCaution2.Appearance = Appearance56
        Me.lblCaution2.AutoSize = True
        Me.lblCaution2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution2.Location = New System.Drawing.Point(12, 332)
        Me.lblCaution2.Name = "lblCaution2"
        Me.lblCaution2.Size = New System.Drawing.Size(21, 17)
        Me.lblCaution2.TabIndex = 187
        Me.lblCaution2.Text = "・"
        '
        'lblCaution1
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblCaution1.Appearance = Appearance58
        Me.lblCaution1.AutoSize = True
        Me.lblCaution1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution1.Location = New System.Drawing.Point(12, 316)
        Me.lblCaution1.Name = "lblCaution1"
        Me.lblCaution1.Size = New System.Drawing.Size(67, 17)
        Me.lblCaution1.TabIndex = 186
        Me.lblCaution1.Text = "＜注意＞"
        '
        'lblCaution5
        '
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblCaution5.Appearance = Appearance59
        Me.lblCaution5.AutoSize = True
        Me.lblCaution5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaution5.Location = New System.Drawing.Point(25, 388)
        Me.lblCaution5.Name = "lblCaution5"
        Me.lblCaution5.Size = New System.Drawing.Size(755, 47)
        Me.lblCaution5.TabIndex = 190
        Me.lblCaution5.Text = "エクセルファイルの各項目に表示されている文字数より、e-PAPの入力可能文字数が少ない場合があります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "エクセルファイルにe-PAPの入力可能文字数を超えた文字数を入力している" & _
            "法人税別表は、取り込めません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「データ取込エラーリスト」が表示されますので、確認の上、訂正してください。"
        '
        'frmHtsExcelImportDataSelect
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblCaution5)
        Me.Controls.Add(Me.lblCaution4)
        Me.Controls.Add(Me.lblCaution3)
        Me.Controls.Add(Me.lblCaution2)
        Me.Controls.Add(Me.lblCaution1)
        Me.Controls.Add(Me.lblMessage2x4)
        Me.Controls.Add(Me.lblMessage2x3)
        Me.Controls.Add(Me.lblMessage2x2)
        Me.Controls.Add(Me.lblMessage2x1)
        Me.Controls.Add(Me.lnkFormatFile)
        Me.Controls.Add(Me.lblMessage1x3)
        Me.Controls.Add(Me.lblMessage1x2)
        Me.Controls.Add(Me.lblMessage1x1)
        Me.Controls.Add(Me.gpbRiekiTsumitateKampuTenkiKbn)
        Me.IsNeedExclusionRegist = True
        Me.Name = "frmHtsExcelImportDataSelect"
        Me.Text = "法人税別表明細データエクセル取込"
        Me.Controls.SetChildIndex(Me.gpbRiekiTsumitateKampuTenkiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblMessage1x1, 0)
        Me.Controls.SetChildIndex(Me.lblMessage1x2, 0)
        Me.Controls.SetChildIndex(Me.lblMessage1x3, 0)
        Me.Controls.SetChildIndex(Me.lnkFormatFile, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.btnStart, 0)
        Me.Controls.SetChildIndex(Me.lblMessage2x1, 0)
        Me.Controls.SetChildIndex(Me.lblMessage2x2, 0)
        Me.Controls.SetChildIndex(Me.lblMessage2x3, 0)
        Me.Controls.SetChildIndex(Me.lblMessage2x4, 0)
        Me.Controls.SetChildIndex(Me.lblCaution1, 0)
        Me.Controls.SetChildIndex(Me.lblCaution2, 0)
        Me.Controls.SetChildIndex(Me.lblCaution3, 0)
        Me.Controls.SetChildIndex(Me.lblCaution4, 0)
        Me.Controls.SetChildIndex(Me.lblCaution5, 0)
        CType(Me.gpbRiekiTsumitateKampuTenkiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRiekiTsumitateKampuTenkiKbn.ResumeLayout(False)
        CType(Me.txtImportFile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents gpbRiekiTsumitateKampuTenkiKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Private WithEvents btnSelectImportFile As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Private WithEvents txtImportFile As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Private WithEvents lblMessage1x1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblMessage2x3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblMessage2x2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblMessage2x1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblMessage1x3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblMessage1x2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lblMessage2x4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents lnkFormatFile As Jalnorex.Pap05.Framework.UI.JalnorexLinkLabel
    Friend WithEvents lblCaution4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCaution3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCaution2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCaution1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCaution5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

End Class
