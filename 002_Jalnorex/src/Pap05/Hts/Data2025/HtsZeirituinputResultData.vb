' Carries the six datasets of a tax-rate result: two code lists and four rate tables, all created
' in the constructor. It inherits from HtsResultData and declares initialize, FindDataset and
' Dispose with Overloads, so it works alongside the base members of the same names. A caller reads
' or replaces each dataset through its property, or asks for it by type name through FindDataset,
' which returns the held object itself. Dispose frees all six and should be called last.
Namespace Pap05.Hts.Data2025
Public Class HtsZeirituinputResultData
    Inherits HtsResultData

#Region "フィールド"
    ''' <summary>共通の都道府県コード</summary>
    Private mCmmTodofukenCodeData As CmmTodofukenCodeData
    ''' <summary>共通の市区町村コード</summary>
    Private mCmmShikuchosonCodeData As CmmShikuchosonCodeData
    ''' <summary>税率（事業所）</summary>
    Private mHtsZeiritsuJigyoData As HtsZeiritsuJigyoData
    ''' <summary>税率（決算）</summary>
    Private mHtsZeiritsuJigyoGHData As HtsZeiritsuJigyoGHData
    ''' <summary>税率（市町村）</summary>
    Private mHtsZeiritsuShiChosonData As HtsZeiritsuShiChosonData
    ''' <summary>税率（都道府県）</summary>
    Private mHtsZeiritsuTodofukenData As HtsZeiritsuTodofukenData

#End Region

    ''' <summary>
    ''' Creating every dataset here means each property and FindDataset return a usable empty
    ''' dataset before any data is loaded. It also means Dispose finds no Nothing field unless a
    ''' setter later stores one.
    ''' </summary>
    Sub New()
        mCmmTodofukenCodeData = New CmmTodofukenCodeData
        mCmmShikuchosonCodeData = New CmmShikuchosonCodeData
        mHtsZeiritsuJigyoData = New HtsZeiritsuJigyoData
        mHtsZeiritsuJigyoGHData = New HtsZeiritsuJigyoGHData
        mHtsZeiritsuShiChosonData = New HtsZeiritsuShiChosonData
        mHtsZeiritsuTodofukenData = New HtsZeiritsuTodofukenData
    End Sub

#Region "プロパティ"
    ''' <summary>共通の都道府県コード</summary>
    Public Property CmmTodofukenCodeData() As CmmTodofukenCodeData
        Get
            CmmTodofukenCodeData = mCmmTodofukenCodeData
        End Get
        Set(ByVal value As CmmTodofukenCodeData)
            mCmmTodofukenCodeData = value
        End Set
    End Property
    ''' <summary>共通の市区町村コード</summary>
    Public Property CmmShikuchosonCodeData() As CmmShikuchosonCodeData
        Get
            CmmShikuchosonCodeData = mCmmShikuchosonCodeData
        End Get
        Set(ByVal value As CmmShikuchosonCodeData)
            mCmmShikuchosonCodeData = value
        End Set
    End Property
    ''' <summary>税率（事業所）</summary>
    Public Property HtsZeiritsuJigyoData() As HtsZeiritsuJigyoData
        Get
            HtsZeiritsuJigyoData = mHtsZeiritsuJigyoData
        End Get
        Set(ByVal value As HtsZeiritsuJigyoData)
            mHtsZeiritsuJigyoData = value
        End Set
    End Property

    ''' <summary>税率（決算）</summary>
    Public Property HtsZeiritsuJigyoGHData() As HtsZeiritsuJigyoGHData
        Get
            HtsZeiritsuJigyoGHData = mHtsZeiritsuJigyoGHData
        End Get

        Set(ByVal value As HtsZeiritsuJigyoGHData)
            mHtsZeiritsuJigyoGHData = value
        End Set
    End Property
    ''' <summary>税率（市町村）</summary>
    Public Property HtsZeiritsuShiChosonData() As HtsZeiritsuShiChosonData
        Get
            HtsZeiritsuShiChosonData = mHtsZeiritsuShiChosonData
        End Get
        Set(ByVal value As HtsZeiritsuShiChosonData)
            mHtsZeiritsuShiChosonData = value
        End Set
    End Property
    ''' <summary>税率（都道府県）</summary>
    Public Property HtsZeiritsuTodofukenData() As HtsZeiritsuTodofukenData
        Get
            HtsZeiritsuTodofukenData = mHtsZeiritsuTodofukenData
        End Get
        Set(ByVal value As HtsZeiritsuTodofukenData)
            mHtsZeiritsuTodofukenData = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="jimushoId"></param>
    ''' <param name="naibuId"></param>
    ''' <remarks></remarks>
    Overloads Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)

    End Sub

    ''' <summary>
    ''' 指定された型名のデータセットを返す
    ''' </summary>
    ''' <param name="TypeDataSetId"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Overloads Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
        ' The keys are the dataset type names. For example, "HtsZeiritsuJigyoGHData" selects
        ' mHtsZeiritsuJigyoGHData, while "HtsZeiritsuJigyoGH" matches nothing and falls through to
        ' Case Else.
        Const COMMON_TODOHUKEN_CODE_DATA As String = "CmmTodofukenCodeData"
        Const COMMON_SHIKUCHOSON_CODE_DATA As String = "CmmShikuchosonCodeData"
        Const ZEIRITSU_JIGYO_DATA As String = "HtsZeiritsuJigyoData"
        Const ZEIRITSU_JIGYO_GH_DATA As String = "HtsZeiritsuJigyoGHData"
        Const ZEIRITSU_SHI_CHOSON_DATA As String = "HtsZeiritsuShiChosonData"
        Const ZEIRITSU_TODOFUKEN_DATA As String = "HtsZeiritsuTodofukenData"

        Select Case TypeDataSetId
            Case COMMON_TODOHUKEN_CODE_DATA
                Return mCmmTodofukenCodeData
            Case COMMON_SHIKUCHOSON_CODE_DATA
                Return mCmmShikuchosonCodeData
            Case ZEIRITSU_JIGYO_DATA
                Return mHtsZeiritsuJigyoData
            Case ZEIRITSU_JIGYO_GH_DATA
                Return mHtsZeiritsuJigyoGHData
            Case ZEIRITSU_SHI_CHOSON_DATA
                Return mHtsZeiritsuShiChosonData
            Case ZEIRITSU_TODOFUKEN_DATA
                Return mHtsZeiritsuTodofukenData
            ' An unknown id returns Nothing rather than throwing, so a caller that asks for a
            ' dataset this result does not carry must check for Nothing.
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Releases the six datasets in declaration order without Nothing checks. A field replaced with
    ''' Nothing through its setter makes this throw NullReferenceException, and the datasets listed
    ''' after it are left undisposed. Objects replaced earlier through a setter are not reached
    ''' here.
    ''' </summary>
    Overloads Sub Dispose()
        mCmmTodofukenCodeData.Dispose()
        mCmmShikuchosonCodeData.Dispose()
        mHtsZeiritsuJigyoData.Dispose()
        mHtsZeiritsuJigyoGHData.Dispose()
        mHtsZeiritsuShiChosonData.Dispose()
        mHtsZeiritsuTodofukenData.Dispose()
    End Sub


End Class
End Namespace
