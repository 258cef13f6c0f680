' Copies stored values into the form's radio buttons and numeric editor, and collects the form's
' data only when no data load is in progress.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Private Sub SetDataY06x04x03ShuKbn(optshuKbn As Object)
        Me.optShuKbn1.Checked = False
        Me.optShuKbn2.Checked = False

        ' DBNull selects the first option; any code other than "0" or "1" leaves both options
        ' unchecked after the reset above.
        If optshuKbn Is DBNull.Value Then
            Me.optShuKbn1.Checked = True
            Exit Sub
        End If

        Select Case NStr(optshuKbn)
            Case "0"
                Me.optShuKbn1.Checked = True
            Case "1"
                Me.optShuKbn2.Checked = True
        End Select
    End Sub

    Private Sub SetDataY06x04x03JuKbn(optJuKbn As Object)
        Me.JuKbnFirstRadio.Checked = False
        Me.JuKbnSecondRadio.Checked = False
        Me.JuKbnThirdRadio.Checked = False

        ' As with the other option group, DBNull falls back to the first radio, and an unknown
        ' code leaves all three cleared.
        If optJuKbn Is DBNull.Value Then
            Me.JuKbnFirstRadio.Checked = True
            Exit Sub
        End If

        Select Case NStr(optJuKbn)
            Case "0"
                Me.JuKbnFirstRadio.Checked = True
            Case "1"
                Me.JuKbnSecondRadio.Checked = True
            Case "2"
                Me.JuKbnThirdRadio.Checked = True
        End Select
    End Sub

    Private Sub SetNValueCutNumeric(esmText As JalnorexNumericEditor, esmNumeric As Object)

        If esmNumeric Is DBNull.Value Then
            Call HtsCommon.SetNValue(esmText, DBNull.Value)
            Exit Sub
        End If

        Dim wkshu1 As Decimal = esmNumeric
        ' Fix truncates toward zero, so 12345.67 becomes 12300 and -150 becomes -100.
        wkshu1 = Fix(wkshu1 / 100) * 100

        Call HtsCommon.SetNValue(esmText, wkshu1)
    End Sub

    Private Sub GetData()

        ' While IsSettingData is true, GetDataY06x04x03 is not called.
        If Me.IsSettingData Then
            Exit Sub
        End If
        GetDataY06x04x03()
    End Sub

End Class
