Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2Data
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsYoteiDofukenSono2Row
        Inherits Global.System.Data.DataRow

        Public Property D3FukakachiWarigaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.D3FukakachiWarigakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D3FukakachiWarigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3FukakachiWarigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3FukakachiWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D3FukakachiWarigakuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3FukakachiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property D3FukakachiWarigakuKbn() As Boolean
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.D3FukakachiWarigakuKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D3FukakachiWarigakuKbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3FukakachiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShihonWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D3ShihonWarigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShihonWarigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property D3ShihonWarigaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.D3ShihonWarigakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D3ShihonWarigaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShihonWarigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShihonWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D3ShihonWarigakuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShihonWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property D3ShihonWarigakuKbn() As Boolean
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.D3ShihonWarigakuKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D3ShihonWarigakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShihonWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShunyuWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D3ShunyuWarigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShunyuWarigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property D3ShunyuWarigaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.D3ShunyuWarigakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D3ShunyuWarigaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShunyuWarigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ND3ShunyuWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.D3ShunyuWarigakuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShunyuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property D3ShunyuWarigakuKbn() As Boolean
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.D3ShunyuWarigakuKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'D3ShunyuWarigakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsYoteiDofukenSono2.D3ShunyuWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyonendoChihozeiTokubetsu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.ZenJigyonendoChihozeiTokubetsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.ZenJigyonendoChihozeiTokubetsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenJigyonendoChihozeiTokubetsu() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.ZenJigyonendoChihozeiTokubetsuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'ZenJigyonendoChihozeiTokubetsu' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.ZenJigyonendoChihozeiTokubetsuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetsuzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TokubetsuzeigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.TokubetsuzeigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Tokubetsuzeigaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.TokubetsuzeigakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'Tokubetsuzeigaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.TokubetsuzeigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetsuzeigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.TokubetsuzeigakuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.TokubetsuzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokubetsuzeigakuKbn() As Boolean
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.TokubetsuzeigakuKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'TokubetsuzeigakuKbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsYoteiDofukenSono2.TokubetsuzeigakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYoteiShinkokuZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.YoteiShinkokuZeigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.YoteiShinkokuZeigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property YoteiShinkokuZeigaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.YoteiShinkokuZeigakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'YoteiShinkokuZeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.YoteiShinkokuZeigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiJigyozeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.ShuseiJigyozeigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.ShuseiJigyozeigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShuseiJigyozeigaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.ShuseiJigyozeigakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'ShuseiJigyozeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.ShuseiJigyozeigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNoufuJigyozeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.NoufuJigyozeigakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.NoufuJigyozeigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NoufuJigyozeigaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.NoufuJigyozeigakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'NoufuJigyozeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.NoufuJigyozeigakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoshuYuyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.ChoshuYuyoZeiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.ChoshuYuyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoshuYuyoZeiGaku() As Decimal
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2.ChoshuYuyoZeiGakuColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'ChoshuYuyoZeiGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsYoteiDofukenSono2.ChoshuYuyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.ZennendoFromColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.ZennendoFromColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZennendoFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsYoteiDofukenSono2.ZennendoFromColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'ZennendoFrom' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsYoteiDofukenSono2.ZennendoFromColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennendoTo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.ZennendoToColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.ZennendoToColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZennendoTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsYoteiDofukenSono2.ZennendoToColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'ZennendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsYoteiDofukenSono2.ZennendoToColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBikou() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.BikouColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.BikouColumn.ColumnName) = value
            End Set
        End Property

        Public Property Bikou() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.BikouColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'Bikou' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsYoteiDofukenSono2.BikouColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HtsJimushoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property HtsJimushoName() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.HtsJimushoNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HtsJimushoName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsYoteiDofukenSono2.HtsJimushoNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.HtsJimushoNameKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property HtsJimushoNameKbn() As Boolean
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.HtsJimushoNameKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'HtsJimushoNameKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsYoteiDofukenSono2.HtsJimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanyoZeirishiName() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiNameColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KanyoZeirishiName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiNameKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanyoZeirishiNameKbn() As Boolean
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiNameKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KanyoZeirishiNameKbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTel() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanyoZeirishiTel() As String
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KanyoZeirishiTel' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KanyoZeirishiTelKbn() As Boolean
            Get
                Try
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelKbnColumn.ColumnName)), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2' にある列 'KanyoZeirishiTelKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsYoteiDofukenSono2.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
