' Holds two values for a later screen in a DataHolder subclass: a parent form and a return-input
' data object. Both properties simply store and return their backing fields, so whatever one side
' sets, including Nothing, is exactly what the other side reads.
#Region "Imports"

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

#End Region

''' <summary>
''' 法人税内訳データクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.5.0")>
Public Class HtsHojinzeiUchiwakeDataHoldr
    Inherits DataHolder

#Region "メンバー定数"
#End Region

#Region "メンバー変数"
    '-- 親画面
    Private m_ParentForm As FormBase

    '-- 申告書入力用データクラス
    Private m_ShinkokushoInputData As HtsShinkokushoInputData
#End Region

#Region "コンストラクタ"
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
            ' Returns Nothing until a caller has assigned a form.
            Return m_ParentForm
        End Get
        Set(ByVal Value As FormBase)
            ' No check is made, so assigning Nothing clears the link to the parent form.
            m_ParentForm = Value
        End Set
    End Property

    ''' <summary>
    ''' 申告書入力用データクラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' Returns the same object that was last assigned.
            Return m_ShinkokushoInputData
        End Get
        Set(ByVal Value As HtsShinkokushoInputData)
            m_ShinkokushoInputData = Value
        End Set
    End Property
#End Region

#Region "メソッド"
#End Region

End Class
