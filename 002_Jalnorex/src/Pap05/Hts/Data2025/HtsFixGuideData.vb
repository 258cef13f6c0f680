' Keeps a DataSet and looks up a guide's text by ID in its first table, returning an empty string
' when there is no data, no table or no matching row.
Namespace Pap05.Hts.Data2025
    ''' <summary>
    ''' Hts Fix Guide Data Class
    ''' </summary>
    <Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
    Public Class HtsFixGuideData


        ''' <summary>
        ''' Stays Nothing until FixGuide is assigned, which is why GetGuideinfo checks for Nothing
        ''' first.
        ''' </summary>
        Private m_FixGuideData As DataSet

        Public Sub New()

        End Sub

        Public Property FixGuide() As DataSet
            Get
                Return Me.m_FixGuideData
            End Get

            Set(ByVal value As DataSet)
                Me.m_FixGuideData = value
            End Set

        End Property


        Public Function GetGuideinfo(ByVal GuideID As String) As String
            Dim strResult As String

            If IsNothing(m_FixGuideData) Then
                Return ""
            End If

            If m_FixGuideData.Tables.Count = 0 Then
                Return ""
            End If

            ' Only the first table is searched, and quotes are doubled so an ID such as A'B
            ' becomes the filter GuideID='A''B'.
            Dim drs As DataRow() = FixGuide.Tables(0).Select("GuideID='" & Replace(GuideID, "'", "''") & "'")
            If drs.Length = 0 Then
                strResult = ""
            Else
                ' If several rows match, only the first one's GuideInfo is used.
                strResult = Framework.Library.NullReplace.NStr(drs(0)("GuideInfo"))
            End If

            Return strResult

        End Function


    End Class

End Namespace
