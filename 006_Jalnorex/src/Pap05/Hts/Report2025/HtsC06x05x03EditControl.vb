' Prints the form once or twice from the same OutputInfoItem, as chosen by flags in the basic-info
' row. Each pass gets a new HtsC06x05x03Edit with the user context and the pass number as gyouBan.
' That form type's detail rows are then copied out, and when there are eleven or more,
' HtsC06x05x03MeisaiEdit also prints them.
#Region " Imports "

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Report2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

#End Region

Namespace Pap05.Hts.Report2025

    <ClassVersionAttribute("1.0.0")> _
    Public Class HtsC06x05x03EditControl
        Inherits EditBase
#Region "変数"


        ''' <summary>クラス名定数</summary>
        Private Const ClassName As String = "HtsC06x05x03EditControl"

        Private C06x05x03Cnt As Integer = 11

#End Region


        Public Overrides Sub OutputEdit( _
         ByVal Report As EngineBase, _
         ByVal info As OutputInfoItem)


            Dim bd As New HtsBasicInfoData
            bd.Merge(info.Data.Tables("M_HtsBasicInfo"))
            Dim LoopStart As Integer = 1
            Dim LoopEnd As Integer = 0
            ' Row 0 must already exist, since no placeholder is added before this point. Kbn "0"
            ' runs type 0 only, DenkiKyokyuGyoKbn runs type 1 only, and otherwise both types run.
            If bd.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                LoopStart = 0
                LoopEnd = 0
            ElseIf bd.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn Then
                LoopStart = 1
                LoopEnd = 1
            Else
                LoopStart = 1
                LoopEnd = 0
            End If

            ' The loop counts up from LoopEnd to LoopStart, so the last case gives I = 0, then 1.
            For I As Integer = LoopEnd To LoopStart

                Dim EditC06x05x03 As New Report2025.HtsC06x05x03Edit
                EditC06x05x03.UserContext = UserContext
                EditC06x05x03.gyouBan = I
                EditC06x05x03.OutputEdit(Report, info)

                '明細出力
                Dim hkmeisai As New HtsC06x05x03MeisaiData
                hkmeisai.Merge(info.Data.Tables("M_HtsC06x05x03Meisai").Select("JigyoYoshikiKbn = '" + I.ToString() + "'"))
                ' At this count the header edit has already replaced detail slot 10 with a
                ' subtotal.
                If C06x05x03Cnt <= hkmeisai.M_HtsC06x05x03Meisai.Count Then
                    Dim HtsC06x05x03MeisaiEdit As New Report2025.HtsC06x05x03MeisaiEdit
                    HtsC06x05x03MeisaiEdit.UserContext = UserContext
                    HtsC06x05x03MeisaiEdit.C06x05x03Meisai = hkmeisai
                    HtsC06x05x03MeisaiEdit.OutputEdit(Report, info)
                End If
            Next

        End Sub

    End Class

End Namespace
