' Holds the four datasets of one output result, each created empty at declaration so that none
' starts as Nothing. The properties let callers replace them, and FindDataset returns the same
' live instance by type name. Dispose releases them and should come after all other use.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025
''' <summary>
''' 予定納付書（市町村）出力結果クラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class HtsYoteiNofushoShichosonOutputResultData
    Inherits ResultData

    ''' <summary>予定納付書(道府県税)</summary>
    Private m_HtsC20x03xData As HtsC20x03Data = New HtsC20x03Data
    ''' <summary>届出書出力項目データ（小管財納）</summary>
    Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoData
    ''' <summary>団体基本情報
    ''' </summary>
    Private m_HtsBasicInfoData As HtsBasicInfoData = New HtsBasicInfoData
    ''' <summary>事業所別情報
    ''' </summary>
    Private m_HtsJigyoshoInfoData As HtsJigyoshoInfoData = New HtsJigyoshoInfoData


    ''' <summary>予定納付書(道府県税)</summary>
    Public Property HtsC20x03xData() As HtsC20x03Data
        Get
            HtsC20x03xData = m_HtsC20x03xData
        End Get
        Set(ByVal value As HtsC20x03Data)
            m_HtsC20x03xData = value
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
    ''' Looks up a dataset by type name. For example, "HtsC20x03Data" returns m_HtsC20x03xData; note
    ''' that the id has no trailing x while the field does. Any id outside the four constants
    ''' returns Nothing.
    ''' </summary>
    Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
        Const HTS_C20X03X_DATA As String = "HtsC20x03Data"
        Const CMM_KOMONSAKI_INFO_DATA As String = "CmmKomonsakiInfoData"
        Const HTS_BASIC_INFO_DATA As String = "HtsBasicInfoData"
        Const HTS_JIGYOSHO_INFO_DATA As String = "HtsJigyoshoInfoData"

        Select Case TypeDataSetId
            Case HTS_C20X03X_DATA
                Return m_HtsC20x03xData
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
    ''' Has no Nothing checks, so a property set to Nothing makes this throw NullReferenceException
    ''' at that point, and the datasets after it are not disposed.
    ''' </summary>
    Public Sub Dispose()
        ' このクラスが保有するデータセット
        m_HtsC20x03xData.Dispose()
        m_CmmKomonsakiInfoData.Dispose()
        m_HtsBasicInfoData.Dispose()
        m_HtsJigyoshoInfoData.Dispose()

    End Sub
End Class
End Namespace
