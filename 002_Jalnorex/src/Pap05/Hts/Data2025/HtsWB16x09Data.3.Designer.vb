Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB16x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB16x09Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No22_From() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No22_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No22_FromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No22_From() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB16x09.M1_No22_FromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No22_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No22_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No22_To() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No22_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No22_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No22_To() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB16x09.M1_No22_ToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No22_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No22_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No27() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M1_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No28() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M1_No28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M1_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M1_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No01_Jyo() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No01_JyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No01_JyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No01_Jyo() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M2_No01_JyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No01_Jyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No01_JyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No01_Kou() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No01_KouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No01_KouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No01_Kou() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M2_No01_KouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No01_Kou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No01_KouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No01_Gou() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No01_GouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No01_GouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No01_Gou() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M2_No01_GouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No01_Gou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No01_GouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No02() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M2_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No03() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M2_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No04() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M2_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No05() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB16x09.M2_No05Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No06Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
