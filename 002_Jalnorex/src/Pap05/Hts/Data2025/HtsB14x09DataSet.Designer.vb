Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB14x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB14x09Row
        Inherits Global.System.Data.DataRow
        
        Public Property BokaShisanGaku1() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.BokaShisanGaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'BokaShisanGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.BokaShisanGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuZaisanZanGaku1() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutokuZaisanZanGaku1() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ShutokuZaisanZanGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuisekiEkikinSannyuGau1() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RuisekiEkikinSannyuGau1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiEkikinSannyuGau1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuisekiEkikinSannyuGau1() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.RuisekiEkikinSannyuGau1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RuisekiEkikinSannyuGau1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiEkikinSannyuGau1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuisekiSonkinSannyuGau1() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RuisekiSonkinSannyuGau1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiSonkinSannyuGau1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuisekiSonkinSannyuGau1() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.RuisekiSonkinSannyuGau1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RuisekiSonkinSannyuGau1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiSonkinSannyuGau1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIkoDate2() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.IkoDate2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.IkoDate2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IkoDate2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB14x09.IkoDate2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'IkoDate2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.IkoDate2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanChoboKagaku2() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ShisanChoboKagaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShisanChoboKagaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanChoboKagaku2() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.ShisanChoboKagaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ShisanChoboKagaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShisanChoboKagaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusaiChoboKagaku2() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.FusaiChoboKagaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.FusaiChoboKagaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FusaiChoboKagaku2() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.FusaiChoboKagaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'FusaiChoboKagaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.FusaiChoboKagaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiTsumitateGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiTsumitateGaku2() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RiekiTsumitateGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBokaShisanGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.BokaShisanGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.BokaShisanGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BokaShisanGaku2() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.BokaShisanGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'BokaShisanGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.BokaShisanGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuZaisanZanGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutokuZaisanZanGaku2() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ShutokuZaisanZanGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShushiChokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ShushiChokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShushiChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShushiChokaGaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.ShushiChokaGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ShushiChokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShushiChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJikaHyokasonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.JikaHyokasonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.JikaHyokasonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JikaHyokasonGaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.JikaHyokasonGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'JikaHyokasonGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.JikaHyokasonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJikaHyokaekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.JikaHyokaekiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.JikaHyokaekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JikaHyokaekiGaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.JikaHyokaekiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'JikaHyokaekiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.JikaHyokaekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZaisanzangaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ZaisanzangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ZaisanzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zaisanzangaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.ZaisanzangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'Zaisanzangaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ZaisanzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBokaJunshisanGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.BokaJunshisanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.BokaJunshisanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BokaJunshisanGaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.BokaJunshisanGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'BokaJunshisanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.BokaJunshisanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToshoChoseiZaisanzangaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ToshoChoseiZaisanzangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ToshoChoseiZaisanzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToshoChoseiZaisanzangaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.ToshoChoseiZaisanzangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ToshoChoseiZaisanzangaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ToshoChoseiZaisanzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuisekiEkikinSanyuGau2() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGau2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGau2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuisekiEkikinSanyuGau2() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGau2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RuisekiEkikinSanyuGau2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGau2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuisekiSonkinSanyuGau2() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGau2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGau2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuisekiSonkinSanyuGau2() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGau2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RuisekiSonkinSanyuGau2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGau2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToshoZaisanzangaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ToshoZaisanzangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ToshoZaisanzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToshoZaisanzangaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.ToshoZaisanzangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ToshoZaisanzangaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ToshoZaisanzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToshoZaisanzangakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ToshoZaisanzangakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ToshoZaisanzangakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToshoZaisanzangakuKbn() As Boolean
            Get
                Try 
                    Return CType(NBool(Me(Me.tableM_HtsB14x09.ToshoZaisanzangakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ToshoZaisanzangakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ToshoZaisanzangakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShishutsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.TokiShishutsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiShishutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShishutsuGaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.TokiShishutsuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'TokiShishutsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiShishutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkiFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.SonkiFusannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.SonkiFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkiFusannyuGaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.SonkiFusannyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'SonkiFusannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.SonkiFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiYoninGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.TokiYoninGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiYoninGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiYoninGaku() As Decimal
            Get
                Try 
                    Return CType(NDec(Me(Me.tableM_HtsB14x09.TokiYoninGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'TokiYoninGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiYoninGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
