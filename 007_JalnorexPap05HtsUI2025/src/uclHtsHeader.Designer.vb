<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uclHtsHeader
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents JalnorexPanel2 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblAoShiro As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojin As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkoku As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' デザイナ サポートに必要なメソッドです。
    ''' コード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim lblShinkoku_DisplayLayout_Override As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHojin_DisplayLayout_Override As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblAoShiro_DisplayLayout_Override As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel1_DisplayLayout_Override As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexPanel2 = New Framework.UI.JalnorexPanel()
        Me.lblShinkoku = New Framework.UI.JalnorexLabel()
        Me.lblHojin = New Framework.UI.JalnorexLabel()
        Me.lblAoShiro = New Framework.UI.JalnorexLabel()
        Me.JalnorexLabel1 = New Framework.UI.JalnorexLabel()
        Me.JalnorexPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.lblShinkoku)
        Me.JalnorexPanel2.Controls.Add(Me.lblHojin)
        Me.JalnorexPanel2.Controls.Add(Me.lblAoShiro)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLabel1)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(160, 27)
        Me.JalnorexPanel2.TabIndex = 338
        '
        'lblShinkoku
        '
        lblShinkoku_DisplayLayout_Override.BorderColor3DBase = System.Drawing.Color.LightGray
        lblShinkoku_DisplayLayout_Override.TextHAlign = Infragistics.Win.HAlign.Center
        lblShinkoku_DisplayLayout_Override.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblShinkoku.Appearance = lblShinkoku_DisplayLayout_Override
        Me.lblShinkoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.lblShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkoku.Location = New System.Drawing.Point(54, 2)
        Me.lblShinkoku.Name = "lblShinkoku"
        Me.lblShinkoku.Size = New System.Drawing.Size(52, 23)
        Me.lblShinkoku.TabIndex = 374
        Me.lblShinkoku.Text = "確定"
        '
        'lblHojin
        '
        lblHojin_DisplayLayout_Override.BorderColor3DBase = System.Drawing.Color.LightGray
        lblHojin_DisplayLayout_Override.TextHAlign = Infragistics.Win.HAlign.Center
        lblHojin_DisplayLayout_Override.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblHojin.Appearance = lblHojin_DisplayLayout_Override
        Me.lblHojin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.lblHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojin.Location = New System.Drawing.Point(2, 2)
        Me.lblHojin.Name = "lblHojin"
        Me.lblHojin.Size = New System.Drawing.Size(52, 23)
        Me.lblHojin.TabIndex = 373
        Me.lblHojin.Text = "普通"
        '
        'lblAoShiro
        '
        lblAoShiro_DisplayLayout_Override.BorderColor3DBase = System.Drawing.Color.LightGray
        lblAoShiro_DisplayLayout_Override.TextHAlign = Infragistics.Win.HAlign.Center
        lblAoShiro_DisplayLayout_Override.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblAoShiro.Appearance = lblAoShiro_DisplayLayout_Override
        Me.lblAoShiro.BackColor = System.Drawing.Color.PowderBlue
        Me.lblAoShiro.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.lblAoShiro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAoShiro.Location = New System.Drawing.Point(106, 2)
        Me.lblAoShiro.Name = "lblAoShiro"
        Me.lblAoShiro.Size = New System.Drawing.Size(52, 23)
        Me.lblAoShiro.TabIndex = 372
        Me.lblAoShiro.Text = "青色"
        '
        'JalnorexLabel1
        '
        JalnorexLabel1_DisplayLayout_Override.TextHAlign = Infragistics.Win.HAlign.Center
        JalnorexLabel1_DisplayLayout_Override.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.JalnorexLabel1.Appearance = JalnorexLabel1_DisplayLayout_Override
        Me.JalnorexLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Etched
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(160, 27)
        Me.JalnorexLabel1.TabIndex = 376
        '
        'uclHtsHeader
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.JalnorexPanel2)
        Me.Name = "uclHtsHeader"
        Me.Size = New System.Drawing.Size(160, 26)
        Me.JalnorexPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
