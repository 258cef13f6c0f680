Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB07x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB07x01Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMesshitsuTanaoroshiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.MesshitsuTanaoroshiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuTanaoroshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MesshitsuTanaoroshiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01.MesshitsuTanaoroshiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'MesshitsuTanaoroshiGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuTanaoroshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMesshitsuKoteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.MesshitsuKoteiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MesshitsuKoteiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.MesshitsuKoteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'MesshitsuKoteiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMesshitsuKoteiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.MesshitsuKoteiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuKoteiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MesshitsuKoteiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01.MesshitsuKoteiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'MesshitsuKoteiGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuKoteiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMesshitsuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.MesshitsuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MesshitsuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.MesshitsuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'MesshitsuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.MesshitsuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaifukuTanaoroshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KaifukuTanaoroshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaifukuTanaoroshiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.KaifukuTanaoroshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KaifukuTanaoroshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaifukuTanaoroshiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KaifukuTanaoroshiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuTanaoroshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaifukuTanaoroshiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01.KaifukuTanaoroshiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KaifukuTanaoroshiGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuTanaoroshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaifukuKoteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KaifukuKoteiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaifukuKoteiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.KaifukuKoteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KaifukuKoteiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaifukuKoteiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KaifukuKoteiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuKoteiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaifukuKoteiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01.KaifukuKoteiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KaifukuKoteiGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuKoteiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaifukuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.KaifukuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaifukuTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.KaifukuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'KaifukuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.KaifukuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKakudaiBoshiTanaoroshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTanaoroshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKakudaiBoshiTanaoroshiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTanaoroshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'HasseiKakudaiBoshiTanaoroshiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKakudaiBoshiTanaoroshiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTanaoroshiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTanaoroshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKakudaiBoshiTanaoroshiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTanaoroshiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'HasseiKakudaiBoshiTanaoroshiGakuKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTanaoroshiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKakudaiBoshiKoteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiKoteiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKakudaiBoshiKoteiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiKoteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'HasseiKakudaiBoshiKoteiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKakudaiBoshiKoteiGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiKoteiGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiKoteiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKakudaiBoshiKoteiGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiKoteiGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'HasseiKakudaiBoshiKoteiGakuKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiKoteiGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiKakudaiBoshiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiKakudaiBoshiTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'HasseiKakudaiBoshiTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HasseiKakudaiBoshiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiSonshitsuSubTotalTanaoroshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSubTotalTanaoroshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSubTotalTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiSonshitsuSubTotalTanaoroshiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSubTotalTanaoroshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'SaigaiSonshitsuSubTotalTanaoroshiGaku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSubTotalTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiSonshitsuSubTotalKoteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSubTotalKoteiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSubTotalKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiSonshitsuSubTotalKoteiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSubTotalKoteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'SaigaiSonshitsuSubTotalKoteiGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSubTotalKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaigaiSonshitsuSoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaigaiSonshitsuSoTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'SaigaiSonshitsuSoTotal' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SaigaiSonshitsuSoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHokenTanaoroshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.HokenTanaoroshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HokenTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HokenTanaoroshiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.HokenTanaoroshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'HokenTanaoroshiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HokenTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHokenKoteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.HokenKoteiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HokenKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HokenKoteiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.HokenKoteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'HokenKoteiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HokenKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHokenTotal() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.HokenTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HokenTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HokenTotal() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.HokenTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'HokenTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.HokenTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTanaoroshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.SashihikiTanaoroshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SashihikiTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTanaoroshiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB07x01.SashihikiTanaoroshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB07x01' にある列 'SashihikiTanaoroshiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SashihikiTanaoroshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiKoteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB07x01.SashihikiKoteiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB07x01.SashihikiKoteiGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
