Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property B06x08Kbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.B06x08KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'B06x08Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.B06x08KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NB06x08ChohyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.B06x08ChohyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.B06x08ChohyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property B06x08ChohyoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.B06x08ChohyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'B06x08ChohyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.B06x08ChohyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenKenkyuhi() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShikenKenkyuhi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShikenKenkyuhi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokubetsuKenkyuhiIgai() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.TokubetsuKenkyuhiIgaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.TokubetsuKenkyuhiIgaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokubetsuKenkyuhiIgai() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.TokubetsuKenkyuhiIgaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'TokubetsuKenkyuhiIgai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.TokubetsuKenkyuhiIgaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiZeigakuKojoKiteiTekiyoKahi() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.TokuteiZeigakuKojoKiteiTekiyoKahiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.TokuteiZeigakuKojoKiteiTekiyoKahiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiZeigakuKojoKiteiTekiyoKahi() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.TokuteiZeigakuKojoKiteiTekiyoKahiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'TokuteiZeigakuKojoKiteiTekiyoKahi' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.TokuteiZeigakuKojoKiteiTekiyoKahiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokunaiSetsubiToshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KokunaiSetsubiToshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KokunaiSetsubiToshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokunaiSetsubiToshiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.KokunaiSetsubiToshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KokunaiSetsubiToshiGaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KokunaiSetsubiToshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NB16BikoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.B16BikoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.B16BikoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property B16BikoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.B16BikoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'B16BikoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.B16BikoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShogakuShisanTotal() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShogakuShisanTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ShogakuShisanTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShogakuShisanTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ShogakuShisanTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShogakuShisanTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ShogakuShisanTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuShihonGassan() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KimatsuShihonGassanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KimatsuShihonGassanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuShihonGassan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.KimatsuShihonGassanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KimatsuShihonGassan' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KimatsuShihonGassanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuisekiMushoZoshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.RuisekiMushoZoshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.RuisekiMushoZoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RuisekiMushoZoshiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.RuisekiMushoZoshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'RuisekiMushoZoshiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.RuisekiMushoZoshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuisekiMushoGenshiGaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.RuisekiMushoGenshiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.RuisekiMushoGenshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RuisekiMushoGenshiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.RuisekiMushoGenshiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'RuisekiMushoGenshiGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.RuisekiMushoGenshiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuShihonTotal() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KimatsuShihonTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KimatsuShihonTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuShihonTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.KimatsuShihonTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KimatsuShihonTotal' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.KimatsuShihonTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiShisanOver() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiShisanOver() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZenkiShisanOver' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiShisanOverKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiShisanOverKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZenkiShisanOverKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanOverKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiShisanUnder() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZenkiShisanUnderColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanUnderColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiShisanUnder() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ZenkiShisanUnderColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZenkiShisanUnder' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanUnderColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiShisanTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZenkiShisanTsumitateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiShisanTsumitate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ZenkiShisanTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZenkiShisanTsumitate' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenKimatsuShihonGassan() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZenKimatsuShihonGassanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenKimatsuShihonGassanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenKimatsuShihonGassan() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ZenKimatsuShihonGassanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZenKimatsuShihonGassan' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenKimatsuShihonGassanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiShisanTotal() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZenkiShisanTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiShisanTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ZenkiShisanTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZenkiShisanTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZenkiShisanTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZaiInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZaiInyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZaiInyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZaiInyoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.ZaiInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZaiInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZaiInyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZaiNozeiJutoKinInitKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZaiNozeiJutoKinInitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZaiNozeiJutoKinInitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZaiNozeiJutoKinInitKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.ZaiNozeiJutoKinInitKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZaiNozeiJutoKinInitKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ZaiNozeiJutoKinInitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseUmuKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.LeaseUmuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.LeaseUmuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LeaseUmuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.LeaseUmuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'LeaseUmuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.LeaseUmuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDateIkoUmuKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.DateIkoUmuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.DateIkoUmuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DateIkoUmuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.DateIkoUmuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'DateIkoUmuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.DateIkoUmuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReserveVarcharField1() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ReserveVarcharField1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsBasicInfo.ReserveVarcharField1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
