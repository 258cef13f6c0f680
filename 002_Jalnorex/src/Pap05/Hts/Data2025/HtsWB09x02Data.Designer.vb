Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB09x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB09x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB09x02Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnPageNumber As Global.System.Data.DataColumn
        
        Private columnNo01 As Global.System.Data.DataColumn
        
        Private columnNo02_From As Global.System.Data.DataColumn
        
        Private columnNo02_To As Global.System.Data.DataColumn
        
        Private columnNo03 As Global.System.Data.DataColumn
        
        Private columnNo04 As Global.System.Data.DataColumn
        
        Private columnNo05 As Global.System.Data.DataColumn
        
        Private columnNo06_Kbn As Global.System.Data.DataColumn
        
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
        
        Private columnNo18_1 As Global.System.Data.DataColumn
        
        Private columnNo18_2 As Global.System.Data.DataColumn
        
        Private columnNo19_1 As Global.System.Data.DataColumn
        
        Private columnNo19_2 As Global.System.Data.DataColumn
        
        Private columnNo20_1 As Global.System.Data.DataColumn
        
        Private columnNo21_Kubun As Global.System.Data.DataColumn
        
        Private columnNo21_1 As Global.System.Data.DataColumn
        
        Private columnNo21_2 As Global.System.Data.DataColumn
        
        Private columnNo22_Kubun As Global.System.Data.DataColumn
        
        Private columnNo22_1 As Global.System.Data.DataColumn
        
        Private columnNo22_2 As Global.System.Data.DataColumn
        
        Private columnNo23_Kubun As Global.System.Data.DataColumn
        
        Private columnNo23_1 As Global.System.Data.DataColumn
        
        Private columnNo23_2 As Global.System.Data.DataColumn
        
        Private columnNo24_Kubun As Global.System.Data.DataColumn
        
        Private columnNo24_1 As Global.System.Data.DataColumn
        
        Private columnNo24_2 As Global.System.Data.DataColumn
        
        Private columnNo25_1 As Global.System.Data.DataColumn
        
        Private columnNo25_2 As Global.System.Data.DataColumn
        
        Private columnNo26_1 As Global.System.Data.DataColumn
        
        Private columnNo26_2 As Global.System.Data.DataColumn
        
        Private columnNo27_1 As Global.System.Data.DataColumn
        
        Private columnNo28_Kubun As Global.System.Data.DataColumn
        
        Private columnNo28_1 As Global.System.Data.DataColumn
        
        Private columnNo28_2 As Global.System.Data.DataColumn
        
        Private columnNo29_Kubun As Global.System.Data.DataColumn
        
        Private columnNo29_1 As Global.System.Data.DataColumn
        
        Private columnNo29_2 As Global.System.Data.DataColumn
        
        Private columnNo30_Kubun As Global.System.Data.DataColumn
        
        Private columnNo30_1 As Global.System.Data.DataColumn
        
        Private columnNo30_2 As Global.System.Data.DataColumn
        
        Private columnNo31_1 As Global.System.Data.DataColumn
        
        Private columnNo31_2 As Global.System.Data.DataColumn
        
        Private columnNo32_1 As Global.System.Data.DataColumn
        
        Private columnNo32_2 As Global.System.Data.DataColumn
        
        Private columnNo33_1 As Global.System.Data.DataColumn
        
        Private columnNo33_2 As Global.System.Data.DataColumn
        
        Private columnNo34_1 As Global.System.Data.DataColumn
        
        Private columnNo34_2 As Global.System.Data.DataColumn
        
        Private columnNo35_1 As Global.System.Data.DataColumn
        
        Private columnNo35_2 As Global.System.Data.DataColumn
        
        Private columnNo35_3 As Global.System.Data.DataColumn
        
        Private columnNo35_4 As Global.System.Data.DataColumn
        
        Private columnNo36_1 As Global.System.Data.DataColumn
        
        Private columnNo36_2 As Global.System.Data.DataColumn
        
        Private columnNo36_3 As Global.System.Data.DataColumn
        
        Private columnNo36_4 As Global.System.Data.DataColumn
        
        Private columnNo37_1 As Global.System.Data.DataColumn
        
        Private columnNo37_2 As Global.System.Data.DataColumn
        
        Private columnNo37_3 As Global.System.Data.DataColumn
        
        Private columnNo37_4 As Global.System.Data.DataColumn
        
        Private columnNo38_1 As Global.System.Data.DataColumn
        
        Private columnNo38_2 As Global.System.Data.DataColumn
        
        Private columnNo38_3 As Global.System.Data.DataColumn
        
        Private columnNo38_4 As Global.System.Data.DataColumn
        
        Private columnNo39_Kubun As Global.System.Data.DataColumn
        
        Private columnNo39_1 As Global.System.Data.DataColumn
        
        Private columnNo39_2 As Global.System.Data.DataColumn
        
        Private columnNo39_3 As Global.System.Data.DataColumn
        
        Private columnNo39_4 As Global.System.Data.DataColumn
        
        Private columnNo40_Kubun As Global.System.Data.DataColumn
        
        Private columnNo40_1 As Global.System.Data.DataColumn
        
        Private columnNo40_2 As Global.System.Data.DataColumn
        
        Private columnNo40_3 As Global.System.Data.DataColumn
        
        Private columnNo40_4 As Global.System.Data.DataColumn
        
        Private columnNo41_Kubun As Global.System.Data.DataColumn
        
        Private columnNo41_1 As Global.System.Data.DataColumn
        
        Private columnNo41_2 As Global.System.Data.DataColumn
        
        Private columnNo41_3 As Global.System.Data.DataColumn
        
        Private columnNo41_4 As Global.System.Data.DataColumn
        
        Private columnNo42_Kubun As Global.System.Data.DataColumn
        
        Private columnNo42_1 As Global.System.Data.DataColumn
        
        Private columnNo42_2 As Global.System.Data.DataColumn
        
        Private columnNo42_3 As Global.System.Data.DataColumn
        
        Private columnNo42_4 As Global.System.Data.DataColumn
        
        Private columnNo43_1 As Global.System.Data.DataColumn
        
        Private columnNo43_2 As Global.System.Data.DataColumn
        
        Private columnNo43_3 As Global.System.Data.DataColumn
        
        Private columnNo43_4 As Global.System.Data.DataColumn
        
        Private columnNo44_1 As Global.System.Data.DataColumn
        
        Private columnNo44_3 As Global.System.Data.DataColumn
        
        Private columnNo44_4 As Global.System.Data.DataColumn
        
        Private columnNo45_1 As Global.System.Data.DataColumn
        
        Private columnNo45_2 As Global.System.Data.DataColumn
        
        Private columnNo45_3 As Global.System.Data.DataColumn
        
        Private columnNo45_4 As Global.System.Data.DataColumn
        
        Private columnNo46_1 As Global.System.Data.DataColumn
        
        Private columnNo46_2 As Global.System.Data.DataColumn
        
        Private columnNo46_3 As Global.System.Data.DataColumn
        
        Private columnNo46_4 As Global.System.Data.DataColumn
        
        Private columnNo47_1 As Global.System.Data.DataColumn
        
        Private columnNo47_2 As Global.System.Data.DataColumn
        
        Private columnNo47_3 As Global.System.Data.DataColumn
        
        Private columnNo47_4 As Global.System.Data.DataColumn
        
        Private columnNo48_1 As Global.System.Data.DataColumn
        
        Private columnNo48_2 As Global.System.Data.DataColumn
        
        Private columnNo48_3 As Global.System.Data.DataColumn
        
        Private columnNo48_4 As Global.System.Data.DataColumn
        
        Private columnNo49_1 As Global.System.Data.DataColumn
        
        Private columnNo49_2 As Global.System.Data.DataColumn
        
        Private columnNo49_3 As Global.System.Data.DataColumn
        
        Private columnNo49_4 As Global.System.Data.DataColumn
        
        Private columnNo50_1 As Global.System.Data.DataColumn
        
        Private columnNo50_2 As Global.System.Data.DataColumn
        
        Private columnNo50_3 As Global.System.Data.DataColumn
        
        Private columnNo50_4 As Global.System.Data.DataColumn
        
        Private columnNo51_1 As Global.System.Data.DataColumn
        
        Private columnNo51_4 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB09x02RowDeleted As M_HtsWB09x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsWB09x02Row(ByVal row As M_HtsWB09x02Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWB09x02Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal PageNumber As Integer,  _
                    ByVal No01 As String,  _
                    ByVal No02_From As Date,  _
                    ByVal No02_To As Date,  _
                    ByVal No03 As Date,  _
                    ByVal No04 As Decimal,  _
                    ByVal No05 As Decimal,  _
                    ByVal No06_Kbn As String,  _
                    ByVal No06 As Decimal,  _
                    ByVal No07 As Decimal,  _
                    ByVal No08 As Decimal,  _
                    ByVal No09 As Decimal,  _
                    ByVal No10 As Decimal,  _
                    ByVal No11 As Decimal,  _
                    ByVal No12 As Decimal,  _
                    ByVal No13 As Decimal,  _
                    ByVal No14 As Decimal,  _
                    ByVal No15 As Decimal,  _
                    ByVal No16 As Decimal,  _
                    ByVal No17 As Decimal,  _
                    ByVal No18_1 As Decimal,  _
                    ByVal No18_2 As Decimal,  _
                    ByVal No19_1 As Decimal,  _
                    ByVal No19_2 As Decimal,  _
                    ByVal No20_1 As Decimal,  _
                    ByVal No21_Kubun As String,  _
                    ByVal No21_1 As Decimal,  _
                    ByVal No21_2 As Decimal,  _
                    ByVal No22_Kubun As String,  _
                    ByVal No22_1 As Decimal,  _
                    ByVal No22_2 As Decimal,  _
                    ByVal No23_Kubun As String,  _
                    ByVal No23_1 As Decimal,  _
                    ByVal No23_2 As Decimal,  _
                    ByVal No24_Kubun As String,  _
                    ByVal No24_1 As Decimal,  _
                    ByVal No24_2 As Decimal,  _
                    ByVal No25_1 As Decimal,  _
                    ByVal No25_2 As Decimal,  _
                    ByVal No26_1 As Decimal,  _
                    ByVal No26_2 As Decimal,  _
                    ByVal No27_1 As Decimal,  _
                    ByVal No28_Kubun As String,  _
                    ByVal No28_1 As Decimal,  _
                    ByVal No28_2 As Decimal,  _
                    ByVal No29_Kubun As String,  _
                    ByVal No29_1 As Decimal,  _
                    ByVal No29_2 As Decimal,  _
                    ByVal No30_Kubun As String,  _
                    ByVal No30_1 As Decimal,  _
                    ByVal No30_2 As Decimal,  _
                    ByVal No31_1 As Decimal,  _
                    ByVal No31_2 As Decimal,  _
                    ByVal No32_1 As Decimal,  _
                    ByVal No32_2 As Decimal,  _
                    ByVal No33_1 As Decimal,  _
                    ByVal No33_2 As Decimal,  _
                    ByVal No34_1 As Decimal,  _
                    ByVal No34_2 As Decimal,  _
                    ByVal No35_1 As Decimal,  _
                    ByVal No35_2 As Decimal,  _
                    ByVal No35_3 As Decimal,  _
                    ByVal No35_4 As Decimal,  _
                    ByVal No36_1 As Decimal,  _
                    ByVal No36_2 As Decimal,  _
                    ByVal No36_3 As Decimal,  _
                    ByVal No36_4 As Decimal,  _
                    ByVal No37_1 As Decimal,  _
                    ByVal No37_2 As Decimal,  _
                    ByVal No37_3 As Decimal,  _
                    ByVal No37_4 As Decimal,  _
                    ByVal No38_1 As Decimal,  _
                    ByVal No38_2 As Decimal,  _
                    ByVal No38_3 As Decimal,  _
                    ByVal No38_4 As Decimal,  _
                    ByVal No39_Kubun As String,  _
                    ByVal No39_1 As Decimal,  _
                    ByVal No39_2 As Decimal,  _
                    ByVal No39_3 As Decimal,  _
                    ByVal No39_4 As Decimal,  _
                    ByVal No40_Kubun As String,  _
                    ByVal No40_1 As Decimal,  _
                    ByVal No40_2 As Decimal,  _
                    ByVal No40_3 As Decimal,  _
                    ByVal No40_4 As Decimal,  _
                    ByVal No41_Kubun As String,  _
                    ByVal No41_1 As Decimal,  _
                    ByVal No41_2 As Decimal,  _
                    ByVal No41_3 As Decimal,  _
                    ByVal No41_4 As Decimal,  _
                    ByVal No42_Kubun As String,  _
                    ByVal No42_1 As Decimal,  _
                    ByVal No42_2 As Decimal,  _
                    ByVal No42_3 As Decimal,  _
                    ByVal No42_4 As Decimal,  _
                    ByVal No43_1 As Decimal,  _
                    ByVal No43_2 As Decimal,  _
                    ByVal No43_3 As Decimal,  _
                    ByVal No43_4 As Decimal,  _
                    ByVal No44_1 As Decimal,  _
                    ByVal No44_3 As Decimal,  _
                    ByVal No44_4 As Decimal,  _
                    ByVal No45_1 As Decimal,  _
                    ByVal No45_2 As Decimal,  _
                    ByVal No45_3 As Decimal,  _
                    ByVal No45_4 As Decimal,  _
                    ByVal No46_1 As Decimal,  _
                    ByVal No46_2 As Decimal,  _
                    ByVal No46_3 As Decimal,  _
                    ByVal No46_4 As Decimal,  _
                    ByVal No47_1 As Decimal,  _
                    ByVal No47_2 As Decimal,  _
                    ByVal No47_3 As Decimal,  _
                    ByVal No47_4 As Decimal,  _
                    ByVal No48_1 As Decimal,  _
                    ByVal No48_2 As Decimal,  _
                    ByVal No48_3 As Decimal,  _
                    ByVal No48_4 As Decimal,  _
                    ByVal No49_1 As Decimal,  _
                    ByVal No49_2 As Decimal,  _
                    ByVal No49_3 As Decimal,  _
                    ByVal No49_4 As Decimal,  _
                    ByVal No50_1 As Decimal,  _
                    ByVal No50_2 As Decimal,  _
                    ByVal No50_3 As Decimal,  _
                    ByVal No50_4 As Decimal,  _
                    ByVal No51_1 As Decimal,  _
                    ByVal No51_4 As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsWB09x02Row
            Dim rowM_HtsWB09x02Row As M_HtsWB09x02Row = CType(Me.NewRow,M_HtsWB09x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, No01, No02_From, No02_To, No03, No04, No05, No06_Kbn, No06, No07, No08, No09, No10, No11, No12, No13, No14, No15, No16, No17, No18_1, No18_2, No19_1, No19_2, No20_1, No21_Kubun, No21_1, No21_2, No22_Kubun, No22_1, No22_2, No23_Kubun, No23_1, No23_2, No24_Kubun, No24_1, No24_2, No25_1, No25_2, No26_1, No26_2, No27_1, No28_Kubun, No28_1, No28_2, No29_Kubun, No29_1, No29_2, No30_Kubun, No30_1, No30_2, No31_1, No31_2, No32_1, No32_2, No33_1, No33_2, No34_1, No34_2, No35_1, No35_2, No35_3, No35_4, No36_1, No36_2, No36_3, No36_4, No37_1, No37_2, No37_3, No37_4, No38_1, No38_2, No38_3, No38_4, No39_Kubun, No39_1, No39_2, No39_3, No39_4, No40_Kubun, No40_1, No40_2, No40_3, No40_4, No41_Kubun, No41_1, No41_2, No41_3, No41_4, No42_Kubun, No42_1, No42_2, No42_3, No42_4, No43_1, No43_2, No43_3, No43_4, No44_1, No44_3, No44_4, No45_1, No45_2, No45_3, No45_4, No46_1, No46_2, No46_3, No46_4, No47_1, No47_2, No47_3, No47_4, No48_1, No48_2, No48_3, No48_4, No49_1, No49_2, No49_3, No49_4, No50_1, No50_2, No50_3, No50_4, No51_1, No51_4, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsWB09x02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsWB09x02Row)
            Return rowM_HtsWB09x02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB09x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB09x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWB09x02DataTable = CType(MyBase.Clone,M_HtsWB09x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB09x02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnNo01 = MyBase.Columns("No01")
            Me.columnNo02_From = MyBase.Columns("No02_From")
            Me.columnNo02_To = MyBase.Columns("No02_To")
            Me.columnNo03 = MyBase.Columns("No03")
            Me.columnNo04 = MyBase.Columns("No04")
            Me.columnNo05 = MyBase.Columns("No05")
            Me.columnNo06_Kbn = MyBase.Columns("No06_Kbn")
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
            Me.columnNo18_1 = MyBase.Columns("No18_1")
            Me.columnNo18_2 = MyBase.Columns("No18_2")
            Me.columnNo19_1 = MyBase.Columns("No19_1")
            Me.columnNo19_2 = MyBase.Columns("No19_2")
            Me.columnNo20_1 = MyBase.Columns("No20_1")
            Me.columnNo21_Kubun = MyBase.Columns("No21_Kubun")
            Me.columnNo21_1 = MyBase.Columns("No21_1")
            Me.columnNo21_2 = MyBase.Columns("No21_2")
            Me.columnNo22_Kubun = MyBase.Columns("No22_Kubun")
            Me.columnNo22_1 = MyBase.Columns("No22_1")
            Me.columnNo22_2 = MyBase.Columns("No22_2")
            Me.columnNo23_Kubun = MyBase.Columns("No23_Kubun")
            Me.columnNo23_1 = MyBase.Columns("No23_1")
            Me.columnNo23_2 = MyBase.Columns("No23_2")
            Me.columnNo24_Kubun = MyBase.Columns("No24_Kubun")
            Me.columnNo24_1 = MyBase.Columns("No24_1")
            Me.columnNo24_2 = MyBase.Columns("No24_2")
            Me.columnNo25_1 = MyBase.Columns("No25_1")
            Me.columnNo25_2 = MyBase.Columns("No25_2")
            Me.columnNo26_1 = MyBase.Columns("No26_1")
            Me.columnNo26_2 = MyBase.Columns("No26_2")
            Me.columnNo27_1 = MyBase.Columns("No27_1")
            Me.columnNo28_Kubun = MyBase.Columns("No28_Kubun")
            Me.columnNo28_1 = MyBase.Columns("No28_1")
            Me.columnNo28_2 = MyBase.Columns("No28_2")
            Me.columnNo29_Kubun = MyBase.Columns("No29_Kubun")
            Me.columnNo29_1 = MyBase.Columns("No29_1")
            Me.columnNo29_2 = MyBase.Columns("No29_2")
            Me.columnNo30_Kubun = MyBase.Columns("No30_Kubun")
            Me.columnNo30_1 = MyBase.Columns("No30_1")
            Me.columnNo30_2 = MyBase.Columns("No30_2")
            Me.columnNo31_1 = MyBase.Columns("No31_1")
            Me.columnNo31_2 = MyBase.Columns("No31_2")
            Me.columnNo32_1 = MyBase.Columns("No32_1")
            Me.columnNo32_2 = MyBase.Columns("No32_2")
            Me.columnNo33_1 = MyBase.Columns("No33_1")
            Me.columnNo33_2 = MyBase.Columns("No33_2")
            Me.columnNo34_1 = MyBase.Columns("No34_1")
            Me.columnNo34_2 = MyBase.Columns("No34_2")
            Me.columnNo35_1 = MyBase.Columns("No35_1")
            Me.columnNo35_2 = MyBase.Columns("No35_2")
            Me.columnNo35_3 = MyBase.Columns("No35_3")
            Me.columnNo35_4 = MyBase.Columns("No35_4")
            Me.columnNo36_1 = MyBase.Columns("No36_1")
            Me.columnNo36_2 = MyBase.Columns("No36_2")
            Me.columnNo36_3 = MyBase.Columns("No36_3")
            Me.columnNo36_4 = MyBase.Columns("No36_4")
            Me.columnNo37_1 = MyBase.Columns("No37_1")
            Me.columnNo37_2 = MyBase.Columns("No37_2")
            Me.columnNo37_3 = MyBase.Columns("No37_3")
            Me.columnNo37_4 = MyBase.Columns("No37_4")
            Me.columnNo38_1 = MyBase.Columns("No38_1")
            Me.columnNo38_2 = MyBase.Columns("No38_2")
            Me.columnNo38_3 = MyBase.Columns("No38_3")
            Me.columnNo38_4 = MyBase.Columns("No38_4")
            Me.columnNo39_Kubun = MyBase.Columns("No39_Kubun")
            Me.columnNo39_1 = MyBase.Columns("No39_1")
            Me.columnNo39_2 = MyBase.Columns("No39_2")
            Me.columnNo39_3 = MyBase.Columns("No39_3")
            Me.columnNo39_4 = MyBase.Columns("No39_4")
            Me.columnNo40_Kubun = MyBase.Columns("No40_Kubun")
            Me.columnNo40_1 = MyBase.Columns("No40_1")
            Me.columnNo40_2 = MyBase.Columns("No40_2")
            Me.columnNo40_3 = MyBase.Columns("No40_3")
            Me.columnNo40_4 = MyBase.Columns("No40_4")
            Me.columnNo41_Kubun = MyBase.Columns("No41_Kubun")
            Me.columnNo41_1 = MyBase.Columns("No41_1")
            Me.columnNo41_2 = MyBase.Columns("No41_2")
            Me.columnNo41_3 = MyBase.Columns("No41_3")
            Me.columnNo41_4 = MyBase.Columns("No41_4")
            Me.columnNo42_Kubun = MyBase.Columns("No42_Kubun")
            Me.columnNo42_1 = MyBase.Columns("No42_1")
            Me.columnNo42_2 = MyBase.Columns("No42_2")
            Me.columnNo42_3 = MyBase.Columns("No42_3")
            Me.columnNo42_4 = MyBase.Columns("No42_4")
            Me.columnNo43_1 = MyBase.Columns("No43_1")
            Me.columnNo43_2 = MyBase.Columns("No43_2")
            Me.columnNo43_3 = MyBase.Columns("No43_3")
            Me.columnNo43_4 = MyBase.Columns("No43_4")
            Me.columnNo44_1 = MyBase.Columns("No44_1")
            Me.columnNo44_3 = MyBase.Columns("No44_3")
            Me.columnNo44_4 = MyBase.Columns("No44_4")
            Me.columnNo45_1 = MyBase.Columns("No45_1")
            Me.columnNo45_2 = MyBase.Columns("No45_2")
            Me.columnNo45_3 = MyBase.Columns("No45_3")
            Me.columnNo45_4 = MyBase.Columns("No45_4")
            Me.columnNo46_1 = MyBase.Columns("No46_1")
            Me.columnNo46_2 = MyBase.Columns("No46_2")
            Me.columnNo46_3 = MyBase.Columns("No46_3")
            Me.columnNo46_4 = MyBase.Columns("No46_4")
            Me.columnNo47_1 = MyBase.Columns("No47_1")
            Me.columnNo47_2 = MyBase.Columns("No47_2")
            Me.columnNo47_3 = MyBase.Columns("No47_3")
            Me.columnNo47_4 = MyBase.Columns("No47_4")
            Me.columnNo48_1 = MyBase.Columns("No48_1")
            Me.columnNo48_2 = MyBase.Columns("No48_2")
            Me.columnNo48_3 = MyBase.Columns("No48_3")
            Me.columnNo48_4 = MyBase.Columns("No48_4")
            Me.columnNo49_1 = MyBase.Columns("No49_1")
            Me.columnNo49_2 = MyBase.Columns("No49_2")
            Me.columnNo49_3 = MyBase.Columns("No49_3")
            Me.columnNo49_4 = MyBase.Columns("No49_4")
            Me.columnNo50_1 = MyBase.Columns("No50_1")
            Me.columnNo50_2 = MyBase.Columns("No50_2")
            Me.columnNo50_3 = MyBase.Columns("No50_3")
            Me.columnNo50_4 = MyBase.Columns("No50_4")
            Me.columnNo51_1 = MyBase.Columns("No51_1")
            Me.columnNo51_4 = MyBase.Columns("No51_4")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
