' Groups five typed DataSet objects and one Boolean flag in a result object derived from
' Framework.Data.ResultData, with each set created empty at construction. Sets are read through
' typed properties or by name through FindDataset, and Dispose releases all five.
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025
    <ClassVersion("1.0.0")>
    Public Class HtsJigyoshoInfoInyoResultData
        Inherits Framework.Data.ResultData
#Region "Field"
        Private m_CmmKomonsakiJigyoshoInfoData As New CmmKomonsakiJigyoshoInfoData
        ''' <summary>
        ''' Backing fields mix the m_ and M_ prefixes; VB identifiers are case-insensitive, so a new
        ''' field spelled the same apart from case would clash with these.
        ''' </summary>
        Private M_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
        Private M_HtsC06x05x03MeisaiData As New HtsC06x05x03MeisaiData

#End Region
#Region "Property"

        Public Property HtsC06x05x03MeisaiData As HtsC06x05x03MeisaiData
            Get
                Return Me.M_HtsC06x05x03MeisaiData
            End Get
            Set(value As HtsC06x05x03MeisaiData)
                Me.M_HtsC06x05x03MeisaiData = value
            End Set
        End Property
        Public Property CmmKomonsakiJigyoshoInfoData As CmmKomonsakiJigyoshoInfoData
            Get
                Return Me.m_CmmKomonsakiJigyoshoInfoData
            End Get
            Set(ByVal value As CmmKomonsakiJigyoshoInfoData)
                Me.m_CmmKomonsakiJigyoshoInfoData = value
            End Set
        End Property
        Public Property HtsJigyoshoInfoData As HtsJigyoshoInfoData
            Get
                Return Me.M_HtsJigyoshoInfoData
            End Get
            Set(ByVal value As HtsJigyoshoInfoData)
                Me.M_HtsJigyoshoInfoData = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' This auto-property has an initialiser, so it also starts as an empty instance; unlike
        ''' the fields above, it is null-checked in Dispose.
        ''' </summary>
        Public Property CmmShikuchosonCodeData As New CmmShikuchosonCodeData

        ''' <summary>
        ''' Plain flag that stays False until a caller sets it; it holds no DataSet, so FindDataset
        ''' and Dispose ignore it.
        ''' </summary>
        Public Property HasGyoseikuJigyosho As Boolean = False

        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)
        End Sub
        ''' <summary>
        ''' Maps a property name to its set, returning Nothing for any other name.
        ''' </summary>
        Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
            Select Case TypeDataSetId
                Case "CmmShikuchosonCodeData"
                    Return Me.CmmShikuchosonCodeData
                Case "CmmKomonsakiJigyoshoInfoData"
                    Return Me.m_CmmKomonsakiJigyoshoInfoData
                Case "HtsJigyoshoInfoData"
                    Return Me.M_HtsJigyoshoInfoData
                Case "HtsC06x05x03MeisaiData"
                    Return Me.M_HtsC06x05x03MeisaiData
                Case "HtsBasicInfoData"
                    Return Me.HtsBasicInfoData
            End Select
            Return Nothing
        End Function
        ''' <summary>
        ''' Only CmmShikuchosonCodeData is checked for Nothing; the other four are disposed
        ''' directly, so assigning Nothing to any of them makes this throw partway through.
        ''' </summary>
        Public Sub Dispose()
            If Me.CmmShikuchosonCodeData IsNot Nothing Then
                Me.CmmShikuchosonCodeData.Dispose()
            End If
            Me.m_CmmKomonsakiJigyoshoInfoData.Dispose()
            Me.M_HtsJigyoshoInfoData.Dispose()
            Me.M_HtsC06x05x03MeisaiData.Dispose()
            Me.HtsBasicInfoData.Dispose()
        End Sub

        ''' <summary>
        ''' Declared after Dispose, but VB resolves members regardless of order, and its initialiser
        ''' runs at construction, so FindDataset and Dispose find an instance unless a caller
        ''' replaces it with Nothing.
        ''' </summary>
        Public Property HtsBasicInfoData As New HtsBasicInfoData

    End Class
End Namespace
