' Holds the per-form state of frmHtsY20x03, which derives from
' frmHtsShinkokushoYoteiInputTreePageBase, and handles its construction and disposal. The state is
' two empty ArrayLists, a selected code string, a Boolean flag, three IME components exposed
' WithEvents, and a run of private Boolean properties. Each property reads and writes a matching
' m_-prefixed field with no added logic. The constructor builds the form's controls through
' InitializeComponent. Dispose releases the components container before passing control to the
' base class.
Option Strict On
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports ChohyoExcel = Jalnorex.Pap05.Framework.Report.ChohyoExcel

Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.ServiceGateway.Settings
Imports Jalnorex.Pap05.Common.ServiceGateway.KotsusaiChihoZei

Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway

Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.SaimuShokenHozon
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.ShinkokushoTorokuHozonNo07JigyoSeisekiForShinkoku

Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.R05TempDataHozonNo27

Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports System.ComponentModel

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "変数定義"
    ''' <summary>
    ''' Both lists start empty and store items as Object, so under Option Strict On every read must
    ''' be converted explicitly, for example with CType or DirectCast, before it is used as a string
    ''' or number.
    ''' </summary>
    Private arrListCode As New ArrayList()
    Private arrListName As New ArrayList()
    ''' <summary>
    ''' This starts as an empty string rather than Nothing, so it can be compared or measured before
    ''' any selection is made.
    ''' </summary>
    Private selectedTodoufukenCode As String = ""
    Private IsSettingData As Boolean = False

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these IME objects. Each form instance creates its
    ''' own three objects as field initializers, and these run before the constructor body calls
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents HojinFurigana As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime()
    Friend WithEvents DaihyoFurigana As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime()
    Friend WithEvents KeiriSekininshaFurigana As GrapeCity.Win.Input.Ime = New GrapeCity.Win.Input.Ime()

    ''' <summary>
    ''' This property and all the Kbn properties below it are plain pass-throughs to their backing
    ''' fields. Assigning one raises no event and performs no validation, so any code that reacts to
    ''' a change must check the value itself.
    ''' </summary>
    Private Property JigyoShumokuKbn As Boolean
        Get
            Return m_JigyoShumokuKbn
        End Get
        Set(value As Boolean)
            m_JigyoShumokuKbn = value
        End Set
    End Property

    Private Property ShitenAddressKbn As Boolean
        Get
            Return m_ShitenAddressKbn
        End Get
        Set(value As Boolean)
            m_ShitenAddressKbn = value
        End Set
    End Property

    Private Property HontenAddressKbn As Boolean
        Get
            Return m_HontenAddressKbn
        End Get
        Set(value As Boolean)
            m_HontenAddressKbn = value
        End Set
    End Property

    Private Property ZenkiShisanOverKbn As Boolean
        Get
            Return m_ZenkiShisanOverKbn
        End Get
        Set(value As Boolean)
            m_ZenkiShisanOverKbn = value
        End Set
    End Property

    Private Property HojinFuriganaKbn As Boolean
        Get
            Return m_HojinFuriganaKbn
        End Get
        Set(value As Boolean)
            m_HojinFuriganaKbn = value
        End Set
    End Property

    Private Property HojinNameKbn As Boolean
        Get
            Return m_HojinNameKbn
        End Get
        Set(value As Boolean)
            m_HojinNameKbn = value
        End Set
    End Property

    Private Property DaihyoshaFuriganaKbn As Boolean
        Get
            Return m_DaihyoshaFuriganaKbn
        End Get
        Set(value As Boolean)
            m_DaihyoshaFuriganaKbn = value
        End Set
    End Property

    Private Property DaihyoshaNameKbn As Boolean
        Get
            Return m_DaihyoshaNameKbn
        End Get
        Set(value As Boolean)
            m_DaihyoshaNameKbn = value
        End Set
    End Property

    Private Property KanyoZeirishiNameKbn As Boolean
        Get
            Return m_KanyoZeirishiNameKbn
        End Get
        Set(value As Boolean)
            m_KanyoZeirishiNameKbn = value
        End Set
    End Property

    Private Property KeiriSekininshaFuriganaKbn As Boolean
        Get
            Return m_KeiriSekininshaFuriganaKbn
        End Get
        Set(value As Boolean)
            m_KeiriSekininshaFuriganaKbn = value
        End Set
    End Property

    Private Property KeiriSekininshaNameKbn As Boolean
        Get
            Return m_KeiriSekininshaNameKbn
        End Get
        Set(value As Boolean)
            m_KeiriSekininshaNameKbn = value
        End Set
    End Property

    Private Property JimushoJigyoushoName1Kbn As Boolean
        Get
            Return m_JimushoJigyoushoName1Kbn
        End Get
        Set(value As Boolean)
            m_JimushoJigyoushoName1Kbn = value
        End Set
    End Property

    Private Property JimushoJigyoushoName2Kbn As Boolean
        Get
            Return m_JimushoJigyoushoName2Kbn
        End Get
        Set(value As Boolean)
            m_JimushoJigyoushoName2Kbn = value
        End Set
    End Property

    Private Property JimushoJigyoushoAddress1Kbn As Boolean
        Get
            Return m_JimushoJigyoushoAddress1Kbn
        End Get
        Set(value As Boolean)
            m_JimushoJigyoushoAddress1Kbn = value
        End Set
    End Property

    Private Property JimushoJigyoushoAddress2Kbn As Boolean
        Get
            Return m_JimushoJigyoushoAddress2Kbn
        End Get
        Set(value As Boolean)
            m_JimushoJigyoushoAddress2Kbn = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' InitializeComponent creates and lays out the form's controls. Any constructor code that
    ''' touches a control must therefore come after this call, or the control will still be Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization, so managed
        ' components are released only in that case. The Nothing check covers a form whose
        ' components container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call sits outside the If so that it runs in every case. This lets the base
        ' classes release their own resources even when components is Nothing or disposing is
        ' False.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。

End Class
