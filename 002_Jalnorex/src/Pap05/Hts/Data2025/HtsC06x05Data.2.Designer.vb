Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ShotokuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShotokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05.ShotokuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ShotokuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ShotokuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanShotokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KasanShotokuZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanShotokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanShotokuZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.KasanShotokuZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KasanShotokuZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanShotokuZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanBumpaiChoseiForeignGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KasanBumpaiChoseiForeignGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanBumpaiChoseiForeignGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanBumpaiChoseiForeignGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.KasanBumpaiChoseiForeignGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KasanBumpaiChoseiForeignGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanBumpaiChoseiForeignGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanReserveKuriireGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KasanReserveKuriireGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanReserveKuriireGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanReserveKuriireGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.KasanReserveKuriireGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KasanReserveKuriireGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanReserveKuriireGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanForeignZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KasanForeignZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanForeignZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.KasanForeignZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KasanForeignZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanItenShisanJotoRiekiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KasanItenShisanJotoRiekiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanItenShisanJotoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanItenShisanJotoRiekiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.KasanItenShisanJotoRiekiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KasanItenShisanJotoRiekiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanItenShisanJotoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanSubTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KasanSubTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanSubTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.KasanSubTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KasanSubTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasanSubTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KasanSubTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanSubTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasanSubTotalKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05.KasanSubTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KasanSubTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KasanSubTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanReserveReinyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.GenzanReserveReinyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanReserveReinyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanReserveReinyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.GenzanReserveReinyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'GenzanReserveReinyuGaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanReserveReinyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanJigyoShotokuGaiForeignZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuGaiForeignZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuGaiForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanJigyoShotokuGaiForeignZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuGaiForeignZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'GenzanJigyoShotokuGaiForeignZeigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuGaiForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanJigyoShotokuForeignZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuForeignZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanJigyoShotokuForeignZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuForeignZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'GenzanJigyoShotokuForeignZeigaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanJigyoShotokuForeignZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanTokuteiHojinHaitoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.GenzanTokuteiHojinHaitoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanTokuteiHojinHaitoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanTokuteiHojinHaitoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.GenzanTokuteiHojinHaitoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'GenzanTokuteiHojinHaitoGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanTokuteiHojinHaitoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanTokuteiShintakuBumpaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.GenzanTokuteiShintakuBumpaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanTokuteiShintakuBumpaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanTokuteiShintakuBumpaiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.GenzanTokuteiShintakuBumpaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'GenzanTokuteiShintakuBumpaiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanTokuteiShintakuBumpaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanItenShisanJotoSonshitsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.GenzanItenShisanJotoSonshitsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanItenShisanJotoSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanItenShisanJotoSonshitsuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.GenzanItenShisanJotoSonshitsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'GenzanItenShisanJotoSonshitsuGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanItenShisanJotoSonshitsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanSubTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.GenzanSubTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanSubTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.GenzanSubTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'GenzanSubTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanSubTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenzanSubTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.GenzanSubTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanSubTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenzanSubTotalKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05.GenzanSubTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'GenzanSubTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.GenzanSubTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.KariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KariTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.KariTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KariTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTotalKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05.KariTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'KariTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.KariTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKizokuShotoku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKizokuShotoku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ForeignKizokuShotoku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignKizokuShotokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignKizokuShotokuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ForeignKizokuShotokuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ForeignKizokuShotokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReKariTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ReKariTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ReKariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReKariTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05.ReKariTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ReKariTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ReKariTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReKariTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.ReKariTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ReKariTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReKariTotalKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05.ReKariTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05' にある列 'ReKariTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05.ReKariTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikazeiRingyoShotokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05.HikazeiRingyoShotokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05.HikazeiRingyoShotokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
