Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x24Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x24Row
        Inherits Global.System.Data.DataRow
        
        Public Property HojinZeugakuChoseimaeHojinzeiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x24.HojinZeugakuChoseimaeHojinzeiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'HojinZeugakuChoseimaeHojinzeiGakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinZeugakuChoseimaeHojinzeiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHojinTokiKijungaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.HojinTokiKijungakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinTokiKijungakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinTokiKijungaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.HojinTokiKijungakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'HojinTokiKijungaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinTokiKijungakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHojinTokizeiKojoKanogakuResult() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.HojinTokizeiKojoKanogakuResultColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinTokizeiKojoKanogakuResultColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinTokizeiKojoKanogakuResult() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.HojinTokizeiKojoKanogakuResultColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'HojinTokizeiKojoKanogakuResult' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinTokizeiKojoKanogakuResultColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHojinZeiChokaKoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.HojinZeiChokaKoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinZeiChokaKoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiChokaKoseiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.HojinZeiChokaKoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'HojinZeiChokaKoseiGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinZeiChokaKoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NTokiZeigakuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.TokiZeigakuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.TokiZeigakuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiZeigakuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.TokiZeigakuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'TokiZeigakuKojoGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.TokiZeigakuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZenkiSashihikiTokiZeigakuKijyunZangaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ZenkiSashihikiTokiZeigakuKijyunZangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiSashihikiTokiZeigakuKijyunZangakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiSashihikiTokiZeigakuKijyunZangaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.ZenkiSashihikiTokiZeigakuKijyunZangakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ZenkiSashihikiTokiZeigakuKijyunZangaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiSashihikiTokiZeigakuKijyunZangakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZenkiKurikoshiZeigakuKojoGendoChokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ZenkiKurikoshiZeigakuKojoGendoChokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiKurikoshiZeigakuKojoGendoChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKurikoshiZeigakuKojoGendoChokaGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.ZenkiKurikoshiZeigakuKojoGendoChokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ZenkiKurikoshiZeigakuKojoGendoChokaGaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiKurikoshiZeigakuKojoGendoChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKurikoshiZeigakukojoKanoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ZenkiKurikoshiZeigakukojoKanoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiKurikoshiZeigakukojoKanoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKurikoshiZeigakukojoKanoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.ZenkiKurikoshiZeigakukojoKanoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ZenkiKurikoshiZeigakukojoKanoGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiKurikoshiZeigakukojoKanoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZenkiChoseimaeHojinZeigakuChokaKoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ZenkiChoseimaeHojinZeigakuChokaKoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiChoseimaeHojinZeigakuChokaKoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiChoseimaeHojinZeigakuChokaKoseiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.ZenkiChoseimaeHojinZeigakuChokaKoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ZenkiChoseimaeHojinZeigakuChokaKoseiGaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiChoseimaeHojinZeigakuChokaKoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiTokiKurikoshiZeigakuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.ZenkiTokiKurikoshiZeigakuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiTokiKurikoshiZeigakuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiTokiKurikoshiZeigakuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.ZenkiTokiKurikoshiZeigakuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'ZenkiTokiKurikoshiZeigakuKojoGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.ZenkiTokiKurikoshiZeigakuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHojinSpecialKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.HojinSpecialKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinSpecialKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinSpecialKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x24.HojinSpecialKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'HojinSpecialKojoGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.HojinSpecialKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x24.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x24.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x24.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x24.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsB06x24.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x24' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x24.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKimatsuShihonkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.KimatsuShihonkinGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKimatsuShihonkinGakuNull()
            Me(Me.tableM_HtsB06x24.KimatsuShihonkinGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMultiStakeHolderKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.MultiStakeHolderKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMultiStakeHolderKbnNull()
            Me(Me.tableM_HtsB06x24.MultiStakeHolderKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTekiyoKahiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.TekiyoKahiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTekiyoKahiKbnNull()
            Me(Me.tableM_HtsB06x24.TekiyoKahiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.KoyoshaKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsB06x24.KoyoshaKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKoyoShaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.HikakuKoyoShaKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKoyoShaKyuyoGakuNull()
            Me(Me.tableM_HtsB06x24.HikakuKoyoShaKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShikyuZokaKoyoshaKyuyoZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.ShikyuZokaKoyoshaKyuyoZokaGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShikyuZokaKoyoshaKyuyoZokaGakuNull()
            Me(Me.tableM_HtsB06x24.ShikyuZokaKoyoshaKyuyoZokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoyoshaKyuyoShikyuZokaRateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoyoshaKyuyoShikyuZokaRateNull()
            Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoyoshaKyuyoShikyuZokaRateKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoyoshaKyuyoShikyuZokaRateKbnNull()
            Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiHikakuKoyoshaKyuyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiHikakuKoyoshaKyuyoGakuNull()
            Me(Me.tableM_HtsB06x24.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChoseiKoyoshaKyuyoShikyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChoseiKoyoshaKyuyoShikyuZokaGakuNull()
            Me(Me.tableM_HtsB06x24.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeizokuKoyoshaKyuyoShikyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeizokuKoyoshaKyuyoShikyuGakuNull()
            Me(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeizokuKoyoshaHikakuKyuyoShikyuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.KeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeizokuKoyoshaHikakuKyuyoShikyuGakuNull()
            Me(Me.tableM_HtsB06x24.KeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeizokuKoyoshaKyuyoShikyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
