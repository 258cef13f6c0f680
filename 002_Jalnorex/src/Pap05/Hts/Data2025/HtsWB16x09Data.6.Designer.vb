Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB16x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB16x09Row
        Inherits Global.System.Data.DataRow
        
        Public Property M2_No06() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M2_No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No07() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No08() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09_U_Moji() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No09_U_MojiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No09_U_MojiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No09_U_Moji() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB16x09.M2_No09_U_MojiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No09_U_Moji' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No09_U_MojiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09_U() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No09_UColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No09_UColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No09_U() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No09_UColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No09_U' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No09_UColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No09Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No09() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No09Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No10() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No11() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No12() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No13() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No14() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No22_From() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No22_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No22_FromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No22_From() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB16x09.M2_No22_FromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No22_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No22_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No22_To() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No22_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No22_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No22_To() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB16x09.M2_No22_ToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No22_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No22_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB16x09.M2_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No27() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB16x09.M2_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB16x09' にある列 'M2_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB16x09.M2_No27Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
