Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB13x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB13x05Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No15() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M1_No15Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No17() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M1_No17Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No18() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M1_No18Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No19() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M1_No19Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No23() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No24() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No25() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No25Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No26() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No26Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No27() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No27Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No27() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No28() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No28Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No28() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No29() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No29Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No29() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No30() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No30Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No30() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No31() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M1_No31Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No31Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M1_No31() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M1_No31Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M1_No31' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M1_No31Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No01() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No01Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No01() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M2_No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No01Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No02() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No02Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No02() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M2_No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No02Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No03() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No03Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M2_No03Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No03Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No04() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No04Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No04() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB13x05.M2_No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No04Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No05() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No05Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No05() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No05Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No06() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No06Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No06() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsWB13x05.M2_No06Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No06Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No07Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No07() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No07Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No08() As Object
            Get
                Return Me(Me.tableM_HtsWB13x05.M2_No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No08Column.ColumnName) = value
            End Set
        End Property
        
        Public Property M2_No08() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB13x05.M2_No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB13x05' にある列 'M2_No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB13x05.M2_No08Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
