Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB13x05DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB13x05Row)
        
        Private columnM5_No10 As Global.System.Data.DataColumn
        
        Private columnM5_No16 As Global.System.Data.DataColumn
        
        Private columnM5_No20 As Global.System.Data.DataColumn
        
        Private columnM5_No21 As Global.System.Data.DataColumn
        
        Private columnM5_No22 As Global.System.Data.DataColumn
        
        Private columnM5_No23 As Global.System.Data.DataColumn
        
        Private columnM5_No24 As Global.System.Data.DataColumn
        
        Private columnM5_No25 As Global.System.Data.DataColumn
        
        Private columnM5_No26 As Global.System.Data.DataColumn
        
        Private columnM5_No27 As Global.System.Data.DataColumn
        
        Private columnM5_No28 As Global.System.Data.DataColumn
        
        Private columnM5_No29 As Global.System.Data.DataColumn
        
        Private columnM5_No30 As Global.System.Data.DataColumn
        
        Private columnM5_No31 As Global.System.Data.DataColumn
        
        Private columnNo32 As Global.System.Data.DataColumn
        
        Private columnNo33 As Global.System.Data.DataColumn
        
        Private columnNo34 As Global.System.Data.DataColumn
        
        Private columnNo35_Kbn As Global.System.Data.DataColumn
        
        Private columnNo35 As Global.System.Data.DataColumn
        
        Private columnNo36 As Global.System.Data.DataColumn
        
        Private columnNo37 As Global.System.Data.DataColumn
        
        Private columnNo38 As Global.System.Data.DataColumn
        
        Private columnNo39 As Global.System.Data.DataColumn
        
        Private columnNo40 As Global.System.Data.DataColumn
        
        Private columnNo41_Kbn As Global.System.Data.DataColumn
        
        Private columnNo41 As Global.System.Data.DataColumn
        
        Private columnNo42 As Global.System.Data.DataColumn
        
        Private columnNo43 As Global.System.Data.DataColumn
        
        Private columnNo44 As Global.System.Data.DataColumn
        
        Private columnNo45 As Global.System.Data.DataColumn
        
        Private columnNo46 As Global.System.Data.DataColumn
        
        Private columnSonota As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M5_No31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM5_No31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No35_KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo35_Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No41_KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo41_Kbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonota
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWB13x05Row
            Get
                Return CType(Me.Rows(index),M_HtsWB13x05Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB13x05RowChanging As M_HtsWB13x05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB13x05RowChanged As M_HtsWB13x05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB13x05RowDeleting As M_HtsWB13x05RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB13x05RowDeleted As M_HtsWB13x05RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsWB13x05Row(ByVal row As M_HtsWB13x05Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWB13x05Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer, ByVal Gou As String, ByVal No29_Kbn As String, ByVal M1_No01 As String, ByVal M1_No02 As String, ByVal M1_No03 As Date, ByVal M1_No04 As String, ByVal M1_No05 As Decimal, ByVal M1_No06 As Date, ByVal M1_No07 As Decimal, ByVal M1_No08 As Decimal, ByVal M1_No09 As Decimal, ByVal M1_No10 As Decimal, ByVal M1_No11 As Decimal, ByVal M1_No12 As String, ByVal M1_No13 As String, ByVal M1_No14 As String, ByVal M1_No15 As Date, ByVal M1_No16 As Decimal, ByVal M1_No17 As Date, ByVal M1_No18 As Date, ByVal M1_No19 As Date, ByVal M1_No20 As Decimal, ByVal M1_No21 As Decimal, ByVal M1_No22 As Decimal, ByVal M1_No23 As Decimal, ByVal M1_No24 As Decimal, ByVal M1_No25 As Decimal, ByVal M1_No26 As Decimal, ByVal M1_No27 As Decimal, ByVal M1_No28 As Decimal, ByVal M1_No29 As Decimal, ByVal M1_No30 As Decimal, ByVal M1_No31 As Decimal, ByVal M2_No01 As String, ByVal M2_No02 As String, ByVal M2_No03 As Date, ByVal M2_No04 As String, ByVal M2_No05 As Decimal, ByVal M2_No06 As Date, ByVal M2_No07 As Decimal, ByVal M2_No08 As Decimal, ByVal M2_No09 As Decimal, ByVal M2_No10 As Decimal, ByVal M2_No11 As Decimal, ByVal M2_No12 As String, ByVal M2_No13 As String, ByVal M2_No14 As String, ByVal M2_No15 As Date, ByVal M2_No16 As Decimal, ByVal M2_No17 As Date, ByVal M2_No18 As Date, ByVal M2_No19 As Date, ByVal M2_No20 As Decimal, ByVal M2_No21 As Decimal, ByVal M2_No22 As Decimal, ByVal M2_No23 As Decimal, ByVal M2_No24 As Decimal, ByVal M2_No25 As Decimal, ByVal M2_No26 As Decimal, ByVal M2_No27 As Decimal, ByVal M2_No28 As Decimal, ByVal M2_No29 As Decimal, ByVal M2_No30 As Decimal, ByVal M2_No31 As Decimal, ByVal M3_No01 As String, ByVal M3_No02 As String, ByVal M3_No03 As Date, ByVal M3_No04 As String, ByVal M3_No05 As Decimal, ByVal M3_No06 As Date, ByVal M3_No07 As Decimal, ByVal M3_No08 As Decimal, ByVal M3_No09 As Decimal, ByVal M3_No10 As Decimal, ByVal M3_No11 As Decimal, ByVal M3_No12 As String, ByVal M3_No13 As String, ByVal M3_No14 As String, ByVal M3_No15 As Date, ByVal M3_No16 As Decimal, ByVal M3_No17 As Date, ByVal M3_No18 As Date, ByVal M3_No19 As Date, ByVal M3_No20 As Decimal, ByVal M3_No21 As Decimal, ByVal M3_No22 As Decimal, ByVal M3_No23 As Decimal, ByVal M3_No24 As Decimal, ByVal M3_No25 As Decimal, ByVal M3_No26 As Decimal, ByVal M3_No27 As Decimal, ByVal M3_No28 As Decimal, ByVal M3_No29 As Decimal, ByVal M3_No30 As Decimal, ByVal M3_No31 As Decimal, ByVal M4_No01 As String, ByVal M4_No02 As String, ByVal M4_No03 As Date, ByVal M4_No04 As String, ByVal M4_No05 As Decimal, ByVal M4_No06 As Date, ByVal M4_No07 As Decimal, ByVal M4_No08 As Decimal, ByVal M4_No09 As Decimal, ByVal M4_No10 As Decimal, ByVal M4_No11 As Decimal, ByVal M4_No12 As String, ByVal M4_No13 As String, ByVal M4_No14 As String, ByVal M4_No15 As Date, ByVal M4_No16 As Decimal, ByVal M4_No17 As Date, ByVal M4_No18 As Date, ByVal M4_No19 As Date, ByVal M4_No20 As Decimal, ByVal M4_No21 As Decimal, ByVal M4_No22 As Decimal, ByVal M4_No23 As Decimal, ByVal M4_No24 As Decimal, ByVal M4_No25 As Decimal, ByVal M4_No26 As Decimal, ByVal M4_No27 As Decimal, ByVal M4_No28 As Decimal, ByVal M4_No29 As Decimal, ByVal M4_No30 As Decimal, ByVal M4_No31 As Decimal, ByVal M5_No03_Over As Date, ByVal M5_No03_Under As Date, ByVal M5_No05 As Decimal, ByVal M5_No07 As Decimal, ByVal M5_No08 As Decimal, ByVal M5_No09 As Decimal, ByVal M5_No10 As Decimal, ByVal M5_No16 As Decimal, ByVal M5_No20 As Decimal, ByVal M5_No21 As Decimal, ByVal M5_No22 As Decimal, ByVal M5_No23 As Decimal, ByVal M5_No24 As Decimal, ByVal M5_No25 As Decimal, ByVal M5_No26 As Decimal, ByVal M5_No27 As Decimal, ByVal M5_No28 As Decimal, ByVal M5_No29 As Decimal, ByVal M5_No30 As Decimal, ByVal M5_No31 As Decimal, ByVal No32 As Decimal, ByVal No33 As Decimal, ByVal No34 As Decimal, ByVal No35_Kbn As String, ByVal No35 As Decimal, ByVal No36 As Decimal, ByVal No37 As Decimal, ByVal No38 As Decimal, ByVal No39 As Decimal, ByVal No40 As Decimal, ByVal No41_Kbn As String, ByVal No41 As Decimal, ByVal No42 As Decimal, ByVal No43 As Decimal, ByVal No44 As Decimal, ByVal No45 As Decimal, ByVal No46 As Decimal, ByVal Sonota As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsWB13x05Row
            Dim rowM_HtsWB13x05Row As M_HtsWB13x05Row = CType(Me.NewRow,M_HtsWB13x05Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, Gou, No29_Kbn, M1_No01, M1_No02, M1_No03, M1_No04, M1_No05, M1_No06, M1_No07, M1_No08, M1_No09, M1_No10, M1_No11, M1_No12, M1_No13, M1_No14, M1_No15, M1_No16, M1_No17, M1_No18, M1_No19, M1_No20, M1_No21, M1_No22, M1_No23, M1_No24, M1_No25, M1_No26, M1_No27, M1_No28, M1_No29, M1_No30, M1_No31, M2_No01, M2_No02, M2_No03, M2_No04, M2_No05, M2_No06, M2_No07, M2_No08, M2_No09, M2_No10, M2_No11, M2_No12, M2_No13, M2_No14, M2_No15, M2_No16, M2_No17, M2_No18, M2_No19, M2_No20, M2_No21, M2_No22, M2_No23, M2_No24, M2_No25, M2_No26, M2_No27, M2_No28, M2_No29, M2_No30, M2_No31, M3_No01, M3_No02, M3_No03, M3_No04, M3_No05, M3_No06, M3_No07, M3_No08, M3_No09, M3_No10, M3_No11, M3_No12, M3_No13, M3_No14, M3_No15, M3_No16, M3_No17, M3_No18, M3_No19, M3_No20, M3_No21, M3_No22, M3_No23, M3_No24, M3_No25, M3_No26, M3_No27, M3_No28, M3_No29, M3_No30, M3_No31, M4_No01, M4_No02, M4_No03, M4_No04, M4_No05, M4_No06, M4_No07, M4_No08, M4_No09, M4_No10, M4_No11, M4_No12, M4_No13, M4_No14, M4_No15, M4_No16, M4_No17, M4_No18, M4_No19, M4_No20, M4_No21, M4_No22, M4_No23, M4_No24, M4_No25, M4_No26, M4_No27, M4_No28, M4_No29, M4_No30, M4_No31, M5_No03_Over, M5_No03_Under, M5_No05, M5_No07, M5_No08, M5_No09, M5_No10, M5_No16, M5_No20, M5_No21, M5_No22, M5_No23, M5_No24, M5_No25, M5_No26, M5_No27, M5_No28, M5_No29, M5_No30, M5_No31, No32, No33, No34, No35_Kbn, No35, No36, No37, No38, No39, No40, No41_Kbn, No41, No42, No43, No44, No45, No46, Sonota, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsWB13x05Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsWB13x05Row)
            Return rowM_HtsWB13x05Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB13x05Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB13x05Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWB13x05DataTable = CType(MyBase.Clone,M_HtsWB13x05DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB13x05DataTable()
        End Function
        
    End Class
    
End Class
End Namespace
