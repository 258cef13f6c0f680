Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''事業税額合計対象額 のプロパティ
        '''</summary>
        Public Property JigyoZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.JigyoZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'JigyoZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JigyoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZenTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZenTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''前事業年度の月数 のプロパティ
        '''</summary>
        Public Property ZenTsukisu() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.ZenTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZenTsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZenTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''所得割額（イ）（算定対象額）に対するもの のプロパティ
        '''</summary>
        Public Property ShotokuWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShotokuWarigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''所得割額区分 のプロパティ
        '''</summary>
        Public Property ShotokuWarigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShotokuWarigakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''付加価値割額（ロ）に対するもの のプロパティ
        '''</summary>
        Public Property FukakachiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'FukakachiWarigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukakachiWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''付加価値割額区分 のプロパティ
        '''</summary>
        Public Property FukakachiWarigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'FukakachiWarigakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.FukakachiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''資本割額（ハ）に対するもの のプロパティ
        '''</summary>
        Public Property ShihonWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShihonWarigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShihonWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''資本割額区分 のプロパティ
        '''</summary>
        Public Property ShihonWarigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShihonWarigakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShihonWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''収入割額（ニ）に対するもの のプロパティ
        '''</summary>
        Public Property ShunyuWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShunyuWarigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShunyuWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''収入割額区分 のプロパティ
        '''</summary>
        Public Property ShunyuWarigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShunyuWarigakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShunyuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyonendoChihozeiTokubetsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZenJigyonendoChihozeiTokubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZenJigyonendoChihozeiTokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''前年度、地方法人特別税額 のプロパティ
        '''</summary>
        Public Property ZenJigyonendoChihozeiTokubetsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZenJigyonendoChihozeiTokubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZenJigyonendoChihozeiTokubetsu' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZenJigyonendoChihozeiTokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoHojinzeiTokubetsuzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''地方法人特別税額 のプロパティ
        '''</summary>
        Public Property ChihoHojinzeiTokubetsuzeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ChihoHojinzeiTokubetsuzeigaku' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoHojinzeiTokubetsuzeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''地方法人特別税額区分 のプロパティ
        '''</summary>
        Public Property ChihoHojinzeiTokubetsuzeigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ChihoHojinzeiTokubetsuzeigakuKbn' の値は D" & _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ChihoHojinzeiTokubetsuzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiShinkokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.YoteiShinkokuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.YoteiShinkokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''予定申告税額 のプロパティ
        '''</summary>
        Public Property YoteiShinkokuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.YoteiShinkokuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'YoteiShinkokuZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.YoteiShinkokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiJigyozeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShuseiJigyozeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShuseiJigyozeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''修正事業税額 のプロパティ
        '''</summary>
        Public Property ShuseiJigyozeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShuseiJigyozeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShuseiJigyozeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShuseiJigyozeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNoufuJigyozeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NoufuJigyozeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NoufuJigyozeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付　事業税額 のプロパティ
        '''</summary>
        Public Property NoufuJigyozeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NoufuJigyozeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NoufuJigyozeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NoufuJigyozeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''前年所得金額合計 のプロパティ
        '''</summary>
        Public Property ZennenShotokuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKingakuKazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuKazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''所得金額（課税所得金額） のプロパティ
        '''</summary>
        Public Property ShotokuKingakuKazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuKazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShotokuKingakuKazei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuKazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKingakuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''所得金額（算定税額） のプロパティ
        '''</summary>
        Public Property ShotokuKingakuZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShotokuKingakuZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShotokuKingakuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuUnder400Kazei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400KazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400KazeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''前年所得４００万円以下課税所得金額 のプロパティ
        '''</summary>
        Public Property ZennenShotokuUnder400Kazei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400KazeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuUnder400Kazei' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400KazeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuUnder400ZeiRitsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400ZeiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400ZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''前年所得４００万円以下税率 のプロパティ
        '''</summary>
        Public Property ZennenShotokuUnder400ZeiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400ZeiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuUnder400ZeiRitsu' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400ZeiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenShotokuUnder400Zeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400ZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400ZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''前年所得４００万円以下税額 のプロパティ
        '''</summary>
        Public Property ZennenShotokuUnder400Zeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400ZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShotokuUnder400Zeigaku' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShotokuUnder400ZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
