Namespace Pap05.Hts.Data2025
Partial Public Class HtsWC07x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWC07x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWC07x03Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnPageNumber As Global.System.Data.DataColumn
        
        Private columnTodofukenCode As Global.System.Data.DataColumn
        
        Private columnTodofukenName As Global.System.Data.DataColumn
        
        Private columnNo01_M1_Col1 As Global.System.Data.DataColumn
        
        Private columnNo01_M1_Col2 As Global.System.Data.DataColumn
        
        Private columnNo01_M1_Col3 As Global.System.Data.DataColumn
        
        Private columnNo01_M1_Col4 As Global.System.Data.DataColumn
        
        Private columnNo01_M2_Col1 As Global.System.Data.DataColumn
        
        Private columnNo01_M2_Col2 As Global.System.Data.DataColumn
        
        Private columnNo01_M2_Col3 As Global.System.Data.DataColumn
        
        Private columnNo01_M2_Col4 As Global.System.Data.DataColumn
        
        Private columnNo01_M3_Col1 As Global.System.Data.DataColumn
        
        Private columnNo01_M3_Col2 As Global.System.Data.DataColumn
        
        Private columnNo01_M3_Col3 As Global.System.Data.DataColumn
        
        Private columnNo01_M3_Col4 As Global.System.Data.DataColumn
        
        Private columnNo01_M4_Col1 As Global.System.Data.DataColumn
        
        Private columnNo01_M4_Col2 As Global.System.Data.DataColumn
        
        Private columnNo01_M4_Col3 As Global.System.Data.DataColumn
        
        Private columnNo01_M4_Col4 As Global.System.Data.DataColumn
        
        Private columnNo01_M5_Col1 As Global.System.Data.DataColumn
        
        Private columnNo01_M5_Col2 As Global.System.Data.DataColumn
        
        Private columnNo01_M5_Col3 As Global.System.Data.DataColumn
        
        Private columnNo01_M5_Col4 As Global.System.Data.DataColumn
        
        Private columnNo02 As Global.System.Data.DataColumn
        
        Private columnKijun_Kbn1 As Global.System.Data.DataColumn
        
        Private columnKijun_Kbn2 As Global.System.Data.DataColumn
        
        Private columnCol1_Tani_Over As Global.System.Data.DataColumn
        
        Private columnCol1_Tani_Under As Global.System.Data.DataColumn
        
        Private columnNo03_Col1_Over As Global.System.Data.DataColumn
        
        Private columnNo03_Col1_Under As Global.System.Data.DataColumn
        
        Private columnNo03_Col2_Over As Global.System.Data.DataColumn
        
        Private columnNo03_Col2_Middle As Global.System.Data.DataColumn
        
        Private columnNo03_Col2_Under As Global.System.Data.DataColumn
        
        Private columnNo03_Col3 As Global.System.Data.DataColumn
        
        Private columnNo03_Col4 As Global.System.Data.DataColumn
        
        Private columnNo04_Col3 As Global.System.Data.DataColumn
        
        Private columnNo04_Col4 As Global.System.Data.DataColumn
        
        Private columnNo05_Col3 As Global.System.Data.DataColumn
        
        Private columnNo05_Col4 As Global.System.Data.DataColumn
        
        Private columnNo06_Col1_Over As Global.System.Data.DataColumn
        
        Private columnNo06_Col1_Under As Global.System.Data.DataColumn
        
        Private columnNo06_Col3 As Global.System.Data.DataColumn
        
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
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No06_Col3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo06_Col3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property No20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo20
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
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsWC07x03Row
            Get
                Return CType(Me.Rows(index),M_HtsWC07x03Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWC07x03RowChanging As M_HtsWC07x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWC07x03RowChanged As M_HtsWC07x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWC07x03RowDeleting As M_HtsWC07x03RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWC07x03RowDeleted As M_HtsWC07x03RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsWC07x03Row(ByVal row As M_HtsWC07x03Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWC07x03Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal PageNumber As Integer,  _
                    ByVal TodofukenCode As String,  _
                    ByVal TodofukenName As String,  _
                    ByVal No01_M1_Col1 As Date,  _
                    ByVal No01_M1_Col2 As String,  _
                    ByVal No01_M1_Col3 As String,  _
                    ByVal No01_M1_Col4 As Decimal,  _
                    ByVal No01_M2_Col1 As Date,  _
                    ByVal No01_M2_Col2 As String,  _
                    ByVal No01_M2_Col3 As String,  _
                    ByVal No01_M2_Col4 As Decimal,  _
                    ByVal No01_M3_Col1 As Date,  _
                    ByVal No01_M3_Col2 As String,  _
                    ByVal No01_M3_Col3 As String,  _
                    ByVal No01_M3_Col4 As Decimal,  _
                    ByVal No01_M4_Col1 As Date,  _
                    ByVal No01_M4_Col2 As String,  _
                    ByVal No01_M4_Col3 As String,  _
                    ByVal No01_M4_Col4 As Decimal,  _
                    ByVal No01_M5_Col1 As Date,  _
                    ByVal No01_M5_Col2 As String,  _
                    ByVal No01_M5_Col3 As String,  _
                    ByVal No01_M5_Col4 As Decimal,  _
                    ByVal No02 As Decimal,  _
                    ByVal Kijun_Kbn1 As String,  _
                    ByVal Kijun_Kbn2 As String,  _
                    ByVal Col1_Tani_Over As String,  _
                    ByVal Col1_Tani_Under As String,  _
                    ByVal No03_Col1_Over As Decimal,  _
                    ByVal No03_Col1_Under As Decimal,  _
                    ByVal No03_Col2_Over As Decimal,  _
                    ByVal No03_Col2_Middle As Decimal,  _
                    ByVal No03_Col2_Under As Decimal,  _
                    ByVal No03_Col3 As Decimal,  _
                    ByVal No03_Col4 As Decimal,  _
                    ByVal No04_Col3 As Decimal,  _
                    ByVal No04_Col4 As Decimal,  _
                    ByVal No05_Col3 As Decimal,  _
                    ByVal No05_Col4 As Decimal,  _
                    ByVal No06_Col1_Over As Decimal,  _
                    ByVal No06_Col1_Under As Decimal,  _
                    ByVal No06_Col3 As Decimal,  _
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
                    ByVal No18 As Decimal,  _
                    ByVal No19 As Decimal,  _
                    ByVal No20 As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As M_HtsWC07x03Row
            Dim rowM_HtsWC07x03Row As M_HtsWC07x03Row = CType(Me.NewRow,M_HtsWC07x03Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, TodofukenCode, TodofukenName, No01_M1_Col1, No01_M1_Col2, No01_M1_Col3, No01_M1_Col4, No01_M2_Col1, No01_M2_Col2, No01_M2_Col3, No01_M2_Col4, No01_M3_Col1, No01_M3_Col2, No01_M3_Col3, No01_M3_Col4, No01_M4_Col1, No01_M4_Col2, No01_M4_Col3, No01_M4_Col4, No01_M5_Col1, No01_M5_Col2, No01_M5_Col3, No01_M5_Col4, No02, Kijun_Kbn1, Kijun_Kbn2, Col1_Tani_Over, Col1_Tani_Under, No03_Col1_Over, No03_Col1_Under, No03_Col2_Over, No03_Col2_Middle, No03_Col2_Under, No03_Col3, No03_Col4, No04_Col3, No04_Col4, No05_Col3, No05_Col4, No06_Col1_Over, No06_Col1_Under, No06_Col3, No07, No08, No09, No10, No11, No12, No13, No14, No15, No16, No17, No18, No19, No20, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsWC07x03Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsWC07x03Row)
            Return rowM_HtsWC07x03Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWC07x03Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWC07x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsWC07x03DataTable = CType(MyBase.Clone,M_HtsWC07x03DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWC07x03DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnTodofukenCode = MyBase.Columns("TodofukenCode")
            Me.columnTodofukenName = MyBase.Columns("TodofukenName")
            Me.columnNo01_M1_Col1 = MyBase.Columns("No01_M1_Col1")
            Me.columnNo01_M1_Col2 = MyBase.Columns("No01_M1_Col2")
            Me.columnNo01_M1_Col3 = MyBase.Columns("No01_M1_Col3")
            Me.columnNo01_M1_Col4 = MyBase.Columns("No01_M1_Col4")
            Me.columnNo01_M2_Col1 = MyBase.Columns("No01_M2_Col1")
            Me.columnNo01_M2_Col2 = MyBase.Columns("No01_M2_Col2")
            Me.columnNo01_M2_Col3 = MyBase.Columns("No01_M2_Col3")
            Me.columnNo01_M2_Col4 = MyBase.Columns("No01_M2_Col4")
            Me.columnNo01_M3_Col1 = MyBase.Columns("No01_M3_Col1")
            Me.columnNo01_M3_Col2 = MyBase.Columns("No01_M3_Col2")
            Me.columnNo01_M3_Col3 = MyBase.Columns("No01_M3_Col3")
            Me.columnNo01_M3_Col4 = MyBase.Columns("No01_M3_Col4")
            Me.columnNo01_M4_Col1 = MyBase.Columns("No01_M4_Col1")
            Me.columnNo01_M4_Col2 = MyBase.Columns("No01_M4_Col2")
            Me.columnNo01_M4_Col3 = MyBase.Columns("No01_M4_Col3")
            Me.columnNo01_M4_Col4 = MyBase.Columns("No01_M4_Col4")
            Me.columnNo01_M5_Col1 = MyBase.Columns("No01_M5_Col1")
            Me.columnNo01_M5_Col2 = MyBase.Columns("No01_M5_Col2")
            Me.columnNo01_M5_Col3 = MyBase.Columns("No01_M5_Col3")
            Me.columnNo01_M5_Col4 = MyBase.Columns("No01_M5_Col4")
            Me.columnNo02 = MyBase.Columns("No02")
            Me.columnKijun_Kbn1 = MyBase.Columns("Kijun_Kbn1")
            Me.columnKijun_Kbn2 = MyBase.Columns("Kijun_Kbn2")
            Me.columnCol1_Tani_Over = MyBase.Columns("Col1_Tani_Over")
            Me.columnCol1_Tani_Under = MyBase.Columns("Col1_Tani_Under")
            Me.columnNo03_Col1_Over = MyBase.Columns("No03_Col1_Over")
            Me.columnNo03_Col1_Under = MyBase.Columns("No03_Col1_Under")
            Me.columnNo03_Col2_Over = MyBase.Columns("No03_Col2_Over")
            Me.columnNo03_Col2_Middle = MyBase.Columns("No03_Col2_Middle")
            Me.columnNo03_Col2_Under = MyBase.Columns("No03_Col2_Under")
            Me.columnNo03_Col3 = MyBase.Columns("No03_Col3")
            Me.columnNo03_Col4 = MyBase.Columns("No03_Col4")
            Me.columnNo04_Col3 = MyBase.Columns("No04_Col3")
            Me.columnNo04_Col4 = MyBase.Columns("No04_Col4")
            Me.columnNo05_Col3 = MyBase.Columns("No05_Col3")
            Me.columnNo05_Col4 = MyBase.Columns("No05_Col4")
            Me.columnNo06_Col1_Over = MyBase.Columns("No06_Col1_Over")
            Me.columnNo06_Col1_Under = MyBase.Columns("No06_Col1_Under")
            Me.columnNo06_Col3 = MyBase.Columns("No06_Col3")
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
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
