Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB010CommonRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoSeiriNumber() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoSeiriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoSeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoSeiriNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoSeiriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoSeiriNumber' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoSeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoSeiriNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoSeiriNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoSeiriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoSeiriNumberKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoNofushoSeiriNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoSeiriNumberKbn' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoSeiriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoZeimokuName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoZeimokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoZeimokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoZeimokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoZeimokuName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoZeimokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoHonzeiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoHonzeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoHonzeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoHonzeiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.ChihoNofushoHonzeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoHonzeiKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoHonzeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoHonzeiKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoHonzeiKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoHonzeiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoHonzeiKingakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoNofushoHonzeiKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoHonzeiKingakuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoHonzeiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoJukazeiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoJukazeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoJukazeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoJukazeiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.ChihoNofushoJukazeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoJukazeiKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoJukazeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoKasanzeiGaitoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiGaitoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoKasanzeiGaitoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiGaitoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoKasanzeiGaitoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiGaitoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoKasanzeiZeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoKasanzeiZeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoKasanzeiZeigaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoKasanzeiZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoRishigaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoRishigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoRishigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoRishigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.ChihoNofushoRishigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoRishigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoRishigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoEntaigaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoEntaigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoEntaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoEntaigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.ChihoNofushoEntaigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoEntaigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoEntaigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoGokeigaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoGokeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoGokeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoGokeigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.ChihoNofushoGokeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoGokeigaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoGokeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoFromNoki() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoFromNokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoFromNokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoFromNoki() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB010Common.ChihoNofushoFromNokiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoFromNoki' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoFromNokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoToNoki() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoToNokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoToNokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoToNoki() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB010Common.ChihoNofushoToNokiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoToNoki' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoToNokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoAddress1() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoAddress1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoAddress1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoAddress1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoAddress2() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoAddress2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoAddress2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoAddress2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoNofushoAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoAddressKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoTel() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoTel() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoTel' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoTelKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoNofushoTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoTelKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoNofushoNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoNameKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoFurigana() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoFurigana() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoNofushoFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoFurigana' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoNofushoFuriganaKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoNofushoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoNofushoFuriganaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoNofushoFuriganaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoNofushoFuriganaKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoNofushoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEtaxKampukinTuchiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.EtaxKampukinTuchiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.EtaxKampukinTuchiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
