' Holds a typed in-memory table in which each row carries a three-part key, a short header, four
' repeating blocks of numbered values and three closing columns used when saving. The table keeps
' one private field per column so other members can reach columns without looking them up by name
' each time. InitVars fills those fields from the table's Columns collection by name, so it must
' run once the columns exist, and again on any copy made by Clone. Rows come in through the two
' AddM_HtsWB16x09Row overloads and are read back by key through FindByJimushoIDNaibuIDPageNumber.
Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB16x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB16x09DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsWB16x09Row)
        
        ''' <summary>
        ''' JimushoID, NaibuID and PageNumber are the three values FindByJimushoIDNaibuIDPageNumber
        ''' searches on, in that order, so together they pick out a row; JimushoID is a String and
        ''' the other two are Integers.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnPageNumber As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' No17_From and No17_To are a pair of Date columns and No25_Tsukisu is a Decimal column;
        ''' these three are the only header values outside the four numbered blocks.
        ''' </summary>
        Private columnNo17_From As Global.System.Data.DataColumn
        
        Private columnNo17_To As Global.System.Data.DataColumn
        
        Private columnNo25_Tsukisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The M1 block has 33 columns: No01 split into Jyo, Kou and Gou strings, No02 to No04 and
        ''' No06 as strings, No05 as a Date, No09_U_Moji as a string, No22 split into From and To
        ''' dates, and every other item a Decimal.
        ''' </summary>
        Private columnM1_No01_Jyo As Global.System.Data.DataColumn
        
        Private columnM1_No01_Kou As Global.System.Data.DataColumn
        
        Private columnM1_No01_Gou As Global.System.Data.DataColumn
        
        Private columnM1_No02 As Global.System.Data.DataColumn
        
        Private columnM1_No03 As Global.System.Data.DataColumn
        
        Private columnM1_No04 As Global.System.Data.DataColumn
        
        Private columnM1_No05 As Global.System.Data.DataColumn
        
        Private columnM1_No06 As Global.System.Data.DataColumn
        
        Private columnM1_No07 As Global.System.Data.DataColumn
        
        Private columnM1_No08 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' No09 has three columns in every block: a string suffixed U_Moji, a Decimal suffixed U,
        ''' and the plain Decimal No09.
        ''' </summary>
        Private columnM1_No09_U_Moji As Global.System.Data.DataColumn
        
        Private columnM1_No09_U As Global.System.Data.DataColumn
        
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
        
        ''' <summary>
        ''' No22 is the only item inside a block stored as a From and To pair of dates.
        ''' </summary>
        Private columnM1_No22_From As Global.System.Data.DataColumn
        
        Private columnM1_No22_To As Global.System.Data.DataColumn
        
        Private columnM1_No23 As Global.System.Data.DataColumn
        
        Private columnM1_No24 As Global.System.Data.DataColumn
        
        Private columnM1_No25 As Global.System.Data.DataColumn
        
        Private columnM1_No26 As Global.System.Data.DataColumn
        
        Private columnM1_No27 As Global.System.Data.DataColumn
        
        Private columnM1_No28 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The M2 block repeats the M1 layout item for item with the same 33 columns and the same
        ''' types, so any change to one block's columns has to be made in InitVars and in both Add
        ''' parameter lists.
        ''' </summary>
        Private columnM2_No01_Jyo As Global.System.Data.DataColumn
        
        Private columnM2_No01_Kou As Global.System.Data.DataColumn
        
        Private columnM2_No01_Gou As Global.System.Data.DataColumn
        
        Private columnM2_No02 As Global.System.Data.DataColumn
        
        Private columnM2_No03 As Global.System.Data.DataColumn
        
        Private columnM2_No04 As Global.System.Data.DataColumn
        
        Private columnM2_No05 As Global.System.Data.DataColumn
        
        Private columnM2_No06 As Global.System.Data.DataColumn
        
        Private columnM2_No07 As Global.System.Data.DataColumn
        
        Private columnM2_No08 As Global.System.Data.DataColumn
        
        Private columnM2_No09_U_Moji As Global.System.Data.DataColumn
        
        Private columnM2_No09_U As Global.System.Data.DataColumn
        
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
        
        Private columnM2_No22_From As Global.System.Data.DataColumn
        
        Private columnM2_No22_To As Global.System.Data.DataColumn
        
        Private columnM2_No23 As Global.System.Data.DataColumn
        
        Private columnM2_No24 As Global.System.Data.DataColumn
        
        Private columnM2_No25 As Global.System.Data.DataColumn
        
        Private columnM2_No26 As Global.System.Data.DataColumn
        
        Private columnM2_No27 As Global.System.Data.DataColumn
        
        Private columnM2_No28 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The M3 block is the third copy of the same 33-column layout; its columns start at array
        ''' position 72 in the Add overload that takes values.
        ''' </summary>
        Private columnM3_No01_Jyo As Global.System.Data.DataColumn
        
        Private columnM3_No01_Kou As Global.System.Data.DataColumn
        
        Private columnM3_No01_Gou As Global.System.Data.DataColumn
        
        Private columnM3_No02 As Global.System.Data.DataColumn
        
        Private columnM3_No03 As Global.System.Data.DataColumn
        
        Private columnM3_No04 As Global.System.Data.DataColumn
        
        Private columnM3_No05 As Global.System.Data.DataColumn
        
        Private columnM3_No06 As Global.System.Data.DataColumn
        
        Private columnM3_No07 As Global.System.Data.DataColumn
        
        Private columnM3_No08 As Global.System.Data.DataColumn
        
        Private columnM3_No09_U_Moji As Global.System.Data.DataColumn
        
        Private columnM3_No09_U As Global.System.Data.DataColumn
        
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
        
        Private columnM3_No22_From As Global.System.Data.DataColumn
        
        Private columnM3_No22_To As Global.System.Data.DataColumn
        
        Private columnM3_No23 As Global.System.Data.DataColumn
        
        Private columnM3_No24 As Global.System.Data.DataColumn
        
        Private columnM3_No25 As Global.System.Data.DataColumn
        
        Private columnM3_No26 As Global.System.Data.DataColumn
        
        Private columnM3_No27 As Global.System.Data.DataColumn
        
        Private columnM3_No28 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The M4 block is shorter, 23 columns: it has no No01 to No06 and no No22 pair, starting
        ''' at No07 and jumping from No21 straight to No23.
        ''' </summary>
        Private columnM4_No07 As Global.System.Data.DataColumn
        
        Private columnM4_No08 As Global.System.Data.DataColumn
        
        Private columnM4_No09_U_Moji As Global.System.Data.DataColumn
        
        Private columnM4_No09_U As Global.System.Data.DataColumn
        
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
        
        Private columnM4_No23 As Global.System.Data.DataColumn
        
        Private columnM4_No24 As Global.System.Data.DataColumn
        
        Private columnM4_No25 As Global.System.Data.DataColumn
        
        Private columnM4_No26 As Global.System.Data.DataColumn
        
        Private columnM4_No27 As Global.System.Data.DataColumn
        
        Private columnM4_No28 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion is passed in as a Byte array, LastUpdateUserID as a String and LastUpdateTime
        ''' as a Date; they are the last three values of every row, at array positions 128 to 130.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Deleting and deleted notifications use the table's own typed handler delegate, so
        ''' subscribers get the row already typed as M_HtsWB16x09Row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB16x09RowDeleting As M_HtsWB16x09RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsWB16x09RowDeleted As M_HtsWB16x09RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row object the caller has already built, normally one obtained from NewRow on
        ''' this same table; Rows.Add refuses a row that belongs to another table or is already in
        ''' this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsWB16x09Row(ByVal row As M_HtsWB16x09Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from one argument per column, 131 in all, and returns the new row
        ''' so the caller can keep a reference to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsWB16x09Row(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer, ByVal No17_From As Date, ByVal No17_To As Date, ByVal No25_Tsukisu As Decimal, ByVal M1_No01_Jyo As String, ByVal M1_No01_Kou As String, ByVal M1_No01_Gou As String, ByVal M1_No02 As String, ByVal M1_No03 As String, ByVal M1_No04 As String, ByVal M1_No05 As Date, ByVal M1_No06 As String, ByVal M1_No07 As Decimal, ByVal M1_No08 As Decimal, ByVal M1_No09_U_Moji As String, ByVal M1_No09_U As Decimal, ByVal M1_No09 As Decimal, ByVal M1_No10 As Decimal, ByVal M1_No11 As Decimal, ByVal M1_No12 As Decimal, ByVal M1_No13 As Decimal, ByVal M1_No14 As Decimal, ByVal M1_No15 As Decimal, ByVal M1_No16 As Decimal, ByVal M1_No17 As Decimal, ByVal M1_No18 As Decimal, ByVal M1_No19 As Decimal, ByVal M1_No20 As Decimal, ByVal M1_No21 As Decimal, ByVal M1_No22_From As Date, ByVal M1_No22_To As Date, ByVal M1_No23 As Decimal, ByVal M1_No24 As Decimal, ByVal M1_No25 As Decimal, ByVal M1_No26 As Decimal, ByVal M1_No27 As Decimal, ByVal M1_No28 As Decimal, ByVal M2_No01_Jyo As String, ByVal M2_No01_Kou As String, ByVal M2_No01_Gou As String, ByVal M2_No02 As String, ByVal M2_No03 As String, ByVal M2_No04 As String, ByVal M2_No05 As Date, ByVal M2_No06 As String, ByVal M2_No07 As Decimal, ByVal M2_No08 As Decimal, ByVal M2_No09_U_Moji As String, ByVal M2_No09_U As Decimal, ByVal M2_No09 As Decimal, ByVal M2_No10 As Decimal, ByVal M2_No11 As Decimal, ByVal M2_No12 As Decimal, ByVal M2_No13 As Decimal, ByVal M2_No14 As Decimal, ByVal M2_No15 As Decimal, ByVal M2_No16 As Decimal, ByVal M2_No17 As Decimal, ByVal M2_No18 As Decimal, ByVal M2_No19 As Decimal, ByVal M2_No20 As Decimal, ByVal M2_No21 As Decimal, ByVal M2_No22_From As Date, ByVal M2_No22_To As Date, ByVal M2_No23 As Decimal, ByVal M2_No24 As Decimal, ByVal M2_No25 As Decimal, ByVal M2_No26 As Decimal, ByVal M2_No27 As Decimal, ByVal M2_No28 As Decimal, ByVal M3_No01_Jyo As String, ByVal M3_No01_Kou As String, ByVal M3_No01_Gou As String, ByVal M3_No02 As String, ByVal M3_No03 As String, ByVal M3_No04 As String, ByVal M3_No05 As Date, ByVal M3_No06 As String, ByVal M3_No07 As Decimal, ByVal M3_No08 As Decimal, ByVal M3_No09_U_Moji As String, ByVal M3_No09_U As Decimal, ByVal M3_No09 As Decimal, ByVal M3_No10 As Decimal, ByVal M3_No11 As Decimal, ByVal M3_No12 As Decimal, ByVal M3_No13 As Decimal, ByVal M3_No14 As Decimal, ByVal M3_No15 As Decimal, ByVal M3_No16 As Decimal, ByVal M3_No17 As Decimal, ByVal M3_No18 As Decimal, ByVal M3_No19 As Decimal, ByVal M3_No20 As Decimal, ByVal M3_No21 As Decimal, ByVal M3_No22_From As Date, ByVal M3_No22_To As Date, ByVal M3_No23 As Decimal, ByVal M3_No24 As Decimal, ByVal M3_No25 As Decimal, ByVal M3_No26 As Decimal, ByVal M3_No27 As Decimal, ByVal M3_No28 As Decimal, ByVal M4_No07 As Decimal, ByVal M4_No08 As Decimal, ByVal M4_No09_U_Moji As String, ByVal M4_No09_U As Decimal, ByVal M4_No09 As Decimal, ByVal M4_No10 As Decimal, ByVal M4_No11 As Decimal, ByVal M4_No12 As Decimal, ByVal M4_No13 As Decimal, ByVal M4_No14 As Decimal, ByVal M4_No15 As Decimal, ByVal M4_No16 As Decimal, ByVal M4_No17 As Decimal, ByVal M4_No18 As Decimal, ByVal M4_No19 As Decimal, ByVal M4_No20 As Decimal, ByVal M4_No21 As Decimal, ByVal M4_No23 As Decimal, ByVal M4_No24 As Decimal, ByVal M4_No25 As Decimal, ByVal M4_No26 As Decimal, ByVal M4_No27 As Decimal, ByVal M4_No28 As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsWB16x09Row
            ' NewRow gives back a detached row already shaped to this table's columns; the cast
            ' works because the table produces its own row type.
            Dim rowM_HtsWB16x09Row As M_HtsWB16x09Row = CType(Me.NewRow,M_HtsWB16x09Row)
            ' Values are placed by position, not by name, so this array's order has to match the
            ' column order exactly: JimushoID is position 0, M1_No01_Jyo 6, M2_No01_Jyo 39 (6 plus
            ' the 33 M1 columns), M3_No01_Jyo 72, M4_No07 105 and RowVersion 128.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, PageNumber, No17_From, No17_To, No25_Tsukisu, M1_No01_Jyo, M1_No01_Kou, M1_No01_Gou, M1_No02, M1_No03, M1_No04, M1_No05, M1_No06, M1_No07, M1_No08, M1_No09_U_Moji, M1_No09_U, M1_No09, M1_No10, M1_No11, M1_No12, M1_No13, M1_No14, M1_No15, M1_No16, M1_No17, M1_No18, M1_No19, M1_No20, M1_No21, M1_No22_From, M1_No22_To, M1_No23, M1_No24, M1_No25, M1_No26, M1_No27, M1_No28, M2_No01_Jyo, M2_No01_Kou, M2_No01_Gou, M2_No02, M2_No03, M2_No04, M2_No05, M2_No06, M2_No07, M2_No08, M2_No09_U_Moji, M2_No09_U, M2_No09, M2_No10, M2_No11, M2_No12, M2_No13, M2_No14, M2_No15, M2_No16, M2_No17, M2_No18, M2_No19, M2_No20, M2_No21, M2_No22_From, M2_No22_To, M2_No23, M2_No24, M2_No25, M2_No26, M2_No27, M2_No28, M3_No01_Jyo, M3_No01_Kou, M3_No01_Gou, M3_No02, M3_No03, M3_No04, M3_No05, M3_No06, M3_No07, M3_No08, M3_No09_U_Moji, M3_No09_U, M3_No09, M3_No10, M3_No11, M3_No12, M3_No13, M3_No14, M3_No15, M3_No16, M3_No17, M3_No18, M3_No19, M3_No20, M3_No21, M3_No22_From, M3_No22_To, M3_No23, M3_No24, M3_No25, M3_No26, M3_No27, M3_No28, M4_No07, M4_No08, M4_No09_U_Moji, M4_No09_U, M4_No09, M4_No10, M4_No11, M4_No12, M4_No13, M4_No14, M4_No15, M4_No16, M4_No17, M4_No18, M4_No19, M4_No20, M4_No21, M4_No23, M4_No24, M4_No25, M4_No26, M4_No27, M4_No28, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray writes element i into the column with ordinal i and converts each
            ' value to that column's type, so a reordered or shortened column list would silently
            ' put values into the wrong columns or fail on conversion.
            rowM_HtsWB16x09Row.ItemArray = columnValuesArray
            ' Rows.Add checks the table's constraints, so with constraints enforced a row whose
            ' key matches one already present is rejected with an exception and is not added.
            Me.Rows.Add(rowM_HtsWB16x09Row)
            ' Because the Date and Decimal parameters are value types, this overload always gives
            ' those columns a concrete value and cannot leave them as DBNull; a caller who needs
            ' nulls must build the row another way.
            Return rowM_HtsWB16x09Row
        End Function
        
        ''' <summary>
        ''' Looks up one row by its full three-part key and returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDPageNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal PageNumber As Integer) As M_HtsWB16x09Row
            ' Rows.Find works only when the table's primary key is exactly JimushoID, NaibuID and
            ' PageNumber in that order; with no primary key it throws, and with a key of a
            ' different length the three-element array is refused.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, PageNumber}),M_HtsWB16x09Row)
        End Function
        
        ''' <summary>
        ''' Clone copies the table's structure and constraints but no rows, and returns the copy
        ''' typed as this table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, which is what makes
            ' this cast to M_HtsWB16x09DataTable succeed.
            Dim cln As M_HtsWB16x09DataTable = CType(MyBase.Clone,M_HtsWB16x09DataTable)
            ' The copy has its own column objects, so InitVars must look them up again by name;
            ' otherwise the copy's column fields would not point to its own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Overriding CreateInstance makes the base class's Clone and Copy produce this typed table
        ''' instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsWB16x09DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field to the column of the same name in this table's Columns
        ''' collection; a name that is not found gives Nothing for that field rather than an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The key columns are bound first, in the same order the Find method passes its key
            ' values.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnPageNumber = MyBase.Columns("PageNumber")
            Me.columnNo17_From = MyBase.Columns("No17_From")
            Me.columnNo17_To = MyBase.Columns("No17_To")
            Me.columnNo25_Tsukisu = MyBase.Columns("No25_Tsukisu")
            ' From here the M1 block is bound in the same item order as its field declarations and
            ' as its slice of the Add parameter list.
            Me.columnM1_No01_Jyo = MyBase.Columns("M1_No01_Jyo")
            Me.columnM1_No01_Kou = MyBase.Columns("M1_No01_Kou")
            Me.columnM1_No01_Gou = MyBase.Columns("M1_No01_Gou")
            Me.columnM1_No02 = MyBase.Columns("M1_No02")
            Me.columnM1_No03 = MyBase.Columns("M1_No03")
            Me.columnM1_No04 = MyBase.Columns("M1_No04")
            Me.columnM1_No05 = MyBase.Columns("M1_No05")
            Me.columnM1_No06 = MyBase.Columns("M1_No06")
            Me.columnM1_No07 = MyBase.Columns("M1_No07")
            Me.columnM1_No08 = MyBase.Columns("M1_No08")
            Me.columnM1_No09_U_Moji = MyBase.Columns("M1_No09_U_Moji")
            Me.columnM1_No09_U = MyBase.Columns("M1_No09_U")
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
            Me.columnM1_No22_From = MyBase.Columns("M1_No22_From")
            Me.columnM1_No22_To = MyBase.Columns("M1_No22_To")
            Me.columnM1_No23 = MyBase.Columns("M1_No23")
            Me.columnM1_No24 = MyBase.Columns("M1_No24")
            Me.columnM1_No25 = MyBase.Columns("M1_No25")
            Me.columnM1_No26 = MyBase.Columns("M1_No26")
            Me.columnM1_No27 = MyBase.Columns("M1_No27")
            Me.columnM1_No28 = MyBase.Columns("M1_No28")
            ' M2 is bound with the same 33 names as M1, only the M2 prefix differs.
            Me.columnM2_No01_Jyo = MyBase.Columns("M2_No01_Jyo")
            Me.columnM2_No01_Kou = MyBase.Columns("M2_No01_Kou")
            Me.columnM2_No01_Gou = MyBase.Columns("M2_No01_Gou")
            Me.columnM2_No02 = MyBase.Columns("M2_No02")
            Me.columnM2_No03 = MyBase.Columns("M2_No03")
            Me.columnM2_No04 = MyBase.Columns("M2_No04")
            Me.columnM2_No05 = MyBase.Columns("M2_No05")
            Me.columnM2_No06 = MyBase.Columns("M2_No06")
            Me.columnM2_No07 = MyBase.Columns("M2_No07")
            Me.columnM2_No08 = MyBase.Columns("M2_No08")
            Me.columnM2_No09_U_Moji = MyBase.Columns("M2_No09_U_Moji")
            Me.columnM2_No09_U = MyBase.Columns("M2_No09_U")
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
            Me.columnM2_No22_From = MyBase.Columns("M2_No22_From")
            Me.columnM2_No22_To = MyBase.Columns("M2_No22_To")
            Me.columnM2_No23 = MyBase.Columns("M2_No23")
            Me.columnM2_No24 = MyBase.Columns("M2_No24")
            Me.columnM2_No25 = MyBase.Columns("M2_No25")
            Me.columnM2_No26 = MyBase.Columns("M2_No26")
            Me.columnM2_No27 = MyBase.Columns("M2_No27")
            Me.columnM2_No28 = MyBase.Columns("M2_No28")
            ' M3 is bound with the same 33 names again under the M3 prefix.
            Me.columnM3_No01_Jyo = MyBase.Columns("M3_No01_Jyo")
            Me.columnM3_No01_Kou = MyBase.Columns("M3_No01_Kou")
            Me.columnM3_No01_Gou = MyBase.Columns("M3_No01_Gou")
            Me.columnM3_No02 = MyBase.Columns("M3_No02")
            Me.columnM3_No03 = MyBase.Columns("M3_No03")
            Me.columnM3_No04 = MyBase.Columns("M3_No04")
            Me.columnM3_No05 = MyBase.Columns("M3_No05")
            Me.columnM3_No06 = MyBase.Columns("M3_No06")
            Me.columnM3_No07 = MyBase.Columns("M3_No07")
            Me.columnM3_No08 = MyBase.Columns("M3_No08")
            Me.columnM3_No09_U_Moji = MyBase.Columns("M3_No09_U_Moji")
            Me.columnM3_No09_U = MyBase.Columns("M3_No09_U")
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
            Me.columnM3_No22_From = MyBase.Columns("M3_No22_From")
            Me.columnM3_No22_To = MyBase.Columns("M3_No22_To")
            Me.columnM3_No23 = MyBase.Columns("M3_No23")
            Me.columnM3_No24 = MyBase.Columns("M3_No24")
            Me.columnM3_No25 = MyBase.Columns("M3_No25")
            Me.columnM3_No26 = MyBase.Columns("M3_No26")
            Me.columnM3_No27 = MyBase.Columns("M3_No27")
            Me.columnM3_No28 = MyBase.Columns("M3_No28")
            ' M4 starts at No07 because the table has no M4_No01 to M4_No06 columns, and M4_No22
            ' is skipped for the same reason.
            Me.columnM4_No07 = MyBase.Columns("M4_No07")
            Me.columnM4_No08 = MyBase.Columns("M4_No08")
            Me.columnM4_No09_U_Moji = MyBase.Columns("M4_No09_U_Moji")
            Me.columnM4_No09_U = MyBase.Columns("M4_No09_U")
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
            Me.columnM4_No23 = MyBase.Columns("M4_No23")
            Me.columnM4_No24 = MyBase.Columns("M4_No24")
            Me.columnM4_No25 = MyBase.Columns("M4_No25")
            Me.columnM4_No26 = MyBase.Columns("M4_No26")
            Me.columnM4_No27 = MyBase.Columns("M4_No27")
            Me.columnM4_No28 = MyBase.Columns("M4_No28")
            ' The three closing columns are bound last, matching their place at the end of each
            ' row's values.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
End Namespace
