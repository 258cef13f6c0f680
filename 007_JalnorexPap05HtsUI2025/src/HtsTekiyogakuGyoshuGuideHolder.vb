' Passes a parent form and two numeric editor controls to the industry guide screen through a
' DataHolder subclass. The control whose item is set on the screen and the calling screen's
' control are kept in separate fields, so they may be the same object or different ones. No
' property validates its value or supplies a default.
#Region "Imports"

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

#End Region

''' <summary>
''' Fromから摘要額業種ガイド(HtsTekiyogakuGyoshu)へ渡すデータクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.5.0")>
Public Class HtsTekiyogakuGyoshuGuideHolder
    Inherits DataHolder

#Region "メンバー定数"
#End Region

#Region "メンバー変数"
    '-- 親画面
    Private m_ParentForm As FormBase

    ''' <summary>
    ''' 画面に設定する項目
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DisplayControl As JalnorexNumericEditor

    ''' <summary>
    ''' 呼び出し元画面の項目
    ''' </summary>
    ''' <remarks></remarks>
    Private _OpenerControl As JalnorexNumericEditor
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 親画面
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ParentForm() As FormBase
        Get
            ' Nothing until a caller assigns it.
            Return m_ParentForm
        End Get
        Set(ByVal Value As FormBase)
            m_ParentForm = Value
        End Set
    End Property

    ''' <summary>
    ''' 画面に設定する項目
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DisplayControl() As JalnorexNumericEditor
        Get
            ' Returns whatever editor was last assigned as the item set on the screen. It is
            ' independent of OpenerControl.
            Return m_DisplayControl
        End Get
        Set(ByVal Value As JalnorexNumericEditor)
            m_DisplayControl = Value
        End Set
    End Property

    ''' <summary>
    ''' 呼び出し元画面の項目
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OpenerControl() As JalnorexNumericEditor
        Get
            ' The backing field uses an underscore name unlike the other fields, but the getter
            ' behaves the same as the others.
            Return _OpenerControl
        End Get
        Set(ByVal Value As JalnorexNumericEditor)
            ' Accepts Nothing, and no check ties this value to DisplayControl.
            _OpenerControl = Value
        End Set
    End Property
#End Region

#Region "コンストラクタ"
#End Region

#Region "メソッド"
#End Region

End Class
