Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsY06x04x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsY06x04x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property JugyoshaTotal14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName15() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName15() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho15() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho15() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki15() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki15() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal15() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName16() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName16() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho16() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho16() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki16() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki16() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal16() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName17() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName17() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho17() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho17() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki17() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki17() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal17() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName18() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName18() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho18() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho18() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki18() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki18() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal18() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName19() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName19() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho19() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho19() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki19() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki19() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal19() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName20() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName20() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho20() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho20() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki20() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki20() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal20() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal20Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
