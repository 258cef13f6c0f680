Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB17x04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB17x04DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB17x04Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWB17x04Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal PageNumber As Integer,  _
                    ByVal No30_Text As String,  _
                    ByVal M1_No01 As String,  _
                    ByVal M1_No02 As String,  _
                    ByVal M1_No03 As String,  _
                    ByVal M1_No04 As String,  _
                    ByVal M1_No05 As Decimal,  _
                    ByVal M1_No06 As Decimal,  _
                    ByVal M1_No06_Tani As String,  _
                    ByVal M1_No07 As String,  _
                    ByVal M1_No08_Over As Decimal,  _
                    ByVal M1_No08_Under As Decimal,  _
                    ByVal M1_No09_Over As Decimal,  _
                    ByVal M1_No09_Under As Decimal,  _
                    ByVal M1_No10_Over As Decimal,  _
                    ByVal M1_No10_Under As Decimal,  _
                    ByVal M1_No11_From As Date,  _
                    ByVal M1_No11_To As Date,  _
                    ByVal M1_No12_Over As Decimal,  _
                    ByVal M1_No12_Under As Decimal,  _
                    ByVal M1_No12_Under_Tani As String,  _
                    ByVal M1_No13_Over As Decimal,  _
                    ByVal M1_No13_Under As Decimal,  _
                    ByVal M1_No13_Under_Tani As String,  _
                    ByVal M1_No14_Over As Decimal,  _
                    ByVal M1_No14_Under As Decimal,  _
                    ByVal M1_No14_Under_Tani As String,  _
                    ByVal M1_No15_Over As Decimal,  _
                    ByVal M1_No15_Under As Decimal,  _
                    ByVal M1_No15_Under_Tani As String,  _
                    ByVal M1_No16_Over As Decimal,  _
                    ByVal M1_No16_Under As Decimal,  _
                    ByVal M1_No16_Under_Tani As String,  _
                    ByVal M1_No17_Over As Decimal,  _
                    ByVal M1_No17_Under As Decimal,  _
                    ByVal M1_No17_Under_Tani As String,  _
                    ByVal M1_No18_Over As Decimal,  _
                    ByVal M1_No18_Under As Decimal,  _
                    ByVal M1_No19 As String,  _
                    ByVal M1_No20_Over As Decimal,  _
                    ByVal M1_No20_Under As Decimal,  _
                    ByVal M1_No21 As String,  _
                    ByVal M1_No22_Over As Decimal,  _
                    ByVal M1_No22_Under As Decimal,  _
                    ByVal M1_No23 As String,  _
                    ByVal M1_No24_Over As Decimal,  _
                    ByVal M1_No24_Under As Decimal,  _
                    ByVal M1_No25 As String,  _
                    ByVal M1_No26_Over As Decimal,  _
                    ByVal M1_No26_Under As Decimal,  _
                    ByVal M1_No27 As String,  _
                    ByVal M1_No28_Over As Decimal,  _
                    ByVal M1_No28_Under As Decimal,  _
                    ByVal M1_No29 As String,  _
                    ByVal M1_No30_Over As Decimal,  _
                    ByVal M1_No30_Under As Decimal,  _
                    ByVal M1_No31 As String,  _
                    ByVal M1_No32_Ari As Boolean,  _
                    ByVal M1_No32_Nashi As Boolean,  _
                    ByVal M2_No01 As String,  _
                    ByVal M2_No02 As String,  _
                    ByVal M2_No03 As String,  _
                    ByVal M2_No04 As String,  _
                    ByVal M2_No05 As Decimal,  _
                    ByVal M2_No06 As Decimal,  _
                    ByVal M2_No06_Tani As String,  _
                    ByVal M2_No07 As String,  _
                    ByVal M2_No08_Over As Decimal,  _
                    ByVal M2_No08_Under As Decimal,  _
                    ByVal M2_No09_Over As Decimal,  _
                    ByVal M2_No09_Under As Decimal,  _
                    ByVal M2_No10_Over As Decimal,  _
                    ByVal M2_No10_Under As Decimal,  _
                    ByVal M2_No11_From As Date,  _
                    ByVal M2_No11_To As Date,  _
                    ByVal M2_No12_Over As Decimal,  _
                    ByVal M2_No12_Under As Decimal,  _
                    ByVal M2_No12_Under_Tani As String,  _
                    ByVal M2_No13_Over As Decimal,  _
                    ByVal M2_No13_Under As Decimal,  _
                    ByVal M2_No13_Under_Tani As String,  _
                    ByVal M2_No14_Over As Decimal,  _
                    ByVal M2_No14_Under As Decimal,  _
                    ByVal M2_No14_Under_Tani As String,  _
                    ByVal M2_No15_Over As Decimal,  _
                    ByVal M2_No15_Under As Decimal,  _
                    ByVal M2_No15_Under_Tani As String,  _
                    ByVal M2_No16_Over As Decimal,  _
                    ByVal M2_No16_Under As Decimal,  _
                    ByVal M2_No16_Under_Tani As String,  _
                    ByVal M2_No17_Over As Decimal,  _
                    ByVal M2_No17_Under As Decimal,  _
                    ByVal M2_No17_Under_Tani As String,  _
                    ByVal M2_No18_Over As Decimal,  _
                    ByVal M2_No18_Under As Decimal,  _
                    ByVal M2_No19 As String,  _
                    ByVal M2_No20_Over As Decimal,  _
                    ByVal M2_No20_Under As Decimal,  _
                    ByVal M2_No21 As String,  _
                    ByVal M2_No22_Over As Decimal,  _
                    ByVal M2_No22_Under As Decimal,  _
                    ByVal M2_No23 As String,  _
                    ByVal M2_No24_Over As Decimal,  _
                    ByVal M2_No24_Under As Decimal,  _
                    ByVal M2_No25 As String,  _
                    ByVal M2_No26_Over As Decimal,  _
                    ByVal M2_No26_Under As Decimal,  _
                    ByVal M2_No27 As String,  _
                    ByVal M2_No28_Over As Decimal,  _
                    ByVal M2_No28_Under As Decimal,  _
                    ByVal M2_No29 As String,  _
                    ByVal M2_No30_Over As Decimal,  _
                    ByVal M2_No30_Under As Decimal,  _
                    ByVal M2_No31 As String,  _
                    ByVal M2_No32_Ari As Boolean,  _
                    ByVal M2_No32_Nashi As Boolean,  _
                    ByVal M3_No01 As String,  _
                    ByVal M3_No02 As String,  _
                    ByVal M3_No03 As String,  _
                    ByVal M3_No04 As String,  _
                    ByVal M3_No05 As Decimal,  _
                    ByVal M3_No06 As Decimal,  _
                    ByVal M3_No06_Tani As String,  _
                    ByVal M3_No07 As String,  _
                    ByVal M3_No08_Over As Decimal,  _
                    ByVal M3_No08_Under As Decimal,  _
                    ByVal M3_No09_Over As Decimal,  _
                    ByVal M3_No09_Under As Decimal,  _
                    ByVal M3_No10_Over As Decimal,  _
                    ByVal M3_No10_Under As Decimal,  _
                    ByVal M3_No11_From As Date,  _
                    ByVal M3_No11_To As Date,  _
                    ByVal M3_No12_Over As Decimal,  _
                    ByVal M3_No12_Under As Decimal,  _
                    ByVal M3_No12_Under_Tani As String,  _
                    ByVal M3_No13_Over As Decimal,  _
                    ByVal M3_No13_Under As Decimal,  _
                    ByVal M3_No13_Under_Tani As String,  _
                    ByVal M3_No14_Over As Decimal,  _
                    ByVal M3_No14_Under As Decimal,  _
                    ByVal M3_No14_Under_Tani As String,  _
                    ByVal M3_No15_Over As Decimal,  _
                    ByVal M3_No15_Under As Decimal,  _
                    ByVal M3_No15_Under_Tani As String,  _
                    ByVal M3_No16_Over As Decimal,  _
                    ByVal M3_No16_Under As Decimal,  _
                    ByVal M3_No16_Under_Tani As String,  _
                    ByVal M3_No17_Over As Decimal,  _
                    ByVal M3_No17_Under As Decimal,  _
                    ByVal M3_No17_Under_Tani As String,  _
                    ByVal M3_No18_Over As Decimal,  _
                    ByVal M3_No18_Under As Decimal,  _
                    ByVal M3_No19 As String,  _
                    ByVal M3_No20_Over As Decimal,  _
                    ByVal M3_No20_Under As Decimal,  _
                    ByVal M3_No21 As String,  _
                    ByVal M3_No22_Over As Decimal,  _
                    ByVal M3_No22_Under As Decimal,  _
                    ByVal M3_No23 As String,  _
                    ByVal M3_No24_Over As Decimal,  _
                    ByVal M3_No24_Under As Decimal,  _
                    ByVal M3_No25 As String,  _
                    ByVal M3_No26_Over As Decimal,  _
                    ByVal M3_No26_Under As Decimal,  _
                    ByVal M3_No27 As String,  _
                    ByVal M3_No28_Over As Decimal,  _
                    ByVal M3_No28_Under As Decimal,  _
                    ByVal M3_No29 As String,  _
                    ByVal M3_No30_Over As Decimal,  _
                    ByVal M3_No30_Under As Decimal,  _
                    ByVal M3_No31 As String,  _
                    ByVal M3_No32_Ari As Boolean,  _
                    ByVal M3_No32_Nashi As Boolean,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsWB17x04Row
            Dim rowM_HtsWB17x04Row As M_HtsWB17x04Row = CType(Me.NewRow,M_HtsWB17x04Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, No30_Text, M1_No01, M1_No02, M1_No03, M1_No04, M1_No05, M1_No06, M1_No06_Tani, M1_No07, M1_No08_Over, M1_No08_Under, M1_No09_Over, M1_No09_Under, M1_No10_Over, M1_No10_Under, M1_No11_From, M1_No11_To, M1_No12_Over, M1_No12_Under, M1_No12_Under_Tani, M1_No13_Over, M1_No13_Under, M1_No13_Under_Tani, M1_No14_Over, M1_No14_Under, M1_No14_Under_Tani, M1_No15_Over, M1_No15_Under, M1_No15_Under_Tani, M1_No16_Over, M1_No16_Under, M1_No16_Under_Tani, M1_No17_Over, M1_No17_Under, M1_No17_Under_Tani, M1_No18_Over, M1_No18_Under, M1_No19, M1_No20_Over, M1_No20_Under, M1_No21, M1_No22_Over, M1_No22_Under, M1_No23, M1_No24_Over, M1_No24_Under, M1_No25, M1_No26_Over, M1_No26_Under, M1_No27, M1_No28_Over, M1_No28_Under, M1_No29, M1_No30_Over, M1_No30_Under, M1_No31, M1_No32_Ari, M1_No32_Nashi, M2_No01, M2_No02, M2_No03, M2_No04, M2_No05, M2_No06, M2_No06_Tani, M2_No07, M2_No08_Over, M2_No08_Under, M2_No09_Over, M2_No09_Under, M2_No10_Over, M2_No10_Under, M2_No11_From, M2_No11_To, M2_No12_Over, M2_No12_Under, M2_No12_Under_Tani, M2_No13_Over, M2_No13_Under, M2_No13_Under_Tani, M2_No14_Over, M2_No14_Under, M2_No14_Under_Tani, M2_No15_Over, M2_No15_Under, M2_No15_Under_Tani, M2_No16_Over, M2_No16_Under, M2_No16_Under_Tani, M2_No17_Over, M2_No17_Under, M2_No17_Under_Tani, M2_No18_Over, M2_No18_Under, M2_No19, M2_No20_Over, M2_No20_Under, M2_No21, M2_No22_Over, M2_No22_Under, M2_No23, M2_No24_Over, M2_No24_Under, M2_No25, M2_No26_Over, M2_No26_Under, M2_No27, M2_No28_Over, M2_No28_Under, M2_No29, M2_No30_Over, M2_No30_Under, M2_No31, M2_No32_Ari, M2_No32_Nashi, M3_No01, M3_No02, M3_No03, M3_No04, M3_No05, M3_No06, M3_No06_Tani, M3_No07, M3_No08_Over, M3_No08_Under, M3_No09_Over, M3_No09_Under, M3_No10_Over, M3_No10_Under, M3_No11_From, M3_No11_To, M3_No12_Over, M3_No12_Under, M3_No12_Under_Tani, M3_No13_Over, M3_No13_Under, M3_No13_Under_Tani, M3_No14_Over, M3_No14_Under, M3_No14_Under_Tani, M3_No15_Over, M3_No15_Under, M3_No15_Under_Tani, M3_No16_Over, M3_No16_Under, M3_No16_Under_Tani, M3_No17_Over, M3_No17_Under, M3_No17_Under_Tani, M3_No18_Over, M3_No18_Under, M3_No19, M3_No20_Over, M3_No20_Under, M3_No21, M3_No22_Over, M3_No22_Under, M3_No23, M3_No24_Over, M3_No24_Under, M3_No25, M3_No26_Over, M3_No26_Under, M3_No27, M3_No28_Over, M3_No28_Under, M3_No29, M3_No30_Over, M3_No30_Under, M3_No31, M3_No32_Ari, M3_No32_Nashi, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsWB17x04Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsWB17x04Row)
            Return rowM_HtsWB17x04Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB17x04Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB17x04Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWB17x04DataTable = CType(MyBase.Clone,M_HtsWB17x04DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB17x04DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnNo30_Text = MyBase.Columns("No30_Text")
            Me.columnM1_No01 = MyBase.Columns("M1_No01")
            Me.columnM1_No02 = MyBase.Columns("M1_No02")
            Me.columnM1_No03 = MyBase.Columns("M1_No03")
            Me.columnM1_No04 = MyBase.Columns("M1_No04")
            Me.columnM1_No05 = MyBase.Columns("M1_No05")
            Me.columnM1_No06 = MyBase.Columns("M1_No06")
            Me.columnM1_No06_Tani = MyBase.Columns("M1_No06_Tani")
            Me.columnM1_No07 = MyBase.Columns("M1_No07")
            Me.columnM1_No08_Over = MyBase.Columns("M1_No08_Over")
            Me.columnM1_No08_Under = MyBase.Columns("M1_No08_Under")
            Me.columnM1_No09_Over = MyBase.Columns("M1_No09_Over")
            Me.columnM1_No09_Under = MyBase.Columns("M1_No09_Under")
            Me.columnM1_No10_Over = MyBase.Columns("M1_No10_Over")
            Me.columnM1_No10_Under = MyBase.Columns("M1_No10_Under")
            Me.columnM1_No11_From = MyBase.Columns("M1_No11_From")
            Me.columnM1_No11_To = MyBase.Columns("M1_No11_To")
            Me.columnM1_No12_Over = MyBase.Columns("M1_No12_Over")
            Me.columnM1_No12_Under = MyBase.Columns("M1_No12_Under")
            Me.columnM1_No12_Under_Tani = MyBase.Columns("M1_No12_Under_Tani")
            Me.columnM1_No13_Over = MyBase.Columns("M1_No13_Over")
            Me.columnM1_No13_Under = MyBase.Columns("M1_No13_Under")
            Me.columnM1_No13_Under_Tani = MyBase.Columns("M1_No13_Under_Tani")
            Me.columnM1_No14_Over = MyBase.Columns("M1_No14_Over")
            Me.columnM1_No14_Under = MyBase.Columns("M1_No14_Under")
            Me.columnM1_No14_Under_Tani = MyBase.Columns("M1_No14_Under_Tani")
            Me.columnM1_No15_Over = MyBase.Columns("M1_No15_Over")
            Me.columnM1_No15_Under = MyBase.Columns("M1_No15_Under")
            Me.columnM1_No15_Under_Tani = MyBase.Columns("M1_No15_Under_Tani")
            Me.columnM1_No16_Over = MyBase.Columns("M1_No16_Over")
            Me.columnM1_No16_Under = MyBase.Columns("M1_No16_Under")
            Me.columnM1_No16_Under_Tani = MyBase.Columns("M1_No16_Under_Tani")
            Me.columnM1_No17_Over = MyBase.Columns("M1_No17_Over")
            Me.columnM1_No17_Under = MyBase.Columns("M1_No17_Under")
            Me.columnM1_No17_Under_Tani = MyBase.Columns("M1_No17_Under_Tani")
            Me.columnM1_No18_Over = MyBase.Columns("M1_No18_Over")
            Me.columnM1_No18_Under = MyBase.Columns("M1_No18_Under")
            Me.columnM1_No19 = MyBase.Columns("M1_No19")
            Me.columnM1_No20_Over = MyBase.Columns("M1_No20_Over")
            Me.columnM1_No20_Under = MyBase.Columns("M1_No20_Under")
            Me.columnM1_No21 = MyBase.Columns("M1_No21")
            Me.columnM1_No22_Over = MyBase.Columns("M1_No22_Over")
            Me.columnM1_No22_Under = MyBase.Columns("M1_No22_Under")
            Me.columnM1_No23 = MyBase.Columns("M1_No23")
            Me.columnM1_No24_Over = MyBase.Columns("M1_No24_Over")
            Me.columnM1_No24_Under = MyBase.Columns("M1_No24_Under")
            Me.columnM1_No25 = MyBase.Columns("M1_No25")
            Me.columnM1_No26_Over = MyBase.Columns("M1_No26_Over")
            Me.columnM1_No26_Under = MyBase.Columns("M1_No26_Under")
            Me.columnM1_No27 = MyBase.Columns("M1_No27")
            Me.columnM1_No28_Over = MyBase.Columns("M1_No28_Over")
            Me.columnM1_No28_Under = MyBase.Columns("M1_No28_Under")
            Me.columnM1_No29 = MyBase.Columns("M1_No29")
            Me.columnM1_No30_Over = MyBase.Columns("M1_No30_Over")
            Me.columnM1_No30_Under = MyBase.Columns("M1_No30_Under")
            Me.columnM1_No31 = MyBase.Columns("M1_No31")
            Me.columnM1_No32_Ari = MyBase.Columns("M1_No32_Ari")
            Me.columnM1_No32_Nashi = MyBase.Columns("M1_No32_Nashi")
            Me.columnM2_No01 = MyBase.Columns("M2_No01")
            Me.columnM2_No02 = MyBase.Columns("M2_No02")
            Me.columnM2_No03 = MyBase.Columns("M2_No03")
            Me.columnM2_No04 = MyBase.Columns("M2_No04")
            Me.columnM2_No05 = MyBase.Columns("M2_No05")
            Me.columnM2_No06 = MyBase.Columns("M2_No06")
            Me.columnM2_No06_Tani = MyBase.Columns("M2_No06_Tani")
            Me.columnM2_No07 = MyBase.Columns("M2_No07")
            Me.columnM2_No08_Over = MyBase.Columns("M2_No08_Over")
            Me.columnM2_No08_Under = MyBase.Columns("M2_No08_Under")
            Me.columnM2_No09_Over = MyBase.Columns("M2_No09_Over")
            Me.columnM2_No09_Under = MyBase.Columns("M2_No09_Under")
            Me.columnM2_No10_Over = MyBase.Columns("M2_No10_Over")
            Me.columnM2_No10_Under = MyBase.Columns("M2_No10_Under")
            Me.columnM2_No11_From = MyBase.Columns("M2_No11_From")
            Me.columnM2_No11_To = MyBase.Columns("M2_No11_To")
            Me.columnM2_No12_Over = MyBase.Columns("M2_No12_Over")
            Me.columnM2_No12_Under = MyBase.Columns("M2_No12_Under")
            Me.columnM2_No12_Under_Tani = MyBase.Columns("M2_No12_Under_Tani")
            Me.columnM2_No13_Over = MyBase.Columns("M2_No13_Over")
            Me.columnM2_No13_Under = MyBase.Columns("M2_No13_Under")
            Me.columnM2_No13_Under_Tani = MyBase.Columns("M2_No13_Under_Tani")
            Me.columnM2_No14_Over = MyBase.Columns("M2_No14_Over")
            Me.columnM2_No14_Under = MyBase.Columns("M2_No14_Under")
            Me.columnM2_No14_Under_Tani = MyBase.Columns("M2_No14_Under_Tani")
            Me.columnM2_No15_Over = MyBase.Columns("M2_No15_Over")
            Me.columnM2_No15_Under = MyBase.Columns("M2_No15_Under")
            Me.columnM2_No15_Under_Tani = MyBase.Columns("M2_No15_Under_Tani")
            Me.columnM2_No16_Over = MyBase.Columns("M2_No16_Over")
            Me.columnM2_No16_Under = MyBase.Columns("M2_No16_Under")
            Me.columnM2_No16_Under_Tani = MyBase.Columns("M2_No16_Under_Tani")
            Me.columnM2_No17_Over = MyBase.Columns("M2_No17_Over")
            Me.columnM2_No17_Under = MyBase.Columns("M2_No17_Under")
            Me.columnM2_No17_Under_Tani = MyBase.Columns("M2_No17_Under_Tani")
            Me.columnM2_No18_Over = MyBase.Columns("M2_No18_Over")
            Me.columnM2_No18_Under = MyBase.Columns("M2_No18_Under")
            Me.columnM2_No19 = MyBase.Columns("M2_No19")
            Me.columnM2_No20_Over = MyBase.Columns("M2_No20_Over")
            Me.columnM2_No20_Under = MyBase.Columns("M2_No20_Under")
            Me.columnM2_No21 = MyBase.Columns("M2_No21")
            Me.columnM2_No22_Over = MyBase.Columns("M2_No22_Over")
            Me.columnM2_No22_Under = MyBase.Columns("M2_No22_Under")
            Me.columnM2_No23 = MyBase.Columns("M2_No23")
            Me.columnM2_No24_Over = MyBase.Columns("M2_No24_Over")
            Me.columnM2_No24_Under = MyBase.Columns("M2_No24_Under")
            Me.columnM2_No25 = MyBase.Columns("M2_No25")
            Me.columnM2_No26_Over = MyBase.Columns("M2_No26_Over")
            Me.columnM2_No26_Under = MyBase.Columns("M2_No26_Under")
            Me.columnM2_No27 = MyBase.Columns("M2_No27")
            Me.columnM2_No28_Over = MyBase.Columns("M2_No28_Over")
            Me.columnM2_No28_Under = MyBase.Columns("M2_No28_Under")
            Me.columnM2_No29 = MyBase.Columns("M2_No29")
            Me.columnM2_No30_Over = MyBase.Columns("M2_No30_Over")
            Me.columnM2_No30_Under = MyBase.Columns("M2_No30_Under")
            Me.columnM2_No31 = MyBase.Columns("M2_No31")
            Me.columnM2_No32_Ari = MyBase.Columns("M2_No32_Ari")
            Me.columnM2_No32_Nashi = MyBase.Columns("M2_No32_Nashi")
            Me.columnM3_No01 = MyBase.Columns("M3_No01")
            Me.columnM3_No02 = MyBase.Columns("M3_No02")
            Me.columnM3_No03 = MyBase.Columns("M3_No03")
            Me.columnM3_No04 = MyBase.Columns("M3_No04")
            Me.columnM3_No05 = MyBase.Columns("M3_No05")
            Me.columnM3_No06 = MyBase.Columns("M3_No06")
            Me.columnM3_No06_Tani = MyBase.Columns("M3_No06_Tani")
            Me.columnM3_No07 = MyBase.Columns("M3_No07")
            Me.columnM3_No08_Over = MyBase.Columns("M3_No08_Over")
            Me.columnM3_No08_Under = MyBase.Columns("M3_No08_Under")
            Me.columnM3_No09_Over = MyBase.Columns("M3_No09_Over")
            Me.columnM3_No09_Under = MyBase.Columns("M3_No09_Under")
            Me.columnM3_No10_Over = MyBase.Columns("M3_No10_Over")
            Me.columnM3_No10_Under = MyBase.Columns("M3_No10_Under")
            Me.columnM3_No11_From = MyBase.Columns("M3_No11_From")
            Me.columnM3_No11_To = MyBase.Columns("M3_No11_To")
            Me.columnM3_No12_Over = MyBase.Columns("M3_No12_Over")
            Me.columnM3_No12_Under = MyBase.Columns("M3_No12_Under")
            Me.columnM3_No12_Under_Tani = MyBase.Columns("M3_No12_Under_Tani")
            Me.columnM3_No13_Over = MyBase.Columns("M3_No13_Over")
            Me.columnM3_No13_Under = MyBase.Columns("M3_No13_Under")
            Me.columnM3_No13_Under_Tani = MyBase.Columns("M3_No13_Under_Tani")
            Me.columnM3_No14_Over = MyBase.Columns("M3_No14_Over")
            Me.columnM3_No14_Under = MyBase.Columns("M3_No14_Under")
            Me.columnM3_No14_Under_Tani = MyBase.Columns("M3_No14_Under_Tani")
            Me.columnM3_No15_Over = MyBase.Columns("M3_No15_Over")
            Me.columnM3_No15_Under = MyBase.Columns("M3_No15_Under")
            Me.columnM3_No15_Under_Tani = MyBase.Columns("M3_No15_Under_Tani")
            Me.columnM3_No16_Over = MyBase.Columns("M3_No16_Over")
            Me.columnM3_No16_Under = MyBase.Columns("M3_No16_Under")
            Me.columnM3_No16_Under_Tani = MyBase.Columns("M3_No16_Under_Tani")
            Me.columnM3_No17_Over = MyBase.Columns("M3_No17_Over")
            Me.columnM3_No17_Under = MyBase.Columns("M3_No17_Under")
            Me.columnM3_No17_Under_Tani = MyBase.Columns("M3_No17_Under_Tani")
            Me.columnM3_No18_Over = MyBase.Columns("M3_No18_Over")
            Me.columnM3_No18_Under = MyBase.Columns("M3_No18_Under")
            Me.columnM3_No19 = MyBase.Columns("M3_No19")
            Me.columnM3_No20_Over = MyBase.Columns("M3_No20_Over")
            Me.columnM3_No20_Under = MyBase.Columns("M3_No20_Under")
            Me.columnM3_No21 = MyBase.Columns("M3_No21")
            Me.columnM3_No22_Over = MyBase.Columns("M3_No22_Over")
            Me.columnM3_No22_Under = MyBase.Columns("M3_No22_Under")
            Me.columnM3_No23 = MyBase.Columns("M3_No23")
            Me.columnM3_No24_Over = MyBase.Columns("M3_No24_Over")
            Me.columnM3_No24_Under = MyBase.Columns("M3_No24_Under")
            Me.columnM3_No25 = MyBase.Columns("M3_No25")
            Me.columnM3_No26_Over = MyBase.Columns("M3_No26_Over")
            Me.columnM3_No26_Under = MyBase.Columns("M3_No26_Under")
            Me.columnM3_No27 = MyBase.Columns("M3_No27")
            Me.columnM3_No28_Over = MyBase.Columns("M3_No28_Over")
            Me.columnM3_No28_Under = MyBase.Columns("M3_No28_Under")
            Me.columnM3_No29 = MyBase.Columns("M3_No29")
            Me.columnM3_No30_Over = MyBase.Columns("M3_No30_Over")
            Me.columnM3_No30_Under = MyBase.Columns("M3_No30_Under")
            Me.columnM3_No31 = MyBase.Columns("M3_No31")
            Me.columnM3_No32_Ari = MyBase.Columns("M3_No32_Ari")
            Me.columnM3_No32_Nashi = MyBase.Columns("M3_No32_Nashi")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
