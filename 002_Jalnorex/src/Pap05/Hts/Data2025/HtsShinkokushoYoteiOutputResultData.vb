' Bundles the data sets that make up one output result and lets callers reach them by property or
' by a string key. Every set starts as a fresh empty instance, so a caller can read or fill any of
' them without creating it first. FindDataset maps a key string to the matching member and returns
' it as a DataSet. Dispose releases all thirteen members in one call and should run once the
' result is no longer needed.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025

	<ClassVersion("11.4.0")>
	Public Class HtsShinkokushoYoteiOutputResultData
		Inherits ResultData
		''' <summary>
		''' Each backing field is created with the object, so its getter returns a usable empty set
		''' unless a caller later assigns Nothing.
		''' </summary>
		Private m_HtsYoteiDofukenData As HtsYoteiDofukenData = New HtsYoteiDofukenData
		Private m_HtsC20x03xData As HtsC20x03Data = New HtsC20x03Data
		Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoData
		Private m_CmmKomonsakiKeiriTantoshaData As CmmKomonsakiKeiriTantoshaData = New CmmKomonsakiKeiriTantoshaData
		Private m_HtsBasicInfoData As HtsBasicInfoData = New HtsBasicInfoData
		Private m_HtsC20x03xMeisaiData As HtsC20x03MeisaiData = New HtsC20x03MeisaiData
		Private m_HtsJigyoshoInfoData As HtsJigyoshoInfoData = New HtsJigyoshoInfoData
		Private m_HtsChihoBasicInfoData As HtsChihoBasicInfoData = New HtsChihoBasicInfoData
		Private m_HtsY06x04x03Data As HtsY06x04x03Data = New HtsY06x04x03Data
		Private m_HtsChihoOutputSetteiData As HtsChihoOutputSetteiData = New HtsChihoOutputSetteiData
		Private m_CmmJimushoInfoData As CmmJimushoInfoData = New CmmJimushoInfoData
		''' <summary>
		''' The setter only swaps the reference, so it does not dispose the set it replaces. Dispose
		''' later releases whichever instance the property holds at that time.
		''' </summary>
		Public Property HtsYoteiDofukenData As HtsYoteiDofukenData
			Get
				Return m_HtsYoteiDofukenData
			End Get
			Set(value As HtsYoteiDofukenData)
				m_HtsYoteiDofukenData = value
			End Set
		End Property
		''' <summary>
		''' This auto-property and the next have no m_ field, so FindDataset and Dispose reach them
		''' through the property. As New still creates them along with the object.
		''' </summary>
		Public Property HtsYoteiDofukenSono2Data() As New HtsYoteiDofukenSono2Data
		Public Property HtsYoteiDofukenSono2JiyoData() As New HtsYoteiDofukenSono2JiyoData
		Public Property HtsC20x03xData As HtsC20x03Data
			Get
				Return m_HtsC20x03xData
			End Get
			Set(value As HtsC20x03Data)
				m_HtsC20x03xData = value
			End Set
		End Property
		Public Property CmmKomonsakiInfoData As CmmKomonsakiInfoData
			Get
				Return m_CmmKomonsakiInfoData
			End Get
			Set(value As CmmKomonsakiInfoData)
				m_CmmKomonsakiInfoData = value
			End Set
		End Property
		Public Property CmmKomonsakiKeiriTantoshaData As CmmKomonsakiKeiriTantoshaData
			Get
				Return m_CmmKomonsakiKeiriTantoshaData
			End Get
			Set(value As CmmKomonsakiKeiriTantoshaData)
				m_CmmKomonsakiKeiriTantoshaData = value
			End Set
		End Property
		Public Property HtsBasicInfoData As HtsBasicInfoData
			Get
				Return m_HtsBasicInfoData
			End Get
			Set(value As HtsBasicInfoData)
				m_HtsBasicInfoData = value
			End Set
		End Property
		Public Property HtsC20x03xMeisaiData As HtsC20x03MeisaiData
			Get
				Return m_HtsC20x03xMeisaiData
			End Get
			Set(value As HtsC20x03MeisaiData)
				m_HtsC20x03xMeisaiData = value
			End Set
		End Property
		Public Property HtsJigyoshoInfoData As HtsJigyoshoInfoData
			Get
				Return m_HtsJigyoshoInfoData
			End Get
			Set(value As HtsJigyoshoInfoData)
				m_HtsJigyoshoInfoData = value
			End Set
		End Property
		Public Property HtsChihoBasicInfoData As HtsChihoBasicInfoData
			Get
				Return m_HtsChihoBasicInfoData
			End Get
			Set(value As HtsChihoBasicInfoData)
				m_HtsChihoBasicInfoData = value
			End Set
		End Property
		Public Property HtsY06x04x03Data As HtsY06x04x03Data
			Get
				Return m_HtsY06x04x03Data
			End Get
			Set(value As HtsY06x04x03Data)
				m_HtsY06x04x03Data = value
			End Set
		End Property
		Public Property HtsChihoOutputSetteiData As HtsChihoOutputSetteiData
			Get
				Return m_HtsChihoOutputSetteiData
			End Get
			Set(value As HtsChihoOutputSetteiData)
				m_HtsChihoOutputSetteiData = value
			End Set
		End Property
		Public Property CmmJimushoInfoData As CmmJimushoInfoData
			Get
				Return m_CmmJimushoInfoData
			End Get
			Set(value As CmmJimushoInfoData)
				m_CmmJimushoInfoData = value
			End Set
		End Property
		Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)
		End Sub

		''' <summary>
		''' The keys are type names, not property names. For example, "HtsC20x03Data" returns the
		''' HtsC20x03xData property's set, while "HtsC20x03xData" matches no case. Each key returns
		''' the live member itself, so changes made through the result show up in this object.
		''' </summary>
		Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
			Select Case TypeDataSetId
				Case "HtsYoteiDofukenData"
					Return m_HtsYoteiDofukenData
				Case "HtsYoteiDofukenSono2Data"
					Return HtsYoteiDofukenSono2Data
				Case "HtsYoteiDofukenSono2JiyoData"
					Return HtsYoteiDofukenSono2JiyoData
				Case "HtsC20x03Data"
					Return m_HtsC20x03xData
				Case "CmmKomonsakiInfoData"
					Return m_CmmKomonsakiInfoData
				Case "CmmKomonsakiKeiriTantoshaData"
					Return m_CmmKomonsakiKeiriTantoshaData
				Case "HtsBasicInfoData"
					Return m_HtsBasicInfoData
				Case "HtsC20x03MeisaiData"
					Return m_HtsC20x03xMeisaiData
				Case "HtsJigyoshoInfoData"
					Return m_HtsJigyoshoInfoData
				Case "HtsChihoBasicInfoData"
					Return m_HtsChihoBasicInfoData
				Case "HtsY06x04x03Data"
					Return m_HtsY06x04x03Data
				Case "HtsChihoOutputSetteiData"
					Return m_HtsChihoOutputSetteiData
				Case "CmmJimushoInfoData"
					Return m_CmmJimushoInfoData
			End Select
			' Any key with no case, including Nothing or an empty string, ends here, so callers
			' must check for Nothing before using the result.
			Return Nothing
		End Function

		''' <summary>
		''' Members are disposed in declaration order. This expects every property to still hold an
		''' instance, since each call is made directly on the member.
		''' </summary>
		Public Overloads Sub Dispose()
			m_HtsYoteiDofukenData.Dispose()
			HtsYoteiDofukenSono2Data.Dispose()
			HtsYoteiDofukenSono2JiyoData.Dispose()
			m_HtsC20x03xData.Dispose()
			m_CmmKomonsakiInfoData.Dispose()
			m_CmmKomonsakiKeiriTantoshaData.Dispose()
			m_HtsBasicInfoData.Dispose()
			m_HtsC20x03xMeisaiData.Dispose()
			m_HtsJigyoshoInfoData.Dispose()
			m_HtsChihoBasicInfoData.Dispose()
			m_HtsY06x04x03Data.Dispose()
			m_HtsChihoOutputSetteiData.Dispose()
			m_CmmJimushoInfoData.Dispose()
		End Sub
	End Class

End Namespace
