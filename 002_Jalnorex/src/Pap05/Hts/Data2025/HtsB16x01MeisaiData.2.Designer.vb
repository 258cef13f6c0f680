Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x01MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x01MeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputMethodKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.InputMethodKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.InputMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputMethodKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.InputMethodKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'InputMethodKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.InputMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSanshutsuGakuRoundKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSanshutsuGakuRoundKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiSanshutsuGakuRoundKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanShubetsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShisanShubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShisanShubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanShubetsu() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.ShisanShubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShisanShubetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShisanShubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanShurui() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShisanShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanShurui() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.ShisanShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShisanShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanKouzou() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShisanKouzouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShisanKouzouColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanKouzou() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.ShisanKouzouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShisanKouzou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShisanKouzouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanSaimoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShisanSaimokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShisanSaimoku() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.ShisanSaimokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShisanSaimoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuDate() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShutokuDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShutokuDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutokuDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x01Meisai.ShutokuDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShutokuDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShutokuDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJyogyoDate() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.JyogyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.JyogyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JyogyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x01Meisai.JyogyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'JyogyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.JyogyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuTsuki() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShokyakuTsuki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiShokyakuTsuki' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuTsukiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShokyakuTsukiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiShokyakuTsukiKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiShokyakuTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTaiyoNensu() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TaiyoNensuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TaiyoNensuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TaiyoNensu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.TaiyoNensuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TaiyoNensu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TaiyoNensuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutokuGakuSoto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShutokuGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAsshukuTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.AsshukuTsumitateGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.AsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AsshukuTsumitateGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.AsshukuTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'AsshukuTsumitateGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.AsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShutokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SashihikiShutokuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShutokuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShutokuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SashihikiShutokuGakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShutokuGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShutokuGakuUchi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SashihikiShutokuGakuUchi' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SashihikiShutokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKimatsuChobo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuChoboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuChoboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboKimatsuChobo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuChoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboKimatsuChobo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuChoboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKimatsuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuTsumitateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboKimatsuTsumitate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboKimatsuTsumitate' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboTsumitateTorikuzushi() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboTsumitateTorikuzushi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboTsumitateTorikuzushi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboSashihikiChoboSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboSotoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
