' Holds the datasets for a regional (chiho) print set: regional basic info, office (jigyosho) info
' and basic info. Callers fetch each one by its type-name key through FindDataset, and Dispose
' releases all three together.
Imports Jalnorex.Pap05.Framework.Library.Attribute


Namespace Pap05.Hts.Data2025

''' <summary>
''' HtsChihoPrintSetData
''' </summary>
<ClassVersionAttribute("11.4.1")> _
Public Class HtsChihoPrintSetData
	Inherits HtsResultData
	implements System.idisposable

#Region " 変数定義 "
    private mHtsChihoBasicInfoData As New HtsChihoBasicInfoData
	
#End Region

#Region " プロパティー "
    Public Property HtsChihoBasicInfoData As HtsChihoBasicInfoData
        Get
            Return mHtsChihoBasicInfoData
        End Get
        Set
            mHtsChihoBasicInfoData = Value
        End Set
    End Property
   
    Public Property HtsJigyoshoInfoData As HtsJigyoshoInfoData = New HtsJigyoshoInfoData()

    ''' <summary>
    ''' Starts as Nothing, so FindDataset returns Nothing for this key until a caller assigns it,
    ''' and Dispose checks it first.
    ''' </summary>
    Public Property HtsBasicInfoData As HtsBasicInfoData = Nothing

#End Region

#Region " メソッド "
    ''' <summary>
    ''' Matches the key against the three property type names; any other key, including an empty
    ''' one, falls through and returns Nothing.
    ''' </summary>
    Public Function FindDataset(ByVal TypeDataSetId As String) As system.data.dataset
		Select Case TypeDataSetId
			Case "HtsChihoBasicInfoData"    ' HTS地方データ
				Return mHtsChihoBasicInfoData
            Case "HtsJigyoshoInfoData" ' HTS事業所データ'
                Return Me.HtsJigyoshoInfoData
            Case "HtsBasicInfoData"
                Return Me.HtsBasicInfoData
        End Select

		Return Nothing
	End Function

#End Region

#Region "IDisposable 実装"
    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' The first two datasets are created with the object, so they are disposed without a
        ' Nothing check.
        mHtsChihoBasicInfoData.Dispose()
        Me.HtsJigyoshoInfoData.Dispose()
        If Me.HtsBasicInfoData IsNot Nothing Then
            Me.HtsBasicInfoData.Dispose()
        End If
    End Sub
#End Region
End Class

End Namespace
