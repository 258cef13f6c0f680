Imports Jalnorex.Pap05.Framework.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsBetsu2ZeiritsuInput
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnCancel = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnOK = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbC07x02x02 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblC07TokyoSpecialZeiritsuBunbo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtC07TokyoSpecialZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblC07TokyoSpecialZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbC20x04x02 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblC20TokyoSpecialZeiritsuBunbo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtC20TokyoSpecialZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblC20TokyoSpecialZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        CType(Me.gpbC07x02x02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbC07x02x02.SuspendLayout()
        CType(Me.txtC07TokyoSpecialZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbC20x04x02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbC20x04x02.SuspendLayout()
        CType(Me.txtC20TokyoSpecialZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(356, 230)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 28)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(252, 230)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 28)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(404, 18)
        Me.lblTitle.TabIndex = 981
        Me.lblTitle.Text = "第七号の二様式別表二、第二十号の四様式別表二税率入力"
        '
        'gpbC07x02x02
        '
        Me.gpbC07x02x02.Controls.Add(Me.lblC07TokyoSpecialZeiritsuBunbo)
        Me.gpbC07x02x02.Controls.Add(Me.txtC07TokyoSpecialZeiritsu)
        Me.gpbC07x02x02.Controls.Add(Me.lblC07TokyoSpecialZeiritsu)
        Me.gpbC07x02x02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbC07x02x02.HeaderAppearance = Appearance2
        Me.gpbC07x02x02.Location = New System.Drawing.Point(32, 48)
        Me.gpbC07x02x02.Name = "gpbC07x02x02"
        Me.gpbC07x02x02.Size = New System.Drawing.Size(420, 70)
        Me.gpbC07x02x02.TabIndex = 0
        Me.gpbC07x02x02.Text = "第七号の二様式別表二"
        '
        'lblC07TokyoSpecialZeiritsuBunbo
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblC07TokyoSpecialZeiritsuBunbo.Appearance = Appearance4
        Me.lblC07TokyoSpecialZeiritsuBunbo.Location = New System.Drawing.Point(310, 34)
        Me.lblC07TokyoSpecialZeiritsuBunbo.Name = "lblC07TokyoSpecialZeiritsuBunbo"
        Me.lblC07TokyoSpecialZeiritsuBunbo.Size = New System.Drawing.Size(48, 20)
        Me.lblC07TokyoSpecialZeiritsuBunbo.TabIndex = 987
        Me.lblC07TokyoSpecialZeiritsuBunbo.Text = "/100"
        '
        'txtC07TokyoSpecialZeiritsu
        '
        Me.txtC07TokyoSpecialZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtC07TokyoSpecialZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC07TokyoSpecialZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtC07TokyoSpecialZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "", "")
        Me.txtC07TokyoSpecialZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtC07TokyoSpecialZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtC07TokyoSpecialZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.txtC07TokyoSpecialZeiritsu.Location = New System.Drawing.Point(253, 34)
        Me.txtC07TokyoSpecialZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtC07TokyoSpecialZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC07TokyoSpecialZeiritsu.Name = "txtC07TokyoSpecialZeiritsu"
        Me.txtC07TokyoSpecialZeiritsu.ReadOnly = True
        Me.txtC07TokyoSpecialZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtC07TokyoSpecialZeiritsu.Size = New System.Drawing.Size(52, 20)
        Me.txtC07TokyoSpecialZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtC07TokyoSpecialZeiritsu.TabIndex = 0
        Me.txtC07TokyoSpecialZeiritsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtC07TokyoSpecialZeiritsu.Value = Nothing
        '
        'lblC07TokyoSpecialZeiritsu
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblC07TokyoSpecialZeiritsu.Appearance = Appearance5
        Me.lblC07TokyoSpecialZeiritsu.Location = New System.Drawing.Point(22, 34)
        Me.lblC07TokyoSpecialZeiritsu.Name = "lblC07TokyoSpecialZeiritsu"
        Me.lblC07TokyoSpecialZeiritsu.Size = New System.Drawing.Size(200, 20)
        Me.lblC07TokyoSpecialZeiritsu.TabIndex = 986
        Me.lblC07TokyoSpecialZeiritsu.Text = "東京都特別区の項番5税率"
        '
        'gpbC20x04x02
        '
        Me.gpbC20x04x02.Controls.Add(Me.lblC20TokyoSpecialZeiritsuBunbo)
        Me.gpbC20x04x02.Controls.Add(Me.txtC20TokyoSpecialZeiritsu)
        Me.gpbC20x04x02.Controls.Add(Me.lblC20TokyoSpecialZeiritsu)
        Me.gpbC20x04x02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbC20x04x02.HeaderAppearance = Appearance6
        Me.gpbC20x04x02.Location = New System.Drawing.Point(32, 139)
        Me.gpbC20x04x02.Name = "gpbC20x04x02"
        Me.gpbC20x04x02.Size = New System.Drawing.Size(420, 70)
        Me.gpbC20x04x02.TabIndex = 1
        Me.gpbC20x04x02.Text = "第二十号の四様式別表二"
        '
        'lblC20TokyoSpecialZeiritsuBunbo
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblC20TokyoSpecialZeiritsuBunbo.Appearance = Appearance11
        Me.lblC20TokyoSpecialZeiritsuBunbo.Location = New System.Drawing.Point(310, 34)
        Me.lblC20TokyoSpecialZeiritsuBunbo.Name = "lblC20TokyoSpecialZeiritsuBunbo"
        Me.lblC20TokyoSpecialZeiritsuBunbo.Size = New System.Drawing.Size(48, 20)
        Me.lblC20TokyoSpecialZeiritsuBunbo.TabIndex = 987
        Me.lblC20TokyoSpecialZeiritsuBunbo.Text = "/100"
        '
        'txtC20TokyoSpecialZeiritsu
        '
        Me.txtC20TokyoSpecialZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtC20TokyoSpecialZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC20TokyoSpecialZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtC20TokyoSpecialZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "", "")
        Me.txtC20TokyoSpecialZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtC20TokyoSpecialZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtC20TokyoSpecialZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.txtC20TokyoSpecialZeiritsu.Location = New System.Drawing.Point(253, 34)
        Me.txtC20TokyoSpecialZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtC20TokyoSpecialZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtC20TokyoSpecialZeiritsu.Name = "txtC20TokyoSpecialZeiritsu"
        Me.txtC20TokyoSpecialZeiritsu.ReadOnly = True
        Me.txtC20TokyoSpecialZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtC20TokyoSpecialZeiritsu.Size = New System.Drawing.Size(52, 20)
        Me.txtC20TokyoSpecialZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtC20TokyoSpecialZeiritsu.TabIndex = 0
        Me.txtC20TokyoSpecialZeiritsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtC20TokyoSpecialZeiritsu.Value = Nothing
        '
        'lblC20TokyoSpecialZeiritsu
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblC20TokyoSpecialZeiritsu.Appearance = Appearance1
        Me.lblC20TokyoSpecialZeiritsu.Location = New System.Drawing.Point(22, 34)
        Me.lblC20TokyoSpecialZeiritsu.Name = "lblC20TokyoSpecialZeiritsu"
        Me.lblC20TokyoSpecialZeiritsu.Size = New System.Drawing.Size(200, 20)
        Me.lblC20TokyoSpecialZeiritsu.TabIndex = 986
        Me.lblC20TokyoSpecialZeiritsu.Text = "東京都特別区の項番5税率"
        '
        'frmHtsBetsu2ZeiritsuInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 281)
        Me.Controls.Add(Me.gpbC20x04x02)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbC07x02x02)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsBetsu2ZeiritsuInput"
        Me.Text = "第七号の二様式別表二、第二十号の四様式別表二税率入力"
        CType(Me.gpbC07x02x02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbC07x02x02.ResumeLayout(False)
        CType(Me.txtC07TokyoSpecialZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbC20x04x02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbC20x04x02.ResumeLayout(False)
        CType(Me.txtC20TokyoSpecialZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbC07x02x02 As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblC07TokyoSpecialZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtC07TokyoSpecialZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblC07TokyoSpecialZeiritsuBunbo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbC20x04x02 As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblC20TokyoSpecialZeiritsuBunbo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtC20TokyoSpecialZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblC20TokyoSpecialZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
