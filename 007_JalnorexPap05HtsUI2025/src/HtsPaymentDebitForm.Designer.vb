Partial Public Class frmHtsC06x05x04
    Inherits frmHtsTreePageBase

    Public Sub New()
        isPageAfterSelect = False
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Framework.UI.JalnorexLine
    Friend WithEvents lblFrmTitle As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents DetailPanel As Framework.UI.JalnorexPanel
    Friend WithEvents txtShiharaiBiko10 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKariireKin10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiharaiRishi10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariAdr10 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiKbn10 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKariName10 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiBiko09 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKariireKin09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiharaiRishi09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariAdr09 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiKbn09 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKariName09 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiBiko08 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKariireKin08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiharaiRishi08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariAdr08 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiKbn08 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKariName08 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiBiko07 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKariireKin07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiharaiRishi07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariAdr07 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiKbn07 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKariName07 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiBiko06 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKariireKin06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShiharaiRishi06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariAdr06 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiKbn06 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKariName06 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtShiharaiBiko05 As Framework.UI.JalnorexMultiLineTextBox
End Class
