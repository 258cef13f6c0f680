' Carries the settings a report print run needs alongside its results: a table of edit objects,
' several Boolean switches and a planned submission date. The date is held as an era string plus
' separate Integer year, month and day, which stay Nothing and 0 until set. The single Date
' property is marked obsolete as an error, so only the split fields can be used. Every switch
' starts False, so each option is off until a caller turns it on.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System

Namespace Pap05.Hts.Data2025
<ClassVersionAttribute("1.5.1")> _
Public Class HtsReportDataHolderData
  Inherits Framework.Data.ResultData

  ''' <summary>
  ''' Hashtable is untyped, so keys and values are Object and each lookup needs a cast. An empty
  ''' table exists from construction, and the setter replaces it wholesale rather than merging
  ''' entries.
  ''' </summary>
  Private m_PrintOutEditClasses As Hashtable = New Hashtable
  Public Property PrintOutEditClasses() As Hashtable
    Get
      Return Me.m_PrintOutEditClasses
    End Get
    Set(ByVal Value As Hashtable)
      Me.m_PrintOutEditClasses = Value
    End Set
  End Property

  ''' <summary>印刷区分</summary>
  ''' <remarks>TRUE=印刷可 False=印刷不可</remarks>
  Private m_PrintKbn As Boolean = False
  Public Property PrintKbn() As Boolean
    Get
      Return Me.m_PrintKbn
    End Get
    Set(ByVal Value As Boolean)
      Me.m_PrintKbn = Value
    End Set
  End Property

  ''' <summary>
  ''' OCR print switch kept apart from PrintKbn. Nothing in this class links the two, so each must
  ''' be set on its own.
  ''' </summary>
  Private m_OCRPrintKbn As Boolean = False
  Public Property OCRPrintKbn() As Boolean
    Get
      Return Me.m_OCRPrintKbn
    End Get
    Set(ByVal Value As Boolean)
      Me.m_OCRPrintKbn = Value
    End Set
  End Property

  ''' <summary>提出有予定日付(西暦)</summary>
  Private m_TeishutsuDate As Date
  ''' <summary>
  ''' Obsolete with the error flag True makes any reference to this property a compile error. Its
  ''' backing field therefore stays at the default Date value.
  ''' </summary>
  <Obsolete("未使用のため廃止", True)>
  Public Property TeishutsuDate() As Date
    Get
      Return Me.m_TeishutsuDate
    End Get
    Set(ByVal Value As Date)
      Me.m_TeishutsuDate = Value
    End Set
  End Property

  ''' <summary>
  ''' Era part of the submission date. It is Nothing until assigned, unlike the Integer parts, which
  ''' default to 0.
  ''' </summary>
  Private _TeishutsuEra As String
  Public Property TeishutsuEra As String
    Get
      Return Me._TeishutsuEra
    End Get
    Set(ByVal value As String)
      Me._TeishutsuEra = value
    End Set
  End Property

  ''' <summary>提出有予定日付(年)</summary>
  Private m_TeishutsuYear As Integer
  ''' <summary>
  ''' Year, month and day are stored as given with no range check, so a month of 13 is kept
  ''' unchanged. A 0 in any part means it was never set.
  ''' </summary>
  Public Property TeishutsuYear() As Integer
    Get
      Return Me.m_TeishutsuYear
    End Get
    Set(ByVal Value As Integer)
      Me.m_TeishutsuYear = Value
    End Set
  End Property

  ''' <summary>提出有予定日付(月)</summary>
  Private m_TeishutsuMonth As Integer
  Public Property TeishutsuMonth() As Integer
    Get
      Return Me.m_TeishutsuMonth
    End Get
    Set(ByVal Value As Integer)
      Me.m_TeishutsuMonth = Value
    End Set
  End Property

  ''' <summary>提出有予定日付(日)</summary>
  Private m_TeishutsuDay As Integer
  Public Property TeishutsuDay() As Integer
    Get
      Return Me.m_TeishutsuDay
    End Get
    Set(ByVal Value As Integer)
      Me.m_TeishutsuDay = Value
    End Set
  End Property

  ''' <summary>
  ''' YoshikiKbn and B01YoshikiKbn are independent flags; setting one leaves the other as it was.
  ''' </summary>
  Private m_YoshikiKbn As Boolean = False
  Public Property YoshikiKbn() As Boolean
    Get
      Return Me.m_YoshikiKbn
    End Get
    Set(ByVal Value As Boolean)
      Me.m_YoshikiKbn = Value
    End Set
  End Property

  Private m_B01YoshikiKbn As Boolean = False
  Public Property B01YoshikiKbn() As Boolean
    Get
      Return Me.m_B01YoshikiKbn
    End Get
    Set(ByVal Value As Boolean)
      Me.m_B01YoshikiKbn = Value
    End Set
  End Property

  ''' <summary>
  ''' 控え区分
  ''' </summary>
  Private m_HikaeYoshikiKbn As Boolean = False
  Public Property HikaeYoshikiKbn() As Boolean
    Get
      Return Me.m_HikaeYoshikiKbn
    End Get
    Set(ByVal Value As Boolean)
      Me.m_HikaeYoshikiKbn = Value
    End Set
  End Property

  ''' <summary>
  ''' 明細0件出力区分
  ''' </summary>
  Private m_ZeroMeisaiOutputKbn As Boolean = False
  ''' <summary>
  ''' Starts False, so output for a report with zero detail rows must be enabled explicitly.
  ''' </summary>
  Public Property ZeroMeisaiOutputKbn() As Boolean
    Get
      Return Me.m_ZeroMeisaiOutputKbn
    End Get
    Set(ByVal Value As Boolean)
      Me.m_ZeroMeisaiOutputKbn = Value
    End Set
  End Property


#Region " IDisposable Support "

#End Region
End Class
End Namespace
