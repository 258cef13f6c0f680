Partial Class frmHtsChihozeiZeritsuHyojiBase
    Inherits Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Protected Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblTodofukenName As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblShikuchosonName As Framework.UI.JalnorexLabel
    Protected Friend WithEvents btnClose As Framework.UI.JalnorexButton

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnClose = New Framework.UI.JalnorexButton()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.lblTodofukenName = New Framework.UI.JalnorexLabel()
        Me.lblShikuchosonName = New Framework.UI.JalnorexLabel()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClose.ExecuteEnterClick = False
        Me.btnClose.Location = New System.Drawing.Point(984, 735)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 32)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(6, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(376, 23)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "税率表示タイトル"
        '
        'lblTodofukenName
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTodofukenName.Appearance = Appearance1
        Me.lblTodofukenName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTodofukenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodofukenName.JustifyFull = True
        Me.lblTodofukenName.JustifyPaddingLeft = 1
        Me.lblTodofukenName.JustifyPaddingRight = 1
        Me.lblTodofukenName.Location = New System.Drawing.Point(21, 39)
        Me.lblTodofukenName.Name = "lblTodofukenName"
        Me.lblTodofukenName.Size = New System.Drawing.Size(72, 21)
        Me.lblTodofukenName.TabIndex = 2
        Me.lblTodofukenName.Text = "都道府県名"
        '
        'lblShikuchosonName
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShikuchosonName.Appearance = Appearance2
        Me.lblShikuchosonName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShikuchosonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikuchosonName.JustifyPaddingLeft = 1
        Me.lblShikuchosonName.JustifyPaddingRight = 1
        Me.lblShikuchosonName.Location = New System.Drawing.Point(110, 39)
        Me.lblShikuchosonName.Name = "lblShikuchosonName"
        Me.lblShikuchosonName.Size = New System.Drawing.Size(255, 21)
        Me.lblShikuchosonName.TabIndex = 3
        Me.lblShikuchosonName.Text = "市町村名"
        '
        'frmHtsChihozeiZeritsuHyojiBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1084, 772)
        Me.Controls.Add(Me.lblShikuchosonName)
        Me.Controls.Add(Me.lblTodofukenName)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsChihozeiZeritsuHyojiBase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "地方税税率表示"
        Me.ResumeLayout(False)

    End Sub

End Class
