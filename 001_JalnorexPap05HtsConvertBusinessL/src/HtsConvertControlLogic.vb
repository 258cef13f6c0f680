' Entry point that brings a DataSet from the user's current HTS subsystem version up to toVersion.
' It first drops the listed master tables by name prefix and accepts pending changes. It then
' chains one-year converters, feeding each output into the next. Any exception's message is logged
' and the exception is thrown again.
Option Strict On
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library

''' <summary>
''' HTSコンバートコントローラ
''' </summary>
<ClassVersionAttribute("1.8.0")> _
Public Class HtsConvertControlLogic

    ''' <summary>
    ''' HTSのコンバート処理コントロール
    ''' </summary>
    Public Function ConvertController(ByVal userContext As UserContextData, ByVal toVersion As Integer, _
                                       ByVal convertKbn As Boolean, ByVal tableData As DataSet, _
                                       ByVal connection As System.Data.SqlClient.SqlConnection, _
                                       ByVal transaction As System.Data.SqlClient.SqlTransaction) As DataSet

        Dim targetData As DataSet
        Dim currentVersion As Integer
        Try
            ' Only the reference is copied, so removing tables below also changes the caller's
            ' DataSet.
            targetData = tableData

            ' 現在のバージョン取得
            currentVersion = userContext.SubSystemVersion

            'ReadOnlyテーブルの不要テーブル掃除(※Updateメソッドはデータ取得時のものであるため、
            'コンバート前に不要なテーブルデータを削除しないと不整合な状態でコンバートされてしまう)
            Dim i As Integer

            ' Iterates backwards so that removing a table does not shift the indexes still to be
            ' visited. Matching is by prefix, so a table named "M_HtsKomokuGuide2024" is removed
            ' too.
            For i = targetData.Tables.Count - 1 To 0 Step -1
                Select Case True
                    Case targetData.Tables(i).TableName.StartsWith("M_HtsTreePageOrder") _
                        OrElse targetData.Tables(i).TableName.StartsWith("M_HtsTreePageGroup") _
                        OrElse targetData.Tables(i).TableName.StartsWith("M_HtsBeppyoAutoTenkiGenpon") _
                        OrElse targetData.Tables(i).TableName.StartsWith("M_HtsFixGuideMap") _
                        OrElse targetData.Tables(i).TableName.StartsWith("M_HtsKomokuGuide") _
                        OrElse targetData.Tables(i).TableName.StartsWith("M_HtsExcelIOSettei") _
                        OrElse targetData.Tables(i).TableName.StartsWith("M_HtsExcelHojinBeppyoMap") _
                        OrElse targetData.Tables(i).TableName.StartsWith("M_HtsFukinitsuTaishoInfo")
                        targetData.Tables.Remove(targetData.Tables(i))
                End Select
            Next i

            ' Commits row states so the converters start from unchanged rows.
            targetData.AcceptChanges()

            ' The test runs before the body, so no step executes when already at the target. Each step
            ' advances one year: from 2022 to 2024, it runs 2022→2023 and then 2023→2024.
            Do While (Not currentVersion >= toVersion)
                ' From 2024 with toVersion 2026, the 2024 step succeeds, then CreateInstance(2025)
                ' throws.
                targetData = HtsConvertBase.CreateInstance(currentVersion).Convert(userContext, targetData, convertKbn, connection, transaction, currentVersion)
                'コンバート後のバージョンに更新
                currentVersion = currentVersion + 1
            Loop

            Return targetData

        Catch ex As Exception
            ' Only the message is logged before the exception goes back to the caller.
            Logger.Instance.WriteLine(LogLevel.Error, ex.Message)
            Throw ex
        End Try
    End Function


End Class
