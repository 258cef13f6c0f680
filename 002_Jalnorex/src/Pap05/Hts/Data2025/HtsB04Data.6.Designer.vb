Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB04Row
        Inherits Global.System.Data.DataRow
        
        Public Property ForeignShotokuZeiSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.ForeignShotokuZeiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ForeignShotokuZeiSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ForeignShotokuZeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignShotokuZeiShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ForeignShotokuZeiShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ForeignShotokuZeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignShotokuZeiShagaiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.ForeignShotokuZeiShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ForeignShotokuZeiShagaiKingaku' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ForeignShotokuZeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuKumiaiSonshitsugakuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuKumiaiSonshitsugakuSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuKumiaiSonshitsugakuSogaku' の値は" & _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonkinSannyuKumiaiSonshitsugakuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonkinSannyuKumiaiSonshitsugakuRyuho() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuKumiaiSonshitsugakuRyuho' の値は " & _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SonkinSannyuKumiaiSonshitsugakuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.TotalSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.TotalSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TotalSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.TotalRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalRyuho() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.TotalRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TotalRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.TotalShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.TotalShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TotalShagaiKingakuSotogaki' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.TotalShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShagaiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.TotalShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TotalShagaiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinKoshoTankoSpecialKojoSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinKoshoTankoSpecialKojoSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShinKoshoTankoSpecialKojoSogaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinKoshoTankoSpecialKojoShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinKoshoTankoSpecialKojoShagaiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShinKoshoTankoSpecialKojoShagaiKingaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ShinKoshoTankoSpecialKojoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTaigaisenpakuSonkinEkikinSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TaigaisenpakuSonkinEkikinSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TaigaisenpakuSonkinEkikinSogaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTaigaisenpakuSonkinEkikinShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TaigaisenpakuSonkinEkikinShagaiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TaigaisenpakuSonkinEkikinShagaiKingaku' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TaigaisenpakuSonkinEkikinShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSokeiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SokeiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SokeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SokeiSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.SokeiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SokeiSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SokeiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSokeiRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.SokeiRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SokeiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SokeiRyuho() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.SokeiRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SokeiRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SokeiRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSokeiShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.SokeiShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SokeiShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SokeiShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.SokeiShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SokeiShagaiKingakuSotogaki' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SokeiShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSokeiShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SokeiShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SokeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SokeiShagaiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.SokeiShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SokeiShagaiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SokeiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinsannyuKeiyakuHaitoSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinsannyuKeiyakuHaitoSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinsannyuKeiyakuHaitoSogaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinsannyuKeiyakuHaitoRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinsannyuKeiyakuHaitoRyuho() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinsannyuKeiyakuHaitoRyuho' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEkikinsannyuKeiyakuHaitoShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EkikinsannyuKeiyakuHaitoShagaiKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'EkikinsannyuKeiyakuHaitoShagaiKingaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.EkikinsannyuKeiyakuHaitoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiMokutekiShiharaihaitoSonkinsannyuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiMokutekiShiharaihaitoSonkinsannyuSogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokuteiMokutekiShiharaihaitoSonkinsannyuSogak"& _ 
                            "u' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiMokutekiShiharaihaitoSonkinsannyuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokuteiMokutekiShiharaihaitoSonkinsannyuRyuho"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
