Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.Health
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Namespace Global.Jalnorex.Pap05.Hts.UI2025
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsB16x06_2
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause attaches to the control assigned
    ''' here. Assigning a different control moves those handlers to it and detaches them from the
    ''' old one.
    ''' </summary>
    Friend WithEvents lblTitle As JalnorexLabel
    ''' <summary>
    ''' None of the shown Handles clauses names any of these layout controls; the shown handlers
    ''' attach to the two sheets and to the form's own function-key events.
    ''' </summary>
    Friend WithEvents gpbKoteiGuide As JalnorexGroupBox
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents lblSubTitle1 As JalnorexLabel
    Friend WithEvents dgdKintoShokyaku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdKintoShokyakuGokei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlKurikoshiShokyaku As JalnorexPanel
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents ItemNumberLabel1 As JalnorexLabel
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents lblKintoLine2 As JalnorexLabel
    Friend WithEvents lblKintoLine1 As JalnorexLabel
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents lblKintoLine3 As JalnorexLabel
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents lblKintoLine4 As JalnorexLabel
    Friend WithEvents ItemNumberLabel2 As JalnorexLabel
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents ItemNumberLabel3 As JalnorexLabel
    Friend WithEvents lblKintoLine5 As JalnorexLabel
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents ItemNumberLabel4 As JalnorexLabel
    Friend WithEvents lblKintoLine6 As JalnorexLabel
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine19 As JalnorexLine
    Friend WithEvents ItemNumberLabel5 As JalnorexLabel
    Friend WithEvents lblKintoLine7 As JalnorexLabel
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents JalnorexLine21 As JalnorexLine
    Friend WithEvents lblKintoLine8 As JalnorexLabel
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents lblKintoLine9 As JalnorexLabel
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine28 As JalnorexLine
    Friend WithEvents lblKintoLine101 As JalnorexLabel
    Friend WithEvents lblKintoLine102 As JalnorexLabel
    Friend WithEvents ItemNumberLabel6 As JalnorexLabel
    Friend WithEvents JalnorexLine29 As JalnorexLine
    Friend WithEvents JalnorexLine30 As JalnorexLine
    Friend WithEvents lblKintoLine11 As JalnorexLabel
    Friend WithEvents ItemNumberLabel11 As JalnorexLabel
    Friend WithEvents JalnorexLine31 As JalnorexLine
    Friend WithEvents lblKintoLine12 As JalnorexLabel
    Friend WithEvents JalnorexLine32 As JalnorexLine
    Friend WithEvents JalnorexLine33 As JalnorexLine
    Friend WithEvents JalnorexLine34 As JalnorexLine
    Friend WithEvents ItemNumberLabel12 As JalnorexLabel
    Friend WithEvents lblKintoLine122 As JalnorexLabel
    Friend WithEvents lblKintoLine121 As JalnorexLabel
    Friend WithEvents lblKintoLine123 As JalnorexLabel
    Friend WithEvents JalnorexLine35 As JalnorexLine
    Friend WithEvents ItemNumberLabel13 As JalnorexLabel
    Friend WithEvents JalnorexLine36 As JalnorexLine
    Friend WithEvents JalnorexLine37 As JalnorexLine
    Friend WithEvents JalnorexLine38 As JalnorexLine
    Friend WithEvents JalnorexLine39 As JalnorexLine
    Friend WithEvents lblKintoLine13 As JalnorexLabel
    Friend WithEvents JalnorexLine40 As JalnorexLine
    Friend WithEvents ItemNumberLabel14 As JalnorexLabel
    Friend WithEvents JalnorexLine41 As JalnorexLine
    Friend WithEvents ItemNumberLabel15 As JalnorexLabel
    Friend WithEvents JalnorexLine42 As JalnorexLine
    Friend WithEvents ItemNumberLabel16 As JalnorexLabel
    Friend WithEvents lblKintoLine131 As JalnorexLabel
    Friend WithEvents lblKintoLine133 As JalnorexLabel
    Friend WithEvents lblKintoLine132 As JalnorexLabel
    Friend WithEvents lblKintoLine135 As JalnorexLabel
    Friend WithEvents lblKintoLine134 As JalnorexLabel
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine24 As JalnorexLine
    Friend WithEvents JalnorexLine25 As JalnorexLine
    Friend WithEvents JalnorexLine43 As JalnorexLine
    Friend WithEvents JalnorexLine26 As JalnorexLine
    Friend WithEvents JalnorexLine44 As JalnorexLine
    Friend WithEvents JalnorexLine45 As JalnorexLine
    Friend WithEvents JalnorexLine46 As JalnorexLine
    Friend WithEvents JalnorexLine47 As JalnorexLine
    Friend WithEvents JalnorexLine48 As JalnorexLine
    Friend WithEvents JalnorexLine49 As JalnorexLine
    Friend WithEvents lblKintoLine14 As JalnorexLabel
    Friend WithEvents lblKintoLine15 As JalnorexLabel
    Friend WithEvents lblKintoLine16 As JalnorexLabel
    Friend WithEvents lblKintoLine17 As JalnorexLabel
    Friend WithEvents lblKintoLine18 As JalnorexLabel
    Friend WithEvents ItemNumberLabel23 As JalnorexLabel
    Friend WithEvents ItemNumberLabel24 As JalnorexLabel
    Friend WithEvents ItemNumberLabel25 As JalnorexLabel
    Friend WithEvents lblNo26 As JalnorexLabel
    Friend WithEvents lblNo27 As JalnorexLabel
    Friend WithEvents lblSubTitle2 As JalnorexLabel
    ''' <summary>
    ''' Entering this total sheet hands focus straight to shtKintoShokyaku in its Enter handler, so
    ''' clicking or tabbing into it leaves the cursor on the input sheet instead.
    ''' </summary>
    Friend WithEvents shtKintoShokyakuGokei As JalnorexSheetEx
    Friend WithEvents JalnorexLine59 As JalnorexLine
    Friend WithEvents JalnorexLine57 As JalnorexLine
    Friend WithEvents JalnorexLine56 As JalnorexLine
    Friend WithEvents JalnorexLine55 As JalnorexLine
    Friend WithEvents JalnorexLine54 As JalnorexLine
    Friend WithEvents JalnorexLine53 As JalnorexLine
    Friend WithEvents JalnorexLine52 As JalnorexLine
    Friend WithEvents JalnorexLine51 As JalnorexLine
    Friend WithEvents JalnorexLine50 As JalnorexLine
    Friend WithEvents lblTokiShokyakuLimitGakuTotal2 As JalnorexLabel
    Friend WithEvents lblZenkiKurikoshiFusokuGaku2 As JalnorexLabel
    Friend WithEvents lblTokiShokyakuLimitGakuTotal1 As JalnorexLabel
    Friend WithEvents lblZenkiKurikoshiFusokuGaku1 As JalnorexLabel
    Friend WithEvents lblNo10 As JalnorexLabel
    Friend WithEvents lblNo9 As JalnorexLabel
    Friend WithEvents lblNo8 As JalnorexLabel
    Friend WithEvents lblNo7 As JalnorexLabel
    Friend WithEvents lblTokiShokyakuLimit As JalnorexLabel
    Friend WithEvents lblTekiyoJoKo As JalnorexLabel
    Friend WithEvents lblSpecialShokyakuLimitGaku As JalnorexLabel
    Friend WithEvents lblYokukiKurikoshiUchiwake3 As JalnorexLabel
    Friend WithEvents lblYokukiKurikoshiUchiwake2 As JalnorexLabel
    Friend WithEvents lblYokukiKurikoshiUchiwake1 As JalnorexLabel
    Friend WithEvents lblTokiShokyakuFusoku As JalnorexLabel
    Friend WithEvents lblNo22 As JalnorexLabel
    Friend WithEvents lblNo21 As JalnorexLabel
    Friend WithEvents lblNo20 As JalnorexLabel
    Friend WithEvents lblNo19 As JalnorexLabel
    Friend WithEvents lblNo18 As JalnorexLabel
    Friend WithEvents lblNo17 As JalnorexLabel
    Friend WithEvents JalnorexLine73 As JalnorexLine
    Friend WithEvents JalnorexLine72 As JalnorexLine
    Friend WithEvents JalnorexLine71 As JalnorexLine
    Friend WithEvents JalnorexLine70 As JalnorexLine
    Friend WithEvents JalnorexLine69 As JalnorexLine
    Friend WithEvents JalnorexLine68 As JalnorexLine
    Friend WithEvents JalnorexLine67 As JalnorexLine
    Friend WithEvents JalnorexLine66 As JalnorexLine
    Friend WithEvents JalnorexLine65 As JalnorexLine
    Friend WithEvents JalnorexLine64 As JalnorexLine
    Friend WithEvents JalnorexLine63 As JalnorexLine
    Friend WithEvents JalnorexLine62 As JalnorexLine
    Friend WithEvents JalnorexLine61 As JalnorexLine
    Friend WithEvents JalnorexLine60 As JalnorexLine
    Friend WithEvents KintoYokukiKurikoshiFusokuGakuZenki2 As JalnorexLabel
    Friend WithEvents KintoYokukiKurikoshiFusokuGakuZenki1 As JalnorexLabel
    Friend WithEvents lblYokukiKurikoshiFusokuGakuToki As JalnorexLabel
    Friend WithEvents lblGappeiShokyakuFusokuGaku2 As JalnorexLabel
    Friend WithEvents lblGappeiShokyakuFusokuGaku3 As JalnorexLabel
    Friend WithEvents lblSashihikiYokukiKurikoshiGaku2 As JalnorexLabel
    Friend WithEvents lblYokukiKurikoshiFusokuGaku As JalnorexLabel
    Friend WithEvents lblTokiKirisuteFusokuGaku1 As JalnorexLabel
    Friend WithEvents lblTokiKirisuteFusokuGaku2 As JalnorexLabel
    Friend WithEvents lblSashihikiYokukiKurikoshiGaku1 As JalnorexLabel
    Friend WithEvents lblGappeiShokyakuFusokuGaku1 As JalnorexLabel
    ''' <summary>
    ''' The input sheet holds detail groups that are MeisaiColumnCount columns wide, side by side.
    ''' Keyboard movement is steered per row: Enter, Tab and the Up/Down keys step over row 11, and
    ''' starting an edit on row 11 at a group's first column opens the guide and then moves to row
    ''' 12 or 13. Tab from row 36 goes to row 1 of the next group or, from the last group, out of
    ''' the sheet. Modified is cleared on entering a cell and after each recalculation, so leaving a
    ''' cell recalculates only after a real edit of a cell that IsCalcCallNeed accepts.
    ''' </summary>
    Friend WithEvents shtKintoShokyaku As JalnorexSheetEx

#Region "定数"
    ''' <summary>
    ''' Width of one detail group. Column Mod MeisaiColumnCount gives the offset inside a group, and
    ''' Column \ MeisaiColumnCount gives the group's index into KubunNumberSub; for example, column
    ''' 12 is offset 2 of group 2. The last group starts at MaxColumns - MeisaiColumnCount. F6
    ''' passes the literal 5 to AddColumn, and F8 passes 15 to DeleteColumn, which equals
    ''' DefaultColumns times this width, so those literals do not follow a change to this constant.
    ''' </summary>
    Private Const MeisaiColumnCount As Integer = 5
    ''' <summary>
    ''' This is the minimum number of KubunNumberSub entries kept after F8 deletes a group. Deleting
    ''' from a list of three leaves two, and one DBNull entry is appended to restore three. With
    ''' four entries, a delete leaves three and nothing is appended.
    ''' </summary>
    Private Const DefaultColumns As Integer = 3

    ''' <summary>
    ''' The LeaveCell handler sets this to True at its start, and EnteredCell sets it back to False,
    ''' both before their Try blocks. It is therefore True from the moment the cursor leaves a cell
    ''' until the next cell is entered, even if the rest of the handler throws.
    ''' </summary>
    Private IsLeavingCell As Boolean = False
    ''' <summary>
    ''' This is True only while F6 or F7 reads the sheet with GetData(False) and adds or inserts a
    ''' group; both handlers set it back to False at the end of their Try block. F8 calls
    ''' GetData(False) with it left False.
    ''' </summary>
    Private IsInsertColumn As Boolean = False

    ''' <summary>
    ''' The list is created together with the instance, so code that runs after construction finds
    ''' an empty list rather than Nothing unless the field is reassigned.
    ''' </summary>
    Private KubunNumberSub As New List(Of Object)
#End Region

    ''' <summary>
    ''' The WithEvents control fields hold Nothing until InitializeComponent assigns them, so it has
    ''' to run first, before any other code in the form touches a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base class disposal runs even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed components
            ' are left alone. components stays Nothing if the designer created no component that
            ' needs the container.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes every component that was added to it, in one
                ' call.
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base form makes the same
            ' managed-or-finalizer distinction as this override.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
