Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB06x05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB06x05x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB06x05x02Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonota_M5_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M5_No23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonota_M5_SankoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_M5_Sanko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonota_Kei_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_Kei_No22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonota_Kei_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota_Kei_No23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB06x05x02Row
            Get
                Return CType(Me.Rows(index),M_HtsWB06x05x02Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB06x05x02RowChanging As M_HtsWB06x05x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB06x05x02RowChanged As M_HtsWB06x05x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB06x05x02RowDeleting As M_HtsWB06x05x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB06x05x02RowDeleted As M_HtsWB06x05x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsWB06x05x02Row(ByVal row As M_HtsWB06x05x02Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWB06x05x02Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal PageNumber As Integer,  _
                    ByVal No01_01 As Decimal,  _
                    ByVal No01_02 As Decimal,  _
                    ByVal No01_03 As Decimal,  _
                    ByVal No02_01 As Decimal,  _
                    ByVal No02_02 As Decimal,  _
                    ByVal No02_03 As Decimal,  _
                    ByVal No03_01 As Decimal,  _
                    ByVal No03_02 As Decimal,  _
                    ByVal No03_03 As Decimal,  _
                    ByVal No04_01 As Decimal,  _
                    ByVal No04_02 As Decimal,  _
                    ByVal No04_03 As Decimal,  _
                    ByVal No05_01 As Decimal,  _
                    ByVal No05_02 As Decimal,  _
                    ByVal No05_03 As Decimal,  _
                    ByVal No6 As Decimal,  _
                    ByVal No7 As Decimal,  _
                    ByVal No8 As Decimal,  _
                    ByVal Kobetsu_M1_meigara As String,  _
                    ByVal Kobetsu_M1_No09 As Decimal,  _
                    ByVal Kobetsu_M1_No10 As Decimal,  _
                    ByVal Kobetsu_M1_No11 As Integer,  _
                    ByVal Kobetsu_M1_No12 As Integer,  _
                    ByVal Kobetsu_M1_No13 As Decimal,  _
                    ByVal Kobetsu_M1_No14 As Decimal,  _
                    ByVal Kobetsu_M2_meigara As String,  _
                    ByVal Kobetsu_M2_No09 As Decimal,  _
                    ByVal Kobetsu_M2_No10 As Decimal,  _
                    ByVal Kobetsu_M2_No11 As Integer,  _
                    ByVal Kobetsu_M2_No12 As Integer,  _
                    ByVal Kobetsu_M2_No13 As Decimal,  _
                    ByVal Kobetsu_M2_No14 As Decimal,  _
                    ByVal Kobetsu_M3_meigara As String,  _
                    ByVal Kobetsu_M3_No09 As Decimal,  _
                    ByVal Kobetsu_M3_No10 As Decimal,  _
                    ByVal Kobetsu_M3_No11 As Integer,  _
                    ByVal Kobetsu_M3_No12 As Integer,  _
                    ByVal Kobetsu_M3_No13 As Decimal,  _
                    ByVal Kobetsu_M3_No14 As Decimal,  _
                    ByVal Kobetsu_M4_meigara As String,  _
                    ByVal Kobetsu_M4_No09 As Decimal,  _
                    ByVal Kobetsu_M4_No10 As Decimal,  _
                    ByVal Kobetsu_M4_No11 As Integer,  _
                    ByVal Kobetsu_M4_No12 As Integer,  _
                    ByVal Kobetsu_M4_No13 As Decimal,  _
                    ByVal Kobetsu_M4_No14 As Decimal,  _
                    ByVal Kobetsu_M5_meigara As String,  _
                    ByVal Kobetsu_M5_No09 As Decimal,  _
                    ByVal Kobetsu_M5_No10 As Decimal,  _
                    ByVal Kobetsu_M5_No11 As Integer,  _
                    ByVal Kobetsu_M5_No12 As Integer,  _
                    ByVal Kobetsu_M5_No13 As Decimal,  _
                    ByVal Kobetsu_M5_No14 As Decimal,  _
                    ByVal Kanben_No19_bumbo As String,  _
                    ByVal Kanben_M1_meigara As String,  _
                    ByVal Kanben_M1_No15 As Decimal,  _
                    ByVal Kanben_M1_No16 As Decimal,  _
                    ByVal Kanben_M1_No17 As Decimal,  _
                    ByVal Kanben_M1_No18 As Decimal,  _
                    ByVal Kanben_M1_No19 As Decimal,  _
                    ByVal Kanben_M1_No20 As Decimal,  _
                    ByVal Kanben_M1_No21 As Decimal,  _
                    ByVal Kanben_M2_meigara As String,  _
                    ByVal Kanben_M2_No15 As Decimal,  _
                    ByVal Kanben_M2_No16 As Decimal,  _
                    ByVal Kanben_M2_No17 As Decimal,  _
                    ByVal Kanben_M2_No18 As Decimal,  _
                    ByVal Kanben_M2_No19 As Decimal,  _
                    ByVal Kanben_M2_No20 As Decimal,  _
                    ByVal Kanben_M2_No21 As Decimal,  _
                    ByVal Kanben_M3_meigara As String,  _
                    ByVal Kanben_M3_No15 As Decimal,  _
                    ByVal Kanben_M3_No16 As Decimal,  _
                    ByVal Kanben_M3_No17 As Decimal,  _
                    ByVal Kanben_M3_No18 As Decimal,  _
                    ByVal Kanben_M3_No19 As Decimal,  _
                    ByVal Kanben_M3_No20 As Decimal,  _
                    ByVal Kanben_M3_No21 As Decimal,  _
                    ByVal Kanben_M4_meigara As String,  _
                    ByVal Kanben_M4_No15 As Decimal,  _
                    ByVal Kanben_M4_No16 As Decimal,  _
                    ByVal Kanben_M4_No17 As Decimal,  _
                    ByVal Kanben_M4_No18 As Decimal,  _
                    ByVal Kanben_M4_No19 As Decimal,  _
                    ByVal Kanben_M4_No20 As Decimal,  _
                    ByVal Kanben_M4_No21 As Decimal,  _
                    ByVal Kanben_M5_meigara As String,  _
                    ByVal Kanben_M5_No15 As Decimal,  _
                    ByVal Kanben_M5_No16 As Decimal,  _
                    ByVal Kanben_M5_No17 As Decimal,  _
                    ByVal Kanben_M5_No18 As Decimal,  _
                    ByVal Kanben_M5_No19 As Decimal,  _
                    ByVal Kanben_M5_No20 As Decimal,  _
                    ByVal Kanben_M5_No21 As Decimal,  _
                    ByVal Sonota_M1_HojinName As String,  _
                    ByVal Sonota_M1_Address As String,  _
                    ByVal Sonota_M1_ShiharaiYMD As Date,  _
                    ByVal Sonota_M1_No22 As Decimal,  _
                    ByVal Sonota_M1_No23 As Decimal,  _
                    ByVal Sonota_M1_Sanko As String,  _
                    ByVal Sonota_M2_HojinName As String,  _
                    ByVal Sonota_M2_Address As String,  _
                    ByVal Sonota_M2_ShiharaiYMD As Date,  _
                    ByVal Sonota_M2_No22 As Decimal,  _
                    ByVal Sonota_M2_No23 As Decimal,  _
                    ByVal Sonota_M2_Sanko As String,  _
                    ByVal Sonota_M3_HojinName As String,  _
                    ByVal Sonota_M3_Address As String,  _
                    ByVal Sonota_M3_ShiharaiYMD As Date,  _
                    ByVal Sonota_M3_No22 As Decimal,  _
                    ByVal Sonota_M3_No23 As Decimal,  _
                    ByVal Sonota_M3_Sanko As String,  _
                    ByVal Sonota_M4_HojinName As String,  _
                    ByVal Sonota_M4_Address As String,  _
                    ByVal Sonota_M4_ShiharaiYMD As Date,  _
                    ByVal Sonota_M4_No22 As Decimal,  _
                    ByVal Sonota_M4_No23 As Decimal,  _
                    ByVal Sonota_M4_Sanko As String,  _
                    ByVal Sonota_M5_HojinName As String,  _
                    ByVal Sonota_M5_Address As String,  _
                    ByVal Sonota_M5_ShiharaiYMD As Date,  _
                    ByVal Sonota_M5_No22 As Decimal,  _
                    ByVal Sonota_M5_No23 As Decimal,  _
                    ByVal Sonota_M5_Sanko As String,  _
                    ByVal Sonota_Kei_No22 As Decimal,  _
                    ByVal Sonota_Kei_No23 As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsWB06x05x02Row
            Dim rowM_HtsWB06x05x02Row As M_HtsWB06x05x02Row = CType(Me.NewRow,M_HtsWB06x05x02Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, No01_01, No01_02, No01_03, No02_01, No02_02, No02_03, No03_01, No03_02, No03_03, No04_01, No04_02, No04_03, No05_01, No05_02, No05_03, No6, No7, No8, Kobetsu_M1_meigara, Kobetsu_M1_No09, Kobetsu_M1_No10, Kobetsu_M1_No11, Kobetsu_M1_No12, Kobetsu_M1_No13, Kobetsu_M1_No14, Kobetsu_M2_meigara, Kobetsu_M2_No09, Kobetsu_M2_No10, Kobetsu_M2_No11, Kobetsu_M2_No12, Kobetsu_M2_No13, Kobetsu_M2_No14, Kobetsu_M3_meigara, Kobetsu_M3_No09, Kobetsu_M3_No10, Kobetsu_M3_No11, Kobetsu_M3_No12, Kobetsu_M3_No13, Kobetsu_M3_No14, Kobetsu_M4_meigara, Kobetsu_M4_No09, Kobetsu_M4_No10, Kobetsu_M4_No11, Kobetsu_M4_No12, Kobetsu_M4_No13, Kobetsu_M4_No14, Kobetsu_M5_meigara, Kobetsu_M5_No09, Kobetsu_M5_No10, Kobetsu_M5_No11, Kobetsu_M5_No12, Kobetsu_M5_No13, Kobetsu_M5_No14, Kanben_No19_bumbo, Kanben_M1_meigara, Kanben_M1_No15, Kanben_M1_No16, Kanben_M1_No17, Kanben_M1_No18, Kanben_M1_No19, Kanben_M1_No20, Kanben_M1_No21, Kanben_M2_meigara, Kanben_M2_No15, Kanben_M2_No16, Kanben_M2_No17, Kanben_M2_No18, Kanben_M2_No19, Kanben_M2_No20, Kanben_M2_No21, Kanben_M3_meigara, Kanben_M3_No15, Kanben_M3_No16, Kanben_M3_No17, Kanben_M3_No18, Kanben_M3_No19, Kanben_M3_No20, Kanben_M3_No21, Kanben_M4_meigara, Kanben_M4_No15, Kanben_M4_No16, Kanben_M4_No17, Kanben_M4_No18, Kanben_M4_No19, Kanben_M4_No20, Kanben_M4_No21, Kanben_M5_meigara, Kanben_M5_No15, Kanben_M5_No16, Kanben_M5_No17, Kanben_M5_No18, Kanben_M5_No19, Kanben_M5_No20, Kanben_M5_No21, Sonota_M1_HojinName, Sonota_M1_Address, Sonota_M1_ShiharaiYMD, Sonota_M1_No22, Sonota_M1_No23, Sonota_M1_Sanko, Sonota_M2_HojinName, Sonota_M2_Address, Sonota_M2_ShiharaiYMD, Sonota_M2_No22, Sonota_M2_No23, Sonota_M2_Sanko, Sonota_M3_HojinName, Sonota_M3_Address, Sonota_M3_ShiharaiYMD, Sonota_M3_No22, Sonota_M3_No23, Sonota_M3_Sanko, Sonota_M4_HojinName, Sonota_M4_Address, Sonota_M4_ShiharaiYMD, Sonota_M4_No22, Sonota_M4_No23, Sonota_M4_Sanko, Sonota_M5_HojinName, Sonota_M5_Address, Sonota_M5_ShiharaiYMD, Sonota_M5_No22, Sonota_M5_No23, Sonota_M5_Sanko, Sonota_Kei_No22, Sonota_Kei_No23, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsWB06x05x02Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsWB06x05x02Row)
            Return rowM_HtsWB06x05x02Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB06x05x02Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB06x05x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWB06x05x02DataTable = CType(MyBase.Clone,M_HtsWB06x05x02DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB06x05x02DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnNo01_01 = MyBase.Columns("No01_01")
            Me.columnNo01_02 = MyBase.Columns("No01_02")
            Me.columnNo01_03 = MyBase.Columns("No01_03")
            Me.columnNo02_01 = MyBase.Columns("No02_01")
            Me.columnNo02_02 = MyBase.Columns("No02_02")
            Me.columnNo02_03 = MyBase.Columns("No02_03")
            Me.columnNo03_01 = MyBase.Columns("No03_01")
            Me.columnNo03_02 = MyBase.Columns("No03_02")
            Me.columnNo03_03 = MyBase.Columns("No03_03")
            Me.columnNo04_01 = MyBase.Columns("No04_01")
            Me.columnNo04_02 = MyBase.Columns("No04_02")
            Me.columnNo04_03 = MyBase.Columns("No04_03")
            Me.columnNo05_01 = MyBase.Columns("No05_01")
            Me.columnNo05_02 = MyBase.Columns("No05_02")
            Me.columnNo05_03 = MyBase.Columns("No05_03")
            Me.columnNo6 = MyBase.Columns("No6")
            Me.columnNo7 = MyBase.Columns("No7")
            Me.columnNo8 = MyBase.Columns("No8")
            Me.columnKobetsu_M1_meigara = MyBase.Columns("Kobetsu_M1_meigara")
            Me.columnKobetsu_M1_No09 = MyBase.Columns("Kobetsu_M1_No09")
            Me.columnKobetsu_M1_No10 = MyBase.Columns("Kobetsu_M1_No10")
            Me.columnKobetsu_M1_No11 = MyBase.Columns("Kobetsu_M1_No11")
            Me.columnKobetsu_M1_No12 = MyBase.Columns("Kobetsu_M1_No12")
            Me.columnKobetsu_M1_No13 = MyBase.Columns("Kobetsu_M1_No13")
            Me.columnKobetsu_M1_No14 = MyBase.Columns("Kobetsu_M1_No14")
            Me.columnKobetsu_M2_meigara = MyBase.Columns("Kobetsu_M2_meigara")
            Me.columnKobetsu_M2_No09 = MyBase.Columns("Kobetsu_M2_No09")
            Me.columnKobetsu_M2_No10 = MyBase.Columns("Kobetsu_M2_No10")
            Me.columnKobetsu_M2_No11 = MyBase.Columns("Kobetsu_M2_No11")
            Me.columnKobetsu_M2_No12 = MyBase.Columns("Kobetsu_M2_No12")
            Me.columnKobetsu_M2_No13 = MyBase.Columns("Kobetsu_M2_No13")
            Me.columnKobetsu_M2_No14 = MyBase.Columns("Kobetsu_M2_No14")
            Me.columnKobetsu_M3_meigara = MyBase.Columns("Kobetsu_M3_meigara")
            Me.columnKobetsu_M3_No09 = MyBase.Columns("Kobetsu_M3_No09")
            Me.columnKobetsu_M3_No10 = MyBase.Columns("Kobetsu_M3_No10")
            Me.columnKobetsu_M3_No11 = MyBase.Columns("Kobetsu_M3_No11")
            Me.columnKobetsu_M3_No12 = MyBase.Columns("Kobetsu_M3_No12")
            Me.columnKobetsu_M3_No13 = MyBase.Columns("Kobetsu_M3_No13")
            Me.columnKobetsu_M3_No14 = MyBase.Columns("Kobetsu_M3_No14")
            Me.columnKobetsu_M4_meigara = MyBase.Columns("Kobetsu_M4_meigara")
            Me.columnKobetsu_M4_No09 = MyBase.Columns("Kobetsu_M4_No09")
            Me.columnKobetsu_M4_No10 = MyBase.Columns("Kobetsu_M4_No10")
            Me.columnKobetsu_M4_No11 = MyBase.Columns("Kobetsu_M4_No11")
            Me.columnKobetsu_M4_No12 = MyBase.Columns("Kobetsu_M4_No12")
            Me.columnKobetsu_M4_No13 = MyBase.Columns("Kobetsu_M4_No13")
            Me.columnKobetsu_M4_No14 = MyBase.Columns("Kobetsu_M4_No14")
            Me.columnKobetsu_M5_meigara = MyBase.Columns("Kobetsu_M5_meigara")
            Me.columnKobetsu_M5_No09 = MyBase.Columns("Kobetsu_M5_No09")
            Me.columnKobetsu_M5_No10 = MyBase.Columns("Kobetsu_M5_No10")
            Me.columnKobetsu_M5_No11 = MyBase.Columns("Kobetsu_M5_No11")
            Me.columnKobetsu_M5_No12 = MyBase.Columns("Kobetsu_M5_No12")
            Me.columnKobetsu_M5_No13 = MyBase.Columns("Kobetsu_M5_No13")
            Me.columnKobetsu_M5_No14 = MyBase.Columns("Kobetsu_M5_No14")
            Me.columnKanben_No19_bumbo = MyBase.Columns("Kanben_No19_bumbo")
            Me.columnKanben_M1_meigara = MyBase.Columns("Kanben_M1_meigara")
            Me.columnKanben_M1_No15 = MyBase.Columns("Kanben_M1_No15")
            Me.columnKanben_M1_No16 = MyBase.Columns("Kanben_M1_No16")
            Me.columnKanben_M1_No17 = MyBase.Columns("Kanben_M1_No17")
            Me.columnKanben_M1_No18 = MyBase.Columns("Kanben_M1_No18")
            Me.columnKanben_M1_No19 = MyBase.Columns("Kanben_M1_No19")
            Me.columnKanben_M1_No20 = MyBase.Columns("Kanben_M1_No20")
            Me.columnKanben_M1_No21 = MyBase.Columns("Kanben_M1_No21")
            Me.columnKanben_M2_meigara = MyBase.Columns("Kanben_M2_meigara")
            Me.columnKanben_M2_No15 = MyBase.Columns("Kanben_M2_No15")
            Me.columnKanben_M2_No16 = MyBase.Columns("Kanben_M2_No16")
            Me.columnKanben_M2_No17 = MyBase.Columns("Kanben_M2_No17")
            Me.columnKanben_M2_No18 = MyBase.Columns("Kanben_M2_No18")
            Me.columnKanben_M2_No19 = MyBase.Columns("Kanben_M2_No19")
            Me.columnKanben_M2_No20 = MyBase.Columns("Kanben_M2_No20")
            Me.columnKanben_M2_No21 = MyBase.Columns("Kanben_M2_No21")
            Me.columnKanben_M3_meigara = MyBase.Columns("Kanben_M3_meigara")
            Me.columnKanben_M3_No15 = MyBase.Columns("Kanben_M3_No15")
            Me.columnKanben_M3_No16 = MyBase.Columns("Kanben_M3_No16")
            Me.columnKanben_M3_No17 = MyBase.Columns("Kanben_M3_No17")
            Me.columnKanben_M3_No18 = MyBase.Columns("Kanben_M3_No18")
            Me.columnKanben_M3_No19 = MyBase.Columns("Kanben_M3_No19")
            Me.columnKanben_M3_No20 = MyBase.Columns("Kanben_M3_No20")
            Me.columnKanben_M3_No21 = MyBase.Columns("Kanben_M3_No21")
            Me.columnKanben_M4_meigara = MyBase.Columns("Kanben_M4_meigara")
            Me.columnKanben_M4_No15 = MyBase.Columns("Kanben_M4_No15")
            Me.columnKanben_M4_No16 = MyBase.Columns("Kanben_M4_No16")
            Me.columnKanben_M4_No17 = MyBase.Columns("Kanben_M4_No17")
            Me.columnKanben_M4_No18 = MyBase.Columns("Kanben_M4_No18")
            Me.columnKanben_M4_No19 = MyBase.Columns("Kanben_M4_No19")
            Me.columnKanben_M4_No20 = MyBase.Columns("Kanben_M4_No20")
            Me.columnKanben_M4_No21 = MyBase.Columns("Kanben_M4_No21")
            Me.columnKanben_M5_meigara = MyBase.Columns("Kanben_M5_meigara")
            Me.columnKanben_M5_No15 = MyBase.Columns("Kanben_M5_No15")
            Me.columnKanben_M5_No16 = MyBase.Columns("Kanben_M5_No16")
            Me.columnKanben_M5_No17 = MyBase.Columns("Kanben_M5_No17")
            Me.columnKanben_M5_No18 = MyBase.Columns("Kanben_M5_No18")
            Me.columnKanben_M5_No19 = MyBase.Columns("Kanben_M5_No19")
            Me.columnKanben_M5_No20 = MyBase.Columns("Kanben_M5_No20")
            Me.columnKanben_M5_No21 = MyBase.Columns("Kanben_M5_No21")
            Me.columnSonota_M1_HojinName = MyBase.Columns("Sonota_M1_HojinName")
            Me.columnSonota_M1_Address = MyBase.Columns("Sonota_M1_Address")
            Me.columnSonota_M1_ShiharaiYMD = MyBase.Columns("Sonota_M1_ShiharaiYMD")
            Me.columnSonota_M1_No22 = MyBase.Columns("Sonota_M1_No22")
            Me.columnSonota_M1_No23 = MyBase.Columns("Sonota_M1_No23")
            Me.columnSonota_M1_Sanko = MyBase.Columns("Sonota_M1_Sanko")
            Me.columnSonota_M2_HojinName = MyBase.Columns("Sonota_M2_HojinName")
            Me.columnSonota_M2_Address = MyBase.Columns("Sonota_M2_Address")
            Me.columnSonota_M2_ShiharaiYMD = MyBase.Columns("Sonota_M2_ShiharaiYMD")
            Me.columnSonota_M2_No22 = MyBase.Columns("Sonota_M2_No22")
            Me.columnSonota_M2_No23 = MyBase.Columns("Sonota_M2_No23")
            Me.columnSonota_M2_Sanko = MyBase.Columns("Sonota_M2_Sanko")
            Me.columnSonota_M3_HojinName = MyBase.Columns("Sonota_M3_HojinName")
            Me.columnSonota_M3_Address = MyBase.Columns("Sonota_M3_Address")
            Me.columnSonota_M3_ShiharaiYMD = MyBase.Columns("Sonota_M3_ShiharaiYMD")
            Me.columnSonota_M3_No22 = MyBase.Columns("Sonota_M3_No22")
            Me.columnSonota_M3_No23 = MyBase.Columns("Sonota_M3_No23")
            Me.columnSonota_M3_Sanko = MyBase.Columns("Sonota_M3_Sanko")
            Me.columnSonota_M4_HojinName = MyBase.Columns("Sonota_M4_HojinName")
            Me.columnSonota_M4_Address = MyBase.Columns("Sonota_M4_Address")
            Me.columnSonota_M4_ShiharaiYMD = MyBase.Columns("Sonota_M4_ShiharaiYMD")
            Me.columnSonota_M4_No22 = MyBase.Columns("Sonota_M4_No22")
            Me.columnSonota_M4_No23 = MyBase.Columns("Sonota_M4_No23")
            Me.columnSonota_M4_Sanko = MyBase.Columns("Sonota_M4_Sanko")
            Me.columnSonota_M5_HojinName = MyBase.Columns("Sonota_M5_HojinName")
            Me.columnSonota_M5_Address = MyBase.Columns("Sonota_M5_Address")
            Me.columnSonota_M5_ShiharaiYMD = MyBase.Columns("Sonota_M5_ShiharaiYMD")
            Me.columnSonota_M5_No22 = MyBase.Columns("Sonota_M5_No22")
            Me.columnSonota_M5_No23 = MyBase.Columns("Sonota_M5_No23")
            Me.columnSonota_M5_Sanko = MyBase.Columns("Sonota_M5_Sanko")
            Me.columnSonota_Kei_No22 = MyBase.Columns("Sonota_Kei_No22")
            Me.columnSonota_Kei_No23 = MyBase.Columns("Sonota_Kei_No23")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
