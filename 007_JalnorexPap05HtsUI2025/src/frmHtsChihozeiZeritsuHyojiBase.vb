' Base dialog for a form that shows one prefecture and municipality. On load it copies its inputs
' from DataHolder, shows the two names, runs the derived form's InitializeForm, fits the window to
' its owner and monitor, runs ShowData, and then registers itself with the parent input form. On
' closing it tells the parent, and once closed it drops its references. Derived forms turn
' condition codes into display labels through the lookup methods, and read guide text from the
' shared input data.
Option Compare Text

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common2
Imports Jalnorex.Pap05.Hts.Data2025

Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsChihozeiZeritsuHyojiBase
    Inherits FormBase

    ''' <summary>
    ''' Each table maps a code string to a label, and code "0" maps to an empty label. Lookups go
    ''' through Dictionary's default comparer, so they stay case-sensitive even under Option Compare
    ''' Text.
    ''' </summary>
    Private m_TekiyoYokenShurui1NameList As New Dictionary(Of String, String) From
        {
            {"0", ""},
            {"1", "資本金の額"},
            {"2", "資本金等の額"}
        }

    Private m_TekiyoYokenShurui2NameHojinzeiList As New Dictionary(Of String, String) From
        {
            {"0", ""},
            {"1", "法人税額"}
        }

    Private m_TekiyoYokenShurui2NameJigyozeiList As New Dictionary(Of String, String) From
        {
            {"0", ""},
            {"1", "所得金額"}
        }

    Private m_TekiyoYokenShurui4NameJigyozeiList As New Dictionary(Of String, String) From
        {
            {"0", ""},
            {"1", "収入金額"}
        }

    ''' <summary>
    ''' Range qualifiers that appear beside an amount in a condition: 1 and 2 are the upper-bound
    ''' forms, 3 and 4 the lower-bound forms.
    ''' </summary>
    Private m_TekiyoYokenHanniNameList As New Dictionary(Of String, String) From
        {
            {"0", ""},
            {"1", "以下"},
            {"2", "超"},
            {"3", "未満"},
            {"4", "以上"}
        }

    Private m_TekiyoYokenSetsuzokushiNameList As New Dictionary(Of String, String) From
        {
            {"0", ""},
            {"1", "かつ"},
            {"2", "または"}
        }

    Protected Const HyojyunKazeiTodofukenCode As String = "00"
    Protected Const HyojyunKazeiShikuchosonCode As String = "000000"

    ''' <summary>
    ''' Set from the data holder and later cast to frmHtsShinkokushoInput, so any other parent type
    ''' makes load and closing throw into their error handlers.
    ''' </summary>
    Private Property MyParentForm As FormBase = Nothing
    Protected Property ShinkokushoInputData As HtsShinkokushoInputData = Nothing
    Protected Property TodofukenCode As String = String.Empty
    Protected Property TodofukenName As String = String.Empty
    Protected Property ShikuchosonCode As String = String.Empty
    Protected Property ShikuchosonName As String = String.Empty

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The order matters: properties must be filled before the labels, AdjustWindow and ShowData
    ''' read them. Registration with the parent comes last, so if an earlier step throws, the error
    ''' is shown but the open form is never added to the parent's list.
    ''' </summary>
    Private Sub MyLoad(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            ' デザインモードはスキップ
            If DesignMode Then Exit Sub

            'プロパティの初期化
            Call InitializeProperty()

            Me.lblTodofukenName.Text = TodofukenName
            Me.lblShikuchosonName.Text = ShikuchosonName

            '初期化処理
            Call InitializeForm()

            'Windowの位置調整
            Call AdjustWindow()

            'データの表示
            Call ShowData()

            'フォームをリストに追加
            DirectCast(MyParentForm, frmHtsShinkokushoInput).AddZeiritsuFormList(Me)
        Catch ex As Exception
            Dim errorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The parent is told by form Name, so Name must match what the parent used when it tracked
    ''' this dialog.
    ''' </summary>
    Private Sub MyFormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            DirectCast(MyParentForm, frmHtsShinkokushoInput).ChildFormClosed(Me.Name)
        Catch ex As Exception
            Dim errorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' After this runs, the lookup tables and input data are Nothing, so the Get methods and
    ''' GetKintowariGuideMessage must not be called from a closed form.
    ''' </summary>
    Private Sub MyFormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            MyParentForm = Nothing
            ShinkokushoInputData = Nothing
            m_TekiyoYokenShurui1NameList = Nothing
            m_TekiyoYokenShurui2NameHojinzeiList = Nothing
            m_TekiyoYokenShurui2NameJigyozeiList = Nothing
            m_TekiyoYokenHanniNameList = Nothing
            m_TekiyoYokenSetsuzokushiNameList = Nothing
            m_TekiyoYokenShurui4NameJigyozeiList = Nothing
        Catch ex As Exception
            Dim errorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じるボタンClickイベント
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            Dim errorMessage = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errorMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub InitializeProperty()
        ' DataHolder must hold a HtsChihozeiZeiritsuHyojiDataHolder; any other type raises
        ' InvalidCastException, which MyLoad reports.
        Dim holder = DirectCast(DataHolder, HtsChihozeiZeiritsuHyojiDataHolder)
        MyParentForm = holder.OpenAppnedParentForm
        ShinkokushoInputData = holder.ShinkokushoInputData
        TodofukenCode = holder.TodofukenCode
        TodofukenName = holder.TodofukenName
        ShikuchosonCode = holder.ShikuchosonCode
        ShikuchosonName = holder.ShikuchosonName
    End Sub

    ''' <summary>
    ''' The monitor is found from MyParentForm, but centering uses Owner, so Owner must be set
    ''' before the form is shown.
    ''' </summary>
    Private Sub AdjustWindow()
        Dim monitorScreen = MonitorController.GetNearestMonitor(MyParentForm).WorkingArea

        ' Integer division centers the form over its owner. For example, an owner at (100,100)
        ' sized 800x600 and a form of 400x300 give (100+200, 100+150) = (300,250).
        Me.Location = New Point(Me.Owner.Left + (Me.Owner.Width - Me.Width) \ 2, Me.Owner.Top + (Me.Owner.Height - Me.Height) \ 2)

        ' A negative coordinate on either axis moves the form to the top-left corner of the
        ' monitor's working area.
        If (Me.Location.X < 0) OrElse (Me.Location.Y < 0) Then
            Me.Location = monitorScreen.Location
        End If

        Dim w = Me.Width
        Dim h = Me.Height
        Dim nw = w
        Dim nh = h
        Dim nx = Me.Left
        Dim ny = Me.Top

        ' The form shrinks and snaps to the area's edge only on an axis where it is larger than
        ' the working area. A form that fits but hangs past the right or bottom edge is left where
        ' it is.
        If monitorScreen.Width < w Then
            nw = monitorScreen.Width
            nx = monitorScreen.Left
        End If

        If monitorScreen.Height < h Then
            nh = monitorScreen.Height
            ny = monitorScreen.Top
        End If

        Me.Width = nw
        Me.Height = nh
        Me.Left = nx
        Me.Top = ny
    End Sub

    ''' <summary>
    ''' Hook for derived forms, empty here. It runs before the window is sized, so controls added
    ''' here count toward the size that AdjustWindow fits.
    ''' </summary>
    Protected Overridable Sub InitializeForm()
    End Sub

    ''' <summary>
    ''' Hook for derived forms, empty here. It runs after the window is positioned and before the
    ''' form registers with its parent.
    ''' </summary>
    Protected Overridable Sub ShowData()
    End Sub

    ''' <summary>
    ''' Unknown codes give an empty string rather than an error. A Nothing code makes ContainsKey
    ''' throw ArgumentNullException. The other Get methods below follow the same pattern.
    ''' </summary>
    Protected Function GetTekiyoYokenShurui1Name(code As String) As String
        Dim retValue As String = String.Empty

        If m_TekiyoYokenShurui1NameList.ContainsKey(code) Then
            retValue = m_TekiyoYokenShurui1NameList(code)
        End If

        Return retValue
    End Function

    Protected Function GetTekiyoYokenShurui2NameHojinzei(code As String) As String
        Dim retValue As String = String.Empty

        If m_TekiyoYokenShurui2NameHojinzeiList.ContainsKey(code) Then
            retValue = m_TekiyoYokenShurui2NameHojinzeiList(code)
        End If

        Return retValue
    End Function

    Protected Function GetTekiyoYokenShurui2NameJigyozei(code As String) As String
        Dim retValue As String = String.Empty

        If m_TekiyoYokenShurui2NameJigyozeiList.ContainsKey(code) Then
            retValue = m_TekiyoYokenShurui2NameJigyozeiList(code)
        End If

        Return retValue
    End Function

    Protected Function GetTekiyoYokenShurui4NameJigyozei(code As String) As String
        Dim retValue As String = String.Empty

        If m_TekiyoYokenShurui4NameJigyozeiList.ContainsKey(code) Then
            retValue = m_TekiyoYokenShurui4NameJigyozeiList(code)
        End If

        Return retValue
    End Function

    Protected Function GetTekiyoYokenHanniName(code As String) As String
        Dim retValue As String = String.Empty

        If m_TekiyoYokenHanniNameList.ContainsKey(code) Then
            retValue = m_TekiyoYokenHanniNameList(code)
        End If

        Return retValue
    End Function

    Protected Function GetTekiyoYokenSetsuzokushiName(code As String) As String
        Dim retValue As String = String.Empty

        If m_TekiyoYokenSetsuzokushiNameList.ContainsKey(code) Then
            retValue = m_TekiyoYokenSetsuzokushiNameList(code)
        End If

        Return retValue
    End Function

    ''' <summary>
    ''' Returns GuideInfo from the first row whose GuideID matches, or Nothing if no row matches.
    ''' Because of Option Compare Text, the = in the query compares IDs without regard to case.
    ''' </summary>
    Friend Function GetKintowariGuideMessage(guideID As String) As String
        Dim msg = (From data In ShinkokushoInputData.CmmKintoGuideInfoData.M_CmmKintoGuideInfo
                    Where data.GuideID = guideID Select data.GuideInfo).FirstOrDefault
        Return msg
    End Function

End Class
