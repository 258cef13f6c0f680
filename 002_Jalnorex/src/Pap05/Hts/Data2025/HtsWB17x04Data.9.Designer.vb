Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports System.Data.SqlClient
Imports System.Data
Imports Jalnorex.Pap05.Common2.Data

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB17x04Data
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsWB17x04Row
        Inherits Global.System.Data.DataRow

        Public Property M2_No06() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No06' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No06Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No06_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No06_TaniColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No06_TaniColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No06_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No06_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No06_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsWB17x04.M2_No06_TaniColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No07() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No07Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No07Column.ColumnName) = value
            End Set
        End Property

        Public Property M2_No07() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No07' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsWB17x04.M2_No07Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No08_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No08_OverColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No08_OverColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No08_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No08_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No08_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No08_OverColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No08_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No08_UnderColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No08_UnderColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No08_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No08_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No08_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No08_UnderColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No09_OverColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No09_OverColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No09_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No09_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No09_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No09_OverColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No09_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No09_UnderColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No09_UnderColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No09_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No09_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No09_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No09_UnderColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No10_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No10_OverColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No10_OverColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No10_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No10_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No10_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No10_OverColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No10_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No10_UnderColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No10_UnderColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No10_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No10_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No10_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No10_UnderColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No11_From() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No11_FromColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No11_FromColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No11_From() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB17x04.M2_No11_FromColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No11_From' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsWB17x04.M2_No11_FromColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No11_To() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No11_ToColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No11_ToColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No11_To() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsWB17x04.M2_No11_ToColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No11_To' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableM_HtsWB17x04.M2_No11_ToColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No12_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No12_OverColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No12_OverColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No12_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No12_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No12_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No12_OverColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No12_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No12_UnderColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No12_UnderColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No12_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No12_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No12_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No12_UnderColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No12_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No12_Under_TaniColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No12_Under_TaniColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No12_Under_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No12_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No12_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsWB17x04.M2_No12_Under_TaniColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No13_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No13_OverColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No13_OverColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No13_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No13_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No13_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No13_OverColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No13_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No13_UnderColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No13_UnderColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No13_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No13_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No13_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No13_UnderColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No13_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No13_Under_TaniColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No13_Under_TaniColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No13_Under_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No13_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No13_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsWB17x04.M2_No13_Under_TaniColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No14_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No14_OverColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No14_OverColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No14_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No14_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No14_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No14_OverColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No14_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No14_UnderColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No14_UnderColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No14_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No14_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No14_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No14_UnderColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No14_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No14_Under_TaniColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No14_Under_TaniColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No14_Under_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No14_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No14_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsWB17x04.M2_No14_Under_TaniColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No15_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No15_OverColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No15_OverColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No15_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No15_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No15_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No15_OverColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No15_Under() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No15_UnderColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No15_UnderColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No15_Under() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No15_UnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No15_Under' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No15_UnderColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No15_Under_Tani() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No15_Under_TaniColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No15_Under_TaniColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No15_Under_Tani() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No15_Under_TaniColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No15_Under_Tani' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableM_HtsWB17x04.M2_No15_Under_TaniColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),   _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM2_No16_Over() As Object
            Get
                Return Me(Me.tableM_HtsWB17x04.M2_No16_OverColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableM_HtsWB17x04.M2_No16_OverColumn.ColumnName) = value
            End Set
        End Property

        Public Property M2_No16_Over() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No16_OverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No16_Over' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableM_HtsWB17x04.M2_No16_OverColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
