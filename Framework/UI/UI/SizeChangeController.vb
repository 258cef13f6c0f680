Imports System.Configuration
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The enlargement of the screens: how the user's font size is set (setting UIExpansionType: SettingFile, FontType
    ''' or none), the demonstration size (setting UISizeDemo), and how far an enlargeable screen is enlarged now
    ''' (Magnification: its width against the designed 1016 pixels).
    ''' </summary>
    Public NotInheritable Class SizeChangeController

        Public Enum ExpansionType
            None
            SettingFile
            FontType
        End Enum

        Private Const DesignWidth As Integer = 1016

        Public Shared ReadOnly Property IsUISizeDemo As Boolean
            Get
                Dim setting As String = ConfigurationManager.AppSettings("UISizeDemo")
                Return setting IsNot Nothing AndAlso Boolean.Parse(setting)
            End Get
        End Property

        Public Shared Property Magnification As Single = 1.0!

        ''' <summary>Takes the enlargement of form (when it may be enlarged) into Magnification and answers how the font size is set.</summary>
        Public Shared Function LoadFontSize(ByVal form As Form) As ExpansionType
            Dim tree As TreeInputBase2 = TryCast(form, TreeInputBase2)
            Magnification = If(tree IsNot Nothing AndAlso tree.IsExpansion, System.Math.Max(1.0!, CSng(form.ClientSize.Width) / DesignWidth), 1.0!)
            Dim setting As String = ConfigurationManager.AppSettings("UIExpansionType")
            If String.IsNullOrEmpty(setting) Then Return ExpansionType.None
            Return DirectCast([Enum].Parse(GetType(ExpansionType), setting), ExpansionType)
        End Function

    End Class

End Namespace
