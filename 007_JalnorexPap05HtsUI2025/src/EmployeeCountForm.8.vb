' Part of a tree-page form that moves stored values into its controls and reads them back. The two
' option setters clear their radio group, then check the button whose code matches, defaulting to
' the first button when the value is DBNull. Amounts are truncated to whole hundreds before being
' written to a numeric editor.
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Hts.Biz.ServiceGateway2025

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

#Region " Inner Class "
#End Region ' Inner Class

#Region " Member "
#End Region ' Member

#Region " Life Cycle "
#End Region ' Life Cycle

#Region " Data Set "

    ''' <summary>
    ''' optShuKbn Set
    ''' </summary>
    ''' <param name="optshuKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetDataC06x04x03ShuKbn(ByVal optshuKbn As Object)
        ' Clearing both buttons first means a code other than "0" or "1" leaves neither checked.
        Me.optShuKbn1.Checked = False
        Me.optShuKbn2.Checked = False

        If optshuKbn Is DBNull.Value Then
            Me.optShuKbn1.Checked = True
            Return
        End If

        Select Case NullReplace.NStr(optshuKbn)
            Case "0"
                Me.optShuKbn1.Checked = True
            Case "1"
                Me.optShuKbn2.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' optJuKbn Set
    ''' </summary>
    ''' <param name="optJuKbn"></param>
    ''' <remarks></remarks>
    Private Sub SetDataC06x04x03JuKbn(ByVal optJuKbn As Object)
        Me.LevelRadioButton1.Checked = False
        Me.LevelRadioButton2.Checked = False
        Me.LevelRadioButton3.Checked = False

        If optJuKbn Is DBNull.Value Then
            Me.LevelRadioButton1.Checked = True
            Return
        End If

        ' Codes are compared as strings after NStr, so "2" checks the third button and any other
        ' code leaves all three unchecked.
        Select Case NullReplace.NStr(optJuKbn)
            Case "0"
                Me.LevelRadioButton1.Checked = True
            Case "1"
                Me.LevelRadioButton2.Checked = True
            Case "2"
                Me.LevelRadioButton3.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Numericのみ、100未満切捨て用
    ''' </summary>
    ''' <param name="esmText"></param>
    ''' <param name="esmNumeric"></param>
    ''' <remarks></remarks>
    Private Sub SetNValueCutNumeric(ByVal esmText As JalnorexNumericEditor, ByVal esmNumeric As Object)
        If esmNumeric Is DBNull.Value Then
            ' DBNull goes to SetNValue as is, because CDec would throw on it.
            HtsCommon.SetNValue(esmText, DBNull.Value)
        Else
            ' Fix truncates toward zero, so 12,345 gives 123 and is written as 12,300, while -150
            ' gives -1 and is written as -100.
            Dim hundreds As Decimal = Fix(CDec(esmNumeric) / 100)

            HtsCommon.SetNValue(esmText, hundreds * 100)
        End If

    End Sub

#End Region

#Region "データ情報を取得する"

    ''' <summary>
    ''' データ情報を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' While IsSettingData is True, nothing is read from the controls.
        If IsSettingData = True Then
            Return
        End If

        GetDataC06x04x03()

    End Sub

#End Region

#Region "その他共通部品"
#End Region

End Class
End Namespace
