' Holds a fixed set of typed DataSet objects as one result object derived from
' Framework.Data.ResultData, each created empty when the object is constructed, so no slot starts
' as Nothing. Callers reach each set either through its typed property or by name through
' FindDataset, whose keys are the property names rather than the field names. Dispose releases
' every held set in turn. A replacement assigned through a setter is what Dispose later reaches;
' the instance it replaced is left to whoever swapped it out.
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025
    <ClassVersion("1.5.0")>
    Public Class HtsJigyoshoInfoEntryResultData
        Inherits Framework.Data.ResultData
#Region "Field"
        ''' <summary>
        ''' Every field is initialised with New, so a freshly built result can be filled or read
        ''' without null checks; these instances are owned here and released by Dispose.
        ''' </summary>
        Private m_HtsBasicInfoData As New HtsBasicInfoData
        Private m_HtsJigyoshoInfoData As New HtsJigyoshoInfoData
        Private m_CmmKomonsakiInfoData As New CmmKomonsakiInfoData
        Private m_CmmTodofukenCode As New CmmTodofukenCodeData
        Private m_CmmKomonsakiJigyoshoInfoData As New CmmKomonsakiJigyoshoInfoData
        Private m_CmmShikuchosonCode As New CmmShikuchosonCodeData
        Private m_HtsC06Data As New HtsC06Data
        Private m_HtsC20MeisaiData As New HtsC20MeisaiData
        Private m_HtsC20JigyoshoMeisaiData As New HtsC20JigyoshoMeisaiData
        Private m_HtsYoteiDofukenData As New HtsYoteiDofukenData
        Private m_HtsC20x03Data As New HtsC20x03Data
        Private m_HtsC20x03MeisaiData As New HtsC20x03MeisaiData
        Private m_HtsC10xHiSeizoData As New HtsC10xHiSeizoData


        ''' <summary>
        ''' Fields outside the first group follow the same pattern: each one needs a property, a
        ''' FindDataset case and a Dispose call to stay reachable by name and to be released.
        ''' </summary>
        Private m_HtsC10xSeizoData As New HtsC10xSeizoData
        Private m_HtsC22x02MeisaiData As New HtsC22x02MeisaiData
        Private m_HtsJigyoListMeisaiData As New HtsJigyoListMeisaiData
        Private m_HtsShityoListMeisaiData As New HtsShityoListMeisaiData


#End Region
#Region "Property"
        ''' <summary>
        ''' Setters swap the instance without disposing the one they replace, so the caller that
        ''' assigns a new set must take care of the old one; Dispose only reaches whatever instance
        ''' is current when it runs.
        ''' </summary>
        Public Property HtsBasicInfoData As HtsBasicInfoData
            Get
                Return Me.m_HtsBasicInfoData
            End Get
            Set(ByVal value As HtsBasicInfoData)
                Me.m_HtsBasicInfoData = value
            End Set
        End Property
        Public Property HtsJigyoshoInfoData As HtsJigyoshoInfoData
            Get
                Return Me.m_HtsJigyoshoInfoData
            End Get
            Set(ByVal value As HtsJigyoshoInfoData)
                Me.m_HtsJigyoshoInfoData = value
            End Set
        End Property
        Public Property CmmKomonsakiInfoData As CmmKomonsakiInfoData
            Get
                Return Me.m_CmmKomonsakiInfoData
            End Get
            Set(ByVal value As CmmKomonsakiInfoData)
                Me.m_CmmKomonsakiInfoData = value
            End Set
        End Property
        ''' <summary>
        ''' Both the property name and the FindDataset key are CmmTodofukenCodeData, although the
        ''' backing field is m_CmmTodofukenCode without the Data suffix.
        ''' </summary>
        Public Property CmmTodofukenCodeData As CmmTodofukenCodeData
            Get
                Return Me.m_CmmTodofukenCode
            End Get
            Set(ByVal value As CmmTodofukenCodeData)
                Me.m_CmmTodofukenCode = value
            End Set
        End Property
        Public Property CmmShikuchosonCodeData As CmmShikuchosonCodeData
            Get
                Return Me.m_CmmShikuchosonCode
            End Get
            Set(ByVal value As CmmShikuchosonCodeData)
                Me.m_CmmShikuchosonCode = value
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
        Public Property HtsC06Data As HtsC06Data
            Get
                Return Me.m_HtsC06Data
            End Get
            Set(ByVal value As HtsC06Data)
                Me.m_HtsC06Data = value
            End Set
        End Property
        Public Property HtsC20MeisaiData As HtsC20MeisaiData
            Get
                Return Me.m_HtsC20MeisaiData
            End Get
            Set(ByVal value As HtsC20MeisaiData)
                Me.m_HtsC20MeisaiData = value
            End Set
        End Property
        Public Property HtsC20JigyoshoMeisaiData As HtsC20JigyoshoMeisaiData
            Get
                Return Me.m_HtsC20JigyoshoMeisaiData
            End Get
            Set(ByVal value As HtsC20JigyoshoMeisaiData)
                Me.m_HtsC20JigyoshoMeisaiData = value
            End Set
        End Property
        Public Property HtsYoteiDofukenData As HtsYoteiDofukenData
            Get
                Return Me.m_HtsYoteiDofukenData
            End Get
            Set(ByVal value As HtsYoteiDofukenData)
                Me.m_HtsYoteiDofukenData = value
            End Set
        End Property
        Public Property HtsC20x03MeisaiData As HtsC20x03MeisaiData
            Get
                Return Me.m_HtsC20x03MeisaiData
            End Get
            Set(ByVal value As HtsC20x03MeisaiData)
                Me.m_HtsC20x03MeisaiData = value
            End Set
        End Property
        Public Property HtsC20x03Data As HtsC20x03Data
            Get
                Return Me.m_HtsC20x03Data
            End Get
            Set(ByVal value As HtsC20x03Data)
                Me.m_HtsC20x03Data = value
            End Set
        End Property
        Public Property HtsC10xHiSeizoData As HtsC10xHiSeizoData
            Get
                Return Me.m_HtsC10xHiSeizoData
            End Get
            Set(ByVal value As HtsC10xHiSeizoData)
                Me.m_HtsC10xHiSeizoData = value
            End Set
        End Property
        Public Property HtsC22x02MeisaiData As HtsC22x02MeisaiData
            Get
                Return Me.m_HtsC22x02MeisaiData
            End Get
            Set(ByVal value As HtsC22x02MeisaiData)
                Me.m_HtsC22x02MeisaiData = value
            End Set
        End Property
        Public Property HtsJigyoListMeisaiData As HtsJigyoListMeisaiData
            Get
                Return Me.m_HtsJigyoListMeisaiData
            End Get
            Set(ByVal value As HtsJigyoListMeisaiData)
                Me.m_HtsJigyoListMeisaiData = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' These two properties sit outside the Property region but behave like the others, and
        ''' both fields are also covered by FindDataset and Dispose.
        ''' </summary>
        Public Property HtsC10xSeizoData As HtsC10xSeizoData
            Get
                Return Me.m_HtsC10xSeizoData
            End Get
            Set(value As HtsC10xSeizoData)
                Me.m_HtsC10xSeizoData = value
            End Set
        End Property

        Public Property HtsShityoListMeisaiData As HtsShityoListMeisaiData
            Get
                Return Me.m_HtsShityoListMeisaiData
            End Get
            Set(value As HtsShityoListMeisaiData)
                Me.m_HtsShityoListMeisaiData = value
            End Set
        End Property

        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)
        End Sub
        ''' <summary>TypeDataSetIdを指定してデータセットを取得する</summary>
        ''' <param name="TypeDataSetId">TypeDataSetId</param>
        ''' <returns>DataSet</returns>
        Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
            ' Looks up a set by its property name; for example, passing "HtsC06Data" returns
            ' m_HtsC06Data typed as DataSet. The returned object is the live instance, so rows
            ' added through it also show up through the typed property.
            Select Case TypeDataSetId
                Case "HtsBasicInfoData"
                    Return Me.m_HtsBasicInfoData
                Case "HtsJigyoshoInfoData"
                    Return Me.m_HtsJigyoshoInfoData
                Case "CmmKomonsakiInfoData"
                    Return Me.m_CmmKomonsakiInfoData
                Case "CmmTodofukenCodeData"
                    ' The key matches the property name, not the field name, so a lookup with
                    ' "CmmTodofukenCode" falls through to Nothing.
                    Return Me.m_CmmTodofukenCode
                Case "CmmShikuchosonCodeData"
                    Return Me.m_CmmShikuchosonCode
                Case "CmmKomonsakiJigyoshoInfoData"
                    Return Me.m_CmmKomonsakiJigyoshoInfoData
                Case "HtsC06Data"
                    Return Me.m_HtsC06Data
                Case "HtsC20MeisaiData"
                    Return Me.m_HtsC20MeisaiData
                Case "HtsC20JigyoshoMeisaiData"
                    Return Me.m_HtsC20JigyoshoMeisaiData
                Case "HtsYoteiDofukenData"
                    Return Me.m_HtsYoteiDofukenData
                Case "HtsC20x03Data"
                    Return Me.m_HtsC20x03Data
                Case "HtsC20x03MeisaiData"
                    Return Me.m_HtsC20x03MeisaiData
                Case "HtsC10xHiSeizoData"
                    Return Me.m_HtsC10xHiSeizoData
                Case "HtsC10xSeizoData"
                    Return Me.m_HtsC10xSeizoData
                Case "HtsC22x02MeisaiData"
                    Return Me.m_HtsC22x02MeisaiData
                Case "HtsJigyoListMeisaiData"
                    Return Me.m_HtsJigyoListMeisaiData
                Case "HtsShityoListMeisaiData"
                    Return Me.m_HtsShityoListMeisaiData
            End Select
            ' Any name that matches none of the cases falls through to here, so callers must check
            ' the result for Nothing before using it.
            Return Nothing
        End Function
        ''' <summary>
        ''' Releases all seventeen held sets in field order. There is no null check, so if any
        ''' property was set to Nothing, this throws a NullReferenceException at that field and the
        ''' sets after it are not released.
        ''' </summary>
        Public Sub Dispose()
            Me.m_HtsBasicInfoData.Dispose()
            Me.m_HtsJigyoshoInfoData.Dispose()
            Me.m_CmmKomonsakiInfoData.Dispose()
            Me.m_CmmTodofukenCode.Dispose()
            Me.m_CmmShikuchosonCode.Dispose()
            Me.m_CmmKomonsakiJigyoshoInfoData.Dispose()

            Me.m_HtsC06Data.Dispose()
            Me.m_HtsC20MeisaiData.Dispose()
            Me.m_HtsC20JigyoshoMeisaiData.Dispose()
            Me.m_HtsYoteiDofukenData.Dispose()
            Me.m_HtsC20x03Data.Dispose()
            Me.m_HtsC20x03MeisaiData.Dispose()
            Me.m_HtsC10xHiSeizoData.Dispose()
            Me.m_HtsC10xSeizoData.Dispose()
            Me.m_HtsC22x02MeisaiData.Dispose()
            Me.m_HtsJigyoListMeisaiData.Dispose()
            Me.m_HtsShityoListMeisaiData.Dispose()
        End Sub

    End Class
End Namespace
