Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB08x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property M3_No15_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No15_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No15_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No15_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No16_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No16_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No16_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No16_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No16_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No16_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No16_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No16_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No16_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No16_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No16_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No16_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No16_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No16_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No16_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No16_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No16_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No16_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No16_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No16_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No16_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No17_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No17_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No17_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No17_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No17_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No17_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No17_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No17_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No17_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No17_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No17_Over_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No17_Over_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No17_Over_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No17_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No17_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No17_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No17_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No17_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No17_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No17_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No17_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M3_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M3_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No01() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No02() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No03() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No04() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No05() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No06() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No07() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB08x02.M4_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No08() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M4_No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No08Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No09_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No09_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M4_No09_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M4_No09_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M4_No09_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM4_No09_Over_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB08x02.M4_No09_Over_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB08x02.M4_No09_Over_TaniColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
