Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x04MeisaiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB06x04MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Overloads Property NofuKakuteibi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x04Meisai.NofuKakuteibiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'NofuKakuteibi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuKakuteibiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGensenShinkokuFukaKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.GensenShinkokuFukaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.GensenShinkokuFukaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property GensenShinkokuFukaKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x04Meisai.GensenShinkokuFukaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'GensenShinkokuFukaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.GensenShinkokuFukaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoCalcKikanFrom() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.JigyoNendoCalcKikanFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.JigyoNendoCalcKikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property JigyoNendoCalcKikanFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x04Meisai.JigyoNendoCalcKikanFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'JigyoNendoCalcKikanFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.JigyoNendoCalcKikanFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNendoCalcKikanTo() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.JigyoNendoCalcKikanToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.JigyoNendoCalcKikanToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property JigyoNendoCalcKikanTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB06x04Meisai.JigyoNendoCalcKikanToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'JigyoNendoCalcKikanTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.JigyoNendoCalcKikanToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYenExchangeRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.YenExchangeRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.YenExchangeRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property YenExchangeRate() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.YenExchangeRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'YenExchangeRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.YenExchangeRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuForeignKazeiHyojunCurrencyName() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NofuForeignKazeiHyojunCurrencyNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignKazeiHyojunCurrencyNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property NofuForeignKazeiHyojunCurrencyName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x04Meisai.NofuForeignKazeiHyojunCurrencyNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'NofuForeignKazeiHyojunCurrencyName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignKazeiHyojunCurrencyNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuForeignKazeiHyojun() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NofuForeignKazeiHyojunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignKazeiHyojunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property NofuForeignKazeiHyojun() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.NofuForeignKazeiHyojunColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'NofuForeignKazeiHyojun' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignKazeiHyojunColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuForeignZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property NofuForeignZeiritsu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'NofuForeignZeiritsu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuForeignZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property NofuForeignZeigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'NofuForeignZeigaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuForeignZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property NofuForeignZeigakuKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'NofuForeignZeigakuKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuForeignZeigakuKojo() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuKojoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property NofuForeignZeigakuKojo() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'NofuForeignZeigakuKojo' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignZeigakuKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuForeignNofuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NofuForeignNofuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignNofuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property NofuForeignNofuZeigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.NofuForeignNofuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'NofuForeignNofuZeigaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuForeignNofuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiForeigKisoJoyaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MinashiForeigKisoJoyakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeigKisoJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property MinashiForeigKisoJoyaku() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x04Meisai.MinashiForeigKisoJoyakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'MinashiForeigKisoJoyaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeigKisoJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiForeignKaziHyojun() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MinashiForeignKaziHyojunColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignKaziHyojunColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property MinashiForeignKaziHyojun() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.MinashiForeignKaziHyojunColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'MinashiForeignKaziHyojun' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignKaziHyojunColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiForeignZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property MinashiForeignZeiritsu() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'MinashiForeignZeiritsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiForeignZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property MinashiForeignZeigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'MinashiForeignZeigaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiForeignZeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property MinashiForeignZeigakuKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'MinashiForeignZeigakuKbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiForeignZeigakuKojo() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuKojoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property MinashiForeignZeigakuKojo() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'MinashiForeignZeigakuKojo' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignZeigakuKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiForeignNofuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MinashiForeignNofuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignNofuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property MinashiForeignNofuZeigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.MinashiForeignNofuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'MinashiForeignNofuZeigaku' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignNofuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiForeignHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MinashiForeignHojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property MinashiForeignHojinZeigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.MinashiForeignHojinZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'MinashiForeignHojinZeigaku' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MinashiForeignHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignHojinZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignHojinZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KojoTaishoForeignHojinZeigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignHojinZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignHojinZeigaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignHojinZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoTaishoForeignKojoHojinzeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KojoTaishoForeignKojoHojinzeiGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'KojoTaishoForeignKojoHojinzeiGaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.KojoTaishoForeignKojoHojinzeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
