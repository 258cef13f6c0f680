' Declares the working data and screen controls of a form page that inherits frmHtsTreePageBase2.
' Six data objects hold the page's working data, and a flag, reached through IsSettingData, is
' meant to stop TextChanged handling while the screen is being filled. The constructor builds the
' controls through InitializeComponent, and Dispose releases the components container before
' handing off to the base class.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Extension
Imports Jalnorex.Pap05.Framework.Library.Preference
Imports Jalnorex.Pap05.Framework.Library.Utility
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Extension
Imports Jalnorex.Pap05.Hts.Data2025


<ClassVersionAttribute("11.4.3")>
Partial Public Class frmHtsNofushoDofukenInput
  Inherits frmHtsTreePageBase2


#Region " 個人用ワークテーブル "

  ''' <summary>
  ''' 納付書作成テーブル
  ''' </summary>
  ''' <remarks>以降、納付書作成と呼びます</remarks>
  Private HtsData As HtsNofushoOutputResultData
  ''' <summary>
  ''' Each of these tables is created by its field initializer, so it exists before the constructor
  ''' body runs, unlike HtsData, which stays Nothing until something assigns it.
  ''' </summary>
  Private TblCmmKomonsakiInfo As New CmmKomonsakiInfoData
  Private TblHtsB010Common As New HtsB010CommonData
  Private TblHtsBasicInfo As New HtsBasicInfoData
  Private TbHtsC20Meisai As New HtsC20MeisaiData
  Private TbHtsJigyoshoInfo As New HtsJigyoshoInfoData

#End Region

#Region "内部変数"

  ''' <summary>
  ''' 画面表示中にTextChangedイベントを発生させないためのフラグ
  ''' </summary>
  Private m_isSettingData As Boolean = False
  ''' <summary>
  ''' None of these flags has an initializer, so each starts as False.
  ''' </summary>
  Private boolSfutxtNofushoZeimushoNameRendo As Boolean
  Private boolSfutxtNufushoSeiriNumberRendo As Boolean
  Private boolSfutxtAddressRendo As Boolean
  Private boolSfutxtShimeiRendo As Boolean
  Private boolSfutxtFuriganaRendo As Boolean

  ''' <summary>
  ''' 画面表示中にTextChangedイベントを発生させないためのフラグ
  ''' </summary>
  Private Property IsSettingData() As Boolean
      Get
          ' Get and set have no side effects; the property only reads and writes m_isSettingData.
          Return m_isSettingData
      End Get
      Set(ByVal value As Boolean)
          m_isSettingData = value
      End Set
  End Property

#End Region

  Public Sub New()
      InitializeComponent()
  End Sub

  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      ' components stays Nothing when no container-owned components were created, and it is
      ' released only on the disposing path, not from a finalizer.
      If disposing AndAlso components IsNot Nothing Then
          components.Dispose()
      End If
      ' Base cleanup runs last and runs whether or not disposing is True.
      MyBase.Dispose(disposing)
  End Sub

  Private components As System.ComponentModel.IContainer

#Region " 画面項目定義 "
  ''' <summary>
  ''' WithEvents lets Handles clauses bind to these fields, and assigning a new control to a field
  ''' moves those handlers to it.
  ''' </summary>
  Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
  Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
  Friend WithEvents txtNendo As Framework.UI.JalnorexTextEditor
  Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
  Friend WithEvents pnlBase As Framework.UI.JalnorexPanel
  Friend WithEvents lblNufushoSeiriNumber As Framework.UI.JalnorexLabel
  Friend WithEvents lblNofushoZeimushoNumber As Framework.UI.JalnorexLabel
  Friend WithEvents lblNofushoZeimushoName As Framework.UI.JalnorexLabel
  Friend WithEvents txtNofushoZeimokuNumber As Framework.UI.JalnorexTextEditor
  Friend WithEvents txtNofushoJukazeiKingaku As Framework.UI.JalnorexNumericEditor
  ''' <summary>
  ''' Unlike the other amount editors, this one is a JalnorexResultNumericEditor.
  ''' </summary>
  Friend WithEvents txtNofushoHonzeiKingaku As Framework.UI.JalnorexResultNumericEditor
  Friend WithEvents txtNofushoKasanzeiZeigaku As Framework.UI.JalnorexNumericEditor
  Friend WithEvents txtNofushoGokeigaku As Framework.UI.JalnorexNumericEditor
  Friend WithEvents txtNofushoEntaigaku As Framework.UI.JalnorexNumericEditor
  Friend WithEvents txtNofushoRishigaku As Framework.UI.JalnorexNumericEditor
  Friend WithEvents lblAddress2 As Framework.UI.JalnorexLabel
  Friend WithEvents lblShimei2 As Framework.UI.JalnorexLabel
  Friend WithEvents lblFurigana As Framework.UI.JalnorexLabel
  Friend WithEvents txtNofushoZeimokuName As Framework.UI.JalnorexTextEditor
  Friend WithEvents lblNofushoZeimokuName As Framework.UI.JalnorexLabel

#End Region

End Class
