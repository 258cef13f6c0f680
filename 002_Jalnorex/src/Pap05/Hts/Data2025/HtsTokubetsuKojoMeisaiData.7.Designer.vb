Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Data2025
Partial Public Class HtsTokubetsuKojoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsTokubetsuKojoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinteiKokyoKifuSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NinteiKokyoKifuSpecialKojogakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'NinteiKokyoKifuSpecialKojogakuToki' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKokyoKifuSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoTokuteiKeieiKojoKojoKanogakuZen"& _ 
                            "kiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoTokuteiKeieiKojoChokaKoseigaku"& _ 
                            "ZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoTokuteiKeieiKojoSpecialKojogaku"& _ 
                            "ZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoKojoKanogakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoTokuteiKeieiKojoKojoKanogakuTok"& _ 
                            "i' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoKojoKanogakuTokiKbn() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuTokiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuTokiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn() As Boolean
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuTokiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoTokuteiKeieiKojoKojoKanogakuTok"& _ 
                            "iKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoKojoKanogakuTokiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoChokaKoseigakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoTokuteiKeieiKojoChokaKoseigakuT"& _ 
                            "oki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoSpecialKojogakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'ChushoTokuteiKeieiKojoSpecialKojogaku"& _ 
                            "Toki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.ChushoTokuteiKeieiKojoSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoUpKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoUpKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogakuZenkiKei() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoUpKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KyuyoUpKojoKanogakuZenkiKei' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoUpKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoChokaKoseigakuZenkiKei() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KyuyoChokaKoseigakuZenkiKei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoSpecialKojogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoSpecialKojogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoSpecialKojogakuZenkiKei() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoSpecialKojogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KyuyoSpecialKojogakuZenkiKei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoSpecialKojogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoUpKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoUpKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoUpKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KyuyoUpKojoKanogakuToki' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoUpKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoChokaKoseigakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KyuyoChokaKoseigakuToki' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoSpecialKojogakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'KyuyoSpecialKojogakuToki' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.KyuyoSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinteiKodoJohoSetsubiKojoKanogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiKojoKanogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NinteiKodoJohoSetsubiKojoKanogakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiKojoKanogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'NinteiKodoJohoSetsubiKojoKanogakuToki"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiKojoKanogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinteiKodoJohoSetsubiChokaKoseigakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiChokaKoseigakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NinteiKodoJohoSetsubiChokaKoseigakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiChokaKoseigakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'NinteiKodoJohoSetsubiChokaKoseigakuT"& _ 
                            "oki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiChokaKoseigakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNinteiKodoJohoSetsubiSpecialKojogakuToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiSpecialKojogakuTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NinteiKodoJohoSetsubiSpecialKojogakuToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiSpecialKojogakuTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'NinteiKodoJohoSetsubiSpecialKojogakuTok"& _ 
                            "i' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.NinteiKodoJohoSetsubiSpecialKojogakuTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiKojoKanogakuJyohoToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuJyohoTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuJyohoTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoTekioSetsubiKojoKanogakuJyohoToki() As Decimal
            Get
                Try
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuJyohoTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsTokubetsuKojoMeisai' にある列 'JigyoTekioSetsubiKojoKanogakuJyohoTok"& _ 
                            "i' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiKojoKanogakuJyohoTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoTekioSetsubiChokaKoseigakuJyohoToki() As Object
            Get
                Return Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuJyohoTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsTokubetsuKojoMeisai.JigyoTekioSetsubiChokaKoseigakuJyohoTokiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
