' Holds the eleven datasets behind the Cx20 local output result. Each one is created with New when
' the object is built and is exposed through a read-write property. Besides the datasets shared
' with the Cx06 result, it carries HtsC20JigyoshoMeisaiData and HtsC20MeisaiData. FindDataset
' returns the instance a property currently holds when given its type name, and Dispose releases
' every held instance. Properties replaced through setters should therefore be set before Dispose.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    <ClassVersionAttribute("1.6.0")>
    Public Class HtsShinkokushoChihoCx20OutputResultData : Inherits ResultData


        Private m_CmmkomonsakiInfoData As New CmmKomonsakiInfoData
        Private m_HtsB010CommonData As New HtsB010CommonData

        Private m_HtsB05x01Data As New HtsB05x01Data

        Private m_HtsBasicInfoData As New HtsBasicInfoData
        Private m_HtsC06xData As New HtsC06Data
        Private m_HtsC20JigyoshoMeisaiData As New HtsC20JigyoshoMeisaiData
        Private m_HtsC20MeisaiData As New HtsC20MeisaiData
        Private m_HtsChihoBasicInfoData As New HtsChihoBasicInfoData
        Private m_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
        ''' <summary>
        ''' The field name drops the Data suffix, while the property and the FindDataset key keep it
        ''' as CmmKomonsakiKeiriTantoshaData. Both of them read this field.
        ''' </summary>
        Private m_CmmKomonsakiKeiriTantosha As New CmmKomonsakiKeiriTantoshaData
        Private m_HtsChihoOutputSetteiData As New HtsChihoOutputSetteiData

#Region "プロパティ"

        ''' <summary>
        ''' The property spells komonsaki with a lower-case k, unlike the FindDataset key
        ''' "CmmKomonsakiInfoData". The key follows the type name, so renaming this property does
        ''' not change the lookup.
        ''' </summary>
        Public Property CmmkomonsakiInfoData As CmmKomonsakiInfoData
            Get
                Return Me.m_CmmkomonsakiInfoData
            End Get
            Set(value As CmmKomonsakiInfoData)
                ' Replacing the instance leaves the old one undisposed. References handed out
                ' earlier by FindDataset still point at the old object, not the new one.
                Me.m_CmmkomonsakiInfoData = value
            End Set
        End Property

        Public Property HtsB010CommonData As HtsB010CommonData
            Get
                Return Me.m_HtsB010CommonData
            End Get
            Set(value As HtsB010CommonData)
                Me.m_HtsB010CommonData = value
            End Set
        End Property

        Public Property HtsB05x01Data As HtsB05x01Data
            Get
                Return Me.m_HtsB05x01Data
            End Get
            Set(value As HtsB05x01Data)
                Me.m_HtsB05x01Data = value
            End Set
        End Property


        Public Property HtsBasicInfoData As HtsBasicInfoData
            Get
                Return Me.m_HtsBasicInfoData
            End Get
            Set(value As HtsBasicInfoData)
                Me.m_HtsBasicInfoData = value
            End Set
        End Property

        Public Property HtsC06xData As HtsC06Data
            Get
                Return Me.m_HtsC06xData
            End Get
            Set(value As HtsC06Data)
                Me.m_HtsC06xData = value
            End Set
        End Property

        Public Property HtsC20JigyoshoMeisaiData As HtsC20JigyoshoMeisaiData
            Get
                Return Me.m_HtsC20JigyoshoMeisaiData
            End Get
            Set(value As HtsC20JigyoshoMeisaiData)
                Me.m_HtsC20JigyoshoMeisaiData = value
            End Set
        End Property

        Public Property HtsC20MeisaiData As HtsC20MeisaiData
            Get
                Return Me.m_HtsC20MeisaiData
            End Get
            Set(value As HtsC20MeisaiData)
                Me.m_HtsC20MeisaiData = value
            End Set
        End Property

        Public Property HtsChihoBasicInfoData As HtsChihoBasicInfoData
            Get
                Return Me.m_HtsChihoBasicInfoData
            End Get
            Set(value As HtsChihoBasicInfoData)
                Me.m_HtsChihoBasicInfoData = value
            End Set
        End Property


        Public Property HtsJigyoshoInfoData As HtsJigyoshoInfoData
            Get
                Return Me.m_HtsJigyoshoInfoData
            End Get
            Set(value As HtsJigyoshoInfoData)
                Me.m_HtsJigyoshoInfoData = value
            End Set
        End Property


        Public Property CmmKomonsakiKeiriTantoshaData As CmmKomonsakiKeiriTantoshaData
            Get
                Return Me.m_CmmKomonsakiKeiriTantosha
            End Get
            Set(value As CmmKomonsakiKeiriTantoshaData)
                Me.m_CmmKomonsakiKeiriTantosha = value
            End Set
        End Property

        Public Property HtsChihoOutputSetteiData As HtsChihoOutputSetteiData
            Get
                Return Me.m_HtsChihoOutputSetteiData
            End Get
            Set(value As HtsChihoOutputSetteiData)
                Me.m_HtsChihoOutputSetteiData = value
            End Set
        End Property

#End Region

        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)

        End Sub


        ''' <summary>
        ''' Compares the argument with each type-name key and returns the held instance itself. For
        ''' example, "HtsC06Data" yields m_HtsC06xData, whose field and property names carry an
        ''' extra x. Any other string returns Nothing, including a key that only the Cx06 result
        ''' class accepts, such as "HtsC06x05Data".
        ''' </summary>
        Public Function FindDataset(TypeDataSetId As String) As DataSet
            Select Case TypeDataSetId
                Case ("CmmKomonsakiInfoData")
                    Return Me.m_CmmkomonsakiInfoData
                Case ("HtsB010CommonData")
                    Return Me.m_HtsB010CommonData
                Case ("HtsB05x01Data")
                    Return Me.m_HtsB05x01Data
                Case ("HtsBasicInfoData")
                    Return Me.m_HtsBasicInfoData
                Case ("HtsC06Data")
                    Return Me.m_HtsC06xData
                Case ("HtsC20JigyoshoMeisaiData")
                    Return Me.m_HtsC20JigyoshoMeisaiData
                Case ("HtsC20MeisaiData")
                    Return Me.m_HtsC20MeisaiData
                Case ("HtsChihoBasicInfoData")
                    Return Me.m_HtsChihoBasicInfoData
                Case ("HtsJigyoshoInfoData")
                    Return Me.m_HtsJigyoshoInfoData
                Case ("CmmKomonsakiKeiriTantoshaData")
                    Return Me.m_CmmKomonsakiKeiriTantosha
                Case ("HtsChihoOutputSetteiData")
                    Return Me.m_HtsChihoOutputSetteiData
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' Calls Dispose on each of the eleven datasets in field order. A property set to Nothing
        ''' throws NullReferenceException here, and the datasets after it stay undisposed.
        ''' </summary>
        Public Sub Dispose()
            Me.m_CmmkomonsakiInfoData.Dispose()
            Me.m_HtsB010CommonData.Dispose()
            Me.m_HtsB05x01Data.Dispose()
            Me.m_HtsBasicInfoData.Dispose()
            Me.m_HtsC06xData.Dispose()
            Me.m_HtsC20JigyoshoMeisaiData.Dispose()
            Me.m_HtsC20MeisaiData.Dispose()
            Me.m_HtsChihoBasicInfoData.Dispose()
            Me.m_HtsJigyoshoInfoData.Dispose()
            Me.m_CmmKomonsakiKeiriTantosha.Dispose()
            Me.m_HtsChihoOutputSetteiData.Dispose()
        End Sub
    End Class
End Namespace
