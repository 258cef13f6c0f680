' Holds one result object that bundles eighteen separate datasets, each created as a new empty
' instance when the object is built, and exposes every one through a read/write property. Callers
' reach a dataset either through its typed property or through FindDataset, which maps a string
' key equal to the dataset's type name onto the instance currently held. Both routes read the same
' backing storage, so an instance swapped in through a setter is what later FindDataset calls
' return. Dispose releases all eighteen in turn, so a new dataset needs a field, a property, a
' FindDataset case and a Dispose call kept in step.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' 基本情報
    '''</summary>
    <ClassVersionAttribute("10.1.0")>
    Public Class HtsBasicInfoResultData
        Inherits ResultData

        '帳票別情報 HTS_BASIC_INFO
        Private m_HtsBasicInfoData As HtsBasicInfoData = New HtsBasicInfoData()
        '共同企業体情報 CMM_KOMONSAKI_INFO
        '被害者宛先のみ取得
        Private m_CmmKomonsakiInfo As CmmKomonsakiInfoData = New CmmKomonsakiInfoData()
        '別表添付関連
        Private m_HtsBeppyoRelationData As HtsBeppyoRelationData = New HtsBeppyoRelationData()
        '別表添付自動転記連
        Private m_HtsBeppyoAutoTenkiData As HtsBeppyoAutoTenkiData = New HtsBeppyoAutoTenkiData()
        ''' <summary>
        ''' 工種一覧使用状況
        ''' </summary>
        Public Property HtsB01Data As HtsB01Data = New HtsB01Data()
        ''' <summary>
        ''' Like the other backing fields, this one starts as a new empty instance, so its getter
        ''' does not return Nothing unless a caller has assigned Nothing through the setter.
        ''' </summary>
        Private m_HtsB02Data As HtsB02Data = New HtsB02Data()
        Private m_HtsB05x02Data As HtsB05x02Data = New HtsB05x02Data()
        Private m_HtsB11x01x02Data As HtsB11x01x02Data = New HtsB11x01x02Data()
        Private m_HtsB11x01x02MeisaiData As HtsB11x01x02MeisaiData = New HtsB11x01x02MeisaiData()
        Private m_HtsB14x02Data As HtsB14x02Data = New HtsB14x02Data()
        Private m_HtsC06Data As HtsC06Data = New HtsC06Data()         '経緯(事故処理、被害状況) 200707 追加
        ''' <summary>
        ''' FindDataset and Dispose reach this field through the HtsC06Sono2Data property rather
        ''' than directly, and the property returns this same instance.
        ''' </summary>
        Private _HtsC06Sono2Data As HtsC06Sono2Data = New HtsC06Sono2Data()     '経緯(事故処理、被害状況) 200707 追加
        Private m_HtsB04Data As HtsB04Data = New HtsB04Data()         '事故概要書情報
        Private m_HtsB010CommonData As HtsB010CommonData = New HtsB010CommonData()
        Private m_HtsC06x04x03Data As HtsC06x04x03Data = New HtsC06x04x03Data()
        Private m_HtsC20MeisaiData As HtsC20MeisaiData = New HtsC20MeisaiData()
        Public Property HtsC06Sono2Data() As HtsC06Sono2Data
            Get
                Return _HtsC06Sono2Data
            End Get
            Set(value As HtsC06Sono2Data)
                ' The setter replaces the held instance without disposing the previous one, so the
                ' old object is no longer released by this class's Dispose.
                _HtsC06Sono2Data = value
            End Set
        End Property

        ''' <summary>
        ''' As with every accessor here, the setter performs no checks, so any instance, or Nothing,
        ''' is stored as given.
        ''' </summary>
        Public Property HtsC06x04x03Data() As HtsC06x04x03Data
            Get
                Return Me.m_HtsC06x04x03Data
            End Get
            Set(ByVal Value As HtsC06x04x03Data)
                Me.m_HtsC06x04x03Data = Value
            End Set
        End Property

        Public Property HtsC20MeisaiData As HtsC20MeisaiData
            Get
                Return Me.m_HtsC20MeisaiData
            End Get
            Set(ByVal Value As HtsC20MeisaiData)
                Me.m_HtsC20MeisaiData = Value
            End Set
        End Property

        ''' <summary>
        ''' These two fields are declared after the properties above but are held, looked up and
        ''' released in the same way as the others.
        ''' </summary>
        Private m_HtsC20JigyoshoMeisaiData As HtsC20JigyoshoMeisaiData = New HtsC20JigyoshoMeisaiData()
        Private m_HtsJigyoshoInfoData As HtsJigyoshoInfoData = New HtsJigyoshoInfoData()

        'アクセサ
        Public Property HtsBasicInfoData() As HtsBasicInfoData
            Get
                Return Me.m_HtsBasicInfoData
            End Get
            Set(ByVal Value As HtsBasicInfoData)
                Me.m_HtsBasicInfoData = Value
            End Set
        End Property

        'アクセサ
        Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
            Get
                Return Me.m_CmmKomonsakiInfo
            End Get
            Set(ByVal Value As CmmKomonsakiInfoData)
                Me.m_CmmKomonsakiInfo = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsBeppyoRelationData() As HtsBeppyoRelationData
            Get
                Return Me.m_HtsBeppyoRelationData
            End Get
            Set(ByVal Value As HtsBeppyoRelationData)
                Me.m_HtsBeppyoRelationData = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsBeppyoAutoTenkiData() As HtsBeppyoAutoTenkiData
            Get
                Return Me.m_HtsBeppyoAutoTenkiData
            End Get
            Set(ByVal Value As HtsBeppyoAutoTenkiData)
                Me.m_HtsBeppyoAutoTenkiData = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsB02Data() As HtsB02Data
            Get
                Return Me.m_HtsB02Data
            End Get
            Set(ByVal Value As HtsB02Data)
                Me.m_HtsB02Data = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsB05x02Data() As HtsB05x02Data
            Get
                Return Me.m_HtsB05x02Data
            End Get
            Set(ByVal Value As HtsB05x02Data)
                Me.m_HtsB05x02Data = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsB11x01x02Data() As HtsB11x01x02Data
            Get
                Return Me.m_HtsB11x01x02Data
            End Get
            Set(ByVal Value As HtsB11x01x02Data)
                Me.m_HtsB11x01x02Data = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsB11x01x02MeisaiData() As HtsB11x01x02MeisaiData
            Get
                Return Me.m_HtsB11x01x02MeisaiData
            End Get
            Set(ByVal Value As HtsB11x01x02MeisaiData)
                Me.m_HtsB11x01x02MeisaiData = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsB14x02Data() As HtsB14x02Data
            Get
                Return Me.m_HtsB14x02Data
            End Get
            Set(ByVal Value As HtsB14x02Data)
                Me.m_HtsB14x02Data = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsC06Data() As HtsC06Data
            Get
                Return Me.m_HtsC06Data
            End Get
            Set(ByVal Value As HtsC06Data)
                Me.m_HtsC06Data = Value
            End Set
        End Property

        'アクセサ
        Public Property HtsB04Data() As HtsB04Data
            Get
                Return Me.m_HtsB04Data
            End Get
            Set(ByVal Value As HtsB04Data)
                Me.m_HtsB04Data = Value
            End Set
        End Property

        Public Property HtsB010CommonData() As HtsB010CommonData
            Get
                Return Me.m_HtsB010CommonData
            End Get
            Set(ByVal Value As HtsB010CommonData)
                Me.m_HtsB010CommonData = Value
            End Set
        End Property

        Public Property HtsC20JigyoshoMeisaiData() As HtsC20JigyoshoMeisaiData
            Get
                Return Me.m_HtsC20JigyoshoMeisaiData
            End Get
            Set(ByVal Value As HtsC20JigyoshoMeisaiData)
                Me.m_HtsC20JigyoshoMeisaiData = Value
            End Set
        End Property

        Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
            Get
                Return Me.m_HtsJigyoshoInfoData
            End Get
            Set(ByVal Value As HtsJigyoshoInfoData)
                Me.m_HtsJigyoshoInfoData = Value
            End Set
        End Property

        ''' <summary>
        ''' データセットを初期化する
        ''' </summary>
        ''' <param name="jimushoId">事務所ID</param>
        ''' <param name="naibuId">業務別内部ID</param>
        ''' <remarks>課題No21</remarks>
        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)

        End Sub

        '''<summary>
        '''渡されたデータセットの種類に応じたデータセットを返す
        '''</summary>
        Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
            ' Each key is the type name of the dataset it selects. For example,
            ' FindDataset("HtsB04Data") returns the current m_HtsB04Data instance, so a caller
            ' that holds only a name in a string can still get the matching dataset.
            Select Case TypeDataSetId
                Case "HtsBasicInfoData"
                    Return Me.m_HtsBasicInfoData
                Case "CmmKomonsakiInfoData"
                    Return Me.m_CmmKomonsakiInfo
                Case "HtsBeppyoRelationData"
                    Return Me.m_HtsBeppyoRelationData
                Case "HtsBeppyoAutoTenkiData"
                    Return Me.m_HtsBeppyoAutoTenkiData
                ' HtsB01Data is an auto-implemented property with no separately named field, so
                ' this case returns the property value.
                Case "HtsB01Data"
                    Return Me.HtsB01Data
                Case "HtsB05x02Data"
                    Return Me.m_HtsB05x02Data
                Case "HtsB11x01x02Data"
                    Return Me.m_HtsB11x01x02Data
                Case "HtsB11x01x02MeisaiData"
                    Return Me.m_HtsB11x01x02MeisaiData
                Case "HtsB02Data"
                    Return Me.m_HtsB02Data
                Case "HtsB14x02Data"
                    Return Me.m_HtsB14x02Data
                Case "HtsC06Data"
                    Return Me.m_HtsC06Data
                ' This case reads through the property, which returns _HtsC06Sono2Data, so the
                ' result is the same as returning the field.
                Case "HtsC06Sono2Data"
                    Return Me.HtsC06Sono2Data
                Case "HtsB04Data"
                    Return Me.m_HtsB04Data
                Case "HtsB010CommonData"
                    Return Me.m_HtsB010CommonData
                Case "HtsC06x04x03Data"
                    Return Me.m_HtsC06x04x03Data
                Case "HtsC20MeisaiData"
                    Return Me.m_HtsC20MeisaiData
                Case "HtsC20JigyoshoMeisaiData"
                    Return Me.m_HtsC20JigyoshoMeisaiData
                Case "HtsJigyoshoInfoData"
                    Return Me.m_HtsJigyoshoInfoData

                ' Any string not listed above, including an empty one, returns Nothing rather than
                ' raising an exception, so callers must check the result before using it.
                Case Else
                    Return Nothing
            End Select
        End Function

        '''<summary>
        '''リソースを解放する
        '''</summary>
        Public Overloads Sub Dispose()
            ' Every dataset is disposed by a direct call with no check for Nothing, so each
            ' property must still hold an instance when Dispose runs. If one property holds
            ' Nothing, the exception it raises stops the sequence before the datasets after it are
            ' released.
            m_HtsBasicInfoData.Dispose()
            m_CmmKomonsakiInfo.Dispose()
            m_HtsBeppyoRelationData.Dispose()
            m_HtsBeppyoAutoTenkiData.Dispose()
            ' This dataset is reached through the auto-implemented property, because HtsB01Data
            ' has no separately named backing field.
            Me.HtsB01Data.Dispose()
            m_HtsB05x02Data.Dispose()
            m_HtsB11x01x02Data.Dispose()
            m_HtsB11x01x02MeisaiData.Dispose()
            m_HtsB02Data.Dispose()
            m_HtsB14x02Data.Dispose()
            m_HtsC06Data.Dispose()
            ' This call goes through the property, which returns the same object as
            ' _HtsC06Sono2Data.
            Me.HtsC06Sono2Data.Dispose()
            m_HtsB04Data.Dispose()
            m_HtsB010CommonData.Dispose()
            m_HtsC06x04x03Data.Dispose()
            m_HtsC20MeisaiData.Dispose()
            m_HtsC20JigyoshoMeisaiData.Dispose()
            ' The eighteen calls here match the eighteen FindDataset keys one for one, in the same
            ' order as the FindDataset cases. A dataset left out of this list would not be
            ' released by this method.
            m_HtsJigyoshoInfoData.Dispose()
        End Sub

    End Class
End Namespace
