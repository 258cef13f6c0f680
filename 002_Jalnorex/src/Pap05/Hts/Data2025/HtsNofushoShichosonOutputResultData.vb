' Holds the four data sets that make up one processing result, and each is created empty when the
' object is constructed. Callers read or replace them through the typed properties, or fetch one
' by its type name as a DataSet through FindDataset. Dispose releases all four together, so it
' belongs after the last use of any of them.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' 納付書出力（市町村経由分）の処理の結果を格納するクラス
    ''' </summary>
    <ClassVersion("1.0.0")>
    Public Class HtsNofushoShichosonOutputResultData
        Inherits ResultData

        ''' <summary>
        ''' The constructor gives each of these fields a new, empty instance, so the getters and
        ''' FindDataset return a usable object until a setter replaces it.
        ''' </summary>
        Private m_HtsC20MeisaiData As HtsC20MeisaiData
        Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData
        Private m_HtsBasicInfoData As HtsBasicInfoData
        Private m_HtsJigyoshoInfoData As HtsJigyoshoInfoData

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            m_HtsC20MeisaiData = New HtsC20MeisaiData
            m_CmmKomonsakiInfoData = New CmmKomonsakiInfoData
            m_HtsBasicInfoData = New HtsBasicInfoData
            m_HtsJigyoshoInfoData = New HtsJigyoshoInfoData
        End Sub

        ''' <summary>
        ''' Each setter stores the new reference without disposing the old one, so Dispose later
        ''' releases only whatever instance is current.
        ''' </summary>
        Public Property HtsC20MeisaiData() As HtsC20MeisaiData
            Get
                Return m_HtsC20MeisaiData
            End Get
            Set(ByVal value As HtsC20MeisaiData)
                m_HtsC20MeisaiData = value
            End Set
        End Property

        Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
            Get
                Return m_CmmKomonsakiInfoData
            End Get
            Set(ByVal value As CmmKomonsakiInfoData)
                m_CmmKomonsakiInfoData = value
            End Set
        End Property

        Public Property HtsBasicInfoData() As HtsBasicInfoData
            Get
                Return m_HtsBasicInfoData
            End Get
            Set(ByVal value As HtsBasicInfoData)
                m_HtsBasicInfoData = value
            End Set
        End Property

        Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
            Get
                Return m_HtsJigyoshoInfoData
            End Get
            Set(ByVal value As HtsJigyoshoInfoData)
                m_HtsJigyoshoInfoData = value
            End Set
        End Property

        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        ''' <param name="jimushoId">事務所ID</param>
        ''' <param name="naibuId">内部ID</param>
        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)

        End Sub

        ''' <summary>
        ''' 指定されたデータセットIDに該当するデータセットを参照する
        ''' </summary>
        ''' <param name="TypeDataSetId">データセットタイプID</param>
        ''' <returns>データセット</returns>
        Public Overloads Function FindDataset(ByVal TypeDataSetId As String) As DataSet
            ' The keys are the exact names of the four properties, so "HtsBasicInfoData" returns
            ' m_HtsBasicInfoData; any other string, including an empty one or Nothing, falls
            ' through to the final Return Nothing.
            Select Case TypeDataSetId
                Case "HtsC20MeisaiData"
                    Return m_HtsC20MeisaiData
                Case "CmmKomonsakiInfoData"
                    Return m_CmmKomonsakiInfoData
                Case "HtsBasicInfoData"
                    Return m_HtsBasicInfoData
                Case "HtsJigyoshoInfoData"
                    Return m_HtsJigyoshoInfoData
            End Select
            Return Nothing
        End Function

        ''' <summary>
        ''' リソースを開放する
        ''' </summary>
        Public Sub Dispose()
            ' Dispose is called on every field directly, so each must be non-Nothing here; the
            ' references stay set afterwards, and the getters still return the disposed objects.
            m_HtsC20MeisaiData.Dispose()
            m_CmmKomonsakiInfoData.Dispose()
            m_HtsBasicInfoData.Dispose()
            m_HtsJigyoshoInfoData.Dispose()
        End Sub
    End Class
End Namespace
