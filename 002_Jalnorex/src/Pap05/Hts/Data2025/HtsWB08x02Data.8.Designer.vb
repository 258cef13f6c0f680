Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB08x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property M4_No17_Under() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No17_UnderColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No17_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No17_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No18() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No18Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No19() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No19Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No20() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No20Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No21() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No21Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No22() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No22Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No23() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No23Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No24() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No24Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No25() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No25Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo26() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No26() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.No26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo27() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No27() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.No27Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB08x02.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB08x02.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo16_KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.No16_KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo16_KbnNull()
            Me(Me.tableM_HtsWB08x02.No16_KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNo17_KbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.No17_KbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNo17_KbnNull()
            Me(Me.tableM_HtsWB08x02.No17_KbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No01Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No01Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No01Null()
            Me(Me.tableM_HtsWB08x02.M1_No01Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No02Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No02Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No02Null()
            Me(Me.tableM_HtsWB08x02.M1_No02Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No03Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No03Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No03Null()
            Me(Me.tableM_HtsWB08x02.M1_No03Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No04Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No04Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No04Null()
            Me(Me.tableM_HtsWB08x02.M1_No04Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No05Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No05Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No05Null()
            Me(Me.tableM_HtsWB08x02.M1_No05Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No06Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No06Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No06Null()
            Me(Me.tableM_HtsWB08x02.M1_No06Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No07Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No07Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No07Null()
            Me(Me.tableM_HtsWB08x02.M1_No07Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No08Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No08Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No08Null()
            Me(Me.tableM_HtsWB08x02.M1_No08Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No09_OverNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No09_OverColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No09_OverNull()
            Me(Me.tableM_HtsWB08x02.M1_No09_OverColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No09_Over_TaniNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No09_Over_TaniColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No09_Over_TaniNull()
            Me(Me.tableM_HtsWB08x02.M1_No09_Over_TaniColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No09_UnderNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No09_UnderColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No09_UnderNull()
            Me(Me.tableM_HtsWB08x02.M1_No09_UnderColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No10_OverNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No10_OverColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No10_OverNull()
            Me(Me.tableM_HtsWB08x02.M1_No10_OverColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No10_Over_TaniNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No10_Over_TaniColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No10_Over_TaniNull()
            Me(Me.tableM_HtsWB08x02.M1_No10_Over_TaniColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No10_UnderNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No10_UnderColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No10_UnderNull()
            Me(Me.tableM_HtsWB08x02.M1_No10_UnderColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No11_AriNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No11_AriColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No11_AriNull()
            Me(Me.tableM_HtsWB08x02.M1_No11_AriColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No11_NashiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No11_NashiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No11_NashiNull()
            Me(Me.tableM_HtsWB08x02.M1_No11_NashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsM1_No12_AriNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsWB08x02.M1_No12_AriColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetM1_No12_AriNull()
            Me(Me.tableM_HtsWB08x02.M1_No12_AriColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
