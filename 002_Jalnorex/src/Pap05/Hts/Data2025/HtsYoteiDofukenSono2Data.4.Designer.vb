Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.NullReplace

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenSono2Row
        Inherits Global.System.Data.DataRow
        
        Public Property TominzeiYoteiShinkoku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiYoteiShinkoku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiYoteiShinkokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiYoteiShinkokuKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiYoteiShinkokuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiYoteiShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiShuseiToukiHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiShuseiToukiHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiShuseiToukiHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiShuseiToukiHojinzei() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiShuseiToukiHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiShuseiToukiHojinzei' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiShuseiToukiHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiNoufuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiNoufuHojinzei() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiNoufuHojinzei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiKintowariTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiKintowariTsukisu() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiKintowariTsukisu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiKintowariCalc() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiKintowariCalc() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiKintowariCalc' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiKintowariCalcKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiKintowariCalcKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiKintowariCalcKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiKintowariKingaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiKintowariKingaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiKintowariKingaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiKintowariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTominzeiNoufuGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TominzeiNoufuGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TominzeiNoufuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.TominzeiNoufuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.JigyoZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JigyoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoZeigaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.JigyoZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'JigyoZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.JigyoZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.ZenTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.ZenTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenTsukisu() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsYoteiDofukenSono2.ZenTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'ZenTsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.ZenTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D1ShotokuWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShotokuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuWarigaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.D1ShotokuWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D1ShotokuWarigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShotokuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShotokuWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D1ShotokuWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShotokuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShotokuWarigakuKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsYoteiDofukenSono2.D1ShotokuWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D1ShotokuWarigakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShotokuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1FukakachiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D1FukakachiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1FukakachiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1FukakachiWarigaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.D1FukakachiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D1FukakachiWarigaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1FukakachiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1FukakachiWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D1FukakachiWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1FukakachiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1FukakachiWarigakuKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsYoteiDofukenSono2.D1FukakachiWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D1FukakachiWarigakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1FukakachiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShihonWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D1ShihonWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShihonWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShihonWarigaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.D1ShihonWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D1ShihonWarigaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShihonWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShihonWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D1ShihonWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShihonWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShihonWarigakuKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsYoteiDofukenSono2.D1ShihonWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D1ShihonWarigakuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShihonWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShunyuWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D1ShunyuWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShunyuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShunyuWarigaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.D1ShunyuWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D1ShunyuWarigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShunyuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND1ShunyuWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D1ShunyuWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShunyuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D1ShunyuWarigakuKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsYoteiDofukenSono2.D1ShunyuWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D1ShunyuWarigakuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D1ShunyuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D3ShotokuWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShotokuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShotokuWarigaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsYoteiDofukenSono2.D3ShotokuWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D3ShotokuWarigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShotokuWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShotokuWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D3ShotokuWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShotokuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property D3ShotokuWarigakuKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsYoteiDofukenSono2.D3ShotokuWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D3ShotokuWarigakuKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShotokuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3FukakachiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D3FukakachiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2.D3FukakachiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
