' Bundles a business-office entry result with two prefecture strings, one for the head office and
' one used as the default, in a DataHolder subclass. Each property is a plain field wrapper with
' no validation, so empty strings or Nothing pass through as given, and nothing keeps the two
' prefecture values consistent with each other.
#Region "Imports"

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

''' <summary>
''' 事業所情報データクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.5.0")>
Public Class HtsJigyoshoInfoDataHolder
    Inherits DataHolder

#Region "メンバー定数"
#End Region

#Region "メンバー変数"
    '-- 事業所情報登録結果
    Private m_HtsJigyoshoInfoEntryResult As HtsJigyoshoInfoEntryResultData

    '-- 本社都道府県
    Private m_HonshaTodofuken As String

    '-- 既定の都道府県
    Private m_DefaultTodofuken As String
#End Region

#Region "コンストラクタ"
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 事業所情報登録結果
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HtsJigyoshoInfoEntryResult() As HtsJigyoshoInfoEntryResultData
        Get
            ' Nothing until set, because the holder never creates this object itself.
            Return m_HtsJigyoshoInfoEntryResult
        End Get
        Set(ByVal Value As HtsJigyoshoInfoEntryResultData)
            m_HtsJigyoshoInfoEntryResult = Value
        End Set
    End Property

    ''' <summary>
    ''' 本社都道府県
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HonshaTodofuken() As String
        Get
            Return m_HonshaTodofuken
        End Get
        Set(ByVal Value As String)
            ' Stored as given, with no check that the text is a known prefecture or matches
            ' DefaultTodofuken.
            m_HonshaTodofuken = Value
        End Set
    End Property

    ''' <summary>
    ''' 既定の都道府県
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DefaultTodofuken() As String
        Get
            Return m_DefaultTodofuken
        End Get
        Set(ByVal Value As String)
            ' Kept apart from HonshaTodofuken, so the two may differ, and either may be empty.
            m_DefaultTodofuken = Value
        End Set
    End Property
#End Region

#Region "メソッド"
#End Region

End Class
