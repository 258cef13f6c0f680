' Holds the twelve datasets behind the Cx06 local output result. Each one is created with New when
' the object is built and is exposed through a read-write property. Callers can use a property
' directly or look a dataset up by its type name with FindDataset. FindDataset hands back the same
' instance the property holds, so both paths see the same rows. Setters swap instances in place,
' and Dispose releases whichever instances are held when it runs, so any replacement must be
' assigned before Dispose.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    <ClassVersionAttribute("1.6.0")>
    Public Class HtsShinkokushoChihoCx06OutputResultData
        Inherits ResultData

#Region "メンバー"
        '地方計算書別表(main)
        Private m_HtsC06xData As New HtsC06Data
        '事業所(main)
        Private m_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
        '課税設定(main)
        Private m_HtsBasicInfoData As New HtsBasicInfoData
        '顧問先
        Private m_CmmKomonsakiInfoData As New CmmKomonsakiInfoData
        '経理担当者
        Private m_CmmKomonsakiKeiriTantoshaData As New CmmKomonsakiKeiriTantoshaData
        '地方法人設定
        Private m_HtsChihoBasicInfoData As New HtsChihoBasicInfoData
        '消費税_基本共通
        Private m_HtsB010CommonData As New HtsB010CommonData
        '消費税_課税取引金額計算表
        Private m_HtsB05x01Data As New HtsB05x01Data
        '消費税_控除対象消費税額等の計算表（一般用
        Private m_HtsC06x05Data As New HtsC06x05Data
        'C06x14ファイル
        Private m_HtsC06x14Data As New HtsC06x14Data
        '地方設定
        Private m_HtsChihoOutputSetteiData As New HtsChihoOutputSetteiData
#End Region

#Region "プロパティ"
        Public Property HtsC06xData() As HtsC06Data
            Get
                Return m_HtsC06xData
            End Get
            Set(ByVal value As HtsC06Data)
                ' The setter does not dispose the instance it replaces. Only the instance held
                ' when Dispose runs is released, and references handed out earlier by FindDataset
                ' keep pointing at the old object.
                m_HtsC06xData = value
            End Set
        End Property

        ''' <summary>
        ''' This auto-implemented property has no named field, so FindDataset and Dispose reach its
        ''' instance through the property itself. Assigning it changes which object both of them
        ''' see.
        ''' </summary>
        Public Property HtsC06Sono2Data() As HtsC06Sono2Data = New HtsC06Sono2Data

        '事業所(main)
        Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
            Get
                Return m_HtsJigyoshoInfoData
            End Get
            Set(ByVal value As HtsJigyoshoInfoData)
                m_HtsJigyoshoInfoData = value
            End Set
        End Property

        '課税設定(main)
        Public Property HtsBasicInfoData() As HtsBasicInfoData
            Get
                Return m_HtsBasicInfoData
            End Get
            Set(ByVal value As HtsBasicInfoData)
                m_HtsBasicInfoData = value
            End Set
        End Property
        '顧問先
        Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
            Get
                Return m_CmmKomonsakiInfoData
            End Get
            Set(ByVal value As CmmKomonsakiInfoData)
                m_CmmKomonsakiInfoData = value
            End Set
        End Property
        '経理担当者
        Public Property CmmKomonsakiKeiriTantoshaData() As CmmKomonsakiKeiriTantoshaData
            Get
                Return m_CmmKomonsakiKeiriTantoshaData
            End Get
            Set(ByVal value As CmmKomonsakiKeiriTantoshaData)
                m_CmmKomonsakiKeiriTantoshaData = value
            End Set
        End Property
        '地方法人設定
        Public Property HtsChihoBasicInfoData() As HtsChihoBasicInfoData
            Get
                Return m_HtsChihoBasicInfoData
            End Get
            Set(ByVal value As HtsChihoBasicInfoData)
                m_HtsChihoBasicInfoData = value
            End Set
        End Property
        Public Property HtsB010CommonData() As HtsB010CommonData
            Get
                Return m_HtsB010CommonData
            End Get
            Set(ByVal value As HtsB010CommonData)
                m_HtsB010CommonData = value
            End Set
        End Property
        Public Property HtsB05x01Data() As HtsB05x01Data
            Get
                Return m_HtsB05x01Data
            End Get
            Set(ByVal value As HtsB05x01Data)
                m_HtsB05x01Data = value
            End Set
        End Property
        Public Property HtsC06x05Data() As HtsC06x05Data
            Get
                Return m_HtsC06x05Data
            End Get
            Set(ByVal value As HtsC06x05Data)
                m_HtsC06x05Data = value
            End Set
        End Property
        Public Property HtsC06x14Data() As HtsC06x14Data
            Get
                Return m_HtsC06x14Data
            End Get
            Set(ByVal value As HtsC06x14Data)
                m_HtsC06x14Data = value
            End Set
        End Property
        Public Property HtsChihoOutputSetteiData() As HtsChihoOutputSetteiData
            Get
                Return m_HtsChihoOutputSetteiData
            End Get
            Set(ByVal value As HtsChihoOutputSetteiData)
                m_HtsChihoOutputSetteiData = value
            End Set
        End Property
#End Region

        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)

        End Sub
        ''' <summary>
        ''' Maps a dataset's type name to the instance this object currently holds and returns that
        ''' same reference, not a copy. Rows added through the result therefore show up in the
        ''' matching property. Any string not listed in a Case, including Nothing, falls to Case
        ''' Else and returns Nothing, so callers must check the result before using it.
        ''' </summary>
        Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet

            Select Case TypeDataSetId
                Case "HtsC06Data"
                    Return Me.m_HtsC06xData
                Case "HtsC06Sono2Data"
                    Return HtsC06Sono2Data
                Case "HtsJigyoshoInfoData"
                    Return Me.m_HtsJigyoshoInfoData
                Case ("HtsBasicInfoData")
                    Return Me.m_HtsBasicInfoData
                Case ("CmmKomonsakiInfoData")
                    Return Me.m_CmmKomonsakiInfoData
                Case "CmmKomonsakiKeiriTantoshaData"
                    Return Me.m_CmmKomonsakiKeiriTantoshaData
                Case ("HtsChihoBasicInfoData")
                    Return Me.m_HtsChihoBasicInfoData
                Case ("HtsB010CommonData")
                    Return Me.m_HtsB010CommonData
                Case ("HtsB05x01Data")
                    Return Me.m_HtsB05x01Data
                Case ("HtsC06x05Data")
                    Return Me.m_HtsC06x05Data
                Case ("HtsC06x14Data")
                    Return Me.m_HtsC06x14Data
                Case ("HtsChihoOutputSetteiData")
                    Return Me.m_HtsChihoOutputSetteiData
                Case Else
                    Return Nothing
            End Select

        End Function

        ''' <summary>
        ''' Calls Dispose on all twelve held datasets one after another. Every property must hold an
        ''' object at this point. One set to Nothing throws NullReferenceException at its call, and
        ''' the datasets after it are left undisposed.
        ''' </summary>
        Public Sub Dispose()
            Me.m_HtsC06xData.Dispose()
            Me.HtsC06Sono2Data.Dispose()
            Me.m_HtsJigyoshoInfoData.Dispose()
            Me.m_HtsBasicInfoData.Dispose()
            Me.m_CmmKomonsakiInfoData.Dispose()
            Me.m_CmmKomonsakiKeiriTantoshaData.Dispose()
            Me.m_HtsChihoBasicInfoData.Dispose()
            Me.m_HtsB010CommonData.Dispose()
            Me.m_HtsB05x01Data.Dispose()
            Me.m_HtsC06x05Data.Dispose()
            Me.m_HtsC06x14Data.Dispose()
            Me.m_HtsChihoOutputSetteiData.Dispose()
        End Sub
    End Class
End Namespace
