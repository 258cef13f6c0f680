Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChihoBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChihoBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property KampuKinyuYokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuYokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KampuKinyuYokinName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuYokinNameColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KampuKinyuKozaNumber' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.KampuKinyuKozaNumberColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokuKisoEra() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokuKisoEra() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShinkokuKisoEra' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoEraColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokuKisoYear() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoYearColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokuKisoYear() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShinkokuKisoYear' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoYearColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokuKisoMonth() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokuKisoMonth() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShinkokuKisoMonth' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoMonthColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokuKisoDay() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoDayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokuKisoDay() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShinkokuKisoDay' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoDayColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokuKisoKbn() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokuKisoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ShinkokuKisoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.ShinkokuKisoKbnColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofudofuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofudofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuHojinzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofudofuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofudofuHojinzei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofudofuHojinzeiColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuKintowari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofudofuKintowariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofudofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuKintowari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofudofuKintowariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofudofuKintowari' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofudofuKintowariColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofudofuEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofudofuEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuEntaikin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofudofuEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofudofuEntaikin' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofudofuEntaikinColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofudofuTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofudofuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofudofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofudofuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofudofuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofudofuTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofudofuTotalColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShotokuwari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShotokuwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShotokuwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShotokuwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShotokuwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoShotokuwari' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShotokuwariColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFukakatiwari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFukakatiwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFukakatiwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFukakatiwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFukakatiwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoFukakatiwari' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFukakatiwariColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShihonwari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShihonwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShihonwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShihonwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShihonwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoShihonwari' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShihonwariColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoShunyuwari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShunyuwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShunyuwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoShunyuwari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShunyuwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoShunyuwari' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoShunyuwariColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoChihohojintokubetsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoChihohojintokubetsu'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoChihohojintokubetsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoChihohojintokubetsuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoChihohojintokubetsuTot"& _ 
                            "al' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoChihohojintokubetsuTotalColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoEntaikin() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoEntaikin' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoEntaikinColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoKashoshinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoKashoshinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoKashoshinkokuKasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoKashoshinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoKashoshinkokuKasan' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFushinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFushinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFushinkokuKasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFushinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoFushinkokuKasan' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoFushinkokuKasanColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoJukasan() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoJukasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoJukasan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoJukasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoJukasan' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoJukasanColumn.ColumnName) = [value]
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoTotal' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoTotalColumn.ColumnName) = [value]
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
