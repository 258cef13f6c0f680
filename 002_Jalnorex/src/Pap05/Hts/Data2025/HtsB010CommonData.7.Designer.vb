Option Strict Off
Option Explicit On

Imports System

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB010CommonRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuShitenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuYokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuYokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuYokinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuKozaNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYubinName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuYubinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuYubinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYubinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuYubinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuYubinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuYubinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYubinChokinNumberF() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuYubinChokinNumberFColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuYubinChokinNumberFColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYubinChokinNumberF() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuYubinChokinNumberFColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuYubinChokinNumberF' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuYubinChokinNumberFColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYubinChokinNumberR() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuYubinChokinNumberRColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuYubinChokinNumberRColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYubinChokinNumberR() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuYubinChokinNumberRColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuYubinChokinNumberR' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuYubinChokinNumberRColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiUnderUp() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.RangaiUnderUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.RangaiUnderUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUnderUp() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.RangaiUnderUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'RangaiUnderUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.RangaiUnderUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRangaiUnderDown() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.RangaiUnderDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.RangaiUnderDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUnderDown() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.RangaiUnderDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'RangaiUnderDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.RangaiUnderDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.HtsJimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HtsJimushoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.HtsJimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'HtsJimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.HtsJimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HtsJimushoNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.HtsJimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'HtsJimushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeirishiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeirishiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.ZeirishiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeirishiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeirishiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeirishiNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.ZeirishiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeirishiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoNofushoNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoNofushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoNofushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoNofushoNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoNofushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoNofushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoNofushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimokuNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoZeimokuNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimokuNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimokuNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoZeimokuNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoZeimokuNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimokuNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimushoName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoZeimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimushoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoZeimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoZeimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoZeimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimushoNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.NofushoZeimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoZeimushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimushoNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimushoNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoZeimushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimushoNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimushoNumberKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoZeimushoNumberKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimushoNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoSeiriNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoSeiriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoSeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoSeiriNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoSeiriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoSeiriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoSeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoSeiriNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoSeiriNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoSeiriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoSeiriNumberKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.NofushoSeiriNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoSeiriNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoSeiriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoZeimokuName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoZeimokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoZeimokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoZeimokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoZeimokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoZeimokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoHonzeiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoHonzeiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoHonzeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoHonzeiKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoHonzeiKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoHonzeiKingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoHonzeiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
