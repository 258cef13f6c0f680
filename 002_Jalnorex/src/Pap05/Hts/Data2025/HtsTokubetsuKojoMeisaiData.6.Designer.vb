Namespace Pap05.Hts.Data2025
Partial Public Class HtsTokubetsuKojoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsTokubetsuKojoMeisaiRow
        Inherits Global.System.Data.DataRow

        Public Property KokkasenryakuKikaishutokuSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KokkasenryakuKikaishutokuSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KokkasenryakuKikaishutokuSpecialKojogakuToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KokkasenryakuKikaishutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KokusaisenryakuSpecialKikaishutokuChokaKoseigaku"& _ 
                            "Toki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KokusaisenryakuSpecialKikaishutokuSpecialKojogaku"& _ 
                            "Toki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKeizaiKikaishutokuKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKeizaiKikaishutokuKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKeizaiKikaishutokuKojoKanogakuToki' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKeizaiKikaishutokuChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKeizaiKikaishutokuChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKeizaiKikaishutokuChokaKoseigakuToki' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKeizaiKikaishutokuSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKeizaiKikaishutokuSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKeizaiKikaishutokuSpecialKojogakuToki' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKeizaiKikaishutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuKoyozokaKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuKoyozokaKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuKoyozokaKojoKanogakuToki' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuKoyozokaChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuKoyozokaChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuKoyozokaChokaKoseigakuToki' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuKoyozokaSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuKoyozokaSpecialKojogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuKoyozokaSpecialKojogakuToki' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTo"& _ 
                            "ki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinteiKokyoKifuKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NinteiKokyoKifuKojoKanogakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'NinteiKokyoKifuKojoKanogakuToki' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinteiKokyoKifuChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NinteiKokyoKifuChokaKoseigakuToki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'NinteiKokyoKifuChokaKoseigakuToki' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        
    End Class
    
    
End Class
End Namespace
