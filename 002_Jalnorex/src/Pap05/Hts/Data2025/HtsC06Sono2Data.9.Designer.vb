Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTokuteiKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.JigyoTokuteiKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.JigyoTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTokuteiKifuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.JigyoTokuteiKifuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'JigyoTokuteiKifuKojoGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.JigyoTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasoKeiriJigyoZeiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KasoKeiriJigyoZeiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KasoKeiriJigyoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasoKeiriJigyoZeiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KasoKeiriJigyoZeiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KasoKeiriJigyoZeiKojoGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KasoKeiriJigyoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiJigyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiJigyoZeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'SashihikiJigyoZeiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiJigyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiJigyoZeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KakuteiToukiJigyoZeiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiJigyoZeiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiJigyoZeiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KakuteiToukiJigyoZeiGakuKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiJigyoZeiChukanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiChukanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiJigyoZeiChukanGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiChukanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KakuteiToukiJigyoZeiChukanGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiJigyoZeiChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ChukanShotokuwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ChukanShotokuwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ChukanShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ChukanShotokuwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ChukanShotokuwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ChukanShotokuwariGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ChukanShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ChukanFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ChukanFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ChukanFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ChukanFukakachiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ChukanFukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ChukanFukakachiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ChukanFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ChukanShihonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ChukanShihonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ChukanShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ChukanShihonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ChukanShihonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ChukanShihonGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ChukanShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ChukanShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1ChukanShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ChukanShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ChukanShunyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1ChukanShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1ChukanShunyuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1ChukanShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ChukanShotokuwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ChukanShotokuwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ChukanShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ChukanShotokuwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ChukanShotokuwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ChukanShotokuwariGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ChukanShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ChukanFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ChukanFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ChukanFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ChukanFukakachiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ChukanFukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ChukanFukakachiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ChukanFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ChukanShihonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ChukanShihonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ChukanShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ChukanShihonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ChukanShihonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ChukanShihonGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ChukanShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ChukanShunyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D3ChukanShunyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ChukanShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ChukanShunyuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D3ChukanShunyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D3ChukanShunyuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D3ChukanShunyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiJigyoZeiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SozeiJigyoZeiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SozeiJigyoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SozeiJigyoZeiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SozeiJigyoZeiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'SozeiJigyoZeiKojoGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SozeiJigyoZeiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoZeiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoZeiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShotokuwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1NofuJigyoZeiShotokuwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1NofuJigyoZeiShotokuwariGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShotokuwariGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1NofuJigyoZeiShotokuwariGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1NofuJigyoZeiShotokuwariGakuKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShotokuwariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiFukakachiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1NofuJigyoZeiFukakachiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1NofuJigyoZeiFukakachiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiFukakachiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1NofuJigyoZeiFukakachiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1NofuJigyoZeiFukakachiGakuKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiFukakachiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1NofuJigyoZeiShihonGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1NofuJigyoZeiShihonGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'D1NofuJigyoZeiShihonGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.D1NofuJigyoZeiShihonGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
