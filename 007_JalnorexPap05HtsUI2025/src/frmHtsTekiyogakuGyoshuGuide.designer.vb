Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsTekiyogakuGyoshuGuide
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdTekiyogakuGyoshuGuide As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtTekiyogakuGyoshuGuide As Framework.UI.JalnorexSheetEx
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。  
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsTekiyogakuGyoshuGuide))
        Me.dgdTekiyogakuGyoshuGuide = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtTekiyogakuGyoshuGuide = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.btnCancel = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnOK = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.dgdTekiyogakuGyoshuGuide.SuspendLayout()
        CType(Me.shtTekiyogakuGyoshuGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdTekiyogakuGyoshuGuide
        '
        Me.dgdTekiyogakuGyoshuGuide.AllowTabsResize = False
        Me.dgdTekiyogakuGyoshuGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdTekiyogakuGyoshuGuide.Controls.Add(Me.shtTekiyogakuGyoshuGuide)
        Me.dgdTekiyogakuGyoshuGuide.KeepHighlighted = False
        Me.dgdTekiyogakuGyoshuGuide.Location = New System.Drawing.Point(24, 32)
        Me.dgdTekiyogakuGyoshuGuide.Name = "dgdTekiyogakuGyoshuGuide"
        Me.dgdTekiyogakuGyoshuGuide.ShowTabs = False
        Me.dgdTekiyogakuGyoshuGuide.Size = New System.Drawing.Size(708, 241)
        Me.dgdTekiyogakuGyoshuGuide.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdTekiyogakuGyoshuGuide.TabIndex = 0
        '
        'shtTekiyogakuGyoshuGuide
        '
        Me.shtTekiyogakuGyoshuGuide.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTekiyogakuGyoshuGuide.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtTekiyogakuGyoshuGuide.Data = CType(resources.GetObject("shtTekiyogakuGyoshuGuide.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTekiyogakuGyoshuGuide.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtTekiyogakuGyoshuGuide.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.F1
        Me.shtTekiyogakuGyoshuGuide.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTekiyogakuGyoshuGuide.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTekiyogakuGyoshuGuide.Location = New System.Drawing.Point(2, 2)
        Me.shtTekiyogakuGyoshuGuide.Name = "shtTekiyogakuGyoshuGuide"
        Me.shtTekiyogakuGyoshuGuide.Size = New System.Drawing.Size(687, 220)
        Me.shtTekiyogakuGyoshuGuide.TabIndex = 1
        Me.shtTekiyogakuGyoshuGuide.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(638, 284)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 32)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(528, 284)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(94, 32)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmHtsTekiyogakuGyoshuGuide
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(752, 326)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.dgdTekiyogakuGyoshuGuide)
        Me.FormID = "frmHtsTekiyogakuGyoshuGuide"
        Me.HelpID = "frmHtsTekiyogakuGyoshuGuide"
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsTekiyogakuGyoshuGuide"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "業種番号：事業種目"
        Me.dgdTekiyogakuGyoshuGuide.ResumeLayout(False)
        CType(Me.shtTekiyogakuGyoshuGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
