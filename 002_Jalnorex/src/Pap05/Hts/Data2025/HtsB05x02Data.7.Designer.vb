Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports System
Imports System.Data

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenChukanSonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenChukanSonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenChukanSonkinKeiriNofu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenChukanKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenChukanKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenChukanKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenChukanKimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenChukanKimatsuMinouZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenChukanKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenKakuteiToukiHasseiKampuZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiKampuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenKakuteiToukiHasseiKampuZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiKampuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenKakuteiToukiHasseiKampuZei' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenKakuteiToukiHasseiNoufuZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiNoufuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiNoufuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenKakuteiToukiHasseiNoufuZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiNoufuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenKakuteiToukiHasseiNoufuZei' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenKakuteiToukiHasseiNoufuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenKakuteiKimatsuMinouKampuZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouKampuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenKakuteiKimatsuMinouKampuZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouKampuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenKakuteiKimatsuMinouKampuZei' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenKakuteiKimatsuMinouNoufuZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouNoufuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouNoufuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenKakuteiKimatsuMinouNoufuZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouNoufuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenKakuteiKimatsuMinouNoufuZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenKakuteiKimatsuMinouNoufuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenTotalKishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenTotalKishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalKishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenTotalKishuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenTotalKishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenTotalKishuMinouZei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalKishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenTotalToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenTotalToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenTotalToukiHasseiZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenTotalToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenTotalToukiHasseiZei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenTotalJutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenTotalJutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenTotalJutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenTotalJutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenTotalJutoTorikuzushiNofu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenTotalKaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenTotalKaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenTotalKaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenTotalKaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenTotalKaribaraiKeiriNofu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenTotalSonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenTotalSonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenTotalSonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenTotalSonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenTotalSonkinKeiriNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDofukenTotalKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.DofukenTotalKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property DofukenTotalKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.DofukenTotalKimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'DofukenTotalKimatsuMinouZei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.DofukenTotalKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1JigyoNendoFrom' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1JigyoNendoTo' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1KishuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1KishuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1KishuMinouZeiKampu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1KishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1KishuMinouZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1KishuMinouZei' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1JutoTorikuzushiNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1JutoTorikuzushiNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1JutoTorikuzushiNofuKampu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1JutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1JutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1JutoTorikuzushiNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1KaribaraiKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1KaribaraiKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1KaribaraiKeiriNofuKampu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1KaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1KaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1KaribaraiKeiriNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1SonkinKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        Public Property Shichoson1SonkinKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Shichoson1SonkinKeiriNofuKampu' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''このメンバーのドキュメントはありません。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichoson1SonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Shichoson1SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
