' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data

    Partial Public Class M_HtsWB13x05DataTable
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

        Public ReadOnly Property M1_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No26
            End Get
        End Property

        Public ReadOnly Property M1_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No27
            End Get
        End Property

        Public ReadOnly Property M1_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No28
            End Get
        End Property

        Public ReadOnly Property M1_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No29
            End Get
        End Property

        Public ReadOnly Property M1_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No30
            End Get
        End Property

        Public ReadOnly Property M1_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM1_No31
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

        Public ReadOnly Property M2_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No09
            End Get
        End Property

        Public ReadOnly Property M2_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No10
            End Get
        End Property

        Public ReadOnly Property M2_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No11
            End Get
        End Property

        Public ReadOnly Property M2_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No12
            End Get
        End Property

        Public ReadOnly Property M2_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No13
            End Get
        End Property

        Public ReadOnly Property M2_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No14
            End Get
        End Property

        Public ReadOnly Property M2_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No15
            End Get
        End Property

        Public ReadOnly Property M2_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No16
            End Get
        End Property

        Public ReadOnly Property M2_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No17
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

        Public ReadOnly Property M2_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No26
            End Get
        End Property

        Public ReadOnly Property M2_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No27
            End Get
        End Property

        Public ReadOnly Property M2_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No28
            End Get
        End Property

        Public ReadOnly Property M2_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No29
            End Get
        End Property

        Public ReadOnly Property M2_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No30
            End Get
        End Property

        Public ReadOnly Property M2_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM2_No31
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

        Public ReadOnly Property M3_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No09
            End Get
        End Property

        Public ReadOnly Property M3_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No10
            End Get
        End Property

        Public ReadOnly Property M3_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No11
            End Get
        End Property

        Public ReadOnly Property M3_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No12
            End Get
        End Property

        Public ReadOnly Property M3_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No13
            End Get
        End Property

        Public ReadOnly Property M3_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No14
            End Get
        End Property

        Public ReadOnly Property M3_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No15
            End Get
        End Property

        Public ReadOnly Property M3_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No16
            End Get
        End Property

        Public ReadOnly Property M3_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No17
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

        Public ReadOnly Property M3_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No26
            End Get
        End Property

        Public ReadOnly Property M3_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No27
            End Get
        End Property

        Public ReadOnly Property M3_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No28
            End Get
        End Property

        Public ReadOnly Property M3_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No29
            End Get
        End Property

        Public ReadOnly Property M3_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No30
            End Get
        End Property

        Public ReadOnly Property M3_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM3_No31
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

        Public ReadOnly Property M4_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No09
            End Get
        End Property

        Public ReadOnly Property M4_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No10
            End Get
        End Property

        Public ReadOnly Property M4_No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No11
            End Get
        End Property

        Public ReadOnly Property M4_No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No12
            End Get
        End Property

        Public ReadOnly Property M4_No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No13
            End Get
        End Property

        Public ReadOnly Property M4_No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No14
            End Get
        End Property

        Public ReadOnly Property M4_No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No15
            End Get
        End Property

        Public ReadOnly Property M4_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No16
            End Get
        End Property

        Public ReadOnly Property M4_No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No17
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

        Public ReadOnly Property M4_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No26
            End Get
        End Property

        Public ReadOnly Property M4_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No27
            End Get
        End Property

        Public ReadOnly Property M4_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No28
            End Get
        End Property

        Public ReadOnly Property M4_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No29
            End Get
        End Property

        Public ReadOnly Property M4_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No30
            End Get
        End Property

        Public ReadOnly Property M4_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM4_No31
            End Get
        End Property

        Public ReadOnly Property M5_No03_OverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No03_Over
            End Get
        End Property

        Public ReadOnly Property M5_No03_UnderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No03_Under
            End Get
        End Property

        Public ReadOnly Property M5_No05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No05
            End Get
        End Property

        Public ReadOnly Property M5_No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No07
            End Get
        End Property

        Public ReadOnly Property M5_No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No08
            End Get
        End Property

        Public ReadOnly Property M5_No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No09
            End Get
        End Property
    End Class

    Partial Public Class M_HtsWB13x05Row
        Public Function IsM1_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M1_No01Column)
        End Function

        Public Sub SetM1_No01Null()
            Me(Me.tableM_HtsWB13x05.M1_No01Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M1_No02Column)
        End Function

        Public Sub SetM1_No02Null()
            Me(Me.tableM_HtsWB13x05.M1_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M1_No03Column)
        End Function

        Public Sub SetM1_No03Null()
            Me(Me.tableM_HtsWB13x05.M1_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M1_No04Column)
        End Function

        Public Sub SetM1_No04Null()
            Me(Me.tableM_HtsWB13x05.M1_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No05Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M1_No05Column)
        End Function

        Public Sub SetM1_No05Null()
            Me(Me.tableM_HtsWB13x05.M1_No05Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No06Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M1_No06Column)
        End Function

        Public Sub SetM1_No06Null()
            Me(Me.tableM_HtsWB13x05.M1_No06Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No07Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M1_No07Column)
        End Function

        Public Sub SetM1_No07Null()
            Me(Me.tableM_HtsWB13x05.M1_No07Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM1_No08Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M1_No08Column)
        End Function

        Public Sub SetM1_No08Null()
            Me(Me.tableM_HtsWB13x05.M1_No08Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M2_No01Column)
        End Function

        Public Sub SetM2_No01Null()
            Me(Me.tableM_HtsWB13x05.M2_No01Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M2_No02Column)
        End Function

        Public Sub SetM2_No02Null()
            Me(Me.tableM_HtsWB13x05.M2_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M2_No03Column)
        End Function

        Public Sub SetM2_No03Null()
            Me(Me.tableM_HtsWB13x05.M2_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM2_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M2_No04Column)
        End Function

        Public Sub SetM2_No04Null()
            Me(Me.tableM_HtsWB13x05.M2_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M3_No01Column)
        End Function

        Public Sub SetM3_No01Null()
            Me(Me.tableM_HtsWB13x05.M3_No01Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M3_No02Column)
        End Function

        Public Sub SetM3_No02Null()
            Me(Me.tableM_HtsWB13x05.M3_No02Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M3_No03Column)
        End Function

        Public Sub SetM3_No03Null()
            Me(Me.tableM_HtsWB13x05.M3_No03Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM3_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M3_No04Column)
        End Function

        Public Sub SetM3_No04Null()
            Me(Me.tableM_HtsWB13x05.M3_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsM4_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.M4_No04Column)
        End Function

        Public Sub SetM4_No04Null()
            Me(Me.tableM_HtsWB13x05.M4_No04Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo32Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No32Column)
        End Function

        Public Sub SetNo32Null()
            Me(Me.tableM_HtsWB13x05.No32Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo33Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No33Column)
        End Function

        Public Sub SetNo33Null()
            Me(Me.tableM_HtsWB13x05.No33Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo34Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No34Column)
        End Function

        Public Sub SetNo34Null()
            Me(Me.tableM_HtsWB13x05.No34Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo35Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No35Column)
        End Function

        Public Sub SetNo35Null()
            Me(Me.tableM_HtsWB13x05.No35Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo36Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No36Column)
        End Function

        Public Sub SetNo36Null()
            Me(Me.tableM_HtsWB13x05.No36Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo37Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No37Column)
        End Function

        Public Sub SetNo37Null()
            Me(Me.tableM_HtsWB13x05.No37Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo38Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No38Column)
        End Function

        Public Sub SetNo38Null()
            Me(Me.tableM_HtsWB13x05.No38Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo39Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No39Column)
        End Function

        Public Sub SetNo39Null()
            Me(Me.tableM_HtsWB13x05.No39Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo40Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No40Column)
        End Function

        Public Sub SetNo40Null()
            Me(Me.tableM_HtsWB13x05.No40Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo41Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No41Column)
        End Function

        Public Sub SetNo41Null()
            Me(Me.tableM_HtsWB13x05.No41Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo42Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No42Column)
        End Function

        Public Sub SetNo42Null()
            Me(Me.tableM_HtsWB13x05.No42Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo43Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No43Column)
        End Function

        Public Sub SetNo43Null()
            Me(Me.tableM_HtsWB13x05.No43Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo44Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No44Column)
        End Function

        Public Sub SetNo44Null()
            Me(Me.tableM_HtsWB13x05.No44Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo45Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No45Column)
        End Function

        Public Sub SetNo45Null()
            Me(Me.tableM_HtsWB13x05.No45Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNo46Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.No46Column)
        End Function

        Public Sub SetNo46Null()
            Me(Me.tableM_HtsWB13x05.No46Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsWB13x05.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsWB13x05.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB13x05.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsWB13x05' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB13x05.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsWB13x05.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
