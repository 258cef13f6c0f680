Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports System.Xml.Serialization
Imports Jalnorex.Pap05.Framework.Common2.Data


Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB09x02Data
    Inherits DataSet
    
    Partial Public Class M_HtsWB09x02Row
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo18_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No18_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No18_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No18_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No18_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No18_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No18_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo19_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No19_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No19_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No19_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No19_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No19_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No19_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo19_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No19_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No19_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No19_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No19_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No19_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No19_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo20_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No20_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No20_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No20_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No20_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No20_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No20_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo21_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No21_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No21_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No21_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No21_KubunColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No21_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No21_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo21_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No21_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No21_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No21_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No21_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No21_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No21_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo21_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No21_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No21_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No21_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No21_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No21_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No21_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo22_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No22_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No22_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No22_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No22_KubunColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No22_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No22_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo22_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No22_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No22_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No22_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No22_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No22_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No22_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo22_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No22_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No22_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No22_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No22_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No22_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No22_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo23_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No23_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No23_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No23_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No23_KubunColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No23_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No23_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo23_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No23_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No23_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No23_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No23_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No23_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No23_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo23_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No23_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No23_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No23_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No23_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No23_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No23_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo24_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No24_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No24_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No24_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No24_KubunColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No24_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No24_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo24_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No24_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No24_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No24_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No24_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No24_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No24_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo24_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No24_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No24_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No24_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No24_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No24_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No24_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo25_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No25_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No25_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No25_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No25_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No25_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No25_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo25_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No25_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No25_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No25_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No25_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No25_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No25_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo26_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No26_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No26_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No26_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No26_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No26_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No26_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo26_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No26_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No26_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No26_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No26_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No26_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No26_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo27_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No27_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No27_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No27_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No27_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No27_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No27_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo28_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No28_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No28_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No28_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No28_KubunColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No28_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No28_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo28_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No28_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No28_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No28_1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No28_1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No28_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No28_1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo28_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No28_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No28_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No28_2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No28_2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No28_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No28_2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo29_Kubun() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No29_KubunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No29_KubunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property No29_Kubun() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB09x02.No29_KubunColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No29_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No29_KubunColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
