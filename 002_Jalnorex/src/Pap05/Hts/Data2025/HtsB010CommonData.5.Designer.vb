Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB010CommonRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTempuItenShisanKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TempuItenShisanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuItenShisanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TempuItenShisanKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.TempuItenShisanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TempuItenShisanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuItenShisanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.UriageKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.UriageKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.UriageKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'UriageKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.UriageKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyogakuTeishutsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TekiyogakuTeishutsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TekiyogakuTeishutsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyogakuTeishutsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.TekiyogakuTeishutsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TekiyogakuTeishutsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TekiyogakuTeishutsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShomenTeishutsu30Jo() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ShomenTeishutsu30JoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ShomenTeishutsu30JoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShomenTeishutsu30Jo() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ShomenTeishutsu30JoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ShomenTeishutsu30Jo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ShomenTeishutsu30JoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShomenTeishutsu33Jo2() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ShomenTeishutsu33Jo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ShomenTeishutsu33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShomenTeishutsu33Jo2() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ShomenTeishutsu33Jo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ShomenTeishutsu33Jo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ShomenTeishutsu33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho30Jo() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.Zeirishiho30JoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.Zeirishiho30JoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho30Jo() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.Zeirishiho30JoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'Zeirishiho30Jo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.Zeirishiho30JoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho30JoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.Zeirishiho30JoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.Zeirishiho30JoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho30JoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.Zeirishiho30JoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'Zeirishiho30JoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.Zeirishiho30JoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho33Jo2() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.Zeirishiho33Jo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho33Jo2() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.Zeirishiho33Jo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'Zeirishiho33Jo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeirishiho33Jo2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.Zeirishiho33Jo2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.Zeirishiho33Jo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho33Jo2Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.Zeirishiho33Jo2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'Zeirishiho33Jo2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.Zeirishiho33Jo2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKakuteiDate() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KessanKakuteiDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KessanKakuteiDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKakuteiDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB010Common.KessanKakuteiDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KessanKakuteiDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KessanKakuteiDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinzeiShinkokusho() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.HojinzeiShinkokushoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinzeiShinkokushoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinzeiShinkokusho() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.HojinzeiShinkokushoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'HojinzeiShinkokusho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinzeiShinkokushoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinzeiShinkokushoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.HojinzeiShinkokushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinzeiShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinzeiShinkokushoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.HojinzeiShinkokushoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'HojinzeiShinkokushoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.HojinzeiShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoHojinzeiShinkokusho() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoHojinzeiShinkokusho() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoHojinzeiShinkokusho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoHojinzeiShinkokushoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoHojinzeiShinkokushoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoHojinzeiShinkokushoKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoHojinzeiShinkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoHojinzeiKisaiFuyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChihoHojinzeiKisaiFuyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoHojinzeiKisaiFuyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoHojinzeiKisaiFuyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.ChihoHojinzeiKisaiFuyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChihoHojinzeiKisaiFuyoKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChihoHojinzeiKisaiFuyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZanyoZaisamBumpaiDate() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZanyoZaisamBumpaiDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZanyoZaisamBumpaiDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZanyoZaisamBumpaiDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB010Common.ZanyoZaisamBumpaiDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZanyoZaisamBumpaiDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZanyoZaisamBumpaiDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaisaniDate() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KaisaniDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KaisaniDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaisaniDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB010Common.KaisaniDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KaisaniDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KaisaniDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaisanShihonkin() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KaisanShihonkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KaisanShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaisanShihonkin() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB010Common.KaisanShihonkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KaisanShihonkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KaisanShihonkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanHaitoDate() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ChukanHaitoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChukanHaitoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanHaitoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB010Common.ChukanHaitoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ChukanHaitoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ChukanHaitoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuOutputKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.KampuKinyuOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuOutputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuBankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuBankKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuBankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuBankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuBankKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuBankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuBankKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuBankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuKinyuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KampuKinyuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuKinyuShitenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.KampuKinyuShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KampuKinyuShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KampuKinyuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
