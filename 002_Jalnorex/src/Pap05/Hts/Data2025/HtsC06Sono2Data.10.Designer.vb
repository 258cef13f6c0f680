Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalChihohojin() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TotalChihohojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TotalChihohojinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalChihohojin() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TotalChihohojinColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TotalChihohojin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TotalChihohojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasokeiriKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KasokeiriKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KasokeiriKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasokeiriKojogaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KasokeiriKojogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KasokeiriKojogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KasokeiriKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTokubetsuZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SashihikiTokubetsuZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiTokubetsuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTokubetsuZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SashihikiTokubetsuZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'SashihikiTokubetsuZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiTokubetsuZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiChihohojinUp() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokiChihohojinUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokiChihohojinUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiChihohojinUp() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokiChihohojinUpColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokiChihohojinUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokiChihohojinUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiChihohojin() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokiChihohojinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokiChihohojinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiChihohojin() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokiChihohojinColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokiChihohojin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokiChihohojinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiJoyakuKojogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SozeiJoyakuKojogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SozeiJoyakuKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SozeiJoyakuKojogaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SozeiJoyakuKojogakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'SozeiJoyakuKojogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SozeiJoyakuKojogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofusubekiTokubetsuzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofusubekiTokubetsuzeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofusubekiTokubetsuzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofusubekiTokubetsuzeigaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofusubekiTokubetsuzeigakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofusubekiTokubetsuzeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofusubekiTokubetsuzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMikomiNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.MikomiNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.MikomiNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MikomiNofuGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.MikomiNofuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'MikomiNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.MikomiNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihiki() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SashihikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Sashihiki() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SashihikiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'Sashihiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoshuYuyoZeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ChoshuYuyoZeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ChoshuYuyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoshuYuyoZeiGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ChoshuYuyoZeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ChoshuYuyoZeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ChoshuYuyoZeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanpuchukanNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanpuchukanNofuGaku() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KanpuchukanNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanpuchukanNofuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanpuchukanNofuGakuKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KanpuchukanNofuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KanpuchukanNofuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankName() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KampuKinyuBankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankNameKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KampuKinyuBankNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuBankNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenName() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KampuKinyuShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenNameKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KampuKinyuShitenNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinName() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYokinName() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KampuKinyuYokinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuYokinNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuYokinNameKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KampuKinyuYokinNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuYokinNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumber() As String
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KampuKinyuKozaNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuKozaNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuKozaNumberKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KampuKinyuKozaNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KampuKinyuKozaNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChukanShinkokuYouhi() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.YokukiChukanShinkokuYouhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.YokukiChukanShinkokuYouhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiChukanShinkokuYouhi() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.YokukiChukanShinkokuYouhiColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'YokukiChukanShinkokuYouhi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.YokukiChukanShinkokuYouhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiChukanShinkokuYouhiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.YokukiChukanShinkokuYouhiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.YokukiChukanShinkokuYouhiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiChukanShinkokuYouhiKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.YokukiChukanShinkokuYouhiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'YokukiChukanShinkokuYouhiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.YokukiChukanShinkokuYouhiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
