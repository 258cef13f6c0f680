' Holds the six datasets that make up one output result, each created empty where it is declared
' so that none starts as Nothing. Callers fill or replace them through the properties, then fetch
' one by its type name with FindDataset. FindDataset returns the live instance, so changes made
' through either path reach the same object. Dispose releases all six and should be the last call,
' because the properties and FindDataset still hand back the disposed objects afterwards.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025
''' <summary>
''' 予定納付書（道府県）確定出力結果クラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class HtsYoteiNofushoDofukenKakuteiOutputResultData
    Inherits ResultData

    ''' <summary>予定納付書(道府県税)</summary>
    Private m_HtsYoteiDofukenData As HtsYoteiDofukenData = New HtsYoteiDofukenData
    ''' <summary>予定納付書　その他②</summary>
    Public Property HtsYoteiDofukenSono2Data As HtsYoteiDofukenSono2Data = New HtsYoteiDofukenSono2Data
    ''' <summary>予定納付書　その他②　事由</summary>
    Public Property HtsYoteiDofukenSono2JiyoData As HtsYoteiDofukenSono2JiyoData = New HtsYoteiDofukenSono2JiyoData
    ''' <summary>届出書出力項目データ（小管財納）</summary>
    Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoData
    ''' <summary>団体基本情報
    ''' </summary>
    Private m_HtsBasicInfoData As HtsBasicInfoData = New HtsBasicInfoData
    ''' <summary>事業所別情報
    ''' </summary>
    Private m_HtsJigyoshoInfoData As HtsJigyoshoInfoData = New HtsJigyoshoInfoData


    ''' <summary>予定納付書(道府県税)</summary>
    Public Property HtsYoteiDofukenData() As HtsYoteiDofukenData
        Get
            HtsYoteiDofukenData = m_HtsYoteiDofukenData
        End Get
        Set(ByVal value As HtsYoteiDofukenData)
            m_HtsYoteiDofukenData = value
        End Set
    End Property

    ''' <summary>届出書出力項目データ（小管財納）</summary>
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            CmmKomonsakiInfoData = m_CmmKomonsakiInfoData
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfoData = value
        End Set
    End Property

    ''' <summary>団体基本情報</summary>
    Public Property HtsBasicInfoData() As HtsBasicInfoData
        Get
            HtsBasicInfoData = m_HtsBasicInfoData
        End Get
        Set(ByVal value As HtsBasicInfoData)
            m_HtsBasicInfoData = value
        End Set
    End Property

    ''' <summary>事業所別情報</summary>
    Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
        Get
            HtsJigyoshoInfoData = m_HtsJigyoshoInfoData
        End Get
        Set(ByVal value As HtsJigyoshoInfoData)
            m_HtsJigyoshoInfoData = value
        End Set
    End Property


    Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)

    End Sub

 
    ''' <summary>
    ''' Maps a dataset type name to the object that holds it. For example, "HtsJigyoshoInfoData"
    ''' returns m_HtsJigyoshoInfoData. An id that matches none of the six constants gives Nothing,
    ''' so callers must test the result before using it.
    ''' </summary>
    Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
        Const HTS_YOTEI_DOFUKEN_DATA As String = "HtsYoteiDofukenData"
        Const HTS_YOTEI_DOFUKEN_SONO_2_DATA As String = "HtsYoteiDofukenSono2Data"
        Const HTS_YOTEI_DOFUKEN_SONO_2_JIYO_DATA As String = "HtsYoteiDofukenSono2JiyoData"
        Const CMM_KOMONSAKI_INFO_DATA As String = "CmmKomonsakiInfoData"
        Const HTS_BASIC_INFO_DATA As String = "HtsBasicInfoData"
        Const HTS_JIGYOSHO_INFO_DATA As String = "HtsJigyoshoInfoData"

        Select Case TypeDataSetId
            Case HTS_YOTEI_DOFUKEN_DATA
                Return m_HtsYoteiDofukenData
            Case HTS_YOTEI_DOFUKEN_SONO_2_DATA
                ' The two Sono2 datasets are auto-properties with no named field, so they are
                ' reached through Me; the current property value is returned either way.
                Return Me.HtsYoteiDofukenSono2Data
            Case HTS_YOTEI_DOFUKEN_SONO_2_JIYO_DATA
                Return Me.HtsYoteiDofukenSono2JiyoData
            Case CMM_KOMONSAKI_INFO_DATA
                Return m_CmmKomonsakiInfoData
            Case HTS_BASIC_INFO_DATA
                Return m_HtsBasicInfoData
            Case HTS_JIGYOSHO_INFO_DATA
                Return m_HtsJigyoshoInfoData
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Disposes each held dataset in turn with no Nothing check. If a setter stored Nothing, the
    ''' call throws NullReferenceException and the later datasets stay undisposed. Only the
    ''' instances held at the time of the call are released.
    ''' </summary>
    Public Sub Dispose()
        ' このクラスが保有するデータセット
        m_HtsYoteiDofukenData.Dispose()
        Me.HtsYoteiDofukenSono2Data.Dispose()
        Me.HtsYoteiDofukenSono2JiyoData.Dispose()
        m_CmmKomonsakiInfoData.Dispose()
        m_HtsBasicInfoData.Dispose()
        m_HtsJigyoshoInfoData.Dispose()

    End Sub
End Class
End Namespace
