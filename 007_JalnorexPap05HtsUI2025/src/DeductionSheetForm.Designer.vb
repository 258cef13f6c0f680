Partial Class frmHtsB04
    Inherits frmHtsTreePageBase

    Private isFunctionShoriKbn As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine94 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine69 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine70 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine71 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine72 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine73 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine90 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine93 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine95 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine99 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine100 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbnNum3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbnNum1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShagaiRyushutsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRyuho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShobun As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeiJutoKin1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeiJutoKin2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtNozeiJutoKin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKasan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
#End Region
End Class
