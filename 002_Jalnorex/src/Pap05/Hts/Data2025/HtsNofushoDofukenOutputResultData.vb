' Holds four datasets for a payment slip result, each created empty at construction and exposed
' through read-write properties that callers fill or replace. FindDataset maps a dataset ID to the
' held instance as a DataSet and yields Nothing for any other ID, including "HtsC06Data" and
' "HtsC06Sono2Data", which this class does not hold. Dispose releases the four instances held at
' that moment, so it belongs after all lookups.
Option Strict On
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025
''' <summary>
''' 納付書（センター納付）
''' </summary>
<ClassVersionAttribute("1.6.0")>
Public Class HtsNofushoDofukenOutputResultData
    Inherits Framework.Data.ResultData
    ''' <summary>
    ''' Because each field starts as a new instance, the getters return Nothing only if a setter has
    ''' assigned it.
    ''' </summary>
    Private M_HtsB010CommonData As New HtsB010CommonData
    Private M_HtsBasicInfoData As New HtsBasicInfoData
    Private M_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
    Private M_CmmKomonsakiInfoData As New CmmKomonsakiInfoData

    ''' <summary>
    ''' 処理名ごとにデータセットを保持するプロパティ
    ''' </summary>
    Public Property HtsJigyoshoInfoData() As HtsJigyoshoInfoData
        Get
            Return M_HtsJigyoshoInfoData
        End Get
        Set(value As HtsJigyoshoInfoData)
            ' Assigning a new dataset drops the reference to the old one without disposing it, and
            ' Dispose then covers only the new one.
            M_HtsJigyoshoInfoData = value
        End Set
    End Property


    ''' <summary>
    ''' 処理名ごとにデータセットを保持するプロパティ
    ''' </summary>
    Public Property HtsBasicInfoData() As HtsBasicInfoData
        Get
            Return M_HtsBasicInfoData
        End Get
        Set(value As HtsBasicInfoData)
            M_HtsBasicInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 処理名ごとにデータセットを保持するプロパティ
    ''' </summary>
    Public Property HtsB010CommonData() As HtsB010CommonData
        Get
            Return M_HtsB010CommonData
        End Get
        Set(value As HtsB010CommonData)
            M_HtsB010CommonData = value
        End Set
    End Property
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return M_CmmKomonsakiInfoData
        End Get
        Set(value As CmmKomonsakiInfoData)
            M_CmmKomonsakiInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="jimushoId">事務所ID</param>
    ''' <param name="naibuId">内部ID</param>
    Public Sub initialize(jimushoId As String, naibuId As Integer)

    End Sub

    ''' <summary>
    ''' データセット返送用メソッド
    ''' </summary>
    ''' <param name="TypeDataSetId">帳票設定XMLに記載されている保持DataSetのID（クラス名）</param>
    ''' <returns>データセット</returns>
    Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
        ' Each branch returns a property typed as its dataset class, which Option Strict accepts
        ' only because that class widens to DataSet.
        Select Case TypeDataSetId
            Case "HtsB010CommonData"
                Return Me.HtsB010CommonData
            Case "HtsBasicInfoData"
                Return Me.HtsBasicInfoData
            Case "HtsJigyoshoInfoData"
                Return Me.HtsJigyoshoInfoData
            Case "CmmKomonsakiInfoData"
                Return Me.CmmKomonsakiInfoData
            ' An unknown ID returns Nothing rather than throwing, so callers must test the result
            ' before they use it.
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' 破棄処理
    ''' </summary>
    Public Sub Dispose()
        ' The calls run in sequence on the current field values, so a field set to Nothing throws
        ' here and leaves the later datasets undisposed.
        M_HtsB010CommonData.Dispose()
        M_HtsJigyoshoInfoData.Dispose()
        M_HtsBasicInfoData.Dispose()
        M_CmmKomonsakiInfoData.Dispose()
    End Sub

End Class
End Namespace
