Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x04x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x04x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property JugyoshaTotal2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.JugyoshaTotal2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JugyoshaTotal2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName3() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho3() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoKasho3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.JimushoKasho3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoKasho3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki3() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.Tsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.Tsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'Tsuki3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal3() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JugyoshaTotal3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.JugyoshaTotal3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JugyoshaTotal3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName4() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoName4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho4() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoKasho4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.JimushoKasho4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoKasho4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki4() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.Tsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.Tsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'Tsuki4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal4() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JugyoshaTotal4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.JugyoshaTotal4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JugyoshaTotal4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName5() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoName5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName5() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoName5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoName5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho5() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoKasho5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.JimushoKasho5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoKasho5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki5() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.Tsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.Tsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'Tsuki5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal5() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JugyoshaTotal5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.JugyoshaTotal5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JugyoshaTotal5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName6() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoName6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName6() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoName6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoName6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho6() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoKasho6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho6() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.JimushoKasho6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoKasho6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki6() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.Tsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki6() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.Tsuki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'Tsuki6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal6() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JugyoshaTotal6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.JugyoshaTotal6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JugyoshaTotal6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName7() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoName7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName7() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoName7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoName7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho7() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoKasho7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.JimushoKasho7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoKasho7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki7() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.Tsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.Tsuki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'Tsuki7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal7() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JugyoshaTotal7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.JugyoshaTotal7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JugyoshaTotal7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName8() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoName8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName8() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06x04x03.JimushoName8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoName8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoName8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho8() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JimushoKasho8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.JimushoKasho8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'JimushoKasho8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JimushoKasho8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki8() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.Tsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.Tsuki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'Tsuki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal8() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.JugyoshaTotal8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.JugyoshaTotal8Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
