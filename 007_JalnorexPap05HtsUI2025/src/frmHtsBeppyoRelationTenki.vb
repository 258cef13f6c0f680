' Declares the controls of a page form derived from frmHtsBasicTreePageBase. The controls are a
' title label, a guide group box and label, a header control, panels, and numbered rows of check
' editors, text editors and labels. The digits at the end of a field name tie the controls of one
' row together. The constructor builds the controls through InitializeComponent. Dispose releases
' the components container before handing off to the base class, and it does so only when called
' with disposing set to True.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Input
Imports Jalnorex.Pap05.Framework.UI.MultiHeader
Imports Jalnorex.Pap05.Framework.UI.Utility
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports GrapeCity.Win.MultiRow
Imports Infragistics2.Win.UltraWinGrid
Imports Infragistics2.Win.UltraWinTree
<ClassVersion("1.8.1")>
Partial Public Class frmHtsBeppyoRelationTenki
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsBasicTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblMainTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' UclHtsHeader2 is typed with the short name uclHtsHeader, which resolves through the imports
    ''' or the form's own namespace, not the fully qualified framework prefix the other controls
    ''' use.
    ''' </summary>
    Friend WithEvents UclHtsHeader2 As uclHtsHeader
    Friend WithEvents pnlScroll As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlHtsHojinDozokuRyuho As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' For each row number, txtRiekiTsumitateName, txtShotokuCalcName and chkTenkiKbn share the
    ''' same suffix. Renaming or adding a row means keeping that suffix identical across all three
    ''' kinds, or the row's controls no longer line up.
    ''' </summary>
    Friend WithEvents txtRiekiTsumitateName19 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName19 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents chkTenkiKbn19 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblKomokuName19 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo19 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtRiekiTsumitateName18 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName18 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents chkTenkiKbn18 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblKomokuName18 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The JalnorexLine fields only draw the table rules. Their numbers do not follow the item
    ''' numbers, so they cannot be used to locate a row.
    ''' </summary>
    Friend WithEvents JalnorexLine27 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblTenkiKbn carries no row number, so it belongs to no row group, unlike the numbered
    ''' chkTenkiKbn editors.
    ''' </summary>
    Friend WithEvents lblTenkiKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 19's number label is lblNo19, while rows 14 through 18 use NumberLabel followed by the
    ''' row number. Code that finds number labels by name prefix has to try both forms.
    ''' </summary>
    Friend WithEvents NumberLabel18 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtRiekiTsumitateName17 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName17 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName16 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName16 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName15 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName15 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName14 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName14 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKomokuName17 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel17 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuName16 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel16 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuName15 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel15 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuName14 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents NumberLabel14 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents chkTenkiKbn17 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn16 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn15 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn14 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Check editors and text editors exist for rows 1, 2, 3, 6 and 7 and for 12 through 19, with
    ''' nothing for 4, 5 or 8 to 11. A loop that builds field names from a row counter must skip the
    ''' absent numbers.
    ''' </summary>
    Friend WithEvents chkTenkiKbn13 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn12 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn7 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn6 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn3 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkTenkiKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents txtRiekiTsumitateName13 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName12 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName7 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName6 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName3 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName2 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTsumitateName1 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName13 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName12 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName7 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName6 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName3 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName2 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShotokuCalcName1 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKomokuName13 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuName12 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuName7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    ''' <summary>
    ''' TblHtsBeppyoAutoTenki is the only field here that is not a control and not declared
    ''' WithEvents, so no Handles clause can bind to its events. It starts as Nothing and is not
    ''' assigned in this class body.
    ''' </summary>
    Private TblHtsBeppyoAutoTenki As HtsBeppyoAutoTenkiData

    ''' <summary>
    ''' InitializeComponent has to run before anything reads a control field, because every
    ''' WithEvents field stays Nothing until it is created there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components must not
        ' be touched. components is also Nothing when no component was added to the container, and
        ' the IsNot check guards against that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs in both cases and runs last, so the base page always releases its
        ' own resources even when this class had nothing to free.
        MyBase.Dispose(disposing)
    End Sub

End Class
