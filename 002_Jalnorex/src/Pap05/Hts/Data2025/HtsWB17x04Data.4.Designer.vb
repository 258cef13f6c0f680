Option Strict Off
Option Explicit On


Namespace Pap05.Hts.Data2025
	
Partial Public Class HtsWB17x04Data
	Inherits Global.System.Data.DataSet
	
	Partial Public Class M_HtsWB17x04Row
		Inherits Global.System.Data.DataRow
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No16_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No16_UnderColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No16_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No16_Under() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No16_UnderColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No16_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No16_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No16_Under_Tani() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No16_Under_TaniColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No16_Under_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No16_Under_Tani() As String
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No16_Under_TaniColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No16_Under_Tani' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_HtsWB17x04.M2_No16_Under_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No17_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No17_OverColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No17_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No17_Over() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No17_OverColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No17_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No17_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No17_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No17_UnderColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No17_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No17_Under() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No17_UnderColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No17_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No17_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No17_Under_Tani() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No17_Under_TaniColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No17_Under_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No17_Under_Tani() As String
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No17_Under_TaniColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No17_Under_Tani' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_HtsWB17x04.M2_No17_Under_TaniColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No18_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No18_OverColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No18_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No18_Over() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No18_OverColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No18_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No18_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No18_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No18_UnderColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No18_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No18_Under() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No18_UnderColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No18_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No18_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No19() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No19Column.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No19Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No19() As String
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No19Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No19' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_HtsWB17x04.M2_No19Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No20_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No20_OverColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No20_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No20_Over() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No20_OverColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No20_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No20_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No20_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No20_UnderColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No20_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No20_Under() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No20_UnderColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No20_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No20_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No21() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No21Column.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No21Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No21() As String
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No21Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No21' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_HtsWB17x04.M2_No21Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No22_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No22_OverColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No22_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No22_Over() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No22_OverColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No22_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No22_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No22_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No22_UnderColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No22_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No22_Under() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No22_UnderColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No22_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No22_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No23() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No23Column.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No23Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No23() As String
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No23Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No23' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_HtsWB17x04.M2_No23Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No24_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No24_OverColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No24_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No24_Over() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No24_OverColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No24_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No24_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No24_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No24_UnderColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No24_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No24_Under() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No24_UnderColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No24_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No24_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No25() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No25Column.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No25Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No25() As String
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No25Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No25' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_HtsWB17x04.M2_No25Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No26_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No26_OverColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No26_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No26_Over() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No26_OverColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No26_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No26_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No26_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No26_UnderColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No26_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No26_Under() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No26_UnderColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No26_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No26_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No27() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No27Column.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No27Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No27() As String
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No27Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No27' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_HtsWB17x04.M2_No27Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No28_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No28_OverColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No28_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No28_Over() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No28_OverColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No28_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No28_OverColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No28_Under() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No28_UnderColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No28_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No28_Under() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No28_UnderColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No28_Under' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No28_UnderColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No29() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No29Column.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No29Column.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No29() As String
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB17x04.M2_No29Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No29' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As String)
				Me(Me.tableM_HtsWB17x04.M2_No29Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NM2_No30_Over() As Object
			Get
				Return Me(Me.tableM_HtsWB17x04.M2_No30_OverColumn.ColumnName)
			End Get
			Set(ByVal value As Object)
				Me(Me.tableM_HtsWB17x04.M2_No30_OverColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property M2_No30_Over() As Decimal
			Get
				Try
					Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB17x04.M2_No30_OverColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB17x04' にある列 'M2_No30_Over' の値は DBNull です。", e)
				End Try
			End Get
			Set(ByVal value As Decimal)
				Me(Me.tableM_HtsWB17x04.M2_No30_OverColumn.ColumnName) = value
			End Set
		End Property
		
	End Class
	
End Class
End Namespace
