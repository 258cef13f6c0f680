Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Row
        Inherits Global.System.Data.DataRow
        
        Public Property ShotokuwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariZeiritsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.ShotokuwariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShunyuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShunyuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShunyuwariKazei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShunyuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShunyuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShunyuwariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShunyuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShunyuwariZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ShunyuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShunyuwariZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalChihohojin() As Object
            Get
                Return Me(Me.tableM_HtsC06.TotalChihohojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TotalChihohojinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalChihohojin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TotalChihohojinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TotalChihohojin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TotalChihohojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasokeiriKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KasokeiriKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KasokeiriKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasokeiriKojogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.KasokeiriKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KasokeiriKojogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KasokeiriKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTokubetsuZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.SashihikiTokubetsuZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiTokubetsuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTokubetsuZeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.SashihikiTokubetsuZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SashihikiTokubetsuZeiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiTokubetsuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiChihohojinUp() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokiChihohojinUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokiChihohojinUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiChihohojinUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TokiChihohojinUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokiChihohojinUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokiChihohojinUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiChihohojin() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokiChihohojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokiChihohojinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiChihohojin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.TokiChihohojinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokiChihohojin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokiChihohojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiJoyakuKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.SozeiJoyakuKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SozeiJoyakuKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SozeiJoyakuKojogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.SozeiJoyakuKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SozeiJoyakuKojogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SozeiJoyakuKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofusubekiTokubetsuzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofusubekiTokubetsuzeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofusubekiTokubetsuzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofusubekiTokubetsuzeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.NofusubekiTokubetsuzeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofusubekiTokubetsuzeigaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofusubekiTokubetsuzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMikomiNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.MikomiNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.MikomiNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MikomiNofuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.MikomiNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'MikomiNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.MikomiNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihiki() As Object
            Get
                Return Me(Me.tableM_HtsC06.SashihikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Sashihiki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.SashihikiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Sashihiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoshuYuyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ChoshuYuyoZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ChoshuYuyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoshuYuyoZeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.ChoshuYuyoZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ChoshuYuyoZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ChoshuYuyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanpuchukanNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KanpuchukanNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KanpuchukanNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanpuchukanNofuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06.KanpuchukanNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KanpuchukanNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KanpuchukanNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanpuchukanNofuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KanpuchukanNofuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KanpuchukanNofuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanpuchukanNofuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.KanpuchukanNofuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KanpuchukanNofuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KanpuchukanNofuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankName() As Object
            Get
                Return Me(Me.tableM_HtsC06.KampuKinyuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.KampuKinyuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KampuKinyuBankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KampuKinyuBankNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuBankNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.KampuKinyuBankNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KampuKinyuBankNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuBankNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsC06.KampuKinyuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.KampuKinyuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KampuKinyuShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KampuKinyuShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06.KampuKinyuShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KampuKinyuShitenNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinName() As Object
            Get
                Return Me(Me.tableM_HtsC06.KampuKinyuYokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06.KampuKinyuYokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KampuKinyuYokinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KampuKinyuYokinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KampuKinyuYokinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
