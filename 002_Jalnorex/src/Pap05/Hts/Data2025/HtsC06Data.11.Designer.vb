Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Row
        Inherits Global.System.Data.DataRow
        
        Public Property NofuJigyoKashoshinkokuKasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoKashoshinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoKashoshinkokuKasan' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoKashoshinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoFushinkokuKasan() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoFushinkokuKasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoFushinkokuKasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoFushinkokuKasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoFushinkokuKasan' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoFushinkokuKasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoJukasan() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoJukasanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoJukasan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoJukasanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoJukasan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoJukasanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuJigyoTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuJigyoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuJigyoTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.NofuJigyoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuJigyoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuJigyoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06.TotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Total() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06.TotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'Total' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiJimusho() As Object
            Get
                Return Me(Me.tableM_HtsC06.KazeiJimushoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KazeiJimushoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiJimusho() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06.KazeiJimushoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KazeiJimusho' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KazeiJimushoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuBankName() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuBankName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06.NofuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuBankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuShitenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06.NofuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTorimatomeZipCode() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuTorimatomeZipCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTorimatomeZipCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06.NofuTorimatomeZipCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuTorimatomeZipCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuTorimatomeZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTorimatome() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuTorimatomeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuTorimatome() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06.NofuTorimatomeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuTorimatome' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuTorimatomeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsC06.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsC06.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsC06.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsC06.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTodofukenNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.TodofukenNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTodofukenNameNull()
            Me(Me.tableM_HtsC06.TodofukenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoSakuseiAutoHandanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ChohyoSakuseiAutoHandanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoSakuseiAutoHandanKbnNull()
            Me(Me.tableM_HtsC06.ChohyoSakuseiAutoHandanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChohyoSakuseiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ChohyoSakuseiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChohyoSakuseiKbnNull()
            Me(Me.tableM_HtsC06.ChohyoSakuseiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeiriNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.SeiriNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeiriNumberNull()
            Me(Me.tableM_HtsC06.SeiriNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.JimushoNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoNumberNull()
            Me(Me.tableM_HtsC06.JimushoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojinNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.HojinNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojinNumberNull()
            Me(Me.tableM_HtsC06.HojinNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShinokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ShinokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShinokuKbnNull()
            Me(Me.tableM_HtsC06.ShinokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuKenzeiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.TeishutsuKenzeiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuKenzeiNameNull()
            Me(Me.tableM_HtsC06.TeishutsuKenzeiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTeishutsuKenzeiNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.TeishutsuKenzeiNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTeishutsuKenzeiNameKbnNull()
            Me(Me.tableM_HtsC06.TeishutsuKenzeiNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEltaxChihoKokyoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.EltaxChihoKokyoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEltaxChihoKokyoCodeNull()
            Me(Me.tableM_HtsC06.EltaxChihoKokyoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEltaxZeimuJimushoCodeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.EltaxZeimuJimushoCodeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEltaxZeimuJimushoCodeNull()
            Me(Me.tableM_HtsC06.EltaxZeimuJimushoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShitenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ShitenAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShitenAddressNull()
            Me(Me.tableM_HtsC06.ShitenAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShitenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ShitenAddressJigyosyoRendoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShitenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsC06.ShitenAddressJigyosyoRendoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShitenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.ShitenAddressKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShitenAddressKbnNull()
            Me(Me.tableM_HtsC06.ShitenAddressKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHontenAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.HontenAddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHontenAddressNull()
            Me(Me.tableM_HtsC06.HontenAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHontenAddressJigyosyoRendoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.HontenAddressJigyosyoRendoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHontenAddressJigyosyoRendoNull()
            Me(Me.tableM_HtsC06.HontenAddressJigyosyoRendoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHontenAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.HontenAddressKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHontenAddressKbnNull()
            Me(Me.tableM_HtsC06.HontenAddressKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelShigaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.TelShigaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelShigaiNull()
            Me(Me.tableM_HtsC06.TelShigaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelShinaiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.TelShinaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelShinaiNull()
            Me(Me.tableM_HtsC06.TelShinaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelBangoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsC06.TelBangoColumn.ColumnName)
        End Function
        
    End Class
    
End Class
End Namespace
