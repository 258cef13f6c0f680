' Declares the state and controls of a form that derives from HtsBase: typed data objects, Boolean
' flags, a Decimal property and WithEvents framework controls for labels, text editors, combo
' editors, a multi-row sheet, a panel and lines. The constructor calls InitializeComponent before
' anything else. Dispose releases the designer components container only on an explicit dispose
' and then always hands off to the base form. Data fields start as Nothing and flags as False
' until assigned, and the Imports give access to framework messaging, dialogs, service gateways
' and the Hts data types.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Message
Imports Jalnorex.Pap05.Framework.Library.DataTable
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Dialog
Imports Jalnorex.Pap05.Framework.Library.Resource
Imports Jalnorex.Pap05.Framework.ServiceGateway
Imports Jalnorex.Pap05.Framework.Net
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

''' <summary>
''' HTS用　[09020]　事業所情報Ｆ 
''' </summary>
''' <remarks></remarks>
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("10.1.0")> _
Partial Public Class frmHtsJigyoshoInfoEntry
    Inherits Jalnorex.Pap05.Hts.UI2025.HtsBase

#Region " メンバー変数 "

    ''' <summary>
    ''' These typed data holders are not assigned here, so each one reads as Nothing until a value
    ''' is stored in it.
    ''' </summary>
    Private HtsJigyoshoInfoEntryResult As HtsJigyoshoInfoEntryResultData
    Private TblHtsJigyoshoInfo As HtsJigyoshoInfoData
    Private TblHtsBasicInfo As HtsBasicInfoData
    Private TblCmmKomonsakiInfo As CmmKomonsakiInfoData
    Private TblCmmTodofukenCode As CmmTodofukenCodeData
    Private TblCmmShikuchosonCode As CmmShikuchosonCodeData

    ''' <summary>
    ''' Starts at 0 because no initializer is given.
    ''' </summary>
    Private CurrentColumn As Integer
    ''' <summary>
    ''' These three Boolean flags start as False because they have no initializer.
    ''' </summary>
    Private m_JigyozeiKbn As Boolean
    Private m_JigyoshosuKbn As Boolean
    Private m_JuminzeiKbn As Boolean

    'リスト操作の際の排他処理用
    Protected exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Being Protected lets derived forms read or set it, and it starts False, so no error is
    ''' assumed before any exclusion call runs.
    ''' </summary>
    Protected IsExclusionError As Boolean = False

    'チェック処理の呼び出し有無
    Private DeleteFlag As Boolean = False
    ''' <summary>
    ''' DeleteFlag and SF8Flag both start False, so the check calls they govern begin in the
    ''' not-yet-requested state.
    ''' </summary>
    Private SF8Flag As Boolean = False

    '業種コードのWEB-APIからの最終取得代表者数
    Private m_Jugyoshasu2 As Decimal

#End Region

#Region " プロパティー "
    ''' <summary>
    ''' 業種コードのWEB-APIからの最終取得代表者数を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property Jugyoshasu2() As Decimal
        Get
            ' Reads the backing field directly, so the result is whatever was last stored and 0
            ' before any assignment.
            Return m_Jugyoshasu2
        End Get
        Set(ByVal value As Decimal)
            ' Any Decimal, zero or negative included, is stored unchanged because the setter does
            ' no range check.
            m_Jugyoshasu2 = value
        End Set
    End Property

#End Region


#Region " システム "
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ''初期処理
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, and the Nothing check
        ' covers a form whose designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whatever the value of disposing, so the base form always gets the chance to release
        ' its own resources.
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " クラス変数 "


#Region " 事業所情報データ保持クラス"
    ''' <summary>
    ''' 事業所情報データ保持クラス
    ''' 整合性チェックをするための値を保持する
    ''' </summary>
    ''' <remarks></remarks>
    Private JigyoshoInfoDataHolder As New HtsJigyoshoInfoDataHolder()
    ''' <summary>事業所情報履歴保持</summary>
    Private m_BackupDataJigyoshoInfo As HtsJigyoshoInfoData = Nothing
#End Region

    ''' <summary>
    ''' These before and after pairs start as Nothing and not as empty strings, so a comparison must
    ''' allow for Nothing until they are assigned.
    ''' </summary>
    Private beforeTodofuken As String
    Private afterTodofuken As String
    Private beforeShichoson As String
    Private afterShichoson As String
    ''' <summary>
    ''' Starts False because it has no initializer.
    ''' </summary>
    Private lsUpDateRegflag As Boolean

    ''' <summary>
    ''' メッセージを表示するためのフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isViewMessage As Boolean = True

    ''' <summary>
    ''' F10キー押下有無フラグ(連打防止用)
    ''' </summary>
    ''' <remarks></remarks>
    Private isF10KeyDown As Boolean = False

    ''' <summary>
    ''' F10キー押下制御フラグ(連打防止用)
    ''' </summary>
    ''' <remarks></remarks>
    Private isF10KeyStop As Boolean = False

    ''' <summary>
    ''' 画面クロージング有無フラグ(連打防止用)
    ''' </summary>
    ''' <remarks></remarks>
    Private isClosing As Boolean = False


#End Region

#Region " コントロール定義 "

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses, and each
    ''' field holds Nothing until a control is assigned to it.
    ''' </summary>
    Friend WithEvents lblComma As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblGyoshuKbnTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTaniTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtGyoshuKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtBunkatsuKijun As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' A JalnorexMultiRowSheetEx, the only sheet-type control declared among these fields.
    ''' </summary>
    Friend WithEvents shtJigyoshoInfo As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlJigyoshoDetailInfo As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents linJigyoshoDetailLeftLower As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailRow1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblNumberTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshoNameTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents linJigyoshoDetailColumn2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailRow2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents linJigyoshoDetailColumn7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShihonkinTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyozeiBunkatsuKijunTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTodoufukenTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShichosonTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The two combo editors sit next to the beforeTodofuken, afterTodofuken, beforeShichoson and
    ''' afterShichoson string fields, which share their name stems.
    ''' </summary>
    Friend WithEvents cboTodoufuken As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboShichoson As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents txtAddress As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblTelTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuruiTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel

#End Region


End Class
