' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB17x04Data

    Partial Public Class M_HtsWB17x04DataTable
        Public ReadOnly Property M1_No12_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No12_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No13_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No13_Over
            End Get
        End Property

        Public ReadOnly Property M1_No13_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No13_Under
            End Get
        End Property

        Public ReadOnly Property M1_No13_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No13_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No14_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No14_Over
            End Get
        End Property

        Public ReadOnly Property M1_No14_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No14_Under
            End Get
        End Property

        Public ReadOnly Property M1_No14_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No14_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No15_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No15_Over
            End Get
        End Property

        Public ReadOnly Property M1_No15_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No15_Under
            End Get
        End Property

        Public ReadOnly Property M1_No15_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No15_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No16_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No16_Over
            End Get
        End Property

        Public ReadOnly Property M1_No16_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No16_Under
            End Get
        End Property

        Public ReadOnly Property M1_No16_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No16_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No17_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No17_Over
            End Get
        End Property

        Public ReadOnly Property M1_No17_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No17_Under
            End Get
        End Property

        Public ReadOnly Property M1_No17_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No17_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No18_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No18_Over
            End Get
        End Property

        Public ReadOnly Property M1_No18_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No18_Under
            End Get
        End Property

        Public ReadOnly Property M1_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No19
            End Get
        End Property

        Public ReadOnly Property M1_No20_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No20_Over
            End Get
        End Property

        Public ReadOnly Property M1_No20_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No20_Under
            End Get
        End Property

        Public ReadOnly Property M1_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No21
            End Get
        End Property

        Public ReadOnly Property M1_No22_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No22_Over
            End Get
        End Property

        Public ReadOnly Property M1_No22_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No22_Under
            End Get
        End Property

        Public ReadOnly Property M1_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No23
            End Get
        End Property

        Public ReadOnly Property M1_No24_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No24_Over
            End Get
        End Property

        Public ReadOnly Property M1_No24_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No24_Under
            End Get
        End Property

        Public ReadOnly Property M1_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No25
            End Get
        End Property

        Public ReadOnly Property M1_No26_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No26_Over
            End Get
        End Property

        Public ReadOnly Property M1_No26_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No26_Under
            End Get
        End Property

        Public ReadOnly Property M1_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No27
            End Get
        End Property

        Public ReadOnly Property M1_No28_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No28_Over
            End Get
        End Property

        Public ReadOnly Property M1_No28_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No28_Under
            End Get
        End Property

        Public ReadOnly Property M1_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No29
            End Get
        End Property

        Public ReadOnly Property M1_No30_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No30_Over
            End Get
        End Property

        Public ReadOnly Property M1_No30_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No30_Under
            End Get
        End Property

        Public ReadOnly Property M1_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No31
            End Get
        End Property

        Public ReadOnly Property M1_No32_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No32_Ari
            End Get
        End Property

        Public ReadOnly Property M1_No32_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No32_Nashi
            End Get
        End Property

        Public ReadOnly Property M2_No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No01
            End Get
        End Property

        Public ReadOnly Property M2_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No02
            End Get
        End Property

        Public ReadOnly Property M2_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No03
            End Get
        End Property

        Public ReadOnly Property M2_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No04
            End Get
        End Property

        Public ReadOnly Property M2_No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No05
            End Get
        End Property

        Public ReadOnly Property M2_No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No06
            End Get
        End Property

        Public ReadOnly Property M2_No06_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No06_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No07
            End Get
        End Property

        Public ReadOnly Property M2_No08_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No08_Over
            End Get
        End Property

        Public ReadOnly Property M2_No08_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No08_Under
            End Get
        End Property

        Public ReadOnly Property M2_No09_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No09_Over
            End Get
        End Property

        Public ReadOnly Property M2_No09_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No09_Under
            End Get
        End Property

        Public ReadOnly Property M2_No10_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No10_Over
            End Get
        End Property

        Public ReadOnly Property M2_No10_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No10_Under
            End Get
        End Property

        Public ReadOnly Property M2_No11_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No11_From
            End Get
        End Property

        Public ReadOnly Property M2_No11_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No11_To
            End Get
        End Property

        Public ReadOnly Property M2_No12_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No12_Over
            End Get
        End Property

        Public ReadOnly Property M2_No12_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No12_Under
            End Get
        End Property

        Public ReadOnly Property M2_No12_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No12_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No13_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No13_Over
            End Get
        End Property

        Public ReadOnly Property M2_No13_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No13_Under
            End Get
        End Property

        Public ReadOnly Property M2_No13_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No13_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No14_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No14_Over
            End Get
        End Property

        Public ReadOnly Property M2_No14_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No14_Under
            End Get
        End Property

        Public ReadOnly Property M2_No14_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No14_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No15_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No15_Over
            End Get
        End Property

        Public ReadOnly Property M2_No15_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No15_Under
            End Get
        End Property

        Public ReadOnly Property M2_No15_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No15_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No16_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No16_Over
            End Get
        End Property

        Public ReadOnly Property M2_No16_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No16_Under
            End Get
        End Property

        Public ReadOnly Property M2_No16_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No16_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No17_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No17_Over
            End Get
        End Property

        Public ReadOnly Property M2_No17_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No17_Under
            End Get
        End Property

        Public ReadOnly Property M2_No17_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No17_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No18_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No18_Over
            End Get
        End Property

        Public ReadOnly Property M2_No18_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No18_Under
            End Get
        End Property

        Public ReadOnly Property M2_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No19
            End Get
        End Property

        Public ReadOnly Property M2_No20_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No20_Over
            End Get
        End Property

        Public ReadOnly Property M2_No20_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No20_Under
            End Get
        End Property

        Public ReadOnly Property M2_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No21
            End Get
        End Property

        Public ReadOnly Property M2_No22_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No22_Over
            End Get
        End Property

        Public ReadOnly Property M2_No22_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No22_Under
            End Get
        End Property

        Public ReadOnly Property M2_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No23
            End Get
        End Property

        Public ReadOnly Property M2_No24_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No24_Over
            End Get
        End Property

        Public ReadOnly Property M2_No24_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No24_Under
            End Get
        End Property

        Public ReadOnly Property M2_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No25
            End Get
        End Property

        Public ReadOnly Property M2_No26_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No26_Over
            End Get
        End Property

        Public ReadOnly Property M2_No26_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No26_Under
            End Get
        End Property

        Public ReadOnly Property M2_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No27
            End Get
        End Property

        Public ReadOnly Property M2_No28_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No28_Over
            End Get
        End Property

        Public ReadOnly Property M2_No28_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No28_Under
            End Get
        End Property

        Public ReadOnly Property M2_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No29
            End Get
        End Property

        Public ReadOnly Property M2_No30_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No30_Over
            End Get
        End Property

        Public ReadOnly Property M2_No30_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No30_Under
            End Get
        End Property

        Public ReadOnly Property M2_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No31
            End Get
        End Property

        Public ReadOnly Property M2_No32_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No32_Ari
            End Get
        End Property

        Public ReadOnly Property M2_No32_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No32_Nashi
            End Get
        End Property

        Public ReadOnly Property M3_No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No01
            End Get
        End Property

        Public ReadOnly Property M3_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No02
            End Get
        End Property

        Public ReadOnly Property M3_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No03
            End Get
        End Property

        Public ReadOnly Property M3_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No04
            End Get
        End Property

        Public ReadOnly Property M3_No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No05
            End Get
        End Property

        Public ReadOnly Property M3_No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No06
            End Get
        End Property

        Public ReadOnly Property M3_No06_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No06_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No07
            End Get
        End Property

        Public ReadOnly Property M3_No08_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No08_Over
            End Get
        End Property

        Public ReadOnly Property M3_No08_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No08_Under
            End Get
        End Property

        Public ReadOnly Property M3_No09_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No09_Over
            End Get
        End Property

        Public ReadOnly Property M3_No09_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No09_Under
            End Get
        End Property

        Public ReadOnly Property M3_No10_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No10_Over
            End Get
        End Property

        Public ReadOnly Property M3_No10_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No10_Under
            End Get
        End Property

        Public ReadOnly Property M3_No11_FromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No11_From
            End Get
        End Property

        Public ReadOnly Property M3_No11_ToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No11_To
            End Get
        End Property

        Public ReadOnly Property M3_No12_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No12_Over
            End Get
        End Property

        Public ReadOnly Property M3_No12_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No12_Under
            End Get
        End Property

        Public ReadOnly Property M3_No12_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No12_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No13_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No13_Over
            End Get
        End Property

        Public ReadOnly Property M3_No13_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No13_Under
            End Get
        End Property

        Public ReadOnly Property M3_No13_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No13_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No14_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No14_Over
            End Get
        End Property

        Public ReadOnly Property M3_No14_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No14_Under
            End Get
        End Property

        Public ReadOnly Property M3_No14_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No14_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No15_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No15_Over
            End Get
        End Property

        Public ReadOnly Property M3_No15_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No15_Under
            End Get
        End Property

        Public ReadOnly Property M3_No15_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No15_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No16_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No16_Over
            End Get
        End Property

        Public ReadOnly Property M3_No16_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No16_Under
            End Get
        End Property

        Public ReadOnly Property M3_No16_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No16_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No17_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No17_Over
            End Get
        End Property

        Public ReadOnly Property M3_No17_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No17_Under
            End Get
        End Property

        Public ReadOnly Property M3_No17_Under_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No17_Under_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No18_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No18_Over
            End Get
        End Property

        Public ReadOnly Property M3_No18_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No18_Under
            End Get
        End Property

        Public ReadOnly Property M3_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No19
            End Get
        End Property

        Public ReadOnly Property M3_No20_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No20_Over
            End Get
        End Property

        Public ReadOnly Property M3_No20_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No20_Under
            End Get
        End Property

        Public ReadOnly Property M3_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No21
            End Get
        End Property

        Public ReadOnly Property M3_No22_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No22_Over
            End Get
        End Property

        Public ReadOnly Property M3_No22_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No22_Under
            End Get
        End Property

        Public ReadOnly Property M3_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No23
            End Get
        End Property

        Public ReadOnly Property M3_No24_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No24_Over
            End Get
        End Property

        Public ReadOnly Property M3_No24_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No24_Under
            End Get
        End Property

        Public ReadOnly Property M3_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No25
            End Get
        End Property

        Public ReadOnly Property M3_No26_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No26_Over
            End Get
        End Property

        Public ReadOnly Property M3_No26_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No26_Under
            End Get
        End Property

        Public ReadOnly Property M3_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No27
            End Get
        End Property

        Public ReadOnly Property M3_No28_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No28_Over
            End Get
        End Property

        Public ReadOnly Property M3_No28_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No28_Under
            End Get
        End Property

        Public ReadOnly Property M3_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No29
            End Get
        End Property

        Public ReadOnly Property M3_No30_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No30_Over
            End Get
        End Property

        Public ReadOnly Property M3_No30_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No30_Under
            End Get
        End Property

        Public ReadOnly Property M3_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No31
            End Get
        End Property

        Public ReadOnly Property M3_No32_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No32_Ari
            End Get
        End Property

        Public ReadOnly Property M3_No32_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No32_Nashi
            End Get
        End Property

        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB17x04Row
            Get
                Return CType(Me.Rows(index),M_HtsWB17x04Row)
            End Get
        End Property

        Public Overloads Sub AddM_HtsWB17x04Row(ByVal row As M_HtsWB17x04Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsWB17x04Row
        Public Sub SetM1_No10_OverNull()
            Me(Me.tableM_HtsWB17x04.M1_No10_OverColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No10_UnderNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M1_No10_UnderColumn)
        End Function

        Public Sub SetM1_No10_UnderNull()
            Me(Me.tableM_HtsWB17x04.M1_No10_UnderColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M2_No01Column)
        End Function

        Public Sub SetM2_No01Null()
            Me(Me.tableM_HtsWB17x04.M2_No01Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M2_No02Column)
        End Function

        Public Sub SetM2_No02Null()
            Me(Me.tableM_HtsWB17x04.M2_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M2_No03Column)
        End Function

        Public Sub SetM2_No03Null()
            Me(Me.tableM_HtsWB17x04.M2_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M2_No04Column)
        End Function

        Public Sub SetM2_No04Null()
            Me(Me.tableM_HtsWB17x04.M2_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M3_No01Column)
        End Function

        Public Sub SetM3_No01Null()
            Me(Me.tableM_HtsWB17x04.M3_No01Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M3_No02Column)
        End Function

        Public Sub SetM3_No02Null()
            Me(Me.tableM_HtsWB17x04.M3_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M3_No03Column)
        End Function

        Public Sub SetM3_No03Null()
            Me(Me.tableM_HtsWB17x04.M3_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.M3_No04Column)
        End Function

        Public Sub SetM3_No04Null()
            Me(Me.tableM_HtsWB17x04.M3_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB17x04.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB17x04.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB17x04.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB17x04.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
