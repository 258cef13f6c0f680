' Fills the single-page HTCK4010 form. It opens the form, applies layers A and B only when
' printing and corrects positions, then hands the field editing to a new HtsC07x02x01Edit. The
' form is closed in Finally whatever happens.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute


Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' HTCK4010用Editクラス
    ''' </summary>
    <ClassVersionAttribute("11.4.1")> _
    Public Class HtsC20x04x01Edit
        Inherits EditBase
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' EditDataSet処理 
        ''' </summary>
        ''' <param name="report">Reportエンジン</param>
        ''' <param name="info">OutputInfo</param>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Try
                report.FormOpen("HTCK4010", False)

                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.Preview
                    Case PrintSyurui.Printing
                        report.LayerSet("A,B")
                End Select

                PositionSetting(report, info)

                'C7x2用エディット
                Dim c07x02x01Edit As HtsC07x02x01Edit

                '控えるEditをnew
                c07x02x01Edit = New HtsC07x02x01Edit

                ' The helper gets this edit's UserContext before EditData and writes into the
                ' HTCK4010 form already opened here.
                c07x02x01Edit.UserContext = Me.UserContext

                'Editを使用し帳票編集
                c07x02x01Edit.EditData(report, info)

            Finally
                report.FormClose()
            End Try
        End Sub

    End Class
End Namespace
