Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x01MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x01MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property ChoboSashihikiChoboSoto() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboSotoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboSashihikiChoboSoto' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboSashihikiChobo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboSashihikiChobo() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboSashihikiChobo' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboSashihikiChoboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboSonkinKeijo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboSonkinKeijoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboSonkinKeijoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboSonkinKeijo() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboSonkinKeijoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboSonkinKeijo' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboSonkinKeijoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboZenkiKurikoshiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboZenkiKurikoshiSoto() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiSotoColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboZenkiKurikoshiSoto' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboZenkiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboZenkiKurikoshi() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboZenkiKurikoshi' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboTotal() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ChoboTotalColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboTotal' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ChoboTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboTotalKbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.ChoboTotalKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ChoboTotalKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ChoboTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZanzonGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ZanzonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ZanzonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZanzonGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ZanzonGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ZanzonGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ZanzonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSashihikiShutoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSashihikiShutoku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuSashihikiShutoku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSashihikiShutokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSashihikiShutokuKbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuSashihikiShutokuKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSashihikiShutokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuShokyakukisogaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuShokyakukisogaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuShokyakukisogaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuShokyakukisogakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuShokyakukisogakuKbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuShokyakukisogakuKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuShokyakukisogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuShokyakuRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuShokyakuRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuShokyakuRitsu() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.KyuShokyakuRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuShokyakuRitsu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku1() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku1() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuSanshutsuGaku1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku1Kbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuSanshutsuGaku1Kbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuZokaRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuZokaRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuZokaRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuZokaRitsu() As Integer
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.KyuZokaRitsuColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuZokaRitsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuZokaRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuZokaGaku() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuZokaGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuZokaGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuZokaGakuKbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuZokaGakuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuZokaGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuNormalShokyakuLimit() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuNormalShokyakuLimit' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuNormalShokyakuLimitKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuNormalShokyakuLimitKbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuNormalShokyakuLimitKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku2() As Decimal
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuSanshutsuGaku2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku2Kbn() As Boolean
            Get
                Try
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KyuSanshutsuGaku2Kbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KyuSanshutsuGaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakukisogaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
