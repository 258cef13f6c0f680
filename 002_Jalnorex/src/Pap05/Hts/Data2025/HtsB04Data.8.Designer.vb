Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB04Row
        Inherits Global.System.Data.DataRow
        
        Public Property EkikinFusannyuUketorihaitoShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.EkikinFusannyuUketorihaitoShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinFusannyuUketorihaitoShagaiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuUketorihaitoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuForeignSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinFusannyuForeignSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuForeignSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuForeignSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.EkikinFusannyuForeignSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinFusannyuForeignSogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuForeignSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuForeignShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinFusannyuForeignShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuForeignShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuForeignShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.EkikinFusannyuForeignShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinFusannyuForeignShagaiKingaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuForeignShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuJuzoSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinFusannyuJuzoSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuJuzoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuJuzoSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.EkikinFusannyuJuzoSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinFusannyuJuzoSogaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuJuzoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuJuzoShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinFusannyuJuzoShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuJuzoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuJuzoShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.EkikinFusannyuJuzoShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinFusannyuJuzoShagaiKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuJuzoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuTekikakuGenbutsuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuTekikakuGenbutsuSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinFusannyuTekikakuGenbutsuSogaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinFusannyuTekikakuGenbutsuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinFusannyuTekikakuGenbutsuShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinFusannyuTekikakuGenbutsuShagaiKingaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinFusannyuTekikakuGenbutsuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiChukanKampuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.HojinZeiChukanKampuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.HojinZeiChukanKampuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiChukanKampuSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.HojinZeiChukanKampuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'HojinZeiChukanKampuSogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.HojinZeiChukanKampuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiChukanKampuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.HojinZeiChukanKampuRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.HojinZeiChukanKampuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiChukanKampuRyuho() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.HojinZeiChukanKampuRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'HojinZeiChukanKampuRyuho' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.HojinZeiChukanKampuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurimodoshiKampuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KurimodoshiKampuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KurimodoshiKampuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurimodoshiKampuSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KurimodoshiKampuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KurimodoshiKampuSogaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KurimodoshiKampuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurimodoshiKampuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KurimodoshiKampuShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KurimodoshiKampuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KurimodoshiKampuShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KurimodoshiKampuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KurimodoshiKampuShagaiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KurimodoshiKampuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanJiyoTotalSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanJiyoTotalSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanJiyoTotalSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.GenzanJiyoTotalSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanJiyoTotalSogaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanJiyoTotalRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanJiyoTotalRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanJiyoTotalRyuho() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.GenzanJiyoTotalRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanJiyoTotalRyuho' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanJiyoTotalShagaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanJiyoTotalShagaiKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanJiyoTotalShagaiKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanJiyoTotalShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanJiyoTotalShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanJiyoTotalShagaiKingakuSotogaki' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanJiyoTotalShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanJiyoTotalShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanJiyoTotalShagaiKingaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanJiyoTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanTotalSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanTotalSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanTotalSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.GenzanTotalSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanTotalSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanTotalRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanTotalRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanTotalRyuho() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.GenzanTotalRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanTotalRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanTotalShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanTotalShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanTotalShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.GenzanTotalShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanTotalShagaiKingakuSotogaki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanTotalShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.GenzanTotalShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanTotalShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.GenzanTotalShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'GenzanTotalShagaiKingaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.GenzanTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotalSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotalSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotalSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KariTotalSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotalSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotalRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotalRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotalRyuho() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KariTotalRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotalRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotalShagaiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotalShagaiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
