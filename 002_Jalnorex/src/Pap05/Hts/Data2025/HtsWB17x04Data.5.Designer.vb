Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB17x04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB17x04Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No30_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No30_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No30_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No30_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No30_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No30_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No30_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No31() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No32_Ari() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No32_AriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No32_AriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No32_Ari() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsWB17x04.M2_No32_AriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No32_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No32_AriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No32_Nashi() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No32_NashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No32_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No32_Nashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsWB17x04.M2_No32_NashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No32_Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No32_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No01() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No02() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No03() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No04() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No05() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No06() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No06_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No06_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No06_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No06_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No06_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No06_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No06_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No07() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No08_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No08_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No08_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No08_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No08_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No08_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No08_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No08_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No08_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No08_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No08_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No08_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No08_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No08_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No09_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No09_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No09_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No09_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No09_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No09_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No09_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No09_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No09_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No09_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No09_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No09_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No10_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No10_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No10_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No10_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No10_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No10_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No10_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No10_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No10_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No10_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No10_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No10_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No11_From() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No11_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No11_FromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No11_From() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB17x04.M3_No11_FromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No11_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No11_FromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No11_To() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No11_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No11_ToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No11_To() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB17x04.M3_No11_ToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No11_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No11_ToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No12_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No12_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No12_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No12_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No12_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No12_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No12_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No12_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No12_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No12_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No12_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No12_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No12_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No12_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No12_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No12_Under_TaniColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No12_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No12_Under_Tani() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M3_No12_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No12_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No12_Under_TaniColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM3_No13_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M3_No13_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No13_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M3_No13_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M3_No13_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M3_No13_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M3_No13_OverColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
