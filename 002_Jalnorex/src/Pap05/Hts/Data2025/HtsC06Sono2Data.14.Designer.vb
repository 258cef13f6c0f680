Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        Public Property NofuKanriNumberKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofuKanriNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuKanriNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuKanriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuHojinzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofudofuHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuHojinzeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofudofuHojinzeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuKintowari() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofudofuKintowariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuKintowari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofudofuKintowariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofudofuKintowari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuKintowariKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofudofuKintowariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuKintowariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuKintowariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofudofuKintowariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofudofuKintowariKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuKintowariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofudofuEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuEntaikin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofudofuEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofudofuEntaikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofudofuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofudofuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofudofuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofudofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShotokuwari() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShotokuwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoShotokuwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShotokuwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShotokuwariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoShotokuwariKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShotokuwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFukakatiwari() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFukakatiwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoFukakatiwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFukakatiwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFukakatiwariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoFukakatiwariKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoFukakatiwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShihonwari() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShihonwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoShihonwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShihonwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShihonwariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoShihonwariKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShihonwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShunyuwari() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShunyuwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoShunyuwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShunyuwariKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShunyuwariKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoShunyuwariKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoShunyuwariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoChihohojintokubetsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoChihohojintokubetsu' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoChihohojintokubetsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoChihohojintokubetsuKbn' の値は DBNul" & _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoChihohojintokubetsuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoChihohojintokubetsuTotal' の値は DB" & _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoEntaikin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoEntaikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoKashoshinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoKashoshinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoKashoshinkokuKasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoKashoshinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoKashoshinkokuKasan' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFushinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoFushinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFushinkokuKasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoFushinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoFushinkokuKasan' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoJukasan() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoJukasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoJukasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuJigyoJukasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuJigyoJukasan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuJigyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
