Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Row
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoTokuteiKifuKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.JigyoTokuteiKifuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'JigyoTokuteiKifuKojoGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.JigyoTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasoKeiriJigyoZeiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KasoKeiriJigyoZeiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KasoKeiriJigyoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasoKeiriJigyoZeiKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.KasoKeiriJigyoZeiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KasoKeiriJigyoZeiKojoGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KasoKeiriJigyoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiJigyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.SashihikiJigyoZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiJigyoZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.SashihikiJigyoZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SashihikiJigyoZeiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiJigyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiJigyoZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KakuteiToukiJigyoZeiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiJigyoZeiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiJigyoZeiGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KakuteiToukiJigyoZeiGakuKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiJigyoZeiChukanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiChukanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiJigyoZeiChukanGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiChukanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KakuteiToukiJigyoZeiChukanGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiJigyoZeiChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanShotokuwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ChukanShotokuwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ChukanShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanShotokuwariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.ChukanShotokuwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ChukanShotokuwariGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ChukanShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ChukanFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ChukanFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanFukakachiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.ChukanFukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ChukanFukakachiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ChukanFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanShihonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ChukanShihonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ChukanShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanShihonGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.ChukanShihonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ChukanShihonGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ChukanShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ChukanShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ChukanShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanShunyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.ChukanShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ChukanShunyuGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ChukanShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiJigyoZeiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.SozeiJigyoZeiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SozeiJigyoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SozeiJigyoZeiKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.SozeiJigyoZeiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SozeiJigyoZeiKojoGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SozeiJigyoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiShotokuwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiShotokuwariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiShotokuwariGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiShotokuwariGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiShotokuwariGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiShotokuwariGakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiFukakachiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiFukakachiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiFukakachiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiFukakachiGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiFukakachiGakuKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiShihonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiShihonGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiShihonGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiShihonGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiShihonGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiShihonGakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShihonGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiShunyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoZeiShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiShunyuGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiMikomiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoZeiMikomiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiMikomiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoZeiMikomiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoZeiMikomiGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoZeiMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiJigyoZei() As Object
            Get
                Return Me(Me.tableM_HtsC06.SashihikiJigyoZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiJigyoZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.SashihikiJigyoZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SashihikiJigyoZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiJigyoZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariKazei() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuwariKazei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.ShotokuwariKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ShotokuwariKazei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.ShotokuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ShotokuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
