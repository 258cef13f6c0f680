Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsYoteiDofukenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenShunyuwariZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenShunyuwariZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShunyuwariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenShunyuwariZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenShunyuwariZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenShunyuwariZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenShunyuwariZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenTotalJigyozei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenTotalJigyozeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenTotalJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenTotalJigyozei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenTotalJigyozeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenTotalJigyozei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenTotalJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenKaiseiFusokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenKaiseiFusokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenKaiseiFusokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenKaiseiFusokuKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenKaiseiFusokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenKaiseiFusokuKojoGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenKaiseiFusokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenJigyoTokuteiKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenJigyoTokuteiKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenJigyoTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenJigyoTokuteiKifuKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenJigyoTokuteiKifuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenJigyoTokuteiKifuKojoGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenJigyoTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenKasouKeiri() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenKasouKeiriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenKasouKeiriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenKasouKeiri() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenKasouKeiriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenKasouKeiri' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenKasouKeiriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenSozeiJoyaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenSozeiJoyakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenSozeiJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenSozeiJoyaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenSozeiJoyakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenSozeiJoyaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenSozeiJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenNofuJigyozei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenNofuJigyozei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenNofuJigyozei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenNofuJigyozeiShotoku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenNofuJigyozeiShotoku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenNofuJigyozeiShotoku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenNofuJigyozeiFukakachi() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiFukakachiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiFukakachiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenNofuJigyozeiFukakachi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiFukakachiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenNofuJigyozeiFukakachi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiFukakachiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenNofuJigyozeiShihon() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShihonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShihonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenNofuJigyozeiShihon() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShihonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenNofuJigyozeiShihon' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShihonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NZennenNofuJigyozeiShunyu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShunyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShunyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property ZennenNofuJigyozeiShunyu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShunyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ZennenNofuJigyozeiShunyu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ZennenNofuJigyozeiShunyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiZennenHojinwari() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiZennenHojinwariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiZennenHojinwariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiZennenHojinwari() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TominzeiZennenHojinwariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiZennenHojinwari' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiZennenHojinwariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiYoteiShinkoku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiYoteiShinkoku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiYoteiShinkoku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiYoteiShinkokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiYoteiShinkokuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiYoteiShinkokuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiYoteiShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiShuseiToukiHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiShuseiToukiHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiShuseiToukiHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiShuseiToukiHojinzei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TominzeiShuseiToukiHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiShuseiToukiHojinzei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiShuseiToukiHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiNoufuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiNoufuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiNoufuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiNoufuHojinzei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TominzeiNoufuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiNoufuHojinzei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiNoufuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiKintowariTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiKintowariTsukisu() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiKintowariTsukisu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiKintowariCalc() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiKintowariCalc() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiKintowariCalc' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiKintowariCalcKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiKintowariCalcKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiKintowariCalcKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiKintowariKingaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Shadows Property TominzeiKintowariKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TominzeiKintowariKingaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiKintowariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shadows Property NTominzeiNoufuGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TominzeiNoufuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TominzeiNoufuGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
