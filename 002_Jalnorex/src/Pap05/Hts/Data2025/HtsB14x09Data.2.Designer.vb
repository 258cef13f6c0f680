Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB14x09Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB14x09Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiMokutekiShishutsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.TokiMokutekiShishutsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiMokutekiShishutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiMokutekiShishutsuGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.TokiMokutekiShishutsuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'TokiMokutekiShishutsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiMokutekiShishutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiJisshiJigyoShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.TokiJisshiJigyoShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiJisshiJigyoShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiJisshiJigyoShunyuGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.TokiJisshiJigyoShunyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'TokiJisshiJigyoShunyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiJisshiJigyoShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikiFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.EkikiFusannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.EkikiFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikiFusannyuGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.EkikiFusannyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'EkikiFusannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.EkikiFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKasanGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.TokiKasanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiKasanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKasanGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.TokiKasanGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'TokiKasanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiKasanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJisshiJigyoShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.JisshiJigyoShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.JisshiJigyoShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JisshiJigyoShunyuGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.JisshiJigyoShunyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'JisshiJigyoShunyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.JisshiJigyoShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihiki() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.SashihikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.SashihikiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Sashihiki() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.SashihikiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'Sashihiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.SashihikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSonkinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.TokiSonkinFusannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiSonkinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSonkinFusannyuGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.TokiSonkinFusannyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'TokiSonkinFusannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiSonkinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiEkikinFusannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.TokiEkikinFusannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiEkikinFusannyuGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.TokiEkikinFusannyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'TokiEkikinFusannyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.TokiEkikinFusannyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuZaisanzangaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.KimatsuZaisanzangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.KimatsuZaisanzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuZaisanzangaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.KimatsuZaisanzangakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'KimatsuZaisanzangaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.KimatsuZaisanzangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIkoDate3() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.IkoDate3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.IkoDate3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IkoDate3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB14x09.IkoDate3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'IkoDate3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.IkoDate3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanChoboKagaku3() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.ShisanChoboKagaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShisanChoboKagaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanChoboKagaku3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.ShisanChoboKagaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'ShisanChoboKagaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.ShisanChoboKagaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusaiChoboKagaku3() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.FusaiChoboKagaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.FusaiChoboKagaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property FusaiChoboKagaku3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.FusaiChoboKagaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'FusaiChoboKagaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.FusaiChoboKagaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiTsumitateGaku3() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiTsumitateGaku3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RiekiTsumitateGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBokaShisanGaku3() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.BokaShisanGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.BokaShisanGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property BokaShisanGaku3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.BokaShisanGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'BokaShisanGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.BokaShisanGaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMisaiCalcShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.MisaiCalcShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.MisaiCalcShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MisaiCalcShutokuGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.MisaiCalcShutokuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'MisaiCalcShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.MisaiCalcShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMisaiCalcBokaShisanGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.MisaiCalcBokaShisanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.MisaiCalcBokaShisanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MisaiCalcBokaShisanGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.MisaiCalcBokaShisanGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'MisaiCalcBokaShisanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.MisaiCalcBokaShisanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMisaiCalcShutokuMisaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.MisaiCalcShutokuMisaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.MisaiCalcShutokuMisaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MisaiCalcShutokuMisaiGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.MisaiCalcShutokuMisaiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'MisaiCalcShutokuMisaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.MisaiCalcShutokuMisaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuisekiEkikinSanyuGaku3() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuisekiEkikinSanyuGaku3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RuisekiEkikinSanyuGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuisekiSonkinSanyuGaku3() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuisekiSonkinSanyuGaku3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'RuisekiSonkinSanyuGaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoyoMisaiCalcJisshiDateFrom() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcJisshiDateFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcJisshiDateFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoyoMisaiCalcJisshiDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcJisshiDateFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'GyoyoMisaiCalcJisshiDateFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcJisshiDateFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoyoMisaiCalcJisshiDateTo() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcJisshiDateToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcJisshiDateToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoyoMisaiCalcJisshiDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcJisshiDateToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'GyoyoMisaiCalcJisshiDateTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcJisshiDateToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoyoMisaiCalcShisanMisaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcShisanMisaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcShisanMisaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoyoMisaiCalcShisanMisaiGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcShisanMisaiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB14x09' にある列 'GyoyoMisaiCalcShisanMisaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcShisanMisaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoyoMisaiCalcShisanMisaiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcShisanMisaiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcShisanMisaiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
