<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsJigyoshoCheck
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsJigyoshoCheck))
        Me.txtMessageShow = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.picIconShow = New Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
        Me.btnYes = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.btnNo = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.btnTextOutput = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.txtMessageShow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtMessageShow
        '
        Me.txtMessageShow.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMessageShow.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMessageShow.Location = New System.Drawing.Point(44, 10)
        Me.txtMessageShow.Multiline = True
        Me.txtMessageShow.Name = "txtMessageShow"
        Me.txtMessageShow.ReadOnly = True
        Me.txtMessageShow.ScrollBarMode = CType(1, GrapeCity.Win.Input.ScrollBarMode)
        Me.txtMessageShow.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMessageShow.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMessageShow.SingleBorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtMessageShow.Size = New System.Drawing.Size(548, 382)
        Me.txtMessageShow.TabIndex = 0
        Me.txtMessageShow.TabStop = False
        Me.txtMessageShow.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "０"
        '
        'picIconShow
        '
        Me.picIconShow.BorderShadowColor = System.Drawing.Color.Empty
        Me.picIconShow.ImageTransparentColor = System.Drawing.Color.White
        Me.picIconShow.Location = New System.Drawing.Point(8, 14)
        Me.picIconShow.Name = "picIconShow"
        Me.picIconShow.ScaleImage = CType(1, Infragistics.Win.ScaleImage)
        Me.picIconShow.Size = New System.Drawing.Size(32, 32)
        Me.picIconShow.TabIndex = 0
        '
        'btnYes
        '
        Me.btnYes.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnYes.ExecuteEnterClick = False
        Me.btnYes.Location = New System.Drawing.Point(466, 399)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(60, 23)
        Me.btnYes.TabIndex = 0
        Me.btnYes.Text = "はい"
        Me.btnYes.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnNo
        '
        Me.btnNo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnNo.ExecuteEnterClick = False
        Me.btnNo.Location = New System.Drawing.Point(532, 399)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(60, 23)
        Me.btnNo.TabIndex = 1
        Me.btnNo.Text = "いいえ"
        Me.btnNo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnTextOutput
        '
        Me.btnTextOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTextOutput.ExecuteEnterClick = False
        Me.btnTextOutput.Location = New System.Drawing.Point(44, 399)
        Me.btnTextOutput.Name = "btnTextOutput"
        Me.btnTextOutput.Size = New System.Drawing.Size(96, 23)
        Me.btnTextOutput.TabIndex = 2
        Me.btnTextOutput.Text = "テキスト出力"
        Me.btnTextOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        '
        'frmHtsJigyoshoCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 430)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.btnTextOutput)
        Me.Controls.Add(Me.btnYes)
        Me.Controls.Add(Me.picIconShow)
        Me.Controls.Add(Me.txtMessageShow)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsJigyoshoCheck"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "事業所情報チェック"
        Me.TopMost = True
        CType(Me.txtMessageShow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtMessageShow As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents picIconShow As Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
    Friend WithEvents btnYes As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnNo As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnTextOutput As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
