' Holds six datasets for one output result, each created empty when the object is built and
' exposed through read-write properties so callers can fill or replace them. FindDataset turns a
' dataset type name into the matching held instance, typed as DataSet, and yields Nothing for
' names it does not know. Dispose releases whichever six instances are held when it runs, so every
' lookup and fill should finish before it is called.
Option Strict On
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025
''' <summary>
'''  納付処理書
''' </summary>
<ClassVersionAttribute("1.0.0")>
Public Class HtsNofushoDofukenKakuteiOutputResultData
    Inherits Framework.Data.ResultData
    ''' <summary>
    ''' All six fields are created on construction, so each getter returns a usable dataset unless a
    ''' setter later assigns Nothing.
    ''' </summary>
    Private M_HtsB010CommonData As New HtsB010CommonData
    Private m_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
    Private m_CmmKomonsakiInfoData As New CmmKomonsakiInfoData
    Private m_HtsBasicInfoData As New HtsBasicInfoData
    Private m_HtsC06xData As New HtsC06Data
    Private _HtsC06Sono2Data As New HtsC06Sono2Data

    ''' <summary>
    '''  処理名ごとにデータセットを保持するプロパティ
    ''' </summary>
    Public Property HtsB010CommonData() As HtsB010CommonData
        Get
            Return M_HtsB010CommonData
        End Get
        Set(value As HtsB010CommonData)
            ' The setter only swaps the reference, so Dispose later reaches the newly assigned
            ' instance and not the one it replaced.
            M_HtsB010CommonData = value
        End Set
    End Property

    Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
        Get
            Return m_HtsJigyoshoInfoData
        End Get
        Set(value As HtsJigyoshoInfoData)
            m_HtsJigyoshoInfoData = value
        End Set
    End Property

    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfoData
        End Get
        Set(value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfoData = value
        End Set
    End Property

    Public Property HtsC06xData() As HtsC06Data
        Get
            Return m_HtsC06xData
        End Get
        Set(value As HtsC06Data)
            m_HtsC06xData = value
        End Set
    End Property

    Public Property HtsC06Sono2Data() As HtsC06Sono2Data
        Get
            Return _HtsC06Sono2Data
        End Get
        Set(value As HtsC06Sono2Data)
            _HtsC06Sono2Data = value
        End Set
    End Property

    ''' <summary>納付書個別項目</summary>
    Public Property HtsBasicInfoData() As HtsBasicInfoData
        Get
            Return m_HtsBasicInfoData
        End Get
        Set(value As HtsBasicInfoData)
            m_HtsBasicInfoData = value
        End Set
    End Property

    ''' <summary>初期処理</summary>
    ''' <param name="jimushoId">事務所ID</param>
    ''' <param name="naibuId">内部ID</param>
    Public Sub initialize(jimushoId As String, naibuId As Integer)

    End Sub

    Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
        ' The keys are the dataset type names, not always the property names; returning each
        ' property as DataSet compiles under Option Strict only because the held type widens to
        ' DataSet.
        Select Case TypeDataSetId
            Case "HtsB010CommonData"
                Return Me.HtsB010CommonData
            Case "HtsJigyoshoInfoData"
                Return Me.HtsJigyoshoInfoData
            Case "CmmKomonsakiInfoData"
                Return Me.CmmKomonsakiInfoData
            Case "HtsBasicInfoData"
                Return Me.HtsBasicInfoData
            ' The key is the type name, so "HtsC06Data" reaches the HtsC06xData property; asking
            ' for "HtsC06xData" falls through to Nothing.
            Case "HtsC06Data"
                Return Me.HtsC06xData
            Case "HtsC06Sono2Data"
                Return Me.HtsC06Sono2Data
            Case Else
                ' Callers must check for Nothing, because an unlisted or misspelled key gives no
                ' dataset and raises no error.
                Return Nothing
        End Select
    End Function 'FindDataset

    ''' <summary>破棄処理</summary>
    Public Sub Dispose()

        ' Each call acts on the field's current instance, so a field that a setter has set to
        ' Nothing throws NullReferenceException here and stops the datasets after it from being
        ' disposed.
        M_HtsB010CommonData.Dispose()
        m_HtsJigyoshoInfoData.Dispose()
        m_CmmKomonsakiInfoData.Dispose()
        m_HtsBasicInfoData.Dispose()
        m_HtsC06xData.Dispose()
        ' This goes through the property rather than the field, but both reach the same stored
        ' instance.
        HtsC06Sono2Data.Dispose()

    End Sub


End Class
End Namespace
