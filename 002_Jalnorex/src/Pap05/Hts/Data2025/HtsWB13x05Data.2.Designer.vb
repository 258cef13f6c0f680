Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB13x05DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB13x05Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnPageNumber As Global.System.Data.DataColumn
        
        Private columnGou As Global.System.Data.DataColumn
        
        Private columnNo29_Kbn As Global.System.Data.DataColumn
        
        Private columnM1_No01 As Global.System.Data.DataColumn
        
        Private columnM1_No02 As Global.System.Data.DataColumn
        
        Private columnM1_No03 As Global.System.Data.DataColumn
        
        Private columnM1_No04 As Global.System.Data.DataColumn
        
        Private columnM1_No05 As Global.System.Data.DataColumn
        
        Private columnM1_No06 As Global.System.Data.DataColumn
        
        Private columnM1_No07 As Global.System.Data.DataColumn
        
        Private columnM1_No08 As Global.System.Data.DataColumn
        
        Private columnM1_No09 As Global.System.Data.DataColumn
        
        Private columnM1_No10 As Global.System.Data.DataColumn
        
        Private columnM1_No11 As Global.System.Data.DataColumn
        
        Private columnM1_No12 As Global.System.Data.DataColumn
        
        Private columnM1_No13 As Global.System.Data.DataColumn
        
        Private columnM1_No14 As Global.System.Data.DataColumn
        
        Private columnM1_No15 As Global.System.Data.DataColumn
        
        Private columnM1_No16 As Global.System.Data.DataColumn
        
        Private columnM1_No17 As Global.System.Data.DataColumn
        
        Private columnM1_No18 As Global.System.Data.DataColumn
        
        Private columnM1_No19 As Global.System.Data.DataColumn
        
        Private columnM1_No20 As Global.System.Data.DataColumn
        
        Private columnM1_No21 As Global.System.Data.DataColumn
        
        Private columnM1_No22 As Global.System.Data.DataColumn
        
        Private columnM1_No23 As Global.System.Data.DataColumn
        
        Private columnM1_No24 As Global.System.Data.DataColumn
        
        Private columnM1_No25 As Global.System.Data.DataColumn
        
        Private columnM1_No26 As Global.System.Data.DataColumn
        
        Private columnM1_No27 As Global.System.Data.DataColumn
        
        Private columnM1_No28 As Global.System.Data.DataColumn
        
        Private columnM1_No29 As Global.System.Data.DataColumn
        
        Private columnM1_No30 As Global.System.Data.DataColumn
        
        Private columnM1_No31 As Global.System.Data.DataColumn
        
        Private columnM2_No01 As Global.System.Data.DataColumn
        
        Private columnM2_No02 As Global.System.Data.DataColumn
        
        Private columnM2_No03 As Global.System.Data.DataColumn
        
        Private columnM2_No04 As Global.System.Data.DataColumn
        
        Private columnM2_No05 As Global.System.Data.DataColumn
        
        Private columnM2_No06 As Global.System.Data.DataColumn
        
        Private columnM2_No07 As Global.System.Data.DataColumn
        
        Private columnM2_No08 As Global.System.Data.DataColumn
        
        Private columnM2_No09 As Global.System.Data.DataColumn
        
        Private columnM2_No10 As Global.System.Data.DataColumn
        
        Private columnM2_No11 As Global.System.Data.DataColumn
        
        Private columnM2_No12 As Global.System.Data.DataColumn
        
        Private columnM2_No13 As Global.System.Data.DataColumn
        
        Private columnM2_No14 As Global.System.Data.DataColumn
        
        Private columnM2_No15 As Global.System.Data.DataColumn
        
        Private columnM2_No16 As Global.System.Data.DataColumn
        
        Private columnM2_No17 As Global.System.Data.DataColumn
        
        Private columnM2_No18 As Global.System.Data.DataColumn
        
        Private columnM2_No19 As Global.System.Data.DataColumn
        
        Private columnM2_No20 As Global.System.Data.DataColumn
        
        Private columnM2_No21 As Global.System.Data.DataColumn
        
        Private columnM2_No22 As Global.System.Data.DataColumn
        
        Private columnM2_No23 As Global.System.Data.DataColumn
        
        Private columnM2_No24 As Global.System.Data.DataColumn
        
        Private columnM2_No25 As Global.System.Data.DataColumn
        
        Private columnM2_No26 As Global.System.Data.DataColumn
        
        Private columnM2_No27 As Global.System.Data.DataColumn
        
        Private columnM2_No28 As Global.System.Data.DataColumn
        
        Private columnM2_No29 As Global.System.Data.DataColumn
        
        Private columnM2_No30 As Global.System.Data.DataColumn
        
        Private columnM2_No31 As Global.System.Data.DataColumn
        
        Private columnM3_No01 As Global.System.Data.DataColumn
        
        Private columnM3_No02 As Global.System.Data.DataColumn
        
        Private columnM3_No03 As Global.System.Data.DataColumn
        
        Private columnM3_No04 As Global.System.Data.DataColumn
        
        Private columnM3_No05 As Global.System.Data.DataColumn
        
        Private columnM3_No06 As Global.System.Data.DataColumn
        
        Private columnM3_No07 As Global.System.Data.DataColumn
        
        Private columnM3_No08 As Global.System.Data.DataColumn
        
        Private columnM3_No09 As Global.System.Data.DataColumn
        
        Private columnM3_No10 As Global.System.Data.DataColumn
        
        Private columnM3_No11 As Global.System.Data.DataColumn
        
        Private columnM3_No12 As Global.System.Data.DataColumn
        
        Private columnM3_No13 As Global.System.Data.DataColumn
        
        Private columnM3_No14 As Global.System.Data.DataColumn
        
        Private columnM3_No15 As Global.System.Data.DataColumn
        
        Private columnM3_No16 As Global.System.Data.DataColumn
        
        Private columnM3_No17 As Global.System.Data.DataColumn
        
        Private columnM3_No18 As Global.System.Data.DataColumn
        
        Private columnM3_No19 As Global.System.Data.DataColumn
        
        Private columnM3_No20 As Global.System.Data.DataColumn
        
        Private columnM3_No21 As Global.System.Data.DataColumn
        
        Private columnM3_No22 As Global.System.Data.DataColumn
        
        Private columnM3_No23 As Global.System.Data.DataColumn
        
        Private columnM3_No24 As Global.System.Data.DataColumn
        
        Private columnM3_No25 As Global.System.Data.DataColumn
        
        Private columnM3_No26 As Global.System.Data.DataColumn
        
        Private columnM3_No27 As Global.System.Data.DataColumn
        
        Private columnM3_No28 As Global.System.Data.DataColumn
        
        Private columnM3_No29 As Global.System.Data.DataColumn
        
        Private columnM3_No30 As Global.System.Data.DataColumn
        
        Private columnM3_No31 As Global.System.Data.DataColumn
        
        Private columnM4_No01 As Global.System.Data.DataColumn
        
        Private columnM4_No02 As Global.System.Data.DataColumn
        
        Private columnM4_No03 As Global.System.Data.DataColumn
        
        Private columnM4_No04 As Global.System.Data.DataColumn
        
        Private columnM4_No05 As Global.System.Data.DataColumn
        
        Private columnM4_No06 As Global.System.Data.DataColumn
        
        Private columnM4_No07 As Global.System.Data.DataColumn
        
        Private columnM4_No08 As Global.System.Data.DataColumn
        
        Private columnM4_No09 As Global.System.Data.DataColumn
        
        Private columnM4_No10 As Global.System.Data.DataColumn
        
        Private columnM4_No11 As Global.System.Data.DataColumn
        
        Private columnM4_No12 As Global.System.Data.DataColumn
        
        Private columnM4_No13 As Global.System.Data.DataColumn
        
        Private columnM4_No14 As Global.System.Data.DataColumn
        
        Private columnM4_No15 As Global.System.Data.DataColumn
        
        Private columnM4_No16 As Global.System.Data.DataColumn
        
        Private columnM4_No17 As Global.System.Data.DataColumn
        
        Private columnM4_No18 As Global.System.Data.DataColumn
        
        Private columnM4_No19 As Global.System.Data.DataColumn
        
        Private columnM4_No20 As Global.System.Data.DataColumn
        
        Private columnM4_No21 As Global.System.Data.DataColumn
        
        Private columnM4_No22 As Global.System.Data.DataColumn
        
        Private columnM4_No23 As Global.System.Data.DataColumn
        
        Private columnM4_No24 As Global.System.Data.DataColumn
        
        Private columnM4_No25 As Global.System.Data.DataColumn
        
        Private columnM4_No26 As Global.System.Data.DataColumn
        
        Private columnM4_No27 As Global.System.Data.DataColumn
        
        Private columnM4_No28 As Global.System.Data.DataColumn
        
        Private columnM4_No29 As Global.System.Data.DataColumn
        
        Private columnM4_No30 As Global.System.Data.DataColumn
        
        Private columnM4_No31 As Global.System.Data.DataColumn
        
        Private columnM5_No03_Over As Global.System.Data.DataColumn
        
        Private columnM5_No03_Under As Global.System.Data.DataColumn
        
        Private columnM5_No05 As Global.System.Data.DataColumn
        
        Private columnM5_No07 As Global.System.Data.DataColumn
        
        Private columnM5_No08 As Global.System.Data.DataColumn
        
        Private columnM5_No09 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnGou = MyBase.Columns("Gou")
            Me.columnNo29_Kbn = MyBase.Columns("No29_Kbn")
            Me.columnM1_No01 = MyBase.Columns("M1_No01")
            Me.columnM1_No02 = MyBase.Columns("M1_No02")
            Me.columnM1_No03 = MyBase.Columns("M1_No03")
            Me.columnM1_No04 = MyBase.Columns("M1_No04")
            Me.columnM1_No05 = MyBase.Columns("M1_No05")
            Me.columnM1_No06 = MyBase.Columns("M1_No06")
            Me.columnM1_No07 = MyBase.Columns("M1_No07")
            Me.columnM1_No08 = MyBase.Columns("M1_No08")
            Me.columnM1_No09 = MyBase.Columns("M1_No09")
            Me.columnM1_No10 = MyBase.Columns("M1_No10")
            Me.columnM1_No11 = MyBase.Columns("M1_No11")
            Me.columnM1_No12 = MyBase.Columns("M1_No12")
            Me.columnM1_No13 = MyBase.Columns("M1_No13")
            Me.columnM1_No14 = MyBase.Columns("M1_No14")
            Me.columnM1_No15 = MyBase.Columns("M1_No15")
            Me.columnM1_No16 = MyBase.Columns("M1_No16")
            Me.columnM1_No17 = MyBase.Columns("M1_No17")
            Me.columnM1_No18 = MyBase.Columns("M1_No18")
            Me.columnM1_No19 = MyBase.Columns("M1_No19")
            Me.columnM1_No20 = MyBase.Columns("M1_No20")
            Me.columnM1_No21 = MyBase.Columns("M1_No21")
            Me.columnM1_No22 = MyBase.Columns("M1_No22")
            Me.columnM1_No23 = MyBase.Columns("M1_No23")
            Me.columnM1_No24 = MyBase.Columns("M1_No24")
            Me.columnM1_No25 = MyBase.Columns("M1_No25")
            Me.columnM1_No26 = MyBase.Columns("M1_No26")
            Me.columnM1_No27 = MyBase.Columns("M1_No27")
            Me.columnM1_No28 = MyBase.Columns("M1_No28")
            Me.columnM1_No29 = MyBase.Columns("M1_No29")
            Me.columnM1_No30 = MyBase.Columns("M1_No30")
            Me.columnM1_No31 = MyBase.Columns("M1_No31")
            Me.columnM2_No01 = MyBase.Columns("M2_No01")
            Me.columnM2_No02 = MyBase.Columns("M2_No02")
            Me.columnM2_No03 = MyBase.Columns("M2_No03")
            Me.columnM2_No04 = MyBase.Columns("M2_No04")
            Me.columnM2_No05 = MyBase.Columns("M2_No05")
            Me.columnM2_No06 = MyBase.Columns("M2_No06")
            Me.columnM2_No07 = MyBase.Columns("M2_No07")
            Me.columnM2_No08 = MyBase.Columns("M2_No08")
            Me.columnM2_No09 = MyBase.Columns("M2_No09")
            Me.columnM2_No10 = MyBase.Columns("M2_No10")
            Me.columnM2_No11 = MyBase.Columns("M2_No11")
            Me.columnM2_No12 = MyBase.Columns("M2_No12")
            Me.columnM2_No13 = MyBase.Columns("M2_No13")
            Me.columnM2_No14 = MyBase.Columns("M2_No14")
            Me.columnM2_No15 = MyBase.Columns("M2_No15")
            Me.columnM2_No16 = MyBase.Columns("M2_No16")
            Me.columnM2_No17 = MyBase.Columns("M2_No17")
            Me.columnM2_No18 = MyBase.Columns("M2_No18")
            Me.columnM2_No19 = MyBase.Columns("M2_No19")
            Me.columnM2_No20 = MyBase.Columns("M2_No20")
            Me.columnM2_No21 = MyBase.Columns("M2_No21")
            Me.columnM2_No22 = MyBase.Columns("M2_No22")
            Me.columnM2_No23 = MyBase.Columns("M2_No23")
            Me.columnM2_No24 = MyBase.Columns("M2_No24")
            Me.columnM2_No25 = MyBase.Columns("M2_No25")
            Me.columnM2_No26 = MyBase.Columns("M2_No26")
            Me.columnM2_No27 = MyBase.Columns("M2_No27")
            Me.columnM2_No28 = MyBase.Columns("M2_No28")
            Me.columnM2_No29 = MyBase.Columns("M2_No29")
            Me.columnM2_No30 = MyBase.Columns("M2_No30")
            Me.columnM2_No31 = MyBase.Columns("M2_No31")
            Me.columnM3_No01 = MyBase.Columns("M3_No01")
            Me.columnM3_No02 = MyBase.Columns("M3_No02")
            Me.columnM3_No03 = MyBase.Columns("M3_No03")
            Me.columnM3_No04 = MyBase.Columns("M3_No04")
            Me.columnM3_No05 = MyBase.Columns("M3_No05")
            Me.columnM3_No06 = MyBase.Columns("M3_No06")
            Me.columnM3_No07 = MyBase.Columns("M3_No07")
            Me.columnM3_No08 = MyBase.Columns("M3_No08")
            Me.columnM3_No09 = MyBase.Columns("M3_No09")
            Me.columnM3_No10 = MyBase.Columns("M3_No10")
            Me.columnM3_No11 = MyBase.Columns("M3_No11")
            Me.columnM3_No12 = MyBase.Columns("M3_No12")
            Me.columnM3_No13 = MyBase.Columns("M3_No13")
            Me.columnM3_No14 = MyBase.Columns("M3_No14")
            Me.columnM3_No15 = MyBase.Columns("M3_No15")
            Me.columnM3_No16 = MyBase.Columns("M3_No16")
            Me.columnM3_No17 = MyBase.Columns("M3_No17")
            Me.columnM3_No18 = MyBase.Columns("M3_No18")
            Me.columnM3_No19 = MyBase.Columns("M3_No19")
            Me.columnM3_No20 = MyBase.Columns("M3_No20")
            Me.columnM3_No21 = MyBase.Columns("M3_No21")
            Me.columnM3_No22 = MyBase.Columns("M3_No22")
            Me.columnM3_No23 = MyBase.Columns("M3_No23")
            Me.columnM3_No24 = MyBase.Columns("M3_No24")
            Me.columnM3_No25 = MyBase.Columns("M3_No25")
            Me.columnM3_No26 = MyBase.Columns("M3_No26")
            Me.columnM3_No27 = MyBase.Columns("M3_No27")
            Me.columnM3_No28 = MyBase.Columns("M3_No28")
            Me.columnM3_No29 = MyBase.Columns("M3_No29")
            Me.columnM3_No30 = MyBase.Columns("M3_No30")
            Me.columnM3_No31 = MyBase.Columns("M3_No31")
            Me.columnM4_No01 = MyBase.Columns("M4_No01")
            Me.columnM4_No02 = MyBase.Columns("M4_No02")
            Me.columnM4_No03 = MyBase.Columns("M4_No03")
            Me.columnM4_No04 = MyBase.Columns("M4_No04")
            Me.columnM4_No05 = MyBase.Columns("M4_No05")
            Me.columnM4_No06 = MyBase.Columns("M4_No06")
            Me.columnM4_No07 = MyBase.Columns("M4_No07")
            Me.columnM4_No08 = MyBase.Columns("M4_No08")
            Me.columnM4_No09 = MyBase.Columns("M4_No09")
            Me.columnM4_No10 = MyBase.Columns("M4_No10")
            Me.columnM4_No11 = MyBase.Columns("M4_No11")
            Me.columnM4_No12 = MyBase.Columns("M4_No12")
            Me.columnM4_No13 = MyBase.Columns("M4_No13")
            Me.columnM4_No14 = MyBase.Columns("M4_No14")
            Me.columnM4_No15 = MyBase.Columns("M4_No15")
            Me.columnM4_No16 = MyBase.Columns("M4_No16")
            Me.columnM4_No17 = MyBase.Columns("M4_No17")
            Me.columnM4_No18 = MyBase.Columns("M4_No18")
            Me.columnM4_No19 = MyBase.Columns("M4_No19")
            Me.columnM4_No20 = MyBase.Columns("M4_No20")
            Me.columnM4_No21 = MyBase.Columns("M4_No21")
            Me.columnM4_No22 = MyBase.Columns("M4_No22")
            Me.columnM4_No23 = MyBase.Columns("M4_No23")
            Me.columnM4_No24 = MyBase.Columns("M4_No24")
            Me.columnM4_No25 = MyBase.Columns("M4_No25")
            Me.columnM4_No26 = MyBase.Columns("M4_No26")
            Me.columnM4_No27 = MyBase.Columns("M4_No27")
            Me.columnM4_No28 = MyBase.Columns("M4_No28")
            Me.columnM4_No29 = MyBase.Columns("M4_No29")
            Me.columnM4_No30 = MyBase.Columns("M4_No30")
            Me.columnM4_No31 = MyBase.Columns("M4_No31")
            Me.columnM5_No03_Over = MyBase.Columns("M5_No03_Over")
            Me.columnM5_No03_Under = MyBase.Columns("M5_No03_Under")
            Me.columnM5_No05 = MyBase.Columns("M5_No05")
            Me.columnM5_No07 = MyBase.Columns("M5_No07")
            Me.columnM5_No08 = MyBase.Columns("M5_No08")
            Me.columnM5_No09 = MyBase.Columns("M5_No09")
            Me.columnM5_No10 = MyBase.Columns("M5_No10")
            Me.columnM5_No16 = MyBase.Columns("M5_No16")
            Me.columnM5_No20 = MyBase.Columns("M5_No20")
            Me.columnM5_No21 = MyBase.Columns("M5_No21")
            Me.columnM5_No22 = MyBase.Columns("M5_No22")
            Me.columnM5_No23 = MyBase.Columns("M5_No23")
            Me.columnM5_No24 = MyBase.Columns("M5_No24")
            Me.columnM5_No25 = MyBase.Columns("M5_No25")
            Me.columnM5_No26 = MyBase.Columns("M5_No26")
            Me.columnM5_No27 = MyBase.Columns("M5_No27")
            Me.columnM5_No28 = MyBase.Columns("M5_No28")
            Me.columnM5_No29 = MyBase.Columns("M5_No29")
            Me.columnM5_No30 = MyBase.Columns("M5_No30")
            Me.columnM5_No31 = MyBase.Columns("M5_No31")
            Me.columnNo32 = MyBase.Columns("No32")
            Me.columnNo33 = MyBase.Columns("No33")
            Me.columnNo34 = MyBase.Columns("No34")
            Me.columnNo35_Kbn = MyBase.Columns("No35_Kbn")
            Me.columnNo35 = MyBase.Columns("No35")
            Me.columnNo36 = MyBase.Columns("No36")
            Me.columnNo37 = MyBase.Columns("No37")
            Me.columnNo38 = MyBase.Columns("No38")
            Me.columnNo39 = MyBase.Columns("No39")
            Me.columnNo40 = MyBase.Columns("No40")
            Me.columnNo41_Kbn = MyBase.Columns("No41_Kbn")
            Me.columnNo41 = MyBase.Columns("No41")
            Me.columnNo42 = MyBase.Columns("No42")
            Me.columnNo43 = MyBase.Columns("No43")
            Me.columnNo44 = MyBase.Columns("No44")
            Me.columnNo45 = MyBase.Columns("No45")
            Me.columnNo46 = MyBase.Columns("No46")
            Me.columnSonota = MyBase.Columns("Sonota")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
