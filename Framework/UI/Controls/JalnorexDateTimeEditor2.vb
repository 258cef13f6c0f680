Imports System.Drawing
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' A date picked in the Japanese era from four lists: era, year of the era, month and day. Value is the date
    ''' (0001/01/01 when incomplete), DBValue the same as a database column holds it (DBNull when incomplete).
    ''' VisibleYear / VisibleMonth / VisibleDay hide parts (an era alone, or a year without a day).
    ''' </summary>
    Public Class JalnorexDateTimeEditor2
        Inherits UserControl
        Implements IErrorField
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>The designers bracket their settings with BeginInit/EndInit (as the InputMan controls take them); nothing waits for them here.</summary>
        Private Sub ISupportInitialize_BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Private Sub ISupportInitialize_EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>Which era the era list shows when no date is set.</summary>
        Public Enum DefaultEraSetting
            CurrentEra
            Current
            ClientSetting
            Gengo
            Gengor
            Heisei
            Reiwa
            令和
            FromJigyoNendo
            ToJigyoNendo
        End Enum

        Public ReadOnly cmbEra As New JalnorexComboEditor()
        Public ReadOnly cmbYear As New JalnorexComboEditor()
        Public ReadOnly cmbMonth As New JalnorexComboEditor()
        Public ReadOnly cmbDay As New JalnorexComboEditor()

        Private ReadOnly m_Error As New ErrorMark()
        Private m_DefaultEra As DefaultEraSetting

        Private Shared ReadOnly EraNames As String() = {"明治", "大正", "昭和", "平成", "令和"}

        Public Sub New()
            For Each cmb As JalnorexComboEditor In {cmbEra, cmbYear, cmbMonth, cmbDay}
                cmb.DropDownStyle = ComboBoxStyle.DropDownList
                cmb.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
                Me.Controls.Add(cmb)
            Next
            cmbEra.Items.AddRange(EraNames)
            For i As Integer = 1 To 99
                cmbYear.Items.Add(i)
            Next
            For i As Integer = 1 To 12
                cmbMonth.Items.Add(i)
            Next
            For i As Integer = 1 To 31
                cmbDay.Items.Add(i)
            Next
            Me.Size = New Size(200, 20)
        End Sub

        ''' <summary>The era number (1 明治 .. 5 令和), 0 for none.</summary>
        Public Property EraNumber As Integer
            Get
                Return cmbEra.SelectedIndex + 1
            End Get
            Set(ByVal value As Integer)
                cmbEra.SelectedIndex = If(value >= 1 AndAlso value <= EraNames.Length, value - 1, -1)
            End Set
        End Property

        ''' <summary>The era's name; a name that is no era leaves the era unset.</summary>
        Public Property Era As String
            Get
                Return If(cmbEra.SelectedIndex >= 0, EraNames(cmbEra.SelectedIndex), String.Empty)
            End Get
            Set(ByVal value As String)
                cmbEra.SelectedIndex = Array.IndexOf(EraNames, value)
            End Set
        End Property

        Public Property Year As Integer
            Get
                Return cmbYear.SelectedIndex + 1
            End Get
            Set(ByVal value As Integer)
                cmbYear.SelectedIndex = If(value >= 1 AndAlso value <= cmbYear.Items.Count, value - 1, -1)
            End Set
        End Property

        Public Property Month As Integer
            Get
                Return cmbMonth.SelectedIndex + 1
            End Get
            Set(ByVal value As Integer)
                cmbMonth.SelectedIndex = If(value >= 1 AndAlso value <= 12, value - 1, -1)
            End Set
        End Property

        Public Property Day As Integer
            Get
                Return cmbDay.SelectedIndex + 1
            End Get
            Set(ByVal value As Integer)
                cmbDay.SelectedIndex = If(value >= 1 AndAlso value <= 31, value - 1, -1)
            End Set
        End Property

        ''' <summary>The date; a missing hidden part counts as 1; Date.MinValue when a shown part is missing or the date does not exist.</summary>
        Public Property Value As Date
            Get
                Dim y As Integer = If(VisibleYear, Year, 1)
                Dim m As Integer = If(VisibleMonth, Month, 1)
                Dim d As Integer = If(VisibleDay, Day, 1)
                If EraNumber = 0 OrElse y = 0 OrElse m = 0 OrElse d = 0 Then Return Date.MinValue
                Try
                    Return New DateUtil().ToChristianEra(EraNumber, y, m, d)
                Catch ex As FormatException
                    Return Date.MinValue
                End Try
            End Get
            Set(ByVal value As Date)
                If value = Date.MinValue Then
                    ClearParts()
                    Return
                End If
                Dim japanese As JapaneseEra = New DateUtil().ToJapaneseEra(value)
                EraNumber = japanese.EraNumber
                Year = japanese.Year
                Month = japanese.Month
                Day = japanese.Day
            End Set
        End Property

        Public Property DBValue As Object
            Get
                Dim v As Date = Me.Value
                Return If(v = Date.MinValue, CObj(DBNull.Value), v)
            End Get
            Set(ByVal value As Object)
                Me.Value = If(value Is Nothing OrElse IsDBNull(value), Date.MinValue, CDate(value))
            End Set
        End Property

        ''' <summary>The date taken when the field is cleared (0001/01/01: none).</summary>
        Public Property DefaultValue As Date

        ''' <summary>The first date whose era the list offers (0001/01/01: all eras).</summary>
        Public Property EraRangeDate As Date

        ''' <summary>The era list follows the setting of the eras (DefaultEra when no date is set).</summary>
        Public Property EraSetting As Boolean

        Public Property DefaultEra As DefaultEraSetting
            Get
                Return m_DefaultEra
            End Get
            Set(ByVal value As DefaultEraSetting)
                m_DefaultEra = value
                If cmbEra.SelectedIndex < 0 AndAlso cmbYear.SelectedIndex < 0 Then ShowDefaultEra()
            End Set
        End Property

        Public Property VisibleYear As Boolean = True
        Public Property VisibleMonth As Boolean = True
        Public Property VisibleDay As Boolean = True

        Private Sub ClearParts()
            For Each cmb As JalnorexComboEditor In {cmbYear, cmbMonth, cmbDay}
                cmb.SelectedIndex = -1
            Next
            If DefaultValue > Date.MinValue Then
                Me.Value = DefaultValue
            Else
                cmbEra.SelectedIndex = -1
                ShowDefaultEra()
            End If
        End Sub

        Private Sub ShowDefaultEra()
            Select Case m_DefaultEra
                Case DefaultEraSetting.Heisei
                    EraNumber = 4
                Case DefaultEraSetting.Reiwa, DefaultEraSetting.令和
                    EraNumber = 5
                Case DefaultEraSetting.Current, DefaultEraSetting.CurrentEra
                    EraNumber = New DateUtil().ToJapaneseEra(Date.Today).EraNumber
                Case DefaultEraSetting.FromJigyoNendo, DefaultEraSetting.ToJigyoNendo
                    ' The era of the first or last day of the client's fiscal year, once the screen knows it.
                    Dim screen As FormBase = TryCast(Me.FindForm(), FormBase)
                    If screen Is Nothing OrElse screen.UserContext Is Nothing Then Return
                    Dim day As Date = If(m_DefaultEra = DefaultEraSetting.FromJigyoNendo, screen.UserContext.Komonsaki.FromJigyoNendo, screen.UserContext.Komonsaki.ToJigyoNendo)
                    If day > Date.MinValue Then EraNumber = New DateUtil().ToJapaneseEra(day).EraNumber
            End Select
        End Sub

        Public Sub SetError() Implements IErrorField.SetError
            m_Error.SetError(Me)
            For Each cmb As JalnorexComboEditor In {cmbEra, cmbYear, cmbMonth, cmbDay}
                cmb.SetError()
            Next
        End Sub

        Public Sub ClearError() Implements IErrorField.ClearError
            m_Error.ClearError(Me)
            For Each cmb As JalnorexComboEditor In {cmbEra, cmbYear, cmbMonth, cmbDay}
                cmb.ClearError()
            Next
        End Sub

        ''' <summary>The width of the era list; 0 shares the width out.</summary>
        Protected Overridable ReadOnly Property EraWidth As Integer
            Get
                Return 0
            End Get
        End Property

        ''' <summary>The width of each number list; 0 shares the width out.</summary>
        Protected Overridable ReadOnly Property NumberWidth As Integer
            Get
                Return 0
            End Get
        End Property

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            cmbYear.Visible = VisibleYear
            cmbMonth.Visible = VisibleMonth
            cmbDay.Visible = VisibleDay
            Dim shown As JalnorexComboEditor() = {cmbEra, cmbYear, cmbMonth, cmbDay}.Where(Function(c) c.Visible OrElse c Is cmbEra).ToArray()
            Dim share As Integer = System.Math.Max(1, Me.ClientSize.Width \ shown.Length)
            Dim x As Integer = 0
            For Each cmb As JalnorexComboEditor In shown
                Dim w As Integer = If(cmb Is cmbEra, If(EraWidth > 0, EraWidth, share), If(NumberWidth > 0, NumberWidth, share))
                cmb.SetBounds(x, 0, w, Me.ClientSize.Height)
                x += w
            Next
        End Sub

    End Class

    ''' <summary>The era date lists with set widths: each list's text (CmbEraWidth, CmbNumWidth) and its button (ButtonWidth).</summary>
    Public Class JalnorexDateTimeEditor3
        Inherits JalnorexDateTimeEditor2

        Public Property ButtonWidth As Integer
        Public Property CmbEraWidth As Integer
        Public Property CmbNumWidth As Integer

        ''' <summary>The day may be left empty (the list starts with no day picked).</summary>
        Public Property SpaceDay As Boolean

        Protected Overrides ReadOnly Property EraWidth As Integer
            Get
                Return If(CmbEraWidth > 0, CmbEraWidth + ButtonWidth, 0)
            End Get
        End Property

        Protected Overrides ReadOnly Property NumberWidth As Integer
            Get
                Return If(CmbNumWidth > 0, CmbNumWidth + ButtonWidth, 0)
            End Get
        End Property

    End Class

    ''' <summary>The era date lists of the newer screens (the same behaviour as JalnorexDateTimeEditor3).</summary>
    Public Class JalnorexDateTimeEditor4
        Inherits JalnorexDateTimeEditor3
    End Class

    ''' <summary>An era date that shows a taken-over date, which the user may overwrite.</summary>
    Public Class JalnorexResultDateTimeEditor2
        Inherits JalnorexDateTimeEditor2
        Implements JalnorexControlBase

        Private ReadOnly m_OverWrite As OverWriteState

        Public Event OverWriteCheckedChanged()

        Public Sub New()
            m_OverWrite = New OverWriteState(Me, AddressOf SetEditable, Sub() RaiseEvent OverWriteCheckedChanged())
            m_OverWrite.Show()
        End Sub

        Public Property IsOverWrite As Boolean Implements JalnorexControlBase.IsOverWrite
            Get
                Return m_OverWrite.IsOverWrite
            End Get
            Set(ByVal value As Boolean)
                m_OverWrite.IsOverWrite = value
            End Set
        End Property

        Public Property UseOverWriteLiteralColor As Color
            Get
                Return m_OverWrite.LiteralColor
            End Get
            Set(ByVal value As Color)
                m_OverWrite.LiteralColor = value
            End Set
        End Property

        Private Sub SetEditable(ByVal editable As Boolean)
            For Each cmb As JalnorexComboEditor In {cmbEra, cmbYear, cmbMonth, cmbDay}
                cmb.Enabled = editable
            Next
        End Sub

    End Class

    ''' <summary>An era date with set widths that shows a taken-over date, which the user may overwrite; each list has its own colour and lock.</summary>
    Public Class JalnorexResultDateTimeEditor3
        Inherits JalnorexDateTimeEditor3
        Implements JalnorexControlBase

        Private ReadOnly m_OverWrite As OverWriteState

        Public Event OverWriteCheckedChanged()

        Public Sub New()
            m_OverWrite = New OverWriteState(Me, AddressOf SetEditable, Sub() RaiseEvent OverWriteCheckedChanged())
            m_OverWrite.Show()
        End Sub

        Public Property IsOverWrite As Boolean Implements JalnorexControlBase.IsOverWrite
            Get
                Return m_OverWrite.IsOverWrite
            End Get
            Set(ByVal value As Boolean)
                m_OverWrite.IsOverWrite = value
            End Set
        End Property

        Public Property BackColorEra As Color
            Get
                Return cmbEra.BackColor
            End Get
            Set(ByVal value As Color)
                cmbEra.BackColor = value
            End Set
        End Property

        Public Property BackColorYear As Color
            Get
                Return cmbYear.BackColor
            End Get
            Set(ByVal value As Color)
                cmbYear.BackColor = value
            End Set
        End Property

        Public Property BackColorMonth As Color
            Get
                Return cmbMonth.BackColor
            End Get
            Set(ByVal value As Color)
                cmbMonth.BackColor = value
            End Set
        End Property

        Public Property BackColorDay As Color
            Get
                Return cmbDay.BackColor
            End Get
            Set(ByVal value As Color)
                cmbDay.BackColor = value
            End Set
        End Property

        Public Property ReadOnlyEra As Boolean
        Public Property ReadOnlyYear As Boolean
        Public Property ReadOnlyMonth As Boolean
        Public Property ReadOnlyDay As Boolean

        Private Sub SetEditable(ByVal editable As Boolean)
            cmbEra.Enabled = editable AndAlso Not ReadOnlyEra
            cmbYear.Enabled = editable AndAlso Not ReadOnlyYear
            cmbMonth.Enabled = editable AndAlso Not ReadOnlyMonth
            cmbDay.Enabled = editable AndAlso Not ReadOnlyDay
        End Sub

    End Class

End Namespace
