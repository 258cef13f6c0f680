' Gives the form typed, read-only access to the current return's data set: the C07x02 table, its
' detail table and its Sono2 detail table, all read through HtsData. The detail-table accessor
' also seeds the table on first read.
Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

#Region "プロパティ"

    '現在のシートデータ
    Private ReadOnly Property ShinkokushoInputData As Data2025.HtsShinkokushoInputData
        Get
            Return Me.HtsData
        End Get
    End Property

    'C07-2-2データ
    Private ReadOnly Property C07x02Data As Data2025.HtsC07x02Data.M_HtsC07x02DataTable
        Get
            Return Me.ShinkokushoInputData.HtsC07x02Data.M_HtsC07x02
        End Get
    End Property

    '特別区関係明細データ
    Private ReadOnly Property C07x02MeisaiData As Data2025.HtsC07x02MeisaiData.M_HtsC07x02MeisaiDataTable
        Get

            ' The table is seeded only when it has no rows at all; a table with any existing rows
            ' is returned untouched.
            If Me.ShinkokushoInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai.Rows.Count = 0 Then
                With Me.ShinkokushoInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai
                    Dim row As Data2025.HtsC07x02MeisaiData.M_HtsC07x02MeisaiRow = Nothing

                    ' 0 To 5 is inclusive, so six rows are created, with MeisaiID values 0 through
                    ' 5.
                    For i As Integer = 0 To 5
                        row = .NewM_HtsC07x02MeisaiRow()

                        row.JimushoID = UserContext.JimushoID
                        row.NaibuID = UserContext.Komonsaki.NaibuID
                        row.MeisaiID = i
                        .AddM_HtsC07x02MeisaiRow(row)

                        row = Nothing
                    Next
                    ' AcceptChanges marks the seeded rows as Unchanged rather than Added, so the
                    ' seeding itself does not show up as pending edits.
                    .AcceptChanges()
                End With
            End If

            Return Me.ShinkokushoInputData.HtsC07x02MeisaiData.M_HtsC07x02Meisai
        End Get
    End Property

    'C07-2-2その2データ
    Private ReadOnly Property C07x02Sono2MeisaiData As Data2025.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2MeisaiDataTable
        Get
            Return Me.ShinkokushoInputData.HtsC07x02Sono2MeisaiData.M_HtsC07x02Sono2Meisai
        End Get
    End Property

#End Region

End Class
