Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB08x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB08x02Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnPageNumber As Global.System.Data.DataColumn
        
        Private columnNo16_Kbn As Global.System.Data.DataColumn
        
        Private columnNo17_Kbn As Global.System.Data.DataColumn
        
        Private columnM1_No01 As Global.System.Data.DataColumn
        
        Private columnM1_No02 As Global.System.Data.DataColumn
        
        Private columnM1_No03 As Global.System.Data.DataColumn
        
        Private columnM1_No04 As Global.System.Data.DataColumn
        
        Private columnM1_No05 As Global.System.Data.DataColumn
        
        Private columnM1_No06 As Global.System.Data.DataColumn
        
        Private columnM1_No07 As Global.System.Data.DataColumn
        
        Private columnM1_No08 As Global.System.Data.DataColumn
        
        Private columnM1_No09_Over As Global.System.Data.DataColumn
        
        Private columnM1_No09_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No09_Under As Global.System.Data.DataColumn
        
        Private columnM1_No10_Over As Global.System.Data.DataColumn
        
        Private columnM1_No10_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No10_Under As Global.System.Data.DataColumn
        
        Private columnM1_No11_Ari As Global.System.Data.DataColumn
        
        Private columnM1_No11_Nashi As Global.System.Data.DataColumn
        
        Private columnM1_No12_Ari As Global.System.Data.DataColumn
        
        Private columnM1_No12_Nashi As Global.System.Data.DataColumn
        
        Private columnM1_No13_Over As Global.System.Data.DataColumn
        
        Private columnM1_No13_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No13_Under As Global.System.Data.DataColumn
        
        Private columnM1_No14_Over As Global.System.Data.DataColumn
        
        Private columnM1_No14_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No14_Under As Global.System.Data.DataColumn
        
        Private columnM1_No15_Over As Global.System.Data.DataColumn
        
        Private columnM1_No15_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No15_Under As Global.System.Data.DataColumn
        
        Private columnM1_No16_Over As Global.System.Data.DataColumn
        
        Private columnM1_No16_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No16_Under As Global.System.Data.DataColumn
        
        Private columnM1_No17_Over As Global.System.Data.DataColumn
        
        Private columnM1_No17_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM1_No17_Under As Global.System.Data.DataColumn
        
        Private columnM1_No18 As Global.System.Data.DataColumn
        
        Private columnM1_No19 As Global.System.Data.DataColumn
        
        Private columnM1_No20 As Global.System.Data.DataColumn
        
        Private columnM1_No21 As Global.System.Data.DataColumn
        
        Private columnM1_No22 As Global.System.Data.DataColumn
        
        Private columnM1_No23 As Global.System.Data.DataColumn
        
        Private columnM1_No24 As Global.System.Data.DataColumn
        
        Private columnM1_No25 As Global.System.Data.DataColumn
        
        Private columnM2_No01 As Global.System.Data.DataColumn
        
        Private columnM2_No02 As Global.System.Data.DataColumn
        
        Private columnM2_No03 As Global.System.Data.DataColumn
        
        Private columnM2_No04 As Global.System.Data.DataColumn
        
        Private columnM2_No05 As Global.System.Data.DataColumn
        
        Private columnM2_No06 As Global.System.Data.DataColumn
        
        Private columnM2_No07 As Global.System.Data.DataColumn
        
        Private columnM2_No08 As Global.System.Data.DataColumn
        
        Private columnM2_No09_Over As Global.System.Data.DataColumn
        
        Private columnM2_No09_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No09_Under As Global.System.Data.DataColumn
        
        Private columnM2_No10_Over As Global.System.Data.DataColumn
        
        Private columnM2_No10_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No10_Under As Global.System.Data.DataColumn
        
        Private columnM2_No11_Ari As Global.System.Data.DataColumn
        
        Private columnM2_No11_Nashi As Global.System.Data.DataColumn
        
        Private columnM2_No12_Ari As Global.System.Data.DataColumn
        
        Private columnM2_No12_Nashi As Global.System.Data.DataColumn
        
        Private columnM2_No13_Over As Global.System.Data.DataColumn
        
        Private columnM2_No13_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No13_Under As Global.System.Data.DataColumn
        
        Private columnM2_No14_Over As Global.System.Data.DataColumn
        
        Private columnM2_No14_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No14_Under As Global.System.Data.DataColumn
        
        Private columnM2_No15_Over As Global.System.Data.DataColumn
        
        Private columnM2_No15_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No15_Under As Global.System.Data.DataColumn
        
        Private columnM2_No16_Over As Global.System.Data.DataColumn
        
        Private columnM2_No16_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No16_Under As Global.System.Data.DataColumn
        
        Private columnM2_No17_Over As Global.System.Data.DataColumn
        
        Private columnM2_No17_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM2_No17_Under As Global.System.Data.DataColumn
        
        Private columnM2_No18 As Global.System.Data.DataColumn
        
        Private columnM2_No19 As Global.System.Data.DataColumn
        
        Private columnM2_No20 As Global.System.Data.DataColumn
        
        Private columnM2_No21 As Global.System.Data.DataColumn
        
        Private columnM2_No22 As Global.System.Data.DataColumn
        
        Private columnM2_No23 As Global.System.Data.DataColumn
        
        Private columnM2_No24 As Global.System.Data.DataColumn
        
        Private columnM2_No25 As Global.System.Data.DataColumn
        
        Private columnM3_No01 As Global.System.Data.DataColumn
        
        Private columnM3_No02 As Global.System.Data.DataColumn
        
        Private columnM3_No03 As Global.System.Data.DataColumn
        
        Private columnM3_No04 As Global.System.Data.DataColumn
        
        Private columnM3_No05 As Global.System.Data.DataColumn
        
        Private columnM3_No06 As Global.System.Data.DataColumn
        
        Private columnM3_No07 As Global.System.Data.DataColumn
        
        Private columnM3_No08 As Global.System.Data.DataColumn
        
        Private columnM3_No09_Over As Global.System.Data.DataColumn
        
        Private columnM3_No09_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No09_Under As Global.System.Data.DataColumn
        
        Private columnM3_No10_Over As Global.System.Data.DataColumn
        
        Private columnM3_No10_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No10_Under As Global.System.Data.DataColumn
        
        Private columnM3_No11_Ari As Global.System.Data.DataColumn
        
        Private columnM3_No11_Nashi As Global.System.Data.DataColumn
        
        Private columnM3_No12_Ari As Global.System.Data.DataColumn
        
        Private columnM3_No12_Nashi As Global.System.Data.DataColumn
        
        Private columnM3_No13_Over As Global.System.Data.DataColumn
        
        Private columnM3_No13_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No13_Under As Global.System.Data.DataColumn
        
        Private columnM3_No14_Over As Global.System.Data.DataColumn
        
        Private columnM3_No14_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No14_Under As Global.System.Data.DataColumn
        
        Private columnM3_No15_Over As Global.System.Data.DataColumn
        
        Private columnM3_No15_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No15_Under As Global.System.Data.DataColumn
        
        Private columnM3_No16_Over As Global.System.Data.DataColumn
        
        Private columnM3_No16_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No16_Under As Global.System.Data.DataColumn
        
        Private columnM3_No17_Over As Global.System.Data.DataColumn
        
        Private columnM3_No17_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM3_No17_Under As Global.System.Data.DataColumn
        
        Private columnM3_No18 As Global.System.Data.DataColumn
        
        Private columnM3_No19 As Global.System.Data.DataColumn
        
        Private columnM3_No20 As Global.System.Data.DataColumn
        
        Private columnM3_No21 As Global.System.Data.DataColumn
        
        Private columnM3_No22 As Global.System.Data.DataColumn
        
        Private columnM3_No23 As Global.System.Data.DataColumn
        
        Private columnM3_No24 As Global.System.Data.DataColumn
        
        Private columnM3_No25 As Global.System.Data.DataColumn
        
        Private columnM4_No01 As Global.System.Data.DataColumn
        
        Private columnM4_No02 As Global.System.Data.DataColumn
        
        Private columnM4_No03 As Global.System.Data.DataColumn
        
        Private columnM4_No04 As Global.System.Data.DataColumn
        
        Private columnM4_No05 As Global.System.Data.DataColumn
        
        Private columnM4_No06 As Global.System.Data.DataColumn
        
        Private columnM4_No07 As Global.System.Data.DataColumn
        
        Private columnM4_No08 As Global.System.Data.DataColumn
        
        Private columnM4_No09_Over As Global.System.Data.DataColumn
        
        Private columnM4_No09_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No09_Under As Global.System.Data.DataColumn
        
        Private columnM4_No10_Over As Global.System.Data.DataColumn
        
        Private columnM4_No10_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No10_Under As Global.System.Data.DataColumn
        
        Private columnM4_No11_Ari As Global.System.Data.DataColumn
        
        Private columnM4_No11_Nashi As Global.System.Data.DataColumn
        
        Private columnM4_No12_Ari As Global.System.Data.DataColumn
        
        Private columnM4_No12_Nashi As Global.System.Data.DataColumn
        
        Private columnM4_No13_Over As Global.System.Data.DataColumn
        
        Private columnM4_No13_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No13_Under As Global.System.Data.DataColumn
        
        Private columnM4_No14_Over As Global.System.Data.DataColumn
        
        Private columnM4_No14_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No14_Under As Global.System.Data.DataColumn
        
        Private columnM4_No15_Over As Global.System.Data.DataColumn
        
        Private columnM4_No15_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No15_Under As Global.System.Data.DataColumn
        
        Private columnM4_No16_Over As Global.System.Data.DataColumn
        
        Private columnM4_No16_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No16_Under As Global.System.Data.DataColumn
        
        Private columnM4_No17_Over As Global.System.Data.DataColumn
        
        Private columnM4_No17_Over_Tani As Global.System.Data.DataColumn
        
        Private columnM4_No17_Under As Global.System.Data.DataColumn
        
        Private columnM4_No18 As Global.System.Data.DataColumn
        
        Private columnM4_No19 As Global.System.Data.DataColumn
        
        Private columnM4_No20 As Global.System.Data.DataColumn
        
        Private columnM4_No21 As Global.System.Data.DataColumn
        
        Private columnM4_No22 As Global.System.Data.DataColumn
        
        Private columnM4_No23 As Global.System.Data.DataColumn
        
        Private columnM4_No24 As Global.System.Data.DataColumn
        
        Private columnM4_No25 As Global.System.Data.DataColumn
        
        Private columnNo26 As Global.System.Data.DataColumn
        
        Private columnNo27 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB08x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB08x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWB08x02DataTable = CType(MyBase.Clone,M_HtsWB08x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB08x02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnNo16_Kbn = MyBase.Columns("No16_Kbn")
            Me.columnNo17_Kbn = MyBase.Columns("No17_Kbn")
            Me.columnM1_No01 = MyBase.Columns("M1_No01")
            Me.columnM1_No02 = MyBase.Columns("M1_No02")
            Me.columnM1_No03 = MyBase.Columns("M1_No03")
            Me.columnM1_No04 = MyBase.Columns("M1_No04")
            Me.columnM1_No05 = MyBase.Columns("M1_No05")
            Me.columnM1_No06 = MyBase.Columns("M1_No06")
            Me.columnM1_No07 = MyBase.Columns("M1_No07")
            Me.columnM1_No08 = MyBase.Columns("M1_No08")
            Me.columnM1_No09_Over = MyBase.Columns("M1_No09_Over")
            Me.columnM1_No09_Over_Tani = MyBase.Columns("M1_No09_Over_Tani")
            Me.columnM1_No09_Under = MyBase.Columns("M1_No09_Under")
            Me.columnM1_No10_Over = MyBase.Columns("M1_No10_Over")
            Me.columnM1_No10_Over_Tani = MyBase.Columns("M1_No10_Over_Tani")
            Me.columnM1_No10_Under = MyBase.Columns("M1_No10_Under")
            Me.columnM1_No11_Ari = MyBase.Columns("M1_No11_Ari")
            Me.columnM1_No11_Nashi = MyBase.Columns("M1_No11_Nashi")
            Me.columnM1_No12_Ari = MyBase.Columns("M1_No12_Ari")
            Me.columnM1_No12_Nashi = MyBase.Columns("M1_No12_Nashi")
            Me.columnM1_No13_Over = MyBase.Columns("M1_No13_Over")
            Me.columnM1_No13_Over_Tani = MyBase.Columns("M1_No13_Over_Tani")
            Me.columnM1_No13_Under = MyBase.Columns("M1_No13_Under")
            Me.columnM1_No14_Over = MyBase.Columns("M1_No14_Over")
            Me.columnM1_No14_Over_Tani = MyBase.Columns("M1_No14_Over_Tani")
            Me.columnM1_No14_Under = MyBase.Columns("M1_No14_Under")
            Me.columnM1_No15_Over = MyBase.Columns("M1_No15_Over")
            Me.columnM1_No15_Over_Tani = MyBase.Columns("M1_No15_Over_Tani")
            Me.columnM1_No15_Under = MyBase.Columns("M1_No15_Under")
            Me.columnM1_No16_Over = MyBase.Columns("M1_No16_Over")
            Me.columnM1_No16_Over_Tani = MyBase.Columns("M1_No16_Over_Tani")
            Me.columnM1_No16_Under = MyBase.Columns("M1_No16_Under")
            Me.columnM1_No17_Over = MyBase.Columns("M1_No17_Over")
            Me.columnM1_No17_Over_Tani = MyBase.Columns("M1_No17_Over_Tani")
            Me.columnM1_No17_Under = MyBase.Columns("M1_No17_Under")
            Me.columnM1_No18 = MyBase.Columns("M1_No18")
            Me.columnM1_No19 = MyBase.Columns("M1_No19")
            Me.columnM1_No20 = MyBase.Columns("M1_No20")
            Me.columnM1_No21 = MyBase.Columns("M1_No21")
            Me.columnM1_No22 = MyBase.Columns("M1_No22")
            Me.columnM1_No23 = MyBase.Columns("M1_No23")
            Me.columnM1_No24 = MyBase.Columns("M1_No24")
            Me.columnM1_No25 = MyBase.Columns("M1_No25")
            Me.columnM2_No01 = MyBase.Columns("M2_No01")
            Me.columnM2_No02 = MyBase.Columns("M2_No02")
            Me.columnM2_No03 = MyBase.Columns("M2_No03")
            Me.columnM2_No04 = MyBase.Columns("M2_No04")
            Me.columnM2_No05 = MyBase.Columns("M2_No05")
            Me.columnM2_No06 = MyBase.Columns("M2_No06")
            Me.columnM2_No07 = MyBase.Columns("M2_No07")
            Me.columnM2_No08 = MyBase.Columns("M2_No08")
            Me.columnM2_No09_Over = MyBase.Columns("M2_No09_Over")
            Me.columnM2_No09_Over_Tani = MyBase.Columns("M2_No09_Over_Tani")
            Me.columnM2_No09_Under = MyBase.Columns("M2_No09_Under")
            Me.columnM2_No10_Over = MyBase.Columns("M2_No10_Over")
            Me.columnM2_No10_Over_Tani = MyBase.Columns("M2_No10_Over_Tani")
            Me.columnM2_No10_Under = MyBase.Columns("M2_No10_Under")
            Me.columnM2_No11_Ari = MyBase.Columns("M2_No11_Ari")
            Me.columnM2_No11_Nashi = MyBase.Columns("M2_No11_Nashi")
            Me.columnM2_No12_Ari = MyBase.Columns("M2_No12_Ari")
            Me.columnM2_No12_Nashi = MyBase.Columns("M2_No12_Nashi")
            Me.columnM2_No13_Over = MyBase.Columns("M2_No13_Over")
            Me.columnM2_No13_Over_Tani = MyBase.Columns("M2_No13_Over_Tani")
            Me.columnM2_No13_Under = MyBase.Columns("M2_No13_Under")
            Me.columnM2_No14_Over = MyBase.Columns("M2_No14_Over")
            Me.columnM2_No14_Over_Tani = MyBase.Columns("M2_No14_Over_Tani")
            Me.columnM2_No14_Under = MyBase.Columns("M2_No14_Under")
            Me.columnM2_No15_Over = MyBase.Columns("M2_No15_Over")
            Me.columnM2_No15_Over_Tani = MyBase.Columns("M2_No15_Over_Tani")
            Me.columnM2_No15_Under = MyBase.Columns("M2_No15_Under")
            Me.columnM2_No16_Over = MyBase.Columns("M2_No16_Over")
            Me.columnM2_No16_Over_Tani = MyBase.Columns("M2_No16_Over_Tani")
            Me.columnM2_No16_Under = MyBase.Columns("M2_No16_Under")
            Me.columnM2_No17_Over = MyBase.Columns("M2_No17_Over")
            Me.columnM2_No17_Over_Tani = MyBase.Columns("M2_No17_Over_Tani")
            Me.columnM2_No17_Under = MyBase.Columns("M2_No17_Under")
            Me.columnM2_No18 = MyBase.Columns("M2_No18")
            Me.columnM2_No19 = MyBase.Columns("M2_No19")
            Me.columnM2_No20 = MyBase.Columns("M2_No20")
            Me.columnM2_No21 = MyBase.Columns("M2_No21")
            Me.columnM2_No22 = MyBase.Columns("M2_No22")
            Me.columnM2_No23 = MyBase.Columns("M2_No23")
            Me.columnM2_No24 = MyBase.Columns("M2_No24")
            Me.columnM2_No25 = MyBase.Columns("M2_No25")
            Me.columnM3_No01 = MyBase.Columns("M3_No01")
            Me.columnM3_No02 = MyBase.Columns("M3_No02")
            Me.columnM3_No03 = MyBase.Columns("M3_No03")
            Me.columnM3_No04 = MyBase.Columns("M3_No04")
            Me.columnM3_No05 = MyBase.Columns("M3_No05")
            Me.columnM3_No06 = MyBase.Columns("M3_No06")
            Me.columnM3_No07 = MyBase.Columns("M3_No07")
            Me.columnM3_No08 = MyBase.Columns("M3_No08")
            Me.columnM3_No09_Over = MyBase.Columns("M3_No09_Over")
            Me.columnM3_No09_Over_Tani = MyBase.Columns("M3_No09_Over_Tani")
            Me.columnM3_No09_Under = MyBase.Columns("M3_No09_Under")
            Me.columnM3_No10_Over = MyBase.Columns("M3_No10_Over")
            Me.columnM3_No10_Over_Tani = MyBase.Columns("M3_No10_Over_Tani")
            Me.columnM3_No10_Under = MyBase.Columns("M3_No10_Under")
            Me.columnM3_No11_Ari = MyBase.Columns("M3_No11_Ari")
            Me.columnM3_No11_Nashi = MyBase.Columns("M3_No11_Nashi")
            Me.columnM3_No12_Ari = MyBase.Columns("M3_No12_Ari")
            Me.columnM3_No12_Nashi = MyBase.Columns("M3_No12_Nashi")
            Me.columnM3_No13_Over = MyBase.Columns("M3_No13_Over")
            Me.columnM3_No13_Over_Tani = MyBase.Columns("M3_No13_Over_Tani")
            Me.columnM3_No13_Under = MyBase.Columns("M3_No13_Under")
            Me.columnM3_No14_Over = MyBase.Columns("M3_No14_Over")
            Me.columnM3_No14_Over_Tani = MyBase.Columns("M3_No14_Over_Tani")
            Me.columnM3_No14_Under = MyBase.Columns("M3_No14_Under")
            Me.columnM3_No15_Over = MyBase.Columns("M3_No15_Over")
            Me.columnM3_No15_Over_Tani = MyBase.Columns("M3_No15_Over_Tani")
            Me.columnM3_No15_Under = MyBase.Columns("M3_No15_Under")
            Me.columnM3_No16_Over = MyBase.Columns("M3_No16_Over")
            Me.columnM3_No16_Over_Tani = MyBase.Columns("M3_No16_Over_Tani")
            Me.columnM3_No16_Under = MyBase.Columns("M3_No16_Under")
            Me.columnM3_No17_Over = MyBase.Columns("M3_No17_Over")
            Me.columnM3_No17_Over_Tani = MyBase.Columns("M3_No17_Over_Tani")
            Me.columnM3_No17_Under = MyBase.Columns("M3_No17_Under")
            Me.columnM3_No18 = MyBase.Columns("M3_No18")
            Me.columnM3_No19 = MyBase.Columns("M3_No19")
            Me.columnM3_No20 = MyBase.Columns("M3_No20")
            Me.columnM3_No21 = MyBase.Columns("M3_No21")
            Me.columnM3_No22 = MyBase.Columns("M3_No22")
            Me.columnM3_No23 = MyBase.Columns("M3_No23")
            Me.columnM3_No24 = MyBase.Columns("M3_No24")
            Me.columnM3_No25 = MyBase.Columns("M3_No25")
            Me.columnM4_No01 = MyBase.Columns("M4_No01")
            Me.columnM4_No02 = MyBase.Columns("M4_No02")
            Me.columnM4_No03 = MyBase.Columns("M4_No03")
            Me.columnM4_No04 = MyBase.Columns("M4_No04")
            Me.columnM4_No05 = MyBase.Columns("M4_No05")
            Me.columnM4_No06 = MyBase.Columns("M4_No06")
            Me.columnM4_No07 = MyBase.Columns("M4_No07")
            Me.columnM4_No08 = MyBase.Columns("M4_No08")
            Me.columnM4_No09_Over = MyBase.Columns("M4_No09_Over")
            Me.columnM4_No09_Over_Tani = MyBase.Columns("M4_No09_Over_Tani")
            Me.columnM4_No09_Under = MyBase.Columns("M4_No09_Under")
            Me.columnM4_No10_Over = MyBase.Columns("M4_No10_Over")
            Me.columnM4_No10_Over_Tani = MyBase.Columns("M4_No10_Over_Tani")
            Me.columnM4_No10_Under = MyBase.Columns("M4_No10_Under")
            Me.columnM4_No11_Ari = MyBase.Columns("M4_No11_Ari")
            Me.columnM4_No11_Nashi = MyBase.Columns("M4_No11_Nashi")
            Me.columnM4_No12_Ari = MyBase.Columns("M4_No12_Ari")
            Me.columnM4_No12_Nashi = MyBase.Columns("M4_No12_Nashi")
            Me.columnM4_No13_Over = MyBase.Columns("M4_No13_Over")
            Me.columnM4_No13_Over_Tani = MyBase.Columns("M4_No13_Over_Tani")
            Me.columnM4_No13_Under = MyBase.Columns("M4_No13_Under")
            Me.columnM4_No14_Over = MyBase.Columns("M4_No14_Over")
            Me.columnM4_No14_Over_Tani = MyBase.Columns("M4_No14_Over_Tani")
            Me.columnM4_No14_Under = MyBase.Columns("M4_No14_Under")
            Me.columnM4_No15_Over = MyBase.Columns("M4_No15_Over")
            Me.columnM4_No15_Over_Tani = MyBase.Columns("M4_No15_Over_Tani")
            Me.columnM4_No15_Under = MyBase.Columns("M4_No15_Under")
            Me.columnM4_No16_Over = MyBase.Columns("M4_No16_Over")
            Me.columnM4_No16_Over_Tani = MyBase.Columns("M4_No16_Over_Tani")
            Me.columnM4_No16_Under = MyBase.Columns("M4_No16_Under")
            Me.columnM4_No17_Over = MyBase.Columns("M4_No17_Over")
            Me.columnM4_No17_Over_Tani = MyBase.Columns("M4_No17_Over_Tani")
            Me.columnM4_No17_Under = MyBase.Columns("M4_No17_Under")
            Me.columnM4_No18 = MyBase.Columns("M4_No18")
            Me.columnM4_No19 = MyBase.Columns("M4_No19")
            Me.columnM4_No20 = MyBase.Columns("M4_No20")
            Me.columnM4_No21 = MyBase.Columns("M4_No21")
            Me.columnM4_No22 = MyBase.Columns("M4_No22")
            Me.columnM4_No23 = MyBase.Columns("M4_No23")
            Me.columnM4_No24 = MyBase.Columns("M4_No24")
            Me.columnM4_No25 = MyBase.Columns("M4_No25")
            Me.columnNo26 = MyBase.Columns("No26")
            Me.columnNo27 = MyBase.Columns("No27")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
