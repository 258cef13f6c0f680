Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofudofuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付度負担額合計TOTAL を表すプロパティです。
        '''</summary>
        Public Property NofudofuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofudofuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofudofuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofudofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShotokuwari() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付事業所得割額 を表すプロパティです。
        '''</summary>
        Public Property NofuJigyoShotokuwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoShotokuwari' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShotokuwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShotokuwariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoShotokuwariKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShotokuwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFukakatiwari() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFukakatiwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoFukakatiwari' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFukakatiwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFukakatiwariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoFukakatiwariKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFukakatiwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShihonwari() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShihonwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoShihonwari' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShihonwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShihonwariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoShihonwariKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShihonwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShunyuwari() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShunyuwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoShunyuwari' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShunyuwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShunyuwariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoShunyuwariKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoShunyuwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付事業地方法人特別税額 を表すプロパティです。
        '''</summary>
        Public Property NofuJigyoChihohojintokubetsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoChihohojintokubetsu' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoChihohojintokubetsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoChihohojintokubetsuKbn' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付事業地方法人特別税額 を表すプロパティです。
        '''</summary>
        Public Property NofuJigyoChihohojintokubetsuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoChihohojintokubetsuTota"& _ 
                            "l' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付事業延滞金額 を表すプロパティです。
        '''</summary>
        Public Property NofuJigyoEntaikin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoEntaikin' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoKashoshinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoKashoshinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付事業過少申告加算額 を表すプロパティです。
        '''</summary>
        Public Property NofuJigyoKashoshinkokuKasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoKashoshinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoKashoshinkokuKasan' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFushinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFushinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付事業不申告加算額 を表すプロパティです。
        '''</summary>
        Public Property NofuJigyoFushinkokuKasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFushinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoFushinkokuKasan' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoJukasan() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoJukasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付事業重加算額 を表すプロパティです。
        '''</summary>
        Public Property NofuJigyoJukasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoJukasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoJukasan' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuJigyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付事業合計額 を表すプロパティです。
        '''</summary>
        Public Property NofuJigyoTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.NofuJigyoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuJigyoTotal' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotal() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TotalColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''TOTAL を表すプロパティです。
        '''</summary>
        Public Property Total() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'Total' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiJimusho() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.KazeiJimushoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KazeiJimushoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''課税事務所 を表すプロパティです。
        '''</summary>
        Public Property KazeiJimusho() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.KazeiJimushoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'KazeiJimusho' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.KazeiJimushoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuBankName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付銀行名 を表すプロパティです。
        '''</summary>
        Public Property NofuBankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuBankName' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付支店・出張所名 を表すプロパティです。
        '''</summary>
        Public Property NofuShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.NofuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'NofuShitenName' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTorimatomeZipCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NofuTorimatomeZipCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
