Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB010CommonRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoJukazeiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoJukazeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoJukazeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoJukazeiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.NofushoJukazeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoJukazeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoJukazeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoKasanzeiGaitoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoKasanzeiGaitoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoKasanzeiGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoKasanzeiGaitoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoKasanzeiGaitoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoKasanzeiGaitoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoKasanzeiGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoKasanzeiZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoKasanzeiZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoKasanzeiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoKasanzeiZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.NofushoKasanzeiZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoKasanzeiZeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoKasanzeiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoRishigaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoRishigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoRishigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoRishigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.NofushoRishigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoRishigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoRishigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoEntaigaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoEntaigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoEntaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoEntaigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.NofushoEntaigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoEntaigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoEntaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoGokeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoGokeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoGokeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoGokeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.NofushoGokeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoGokeigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoGokeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoFromNoki() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoFromNokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoFromNokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoFromNoki() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB010Common.NofushoFromNokiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoFromNoki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoFromNokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoToNoki() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoToNokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoToNokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoToNoki() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB010Common.NofushoToNokiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoToNoki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoToNokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoAddress1() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoAddress1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoAddress1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoAddress1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoAddress2() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoAddress2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoAddress2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoAddress2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.NofushoAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoTel() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoTel() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoTelKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.NofushoTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.NofushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoFurigana() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.NofushoFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoFurigana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofushoFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.NofushoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofushoFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.NofushoFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'NofushoFuriganaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.NofushoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoNofushoNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoNofushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoNofushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoNofushoNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoNofushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoNofushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoNofushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoZeimokuNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoZeimokuNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimokuNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoZeimokuNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoZeimokuNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoZeimokuNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimokuNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoZeimushoName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoZeimushoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoZeimushoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoZeimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoZeimushoNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoZeimushoNameKbn' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoZeimushoNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoZeimushoNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoZeimushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoZeimushoNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoZeimushoNumberKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoZeimushoNumberKbn' の値は DBN" &  _
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimushoNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
