Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoForeignHojinZeiForeign() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiForeignColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiForeignColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoForeignHojinZeiHikazei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiHikazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKousaihiSonkinFusannyuForeign() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuForeignColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuForeignColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKousaihiSonkinFusannyuHikazei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuHikazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreModoshiireForeign() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KashidaoreModoshiireForeignColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KashidaoreModoshiireForeignColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreModoshiireHikazei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KashidaoreModoshiireHikazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KashidaoreModoshiireHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanSubForeignShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KasanSubForeignShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KasanSubForeignShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanSubHikazeiShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KasanSubHikazeiShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KasanSubHikazeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreKuriireForeign() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KashidaoreKuriireForeignColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KashidaoreKuriireForeignColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreKuriireHikazei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KashidaoreKuriireHikazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KashidaoreKuriireHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanSubForeignShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.GenzanSubForeignShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.GenzanSubForeignShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanSubHikazeiShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.GenzanSubHikazeiShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.GenzanSubHikazeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ForeignShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ForeignShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.HikazeiShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.HikazeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoTokiKojoForeignHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ChihoTokiKojoForeignHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoTokiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoHojinzeiKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ChihoHojinzeiKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoHojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoSashihikiKojoForeignHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ChihoSashihikiKojoForeignHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoSashihikiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKazeiHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ChihoKazeiHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoKazeiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoChihoHojinZeiZeritsu() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiZeritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiZeritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoChihoHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoChihoHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoChihoHojinzeiKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ChihoChihoHojinzeiKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoChihoHojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property ForeignTokiRiekiHikazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ForeignTokiRiekiHikazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ForeignTokiRiekiHikazei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ForeignTokiRiekiHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoForeignHojinZeiForeign() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiForeignColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoForeignHojinZeiForeign' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiForeignColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoForeignHojinZeiHikazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiHikazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoForeignHojinZeiHikazei' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KousaihiSonkinFusannyuForeign() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuForeignColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KousaihiSonkinFusannyuForeign' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuForeignColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KousaihiSonkinFusannyuHikazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuHikazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KousaihiSonkinFusannyuHikazei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreModoshiireForeign() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KashidaoreModoshiireForeignColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KashidaoreModoshiireForeign' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KashidaoreModoshiireForeignColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreModoshiireHikazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KashidaoreModoshiireHikazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KashidaoreModoshiireHikazei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KashidaoreModoshiireHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanSubForeignShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KasanSubForeignShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KasanSubForeignShotoku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KasanSubForeignShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanSubHikazeiShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KasanSubHikazeiShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KasanSubHikazeiShotoku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KasanSubHikazeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreKuriireForeign() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KashidaoreKuriireForeignColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KashidaoreKuriireForeign' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KashidaoreKuriireForeignColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreKuriireHikazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KashidaoreKuriireHikazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KashidaoreKuriireHikazei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KashidaoreKuriireHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanSubForeignShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.GenzanSubForeignShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'GenzanSubForeignShotoku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.GenzanSubForeignShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanSubHikazeiShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.GenzanSubHikazeiShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'GenzanSubHikazeiShotoku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.GenzanSubHikazeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ForeignShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ForeignShotoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ForeignShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HikazeiShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.HikazeiShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'HikazeiShotoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.HikazeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoTokiKojoForeignHojinZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoTokiKojoForeignHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ChihoTokiKojoForeignHojinZei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoTokiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoHojinzeiKojoGendogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoHojinzeiKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ChihoHojinzeiKojoGendogaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoHojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoSashihikiKojoForeignHojinZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoSashihikiKojoForeignHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ChihoSashihikiKojoForeignHojinZei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoSashihikiKojoForeignHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoKazeiHojinZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoKazeiHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ChihoKazeiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoKazeiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoChihoHojinZeiZeritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiZeritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ChihoChihoHojinZeiZeritsu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiZeritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoChihoHojinZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ChihoChihoHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoChihoHojinZeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ChihoChihoHojinZeiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
