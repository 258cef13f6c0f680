Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChihoBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChihoBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoSumTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoSumTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoSumTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoSumTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoSumTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuJigyoSumTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuJigyoSumTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteidofuJigyozei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteidofuJigyozeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteidofuJigyozei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteidofuJigyozeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteidofuJigyozei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteidofuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteidofuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteidofuHojinzei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteidofuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteidofuHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteidofuKintowari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteidofuKintowariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteidofuKintowari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteidofuKintowariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteidofuKintowari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteidofuEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteidofuEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteidofuEntaikin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteidofuEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteidofuEntaikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteidofuTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteidofuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteidofuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteidofuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteidofuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteidofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoShotokuwari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShotokuwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShotokuwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoShotokuwari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShotokuwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoShotokuwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShotokuwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoFukakatiwari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoFukakatiwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoFukakatiwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoFukakatiwari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoFukakatiwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoFukakatiwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoFukakatiwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoShihonwari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShihonwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShihonwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoShihonwari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShihonwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoShihonwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShihonwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoShunyuwari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShunyuwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShunyuwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoShunyuwari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShunyuwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoShunyuwari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoShunyuwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoChihohojintokubetsu() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoChihohojintokubetsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoChihohojintokubetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoChihohojintokubetsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoChihohojintokubetsuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoChihohojintokubetsuTotal' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoChihohojintokubetsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoEntaikin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoEntaikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoKashoshinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoKashoshinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoKashoshinkokuKasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoKashoshinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoKashoshinkokuKasan' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoFushinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoFushinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoFushinkokuKasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoFushinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoFushinkokuKasan' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoJukasan() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoJukasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoJukasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoJukasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoJukasan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiJigyoSumTotal() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoSumTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoSumTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YoteiJigyoSumTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoSumTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiJigyoSumTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.YoteiJigyoSumTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShichosonHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShichosonHojinzei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuShichosonHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShichosonKintowari() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonKintowariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShichosonKintowari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonKintowariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuShichosonKintowari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShichosonEntaikin() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonEntaikinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShichosonEntaikin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonEntaikinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuShichosonEntaikin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonEntaikinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShichosonKingaku() As Object
            Get
                Return Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonKingakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
