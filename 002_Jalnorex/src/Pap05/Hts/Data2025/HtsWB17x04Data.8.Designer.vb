Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB17x04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB17x04Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No20_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No20_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No20_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No20_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No20_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No20_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No20_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No21() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No22_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No22_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No22_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No22_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No22_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No22_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No22_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No22_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No22_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No22_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No22_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No22_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No22_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No22_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No23() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No24_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No24_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No24_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No24_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No24_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No24_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No24_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No24_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No24_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No24_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No24_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No24_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No24_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No24_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No25() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No26_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No26_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No26_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No26_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No26_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No26_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No26_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No26_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No26_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No26_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No26_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No26_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No26_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No26_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No27() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No28_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No28_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No28_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No28_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No28_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No28_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No28_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No28_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No28_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No28_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No28_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No28_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No28_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No28_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No29() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No29Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No29() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No30_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No30_OverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No30_OverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No30_Over() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No30_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No30_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No30_OverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No30_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No30_UnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No30_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No30_Under() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M1_No30_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No30_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No30_UnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No31() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M1_No31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No32_Ari() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No32_AriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No32_AriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No32_Ari() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsWB17x04.M1_No32_AriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No32_Ari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No32_AriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No32_Nashi() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M1_No32_NashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No32_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No32_Nashi() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsWB17x04.M1_No32_NashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M1_No32_Nashi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M1_No32_NashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No01() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No02() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No03() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No04() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No05() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB17x04.M2_No06Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
