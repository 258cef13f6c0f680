' Bundles the thirteen data sets produced for one output request into a single result object
' derived from ResultData. Each data set is created by its field initializer when the object is
' built, so every property returns a usable instance until a caller replaces it. Callers reach a
' data set either through its typed property or by passing its type name to FindDataset, which
' returns it as a DataSet. Dispose then releases all thirteen in turn, so whatever instances the
' properties hold at that moment are disposed together with this object.
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025
<ClassVersionAttribute("1.6.0")> _
    Public Class HtsNoufuListOutputResultData
  Inherits Framework.Data.ResultData

#Region "処理結果データ保持プロパティ"

  'HtsNoufuListMeisaiDataプロパティ
  Private M_HtsNoufuListMeisaiData As HtsNoufuListMeisaiData = New HtsNoufuListMeisaiData 'HtsNoufuListMeisaiDataクラス
  ''' <summary>
  ''' The setter only swaps the reference: the instance it replaces is not disposed here, and the
  ''' one assigned will later be disposed by Dispose. Assigning Nothing leaves Dispose to raise a
  ''' NullReferenceException on this field.
  ''' </summary>
  Public Property HtsNoufuListMeisaiData() As HtsNoufuListMeisaiData
    Get
      Return M_HtsNoufuListMeisaiData
    End Get
    Set(ByVal Value As HtsNoufuListMeisaiData)
      M_HtsNoufuListMeisaiData = Value
    End Set
  End Property

  'HtsNoufuListDataプロパティ
  Private M_HtsNoufuListData As HtsNoufuListData = New HtsNoufuListData 'HtsNoufuListDataクラス
  Public Property HtsNoufuListData() As HtsNoufuListData
    Get
      Return M_HtsNoufuListData
    End Get
    Set(ByVal Value As HtsNoufuListData)
      M_HtsNoufuListData = Value
    End Set
  End Property

  'HtsJigyolistData プロパティ
  Private M_HtsJigyoListData As HtsJigyoListData = New HtsJigyoListData
  Public Property HtsJigyoListData() As HtsJigyoListData
    Get
      Return M_HtsJigyoListData
    End Get
    Set(ByVal Value As HtsJigyoListData)
      M_HtsJigyoListData = Value
    End Set
  End Property

  'HtsJigyolistMeisaiData プロパティ
  Private M_HtsJigyoListMeisaiData As HtsJigyoListMeisaiData = New HtsJigyoListMeisaiData
  Public Property HtsJigyoListMeisaiData() As HtsJigyoListMeisaiData
    Get
      Return M_HtsJigyoListMeisaiData
    End Get
    Set(ByVal Value As HtsJigyoListMeisaiData)
      M_HtsJigyoListMeisaiData = Value
    End Set
  End Property
  'HtsShityolistMeisaiData プロパティ
  Private M_HtsShityoListMeisaiData As HtsShityoListMeisaiData = New HtsShityoListMeisaiData
  Public Property HtsShityoListMeisaiData() As HtsShityoListMeisaiData
    Get
      Return M_HtsShityoListMeisaiData
    End Get
    Set(ByVal Value As HtsShityoListMeisaiData)
      M_HtsShityoListMeisaiData = Value
    End Set
  End Property

  'HtsShityolistData プロパティ
  Private M_HtsShityoListData As HtsShityoListData = New HtsShityoListData
  Public Property HtsShityoListData() As HtsShityoListData
    Get
      Return M_HtsShityoListData
    End Get
    Set(ByVal Value As HtsShityoListData)
      M_HtsShityoListData = Value
    End Set
  End Property

  'CmmKomonsaki プロパティ
  Private M_CmmkomonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoData
  ''' <summary>
  ''' The property spells the name with a lower-case k, but FindDataset reaches this field with the
  ''' key "CmmKomonsakiInfoData", matching the type name.
  ''' </summary>
  Public Property CmmkomonsakiInfoData() As CmmKomonsakiInfoData
    Get
      Return M_CmmkomonsakiInfoData
    End Get
    Set(ByVal Value As CmmKomonsakiInfoData)
      M_CmmkomonsakiInfoData = Value
    End Set
  End Property

  'HtsBasicInfoData プロパティ
  Private M_HtsBasicInfoData As HtsBasicInfoData = New HtsBasicInfoData
  Public Property HtsBasicInfoData() As HtsBasicInfoData
    Get
      Return M_HtsBasicInfoData
    End Get
    Set(ByVal Value As HtsBasicInfoData)
      M_HtsBasicInfoData = Value
    End Set
  End Property

  'HtsB01Commonプロパティ
  Private M_HtsB010CommonData As HtsB010CommonData = New HtsB010CommonData
  Public Property HtsB010CommonData() As HtsB010CommonData
    Get
      Return M_HtsB010CommonData
    End Get
    Set(ByVal Value As HtsB010CommonData)
      M_HtsB010CommonData = Value
    End Set
  End Property

  'HtsC06プロパティ
  Private M_HtsC06xData As HtsC06Data = New HtsC06Data
  ''' <summary>
  ''' The property name has an extra x, but FindDataset reaches this field with the key
  ''' "HtsC06Data", the type name.
  ''' </summary>
  Public Property HtsC06xData() As HtsC06Data
    Get
      Return M_HtsC06xData
    End Get
    Set(ByVal Value As HtsC06Data)
      M_HtsC06xData = Value
    End Set
  End Property

  'HtsC06Sonoプロパティ
  Private _HtsC06Sono2Data As HtsC06Sono2Data = New HtsC06Sono2Data
  Public Property HtsC06Sono2Data() As HtsC06Sono2Data
    Get
      Return Me._HtsC06Sono2Data
    End Get
    Set(ByVal value As HtsC06Sono2Data)
      Me._HtsC06Sono2Data = value
    End Set
  End Property

  'HtsB04プロパティ
  Private M_HtsB04xData As HtsB04Data = New HtsB04Data
  ''' <summary>
  ''' Same pattern as HtsC06xData: FindDataset looks this field up as "HtsB04Data", not by the
  ''' property name.
  ''' </summary>
  Public Property HtsB04xData() As HtsB04Data
    Get
      Return M_HtsB04xData
    End Get
    Set(ByVal Value As HtsB04Data)
      M_HtsB04xData = Value
    End Set
  End Property
  'HtsB05x01プロパティ
  Private M_HtsB05x01xData As HtsB05x01Data = New HtsB05x01Data
  ''' <summary>
  ''' The property drops the trailing x of its backing field; FindDataset uses "HtsB05x01Data".
  ''' </summary>
  Public Property HtsB05x01Data() As HtsB05x01Data
    Get
      Return M_HtsB05x01xData
    End Get
    Set(ByVal Value As HtsB05x01Data)
      M_HtsB05x01xData = Value
    End Set
  End Property


#End Region

#Region "初期化メソッド"
  ''' <summary>
  ''' The data sets already exist from their field initializers, so the other members can be used
  ''' without calling this first.
  ''' </summary>
  Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)

  End Sub

  ''' <summary>
  ''' Maps a type name to the matching field, one case per data set. For example "HtsB04Data"
  ''' returns the instance behind HtsB04xData. Keys are type names, not property names, so
  ''' "HtsC06xData" falls through to Case Else. Any unlisted id returns Nothing, so callers must
  ''' check the result before using it.
  ''' </summary>
  Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
    Select Case TypeDataSetId
      Case "HtsNoufuListMeisaiData"
        Return M_HtsNoufuListMeisaiData
      Case "HtsNoufuListData"
        Return M_HtsNoufuListData
      Case "HtsJigyoListData"
        Return M_HtsJigyoListData
      Case "HtsJigyoListMeisaiData"
        Return M_HtsJigyoListMeisaiData
      Case "HtsShityoListMeisaiData"
        Return M_HtsShityoListMeisaiData
      Case "HtsShityoListData"
        Return M_HtsShityoListData
      Case "HtsBasicInfoData"
        Return M_HtsBasicInfoData
      Case "CmmKomonsakiInfoData"
        Return M_CmmkomonsakiInfoData
      Case "HtsB010CommonData"
        Return M_HtsB010CommonData
      Case "HtsC06Data"
        Return M_HtsC06xData
      Case "HtsC06Sono2Data"
        ' Reads through the property, whose getter returns the same field, so the result matches
        ' what the other cases return directly.
        Return Me.HtsC06Sono2Data
      Case "HtsB04Data"
        Return M_HtsB04xData
      Case "HtsB05x01Data"
        Return M_HtsB05x01xData
      Case Else
        Return Nothing
    End Select


  End Function
#End Region

#Region "IDisposable Support"
  ''' <summary>
  ''' Disposes the data sets one by one in declaration order. Every property must still hold an
  ''' instance here; a single Nothing stops the sequence, and the data sets after it are left
  ''' undisposed.
  ''' </summary>
  Public Sub Dispose()
    M_HtsNoufuListMeisaiData.Dispose()
    M_HtsNoufuListData.Dispose()
    M_HtsJigyoListData.Dispose()
    M_HtsJigyoListMeisaiData.Dispose()
    M_HtsShityoListMeisaiData.Dispose()
    M_HtsShityoListData.Dispose()
    M_HtsBasicInfoData.Dispose()
    M_CmmkomonsakiInfoData.Dispose()
    M_HtsB010CommonData.Dispose()
    M_HtsC06xData.Dispose()
    Me.HtsC06Sono2Data.Dispose()
    M_HtsB04xData.Dispose()
    M_HtsB05x01xData.Dispose()


  End Sub
#End Region
End Class
End Namespace
