Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsTokubetsuKojoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsTokubetsuKojoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoTekioSetsubiChokaKoseigakuJyohoToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuJyohoTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiChokaKoseigakuJyo"& _ 
                            "hoToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuJyohoTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiSpecialKojogakuJyohoToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuJyohoTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuJyohoTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTekioSetsubiSpecialKojogakuJyohoToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuJyohoTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiSpecialKojogaku"& _ 
                            "JyohoToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuJyohoTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiKojoKanogakuKurinobeToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKurinobeTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKurinobeTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTekioSetsubiKojoKanogakuKurinobeToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKurinobeTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiKojoKanogakuKuri"& _ 
                            "nobeToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKurinobeTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiChokaKoseigakuKurinobeToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKurinobeTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKurinobeTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTekioSetsubiChokaKoseigakuKurinobeToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKurinobeTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiChokaKoseigakuKuri"& _ 
                            "nobeToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKurinobeTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiSpecialKojogakuKurinobeToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKurinobeTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKurinobeTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTekioSetsubiSpecialKojogakuKurinobeToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKurinobeTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiSpecialKojogaku"& _ 
                            "KurinobeToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKurinobeTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiKojoKanogakuKoritsukaToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKoritsukaTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKoritsukaTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTekioSetsubiKojoKanogakuKoritsukaToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKoritsukaTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiKojoKanogakuKorit"& _ 
                            "sukaToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuKoritsukaTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiChokaKoseigakuKoritsukaToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKoritsukaTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKoritsukaTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTekioSetsubiChokaKoseigakuKoritsukaToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKoritsukaTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiChokaKoseiga"& _ 
                            "kuKoritsukaToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuKoritsukaTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiSpecialKojogakuKoritsukaToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKoritsukaTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKoritsukaTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTekioSetsubiSpecialKojogakuKoritsukaToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKoritsukaTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiSpecialKojogaku"& _ 
                            "KoritsukaToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiSpecialKojogakuKoritsukaTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuHandotaiKojoKanoga"& _ 
                            "kuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuHandotaiChokaKose"& _ 
                            "igakuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuHandotaiSpecialKoj"& _ 
                            "ogakuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuTokuteiKojoKano"& _ 
                            "gakuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuTokuteiChokaKoseig"& _ 
                            "akuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuTokuteiSpecialKoj"& _ 
                            "ogakuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuHandotaiKojoKanog"& _ 
                            "akuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuHandotaiChokaKose"& _ 
                            "igakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuHandotaiSpecialKoj"& _ 
                            "ogakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuHandotaiSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'SangyoKyosoryokuTokuteiKojoKano"& _ 
                            "gakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.SangyoKyosoryokuTokuteiKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
