' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data

    Partial Public Class M_HtsWB08x02DataTable
        Public ReadOnly Property M1_No13_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No13_Over
            End Get
        End Property

        Public ReadOnly Property M1_No13_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No13_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No13_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No13_Under
            End Get
        End Property

        Public ReadOnly Property M1_No14_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No14_Over
            End Get
        End Property

        Public ReadOnly Property M1_No14_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No14_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No14_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No14_Under
            End Get
        End Property

        Public ReadOnly Property M1_No15_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No15_Over
            End Get
        End Property

        Public ReadOnly Property M1_No15_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No15_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No15_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No15_Under
            End Get
        End Property

        Public ReadOnly Property M1_No16_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No16_Over
            End Get
        End Property

        Public ReadOnly Property M1_No16_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No16_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No16_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No16_Under
            End Get
        End Property

        Public ReadOnly Property M1_No17_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No17_Over
            End Get
        End Property

        Public ReadOnly Property M1_No17_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No17_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M1_No17_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No17_Under
            End Get
        End Property

        Public ReadOnly Property M1_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No18
            End Get
        End Property

        Public ReadOnly Property M1_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No19
            End Get
        End Property

        Public ReadOnly Property M1_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No20
            End Get
        End Property

        Public ReadOnly Property M1_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No21
            End Get
        End Property

        Public ReadOnly Property M1_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No22
            End Get
        End Property

        Public ReadOnly Property M1_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No23
            End Get
        End Property

        Public ReadOnly Property M1_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No24
            End Get
        End Property

        Public ReadOnly Property M1_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No25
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

        Public ReadOnly Property M2_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No07
            End Get
        End Property

        Public ReadOnly Property M2_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No08
            End Get
        End Property

        Public ReadOnly Property M2_No09_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No09_Over
            End Get
        End Property

        Public ReadOnly Property M2_No09_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No09_Over_Tani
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

        Public ReadOnly Property M2_No10_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No10_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No10_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No10_Under
            End Get
        End Property

        Public ReadOnly Property M2_No11_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No11_Ari
            End Get
        End Property

        Public ReadOnly Property M2_No11_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No11_Nashi
            End Get
        End Property

        Public ReadOnly Property M2_No12_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No12_Ari
            End Get
        End Property

        Public ReadOnly Property M2_No12_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No12_Nashi
            End Get
        End Property

        Public ReadOnly Property M2_No13_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No13_Over
            End Get
        End Property

        Public ReadOnly Property M2_No13_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No13_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No13_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No13_Under
            End Get
        End Property

        Public ReadOnly Property M2_No14_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No14_Over
            End Get
        End Property

        Public ReadOnly Property M2_No14_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No14_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No14_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No14_Under
            End Get
        End Property

        Public ReadOnly Property M2_No15_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No15_Over
            End Get
        End Property

        Public ReadOnly Property M2_No15_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No15_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No15_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No15_Under
            End Get
        End Property

        Public ReadOnly Property M2_No16_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No16_Over
            End Get
        End Property

        Public ReadOnly Property M2_No16_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No16_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No16_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No16_Under
            End Get
        End Property

        Public ReadOnly Property M2_No17_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No17_Over
            End Get
        End Property

        Public ReadOnly Property M2_No17_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No17_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M2_No17_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No17_Under
            End Get
        End Property

        Public ReadOnly Property M2_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No18
            End Get
        End Property

        Public ReadOnly Property M2_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No19
            End Get
        End Property

        Public ReadOnly Property M2_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No20
            End Get
        End Property

        Public ReadOnly Property M2_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No21
            End Get
        End Property

        Public ReadOnly Property M2_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No22
            End Get
        End Property

        Public ReadOnly Property M2_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No23
            End Get
        End Property

        Public ReadOnly Property M2_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No24
            End Get
        End Property

        Public ReadOnly Property M2_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No25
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

        Public ReadOnly Property M3_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No07
            End Get
        End Property

        Public ReadOnly Property M3_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No08
            End Get
        End Property

        Public ReadOnly Property M3_No09_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No09_Over
            End Get
        End Property

        Public ReadOnly Property M3_No09_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No09_Over_Tani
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

        Public ReadOnly Property M3_No10_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No10_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No10_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No10_Under
            End Get
        End Property

        Public ReadOnly Property M3_No11_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No11_Ari
            End Get
        End Property

        Public ReadOnly Property M3_No11_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No11_Nashi
            End Get
        End Property

        Public ReadOnly Property M3_No12_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No12_Ari
            End Get
        End Property

        Public ReadOnly Property M3_No12_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No12_Nashi
            End Get
        End Property

        Public ReadOnly Property M3_No13_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No13_Over
            End Get
        End Property

        Public ReadOnly Property M3_No13_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No13_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No13_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No13_Under
            End Get
        End Property

        Public ReadOnly Property M3_No14_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No14_Over
            End Get
        End Property

        Public ReadOnly Property M3_No14_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No14_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No14_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No14_Under
            End Get
        End Property

        Public ReadOnly Property M3_No15_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No15_Over
            End Get
        End Property

        Public ReadOnly Property M3_No15_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No15_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No15_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No15_Under
            End Get
        End Property

        Public ReadOnly Property M3_No16_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No16_Over
            End Get
        End Property

        Public ReadOnly Property M3_No16_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No16_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No16_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No16_Under
            End Get
        End Property

        Public ReadOnly Property M3_No17_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No17_Over
            End Get
        End Property

        Public ReadOnly Property M3_No17_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No17_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M3_No17_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No17_Under
            End Get
        End Property

        Public ReadOnly Property M3_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No18
            End Get
        End Property

        Public ReadOnly Property M3_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No19
            End Get
        End Property

        Public ReadOnly Property M3_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No20
            End Get
        End Property

        Public ReadOnly Property M3_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No21
            End Get
        End Property

        Public ReadOnly Property M3_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No22
            End Get
        End Property

        Public ReadOnly Property M3_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No23
            End Get
        End Property

        Public ReadOnly Property M3_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No24
            End Get
        End Property

        Public ReadOnly Property M3_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No25
            End Get
        End Property

        Public ReadOnly Property M4_No01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No01
            End Get
        End Property

        Public ReadOnly Property M4_No02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No02
            End Get
        End Property

        Public ReadOnly Property M4_No03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No03
            End Get
        End Property

        Public ReadOnly Property M4_No04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No04
            End Get
        End Property

        Public ReadOnly Property M4_No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No05
            End Get
        End Property

        Public ReadOnly Property M4_No06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No06
            End Get
        End Property

        Public ReadOnly Property M4_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No07
            End Get
        End Property

        Public ReadOnly Property M4_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No08
            End Get
        End Property

        Public ReadOnly Property M4_No09_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No09_Over
            End Get
        End Property

        Public ReadOnly Property M4_No09_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No09_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M4_No09_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No09_Under
            End Get
        End Property

        Public ReadOnly Property M4_No10_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No10_Over
            End Get
        End Property

        Public ReadOnly Property M4_No10_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No10_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M4_No10_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No10_Under
            End Get
        End Property

        Public ReadOnly Property M4_No11_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No11_Ari
            End Get
        End Property

        Public ReadOnly Property M4_No11_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No11_Nashi
            End Get
        End Property

        Public ReadOnly Property M4_No12_AriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No12_Ari
            End Get
        End Property

        Public ReadOnly Property M4_No12_NashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No12_Nashi
            End Get
        End Property

        Public ReadOnly Property M4_No13_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No13_Over
            End Get
        End Property

        Public ReadOnly Property M4_No13_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No13_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M4_No13_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No13_Under
            End Get
        End Property

        Public ReadOnly Property M4_No14_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No14_Over
            End Get
        End Property

        Public ReadOnly Property M4_No14_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No14_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M4_No14_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No14_Under
            End Get
        End Property

        Public ReadOnly Property M4_No15_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No15_Over
            End Get
        End Property

        Public ReadOnly Property M4_No15_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No15_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M4_No15_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No15_Under
            End Get
        End Property

        Public ReadOnly Property M4_No16_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No16_Over
            End Get
        End Property

        Public ReadOnly Property M4_No16_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No16_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M4_No16_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No16_Under
            End Get
        End Property

        Public ReadOnly Property M4_No17_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No17_Over
            End Get
        End Property

        Public ReadOnly Property M4_No17_Over_TaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No17_Over_Tani
            End Get
        End Property

        Public ReadOnly Property M4_No17_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No17_Under
            End Get
        End Property

        Public ReadOnly Property M4_No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No18
            End Get
        End Property

        Public ReadOnly Property M4_No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No19
            End Get
        End Property

        Public ReadOnly Property M4_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No20
            End Get
        End Property

        Public ReadOnly Property M4_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No21
            End Get
        End Property

        Public ReadOnly Property M4_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No22
            End Get
        End Property

        Public ReadOnly Property M4_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No23
            End Get
        End Property

        Public ReadOnly Property M4_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No24
            End Get
        End Property

        Public ReadOnly Property M4_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No25
            End Get
        End Property

        Public ReadOnly Property No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo26
            End Get
        End Property

        Public ReadOnly Property No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo27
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB08x02Row
            Get
                Return CType(Me.Rows(index),M_HtsWB08x02Row)
            End Get
        End Property

        Public Overloads Sub AddM_HtsWB08x02Row(ByVal row As M_HtsWB08x02Row)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class M_HtsWB08x02Row
        Public Function IsM2_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M2_No01Column)
        End Function

        Public Sub SetM2_No01Null()
            Me(Me.tableM_HtsWB08x02.M2_No01Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M2_No02Column)
        End Function

        Public Sub SetM2_No02Null()
            Me(Me.tableM_HtsWB08x02.M2_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M2_No03Column)
        End Function

        Public Sub SetM2_No03Null()
            Me(Me.tableM_HtsWB08x02.M2_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M2_No04Column)
        End Function

        Public Sub SetM2_No04Null()
            Me(Me.tableM_HtsWB08x02.M2_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M3_No01Column)
        End Function

        Public Sub SetM3_No01Null()
            Me(Me.tableM_HtsWB08x02.M3_No01Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M3_No02Column)
        End Function

        Public Sub SetM3_No02Null()
            Me(Me.tableM_HtsWB08x02.M3_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M3_No03Column)
        End Function

        Public Sub SetM3_No03Null()
            Me(Me.tableM_HtsWB08x02.M3_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M3_No04Column)
        End Function

        Public Sub SetM3_No04Null()
            Me(Me.tableM_HtsWB08x02.M3_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM4_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M4_No04Column)
        End Function

        Public Sub SetM4_No04Null()
            Me(Me.tableM_HtsWB08x02.M4_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo26Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.No26Column)
        End Function

        Public Sub SetNo26Null()
            Me(Me.tableM_HtsWB08x02.No26Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo27Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.No27Column)
        End Function

        Public Sub SetNo27Null()
            Me(Me.tableM_HtsWB08x02.No27Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB08x02.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB08x02.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB08x02.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
