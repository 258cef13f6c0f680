Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB12x13Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB12x13DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB12x13Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnPageNumber As Global.System.Data.DataColumn
        
        Private columnNo01 As Global.System.Data.DataColumn
        
        Private columnNo02 As Global.System.Data.DataColumn
        
        Private columnNo03 As Global.System.Data.DataColumn
        
        Private columnNo04 As Global.System.Data.DataColumn
        
        Private columnNo05 As Global.System.Data.DataColumn
        
        Private columnNo06 As Global.System.Data.DataColumn
        
        Private columnNo07 As Global.System.Data.DataColumn
        
        Private columnNo08 As Global.System.Data.DataColumn
        
        Private columnNo09 As Global.System.Data.DataColumn
        
        Private columnNo10 As Global.System.Data.DataColumn
        
        Private columnNo11 As Global.System.Data.DataColumn
        
        Private columnNo12 As Global.System.Data.DataColumn
        
        Private columnNo13 As Global.System.Data.DataColumn
        
        Private columnNo14 As Global.System.Data.DataColumn
        
        Private columnNo15 As Global.System.Data.DataColumn
        
        Private columnNo16 As Global.System.Data.DataColumn
        
        Private columnNo17 As Global.System.Data.DataColumn
        
        Private columnNo18 As Global.System.Data.DataColumn
        
        Private columnNo19 As Global.System.Data.DataColumn
        
        Private columnNo20 As Global.System.Data.DataColumn
        
        Private columnNo21 As Global.System.Data.DataColumn
        
        Private columnM1_From As Global.System.Data.DataColumn
        
        Private columnM1_To As Global.System.Data.DataColumn
        
        Private columnM1_No22 As Global.System.Data.DataColumn
        
        Private columnM1_No23 As Global.System.Data.DataColumn
        
        Private columnM1_No24 As Global.System.Data.DataColumn
        
        Private columnM1_No25 As Global.System.Data.DataColumn
        
        Private columnM1_No26 As Global.System.Data.DataColumn
        
        Private columnM2_From As Global.System.Data.DataColumn
        
        Private columnM2_To As Global.System.Data.DataColumn
        
        Private columnM2_No22 As Global.System.Data.DataColumn
        
        Private columnM2_No23 As Global.System.Data.DataColumn
        
        Private columnM2_No24 As Global.System.Data.DataColumn
        
        Private columnM2_No25 As Global.System.Data.DataColumn
        
        Private columnM2_No26 As Global.System.Data.DataColumn
        
        Private columnM2_No27 As Global.System.Data.DataColumn
        
        Private columnM3_From As Global.System.Data.DataColumn
        
        Private columnM3_To As Global.System.Data.DataColumn
        
        Private columnM3_No22 As Global.System.Data.DataColumn
        
        Private columnM3_No23 As Global.System.Data.DataColumn
        
        Private columnM3_No24 As Global.System.Data.DataColumn
        
        Private columnM3_No25 As Global.System.Data.DataColumn
        
        Private columnM3_No26 As Global.System.Data.DataColumn
        
        Private columnM3_No27 As Global.System.Data.DataColumn
        
        Private columnM4_From As Global.System.Data.DataColumn
        
        Private columnM4_To As Global.System.Data.DataColumn
        
        Private columnM4_No22 As Global.System.Data.DataColumn
        
        Private columnM4_No23 As Global.System.Data.DataColumn
        
        Private columnM4_No24 As Global.System.Data.DataColumn
        
        Private columnM4_No25 As Global.System.Data.DataColumn
        
        Private columnM4_No26 As Global.System.Data.DataColumn
        
        Private columnM4_No27 As Global.System.Data.DataColumn
        
        Private columnM5_From As Global.System.Data.DataColumn
        
        Private columnM5_To As Global.System.Data.DataColumn
        
        Private columnM5_No22 As Global.System.Data.DataColumn
        
        Private columnM5_No23 As Global.System.Data.DataColumn
        
        Private columnM5_No24 As Global.System.Data.DataColumn
        
        Private columnM5_No25 As Global.System.Data.DataColumn
        
        Private columnM5_No26 As Global.System.Data.DataColumn
        
        Private columnM5_No27 As Global.System.Data.DataColumn
        
        Private columnM6_From As Global.System.Data.DataColumn
        
        Private columnM6_To As Global.System.Data.DataColumn
        
        Private columnM6_No22 As Global.System.Data.DataColumn
        
        Private columnM6_No23 As Global.System.Data.DataColumn
        
        Private columnM6_No24 As Global.System.Data.DataColumn
        
        Private columnM6_No25 As Global.System.Data.DataColumn
        
        Private columnM6_No26 As Global.System.Data.DataColumn
        
        Private columnM6_No27 As Global.System.Data.DataColumn
        
        Private columnToki_No22 As Global.System.Data.DataColumn
        
        Private columnToki_No27 As Global.System.Data.DataColumn
        
        Private columnKei_No22 As Global.System.Data.DataColumn
        
        Private columnKei_No23 As Global.System.Data.DataColumn
        
        Private columnKei_No24 As Global.System.Data.DataColumn
        
        Private columnKei_No25 As Global.System.Data.DataColumn
        
        Private columnKei_No26 As Global.System.Data.DataColumn
        
        Private columnKei_No27 As Global.System.Data.DataColumn
        
        Private columnM11_No28 As Global.System.Data.DataColumn
        
        Private columnM11_No29 As Global.System.Data.DataColumn
        
        Private columnM11_No30 As Global.System.Data.DataColumn
        
        Private columnM11_No31 As Global.System.Data.DataColumn
        
        Private columnM11_No32 As Global.System.Data.DataColumn
        
        Private columnM11_No33 As Global.System.Data.DataColumn
        
        Private columnM11_No39 As Global.System.Data.DataColumn
        
        Private columnM11_No41 As Global.System.Data.DataColumn
        
        Private columnM11_No42 As Global.System.Data.DataColumn
        
        Private columnM22_No28 As Global.System.Data.DataColumn
        
        Private columnM22_No29 As Global.System.Data.DataColumn
        
        Private columnM22_No30 As Global.System.Data.DataColumn
        
        Private columnM22_No31 As Global.System.Data.DataColumn
        
        Private columnM22_No32 As Global.System.Data.DataColumn
        
        Private columnM22_No33 As Global.System.Data.DataColumn
        
        Private columnM22_No39 As Global.System.Data.DataColumn
        
        Private columnM22_No41 As Global.System.Data.DataColumn
        
        Private columnM22_No42 As Global.System.Data.DataColumn
        
        Private columnM33_No28 As Global.System.Data.DataColumn
        
        Private columnM33_No29 As Global.System.Data.DataColumn
        
        Private columnM33_No30 As Global.System.Data.DataColumn
        
        Private columnM33_No31 As Global.System.Data.DataColumn
        
        Private columnM33_No32 As Global.System.Data.DataColumn
        
        Private columnM33_No33 As Global.System.Data.DataColumn
        
        Private columnM33_No39 As Global.System.Data.DataColumn
        
        Private columnM33_No41 As Global.System.Data.DataColumn
        
        Private columnM33_No42 As Global.System.Data.DataColumn
        
        Private columnKei_No30 As Global.System.Data.DataColumn
        
        Private columnKei_No31 As Global.System.Data.DataColumn
        
        Private columnKei_No32 As Global.System.Data.DataColumn
        
        Private columnKei_No33 As Global.System.Data.DataColumn
        
        Private columnKei_No34 As Global.System.Data.DataColumn
        
        Private columnKei_No35 As Global.System.Data.DataColumn
        
        Private columnKei_No36 As Global.System.Data.DataColumn
        
        Private columnKei_No37 As Global.System.Data.DataColumn
        
        Private columnKei_No38 As Global.System.Data.DataColumn
        
        Private columnKei_No39 As Global.System.Data.DataColumn
        
        Private columnKei_No40 As Global.System.Data.DataColumn
        
        Private columnKei_No42 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWB12x13Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer, ByVal No01 As String, ByVal No02 As Decimal, ByVal No03 As Decimal, ByVal No04 As Decimal, ByVal No05 As Decimal, ByVal No06 As Decimal, ByVal No07 As Decimal, ByVal No08 As Decimal, ByVal No09 As Decimal, ByVal No10 As Decimal, ByVal No11 As Decimal, ByVal No12 As Decimal, ByVal No13 As Decimal, ByVal No14 As Decimal, ByVal No15 As Decimal, ByVal No16 As Decimal, ByVal No17 As Decimal, ByVal No18 As Decimal, ByVal No19 As Decimal, ByVal No20 As Decimal, ByVal No21 As Decimal, ByVal M1_From As Date, ByVal M1_To As Date, ByVal M1_No22 As Decimal, ByVal M1_No23 As Decimal, ByVal M1_No24 As Decimal, ByVal M1_No25 As Decimal, ByVal M1_No26 As Decimal, ByVal M2_From As Date, ByVal M2_To As Date, ByVal M2_No22 As Decimal, ByVal M2_No23 As Decimal, ByVal M2_No24 As Decimal, ByVal M2_No25 As Decimal, ByVal M2_No26 As Decimal, ByVal M2_No27 As Decimal, ByVal M3_From As Date, ByVal M3_To As Date, ByVal M3_No22 As Decimal, ByVal M3_No23 As Decimal, ByVal M3_No24 As Decimal, ByVal M3_No25 As Decimal, ByVal M3_No26 As Decimal, ByVal M3_No27 As Decimal, ByVal M4_From As Date, ByVal M4_To As Date, ByVal M4_No22 As Decimal, ByVal M4_No23 As Decimal, ByVal M4_No24 As Decimal, ByVal M4_No25 As Decimal, ByVal M4_No26 As Decimal, ByVal M4_No27 As Decimal, ByVal M5_From As Date, ByVal M5_To As Date, ByVal M5_No22 As Decimal, ByVal M5_No23 As Decimal, ByVal M5_No24 As Decimal, ByVal M5_No25 As Decimal, ByVal M5_No26 As Decimal, ByVal M5_No27 As Decimal, ByVal M6_From As Date, ByVal M6_To As Date, ByVal M6_No22 As Decimal, ByVal M6_No23 As Decimal, ByVal M6_No24 As Decimal, ByVal M6_No25 As Decimal, ByVal M6_No26 As Decimal, ByVal M6_No27 As Decimal, ByVal Toki_No22 As Decimal, ByVal Toki_No27 As Decimal, ByVal Kei_No22 As Decimal, ByVal Kei_No23 As Decimal, ByVal Kei_No24 As Decimal, ByVal Kei_No25 As Decimal, ByVal Kei_No26 As Decimal, ByVal Kei_No27 As Decimal, ByVal M11_No28 As String, ByVal M11_No29 As Date, ByVal M11_No30 As Decimal, ByVal M11_No31 As Decimal, ByVal M11_No32 As Decimal, ByVal M11_No33 As Decimal, ByVal M11_No39 As Decimal, ByVal M11_No41 As Decimal, ByVal M11_No42 As Decimal, ByVal M22_No28 As String, ByVal M22_No29 As Date, ByVal M22_No30 As Decimal, ByVal M22_No31 As Decimal, ByVal M22_No32 As Decimal, ByVal M22_No33 As Decimal, ByVal M22_No39 As Decimal, ByVal M22_No41 As Decimal, ByVal M22_No42 As Decimal, ByVal M33_No28 As String, ByVal M33_No29 As Date, ByVal M33_No30 As Decimal, ByVal M33_No31 As Decimal, ByVal M33_No32 As Decimal, ByVal M33_No33 As Decimal, ByVal M33_No39 As Decimal, ByVal M33_No41 As Decimal, ByVal M33_No42 As Decimal, ByVal Kei_No30 As Decimal, ByVal Kei_No31 As Decimal, ByVal Kei_No32 As Decimal, ByVal Kei_No33 As Decimal, ByVal Kei_No34 As Decimal, ByVal Kei_No35 As Decimal, ByVal Kei_No36 As Decimal, ByVal Kei_No37 As Decimal, ByVal Kei_No38 As Decimal, ByVal Kei_No39 As Decimal, ByVal Kei_No40 As Decimal, ByVal Kei_No42 As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsWB12x13Row
            Dim rowM_HtsWB12x13Row As M_HtsWB12x13Row = CType(Me.NewRow,M_HtsWB12x13Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, No01, No02, No03, No04, No05, No06, No07, No08, No09, No10, No11, No12, No13, No14, No15, No16, No17, No18, No19, No20, No21, M1_From, M1_To, M1_No22, M1_No23, M1_No24, M1_No25, M1_No26, M2_From, M2_To, M2_No22, M2_No23, M2_No24, M2_No25, M2_No26, M2_No27, M3_From, M3_To, M3_No22, M3_No23, M3_No24, M3_No25, M3_No26, M3_No27, M4_From, M4_To, M4_No22, M4_No23, M4_No24, M4_No25, M4_No26, M4_No27, M5_From, M5_To, M5_No22, M5_No23, M5_No24, M5_No25, M5_No26, M5_No27, M6_From, M6_To, M6_No22, M6_No23, M6_No24, M6_No25, M6_No26, M6_No27, Toki_No22, Toki_No27, Kei_No22, Kei_No23, Kei_No24, Kei_No25, Kei_No26, Kei_No27, M11_No28, M11_No29, M11_No30, M11_No31, M11_No32, M11_No33, M11_No39, M11_No41, M11_No42, M22_No28, M22_No29, M22_No30, M22_No31, M22_No32, M22_No33, M22_No39, M22_No41, M22_No42, M33_No28, M33_No29, M33_No30, M33_No31, M33_No32, M33_No33, M33_No39, M33_No41, M33_No42, Kei_No30, Kei_No31, Kei_No32, Kei_No33, Kei_No34, Kei_No35, Kei_No36, Kei_No37, Kei_No38, Kei_No39, Kei_No40, Kei_No42, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsWB12x13Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsWB12x13Row)
            Return rowM_HtsWB12x13Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB12x13Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB12x13Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWB12x13DataTable = CType(MyBase.Clone,M_HtsWB12x13DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB12x13DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnNo01 = MyBase.Columns("No01")
            Me.columnNo02 = MyBase.Columns("No02")
            Me.columnNo03 = MyBase.Columns("No03")
            Me.columnNo04 = MyBase.Columns("No04")
            Me.columnNo05 = MyBase.Columns("No05")
            Me.columnNo06 = MyBase.Columns("No06")
            Me.columnNo07 = MyBase.Columns("No07")
            Me.columnNo08 = MyBase.Columns("No08")
            Me.columnNo09 = MyBase.Columns("No09")
            Me.columnNo10 = MyBase.Columns("No10")
            Me.columnNo11 = MyBase.Columns("No11")
            Me.columnNo12 = MyBase.Columns("No12")
            Me.columnNo13 = MyBase.Columns("No13")
            Me.columnNo14 = MyBase.Columns("No14")
            Me.columnNo15 = MyBase.Columns("No15")
            Me.columnNo16 = MyBase.Columns("No16")
            Me.columnNo17 = MyBase.Columns("No17")
            Me.columnNo18 = MyBase.Columns("No18")
            Me.columnNo19 = MyBase.Columns("No19")
            Me.columnNo20 = MyBase.Columns("No20")
            Me.columnNo21 = MyBase.Columns("No21")
            Me.columnM1_From = MyBase.Columns("M1_From")
            Me.columnM1_To = MyBase.Columns("M1_To")
            Me.columnM1_No22 = MyBase.Columns("M1_No22")
            Me.columnM1_No23 = MyBase.Columns("M1_No23")
            Me.columnM1_No24 = MyBase.Columns("M1_No24")
            Me.columnM1_No25 = MyBase.Columns("M1_No25")
            Me.columnM1_No26 = MyBase.Columns("M1_No26")
            Me.columnM2_From = MyBase.Columns("M2_From")
            Me.columnM2_To = MyBase.Columns("M2_To")
            Me.columnM2_No22 = MyBase.Columns("M2_No22")
            Me.columnM2_No23 = MyBase.Columns("M2_No23")
            Me.columnM2_No24 = MyBase.Columns("M2_No24")
            Me.columnM2_No25 = MyBase.Columns("M2_No25")
            Me.columnM2_No26 = MyBase.Columns("M2_No26")
            Me.columnM2_No27 = MyBase.Columns("M2_No27")
            Me.columnM3_From = MyBase.Columns("M3_From")
            Me.columnM3_To = MyBase.Columns("M3_To")
            Me.columnM3_No22 = MyBase.Columns("M3_No22")
            Me.columnM3_No23 = MyBase.Columns("M3_No23")
            Me.columnM3_No24 = MyBase.Columns("M3_No24")
            Me.columnM3_No25 = MyBase.Columns("M3_No25")
            Me.columnM3_No26 = MyBase.Columns("M3_No26")
            Me.columnM3_No27 = MyBase.Columns("M3_No27")
            Me.columnM4_From = MyBase.Columns("M4_From")
            Me.columnM4_To = MyBase.Columns("M4_To")
            Me.columnM4_No22 = MyBase.Columns("M4_No22")
            Me.columnM4_No23 = MyBase.Columns("M4_No23")
            Me.columnM4_No24 = MyBase.Columns("M4_No24")
            Me.columnM4_No25 = MyBase.Columns("M4_No25")
            Me.columnM4_No26 = MyBase.Columns("M4_No26")
            Me.columnM4_No27 = MyBase.Columns("M4_No27")
            Me.columnM5_From = MyBase.Columns("M5_From")
            Me.columnM5_To = MyBase.Columns("M5_To")
            Me.columnM5_No22 = MyBase.Columns("M5_No22")
            Me.columnM5_No23 = MyBase.Columns("M5_No23")
            Me.columnM5_No24 = MyBase.Columns("M5_No24")
            Me.columnM5_No25 = MyBase.Columns("M5_No25")
            Me.columnM5_No26 = MyBase.Columns("M5_No26")
            Me.columnM5_No27 = MyBase.Columns("M5_No27")
            Me.columnM6_From = MyBase.Columns("M6_From")
            Me.columnM6_To = MyBase.Columns("M6_To")
            Me.columnM6_No22 = MyBase.Columns("M6_No22")
            Me.columnM6_No23 = MyBase.Columns("M6_No23")
            Me.columnM6_No24 = MyBase.Columns("M6_No24")
            Me.columnM6_No25 = MyBase.Columns("M6_No25")
            Me.columnM6_No26 = MyBase.Columns("M6_No26")
            Me.columnM6_No27 = MyBase.Columns("M6_No27")
            Me.columnToki_No22 = MyBase.Columns("Toki_No22")
            Me.columnToki_No27 = MyBase.Columns("Toki_No27")
            Me.columnKei_No22 = MyBase.Columns("Kei_No22")
            Me.columnKei_No23 = MyBase.Columns("Kei_No23")
            Me.columnKei_No24 = MyBase.Columns("Kei_No24")
            Me.columnKei_No25 = MyBase.Columns("Kei_No25")
            Me.columnKei_No26 = MyBase.Columns("Kei_No26")
            Me.columnKei_No27 = MyBase.Columns("Kei_No27")
            Me.columnM11_No28 = MyBase.Columns("M11_No28")
            Me.columnM11_No29 = MyBase.Columns("M11_No29")
            Me.columnM11_No30 = MyBase.Columns("M11_No30")
            Me.columnM11_No31 = MyBase.Columns("M11_No31")
            Me.columnM11_No32 = MyBase.Columns("M11_No32")
            Me.columnM11_No33 = MyBase.Columns("M11_No33")
            Me.columnM11_No39 = MyBase.Columns("M11_No39")
            Me.columnM11_No41 = MyBase.Columns("M11_No41")
            Me.columnM11_No42 = MyBase.Columns("M11_No42")
            Me.columnM22_No28 = MyBase.Columns("M22_No28")
            Me.columnM22_No29 = MyBase.Columns("M22_No29")
            Me.columnM22_No30 = MyBase.Columns("M22_No30")
            Me.columnM22_No31 = MyBase.Columns("M22_No31")
            Me.columnM22_No32 = MyBase.Columns("M22_No32")
            Me.columnM22_No33 = MyBase.Columns("M22_No33")
            Me.columnM22_No39 = MyBase.Columns("M22_No39")
            Me.columnM22_No41 = MyBase.Columns("M22_No41")
            Me.columnM22_No42 = MyBase.Columns("M22_No42")
            Me.columnM33_No28 = MyBase.Columns("M33_No28")
            Me.columnM33_No29 = MyBase.Columns("M33_No29")
            Me.columnM33_No30 = MyBase.Columns("M33_No30")
            Me.columnM33_No31 = MyBase.Columns("M33_No31")
            Me.columnM33_No32 = MyBase.Columns("M33_No32")
            Me.columnM33_No33 = MyBase.Columns("M33_No33")
            Me.columnM33_No39 = MyBase.Columns("M33_No39")
            Me.columnM33_No41 = MyBase.Columns("M33_No41")
            Me.columnM33_No42 = MyBase.Columns("M33_No42")
            Me.columnKei_No30 = MyBase.Columns("Kei_No30")
            Me.columnKei_No31 = MyBase.Columns("Kei_No31")
            Me.columnKei_No32 = MyBase.Columns("Kei_No32")
            Me.columnKei_No33 = MyBase.Columns("Kei_No33")
            Me.columnKei_No34 = MyBase.Columns("Kei_No34")
            Me.columnKei_No35 = MyBase.Columns("Kei_No35")
            Me.columnKei_No36 = MyBase.Columns("Kei_No36")
            Me.columnKei_No37 = MyBase.Columns("Kei_No37")
            Me.columnKei_No38 = MyBase.Columns("Kei_No38")
            Me.columnKei_No39 = MyBase.Columns("Kei_No39")
            Me.columnKei_No40 = MyBase.Columns("Kei_No40")
            Me.columnKei_No42 = MyBase.Columns("Kei_No42")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
