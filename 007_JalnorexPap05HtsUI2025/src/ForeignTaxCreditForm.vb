' Declares the controls and state of frmHtsC07x02, a partial form class that derives from
' frmHtsTreePageBase. The controls are labels, lines, text and numeric editors, and an ElTabelle
' grid that is reached through both a WorkBook field and a JalnorexSheetEx field. Every control
' field is Friend WithEvents, so Handles clauses in the class bind to whatever object the field
' holds at the time. Beside the controls it keeps a minimum grid row count, two editor arrays, an
' integer list and a Boolean flag, and none of these gets a value here beyond its initializer. The
' Excel import alias lets Interop types be written as Excel.TypeName.
#Region "インポート"

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports System.ComponentModel
Imports Excel = Microsoft.Office.Interop.Excel

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<ClassVersion("11.4.6")> _
Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches the Handles-clause handlers from the
    ''' old control and attaches them to the new one, and assigning Nothing leaves no handler
    ''' attached.
    ''' </summary>
    Friend WithEvents lblGokeiShichoson As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsukuShichoson As Framework.UI.JalnorexLabel
    Friend WithEvents lblGokeiTodofuken As Framework.UI.JalnorexLabel
    Friend WithEvents lblGokei As Framework.UI.JalnorexLabel
    Friend WithEvents lnMeisaiBottom1 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The grid has two fields. dgdMeisai is the ElTabelle WorkBook and shtMeisai is a
    ''' JalnorexSheetEx. Event handlers on one do not cover the other.
    ''' </summary>
    Friend WithEvents dgdMeisai As GrapeCity.Win.ElTabelle.WorkBook
    ''' <summary>
    ''' This field and dgdMeisai are wired independently, so replacing the object in one of them
    ''' leaves the Handles-clause handlers of the other bound to their current object.
    ''' </summary>
    Friend WithEvents shtMeisai As Framework.UI.JalnorexSheetEx
    Friend WithEvents lblColumnHeader1Sub1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the only JalnorexResultNumericEditor among these fields, and every other numeric
    ''' field in the list is a JalnorexNumericEditor. Its type therefore matches the element type of
    ''' m_resultNumericEditors.
    ''' </summary>
    Friend WithEvents txtSpecialTodofukenHojinzeiWarigaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine71 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' This field and txtSpecialName, two declarations below, are the only text editors in this
    ''' list, and every other editor here is numeric.
    ''' </summary>
    Friend WithEvents txtSpecialAddress As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents txtSpecialName As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' This field and the numeric editors that follow it through
    ''' txtSpecialgaiShokeiTodofukenKojoForeignZei are all typed JalnorexNumericEditor. That is the
    ''' element type of m_numericEditors, so any of them can be stored in that array once it exists.
    ''' </summary>
    Friend WithEvents txtSpecialgaiShokeiShichosonKojoSubekiForeignZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine65 As Framework.UI.JalnorexLine
    Friend WithEvents txtSpecialTodofukenJugyoshaSu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine70 As Framework.UI.JalnorexLine
    Friend WithEvents txtSpecialTodofukenKojoSubekiForeignZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblColumnHeader6_1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblColumnHeader6_2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialgaiShokeiShichosonHojinzeiWarigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblColumnHeader7_1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialgaiShokeiShichosonKojoForeignZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblColumnHeader7_2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialTodofukenKojoForeignZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblColumnHeader5_1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialgaiShokeiTodofukenHojinzeiWarigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblColumnHeader5_2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialgaiShokeiTodofukenKojoForeignZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblColumnHeader4_1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
    Friend WithEvents lblColumnHeader4_2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Friend WithEvents lblColumnHeader4_3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine69 As Framework.UI.JalnorexLine
    Friend WithEvents lblColumnHeader4_4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShokei As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine73 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents lblColumnHeader1 As Framework.UI.JalnorexLabel
    Friend WithEvents lnMeisaiRight As Framework.UI.JalnorexLine
    Friend WithEvents lblColumnHeader1Sub2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShokeiShichoson As Framework.UI.JalnorexLabel
    Friend WithEvents lblColumnHeader3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShokeiTodofuken As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuku As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsukuTodofuken As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsukuIgai As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine82 As Framework.UI.JalnorexLine
    Friend WithEvents lblSubiTitle2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokiHojinzeiWarigakuGedan1x3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents lblHouKojoKingakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblHouKojoKingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHouKojoKingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoMisaiForeignZei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblToshoShinkokuZeiNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblToshoShinkokuZei As Framework.UI.JalnorexLabel
    Friend WithEvents lblToshoShinkokuZeiJodanGedan As Framework.UI.JalnorexLabel
    Friend WithEvents lblToshoShinkokuZeiJodan As Framework.UI.JalnorexLabel
    Friend WithEvents lblHouKojoKingakuGedan As Framework.UI.JalnorexLabel
    Friend WithEvents lblHouKojoKingakuJodan As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents lblMeisaiKeiGedan As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKeiJodan As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This field and txtToshoShinkokuZeiJodan below it are also plain JalnorexNumericEditor
    ''' fields. The pair shares the element type of m_numericEditors, like the Special editors
    ''' above.
    ''' </summary>
    Friend WithEvents txtToshoShinkokuZeiGedan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToshoShinkokuZeiJodan As Framework.UI.JalnorexNumericEditor

#Region "定数"

    ''' <summary>
    ''' The offices the sheet shows at least (two rows each), as SetMeisaiSheetMaxRowCount's
    ''' example has it; nothing assigns it elsewhere, and at 0 the sheet had no rows without offices.
    ''' </summary>
    Private MinimumDisplaySheetRowCount As Integer = 5

#End Region

#Region "変数"

    ''' <summary>
    ''' The array is Nothing until it is assigned. Indexing it or running For Each over it
    ''' before then throws NullReferenceException. Its element type is JalnorexNumericEditor, so
    ''' it cannot hold the JalnorexResultNumericEditor fields unless that type derives from
    ''' JalnorexNumericEditor.
    ''' </summary>
    Private m_numericEditors() As JalnorexNumericEditor
    ''' <summary>
    ''' Like m_numericEditors, this array holds Nothing until an array is assigned to it, and
    ''' indexing it before then throws. Its element type matches
    ''' txtSpecialTodofukenHojinzeiWarigaku.
    ''' </summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor
    ''' <summary>
    ''' A List(Of Integer) accepts duplicate values, so adding the same number twice leaves two
    ''' entries.
    ''' </summary>
    Private m_MeisaiTokyoRowList As New System.Collections.Generic.List(Of Integer)

    ''' <summary>
    ''' A Boolean field starts as False in Visual Basic, so this flag reads False until code assigns
    ''' it, and its declaration gives it no other initial value.
    ''' </summary>
    Private m_IsMeisaiFirstSetFlg As Boolean

#End Region

End Class
