Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB04Row
        Inherits Global.System.Data.DataRow
        
        Public Property KariTotalShagaiKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_HtsB04.KariTotalShagaiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotalShagaiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalShagaiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotalShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotalShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotalShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KariTotalShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotalShagaiKingakuSotogaki' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotalShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotalShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotalShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KariTotalShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotalShagaiKingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanrenshaShiharaiRishiSonkinFusannyuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanrenshaShiharaiRishiSonkinFusannyuSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KanrenshaShiharaiRishiSonkinFusannyuSogaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanrenshaShiharaiRishiSonkinFusannyuShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KanrenshaShiharaiRishiSonkinFusannyuShagaiKin"& _ 
                            "gaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KanrenshaShiharaiRishiSonkinFusannyuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaRishiSonkinSannyuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChokaRishiSonkinSannyuSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ChokaRishiSonkinSannyuSogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaRishiSonkinSannyuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChokaRishiSonkinSannyuShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ChokaRishiSonkinSannyuShagaiKingaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ChokaRishiSonkinSannyuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotal2Sogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotal2SogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotal2SogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotal2Sogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KariTotal2SogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotal2Sogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotal2SogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotal2Ryuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotal2RyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotal2RyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotal2Ryuho() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KariTotal2RyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotal2Ryuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotal2RyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotal2ShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotal2ShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotal2ShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotal2ShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KariTotal2ShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotal2ShagaiKingakuSotogaki' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotal2ShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotal2ShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KariTotal2ShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotal2ShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotal2ShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KariTotal2ShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KariTotal2ShagaiKingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KariTotal2ShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinFusannyuKifukinSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinFusannyuKifukinSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuKifukinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinFusannyuKifukinSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.SonkinFusannyuKifukinSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinFusannyuKifukinSogaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuKifukinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinFusannyuKifukinShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinFusannyuKifukinShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuKifukinShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinFusannyuKifukinShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.SonkinFusannyuKifukinShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinFusannyuKifukinShagaiKingaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinFusannyuKifukinShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'OkinawaSpecialKokusaiSenryakuSonkinEkikinSog"& _ 
                            "aku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'OkinawaSpecialKokusaiSenryakuSonkinEkikinSha"& _ 
                            "gaiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShotokuZeiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KojoShotokuZeiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoShotokuZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShotokuZeiSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KojoShotokuZeiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KojoShotokuZeiSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoShotokuZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShotokuZeiShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShotokuZeiShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KojoShotokuZeiShagaiKingaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoShotokuZeiShagaiKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoShotokuZeiShagaiKingakuKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KojoShotokuZeiShagaiKingakuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoShotokuZeiShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoForeignHojinZeiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KojoForeignHojinZeiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoForeignHojinZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoForeignHojinZeiSogaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KojoForeignHojinZeiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KojoForeignHojinZeiSogaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoForeignHojinZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoForeignHojinZeiShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoForeignHojinZeiShagaiKingaku() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KojoForeignHojinZeiShagaiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoForeignHojinZeiShagaiKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoForeignHojinZeiShagaiKingakuKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KojoForeignHojinZeiShagaiKingakuKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KojoForeignHojinZeiShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignShotokuZeiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ForeignShotokuZeiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ForeignShotokuZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
