' Reads the rows of M_HtsFukinitsuTaishoInfo for one office into a typed, case-sensitive data set.
' Only selecting is provided, and the caller supplies the data version.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 不均一課税対照事業明細書Facadeクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class HtsFukinitsuTaishoInfoDac : Inherits DacBase

        Const TargetTableName As String = "M_HtsFukinitsuTaishoInfo"

        Public ReadOnly Property TypeDataSetId() As String
            Get

                Return "HtsFukinitsuTaishoInfoData"

            End Get
        End Property

        ''' <summary>
        ''' 大臣用データセット返還メソッド
        ''' </summary>
        ''' <returns>HtsFukinitsuTaishoInfoData</returns>
        ''' <remarks></remarks>
        Private Function CmmMyDataSet() As DataSet

            Dim ds As New HtsFukinitsuTaishoInfoData()
            ' Setting CaseSensitive on the data set makes string comparisons in all its tables
            ' respect case.
            ds.CaseSensitive = True

            Return ds

        End Function

        Public Function SelectInfo(ByVal jimushoID As String, _
                                    ByVal dataVersion As Integer) As DataSet

            Dim param As New DacBase.ParameterCollection()

            param.Add("@JimushoID", jimushoID)

            ' CmmMyDataSet runs twice: once here as the schema for building the SQL, and again
            ' through the delegate to create the data set that is filled.
            Dim selectSql As String = Me.GetSelectSQL(CmmMyDataSet(), param, TargetTableName)

            Return Me.ExecSelect(selectSql, param, _
                    New DacBase.GetDataSet(AddressOf CmmMyDataSet), dataVersion)

        End Function

    End Class

End Namespace
