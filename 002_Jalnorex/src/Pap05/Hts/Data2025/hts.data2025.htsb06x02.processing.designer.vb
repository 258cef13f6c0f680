Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x02Data
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB06x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property KessonKinTokiKojogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KessonKinTokiKojogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KessonKinTokiKojogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KessonKinTokiKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSenpakuSonkinSannyugaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.SenpakuSonkinSannyugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.SenpakuSonkinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SenpakuSonkinSannyugaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.SenpakuSonkinSannyugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'SenpakuSonkinSannyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.SenpakuSonkinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSenpakuEkikinSannyugaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.SenpakuEkikinSannyugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.SenpakuEkikinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SenpakuEkikinSannyugaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.SenpakuEkikinSannyugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'SenpakuEkikinSannyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.SenpakuEkikinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUnionLossSonkinFusannyugaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.UnionLossSonkinFusannyugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.UnionLossSonkinFusannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UnionLossSonkinFusannyugaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.UnionLossSonkinFusannyugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'UnionLossSonkinFusannyugaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.UnionLossSonkinFusannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUnionLossExcessSonkinSannyugaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.UnionLossExcessSonkinSannyugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.UnionLossExcessSonkinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UnionLossExcessSonkinSannyugaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.UnionLossExcessSonkinSannyugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'UnionLossExcessSonkinSannyugaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.UnionLossExcessSonkinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.TokiShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.TokiShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'TokiShotoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendoCalcChoseiForeignJigyoshoShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignJigyoshoShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignJigyoshoShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendoCalcChoseiForeignJigyoshoShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignJigyoshoShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoGendoCalcChoseiForeignJigyoshoShotoku"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignJigyoshoShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendoCalcChoseiForeignGensenShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignGensenShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignGensenShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendoCalcChoseiForeignGensenShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignGensenShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoGendoCalcChoseiForeignGensenShotoku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignGensenShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendoCalcChoseiForeignShotokuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignShotokuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendoCalcChoseiForeignShotokuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignShotokuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoGendoCalcChoseiForeignShotokuTotal' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignShotokuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendoCalcChoseiForeignHiKazeiShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignHiKazeiShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignHiKazeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendoCalcChoseiForeignHiKazeiShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignHiKazeiShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoGendoCalcChoseiForeignHiKazeiShotoku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignHiKazeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendoCalcChoseiForeignHiKazeiShotokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignHiKazeiShotokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignHiKazeiShotokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendoCalcChoseiForeignHiKazeiShotokuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignHiKazeiShotokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoGendoCalcChoseiForeignHiKazeiShotokuKb"& _ 
                            "n' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignHiKazeiShotokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendoCalcChoseiForeignSashihikiShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignSashihikiShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignSashihikiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendoCalcChoseiForeignSashihikiShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignSashihikiShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoGendoCalcChoseiForeignSashihikiShotoku"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignSashihikiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendoCalcShotokuGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoGendoCalcShotokuGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcShotokuGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendoCalcShotokuGendogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoGendoCalcShotokuGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoGendoCalcShotokuGendogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcShotokuGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendoCalcHikakuForeignShotoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.KojoGendoCalcHikakuForeignShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcHikakuForeignShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendoCalcHikakuForeignShotoku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.KojoGendoCalcHikakuForeignShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'KojoGendoCalcHikakuForeignShotoku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.KojoGendoCalcHikakuForeignShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinzeiKojoGendogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.HojinzeiKojoGendogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.HojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinzeiKojoGendogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.HojinzeiKojoGendogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'HojinzeiKojoGendogaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.HojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHo69jyo1KoKojoKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.Ho69jyo1KoKojoKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.Ho69jyo1KoKojoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Ho69jyo1KoKojoKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.Ho69jyo1KoKojoKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'Ho69jyo1KoKojoKingaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.Ho69jyo1KoKojoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHo69jyo2KoKojoKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.Ho69jyo2KoKojoKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.Ho69jyo2KoKojoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Ho69jyo2KoKojoKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.Ho69jyo2KoKojoKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'Ho69jyo2KoKojoKingaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.Ho69jyo2KoKojoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHo69jyo3KoKojoKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.Ho69jyo3KoKojoKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.Ho69jyo3KoKojoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Ho69jyo3KoKojoKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.Ho69jyo3KoKojoKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'Ho69jyo3KoKojoKingaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.Ho69jyo3KoKojoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinToshoShinkokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.HojinToshoShinkokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.HojinToshoShinkokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinToshoShinkokuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.HojinToshoShinkokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'HojinToshoShinkokuKojoGaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.HojinToshoShinkokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.TokiKojoKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiKojoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKojoKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.TokiKojoKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'TokiKojoKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.TokiKojoKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignTokiRiekiForeign() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ForeignTokiRiekiForeignColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ForeignTokiRiekiForeignColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignTokiRiekiForeign() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ForeignTokiRiekiForeignColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x02' にある列 'ForeignTokiRiekiForeign' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ForeignTokiRiekiForeignColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignTokiRiekiHikazei() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.ForeignTokiRiekiHikazeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ForeignTokiRiekiHikazeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
