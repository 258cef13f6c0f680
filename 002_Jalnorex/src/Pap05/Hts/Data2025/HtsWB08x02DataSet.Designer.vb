Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB08x02Data
	Inherits DataSet
	
	Partial Public Class M_HtsWB08x02Row
		Inherits DataRow
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No04() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No04Column.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No04Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No04() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No04Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No04' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No04Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No05() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No05Column.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No05Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No05() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No05Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No05' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No05Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No06() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No06Column.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No06Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No06() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No06Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No06' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No06Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No07() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No07Column.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No07Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No07() As Date
			Get
				Try 
					Return CType(Me(Me.tableM_HtsWB08x02.M3_No07Column.ColumnName),Date)
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No07' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No07Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No08() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No08Column.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No08Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No08() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No08Column.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No08' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No08Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No09_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No09_OverColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No09_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No09_Over() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No09_OverColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No09_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No09_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No09_Over_Tani() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No09_Over_TaniColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No09_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No09_Over_Tani() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No09_Over_TaniColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No09_Over_Tani' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No09_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No09_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No09_UnderColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No09_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No09_Under() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No09_UnderColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No09_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No09_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No10_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No10_OverColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No10_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No10_Over() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No10_OverColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No10_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No10_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No10_Over_Tani() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No10_Over_TaniColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No10_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No10_Over_Tani() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No10_Over_TaniColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No10_Over_Tani' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No10_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No10_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No10_UnderColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No10_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No10_Under() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No10_UnderColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No10_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No10_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No11_Ari() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No11_AriColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No11_AriColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No11_Ari() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M3_No11_AriColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No11_Ari' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No11_AriColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No11_Nashi() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No11_NashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No11_NashiColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No11_Nashi() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M3_No11_NashiColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No11_Nashi' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No11_NashiColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No12_Ari() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No12_AriColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No12_AriColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No12_Ari() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M3_No12_AriColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No12_Ari' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No12_AriColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No12_Nashi() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No12_NashiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No12_NashiColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No12_Nashi() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableM_HtsWB08x02.M3_No12_NashiColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No12_Nashi' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No12_NashiColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No13_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No13_OverColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No13_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No13_Over() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No13_OverColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No13_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No13_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No13_Over_Tani() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No13_Over_TaniColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No13_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No13_Over_Tani() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No13_Over_TaniColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No13_Over_Tani' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No13_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No13_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No13_UnderColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No13_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No13_Under() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No13_UnderColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No13_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No13_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No14_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No14_OverColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No14_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No14_Over() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No14_OverColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No14_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No14_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No14_Over_Tani() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No14_Over_TaniColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No14_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No14_Over_Tani() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No14_Over_TaniColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No14_Over_Tani' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No14_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No14_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No14_UnderColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No14_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No14_Under() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No14_UnderColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No14_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No14_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No15_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No15_OverColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No15_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No15_Over() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableM_HtsWB08x02.M3_No15_OverColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No15_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No15_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
		Public Property NM3_No15_Over_Tani() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No15_Over_TaniColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No15_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M3_No15_Over_Tani() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableM_HtsWB08x02.M3_No15_Over_TaniColumn.ColumnName))
				Catch e As InvalidCastException
					Throw New StrongTypingException("テーブル 'M_HtsWB08x02' にある列 'M3_No15_Over_Tani' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No15_Over_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
		Public Property NM3_No15_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB08x02.M3_No15_UnderColumn.ColumnName)
			End Get
			Set
				Me(Me.tableM_HtsWB08x02.M3_No15_UnderColumn.ColumnName) = value
			End Set
		End Property
		
	End Class
	
End Class
End Namespace
