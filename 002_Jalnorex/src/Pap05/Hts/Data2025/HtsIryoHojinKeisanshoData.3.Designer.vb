Option Strict On
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsIryoHojinKeisanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsIryoHojinKeisanshoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKokkaKomuinKyosaiKumiai() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokkaKomuinKyosaiKumiaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokkaKomuinKyosaiKumiaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKokkaKomuinKyosaiKumiai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokkaKomuinKyosaiKumiaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKokkaKomuinKyosaiKumiai'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKokkaKomuinKyosaiKumiaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenBoeishoShokuinKyuyo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoeishoShokuinKyuyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoeishoShokuinKyuyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenBoeishoShokuinKyuyo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoeishoShokuinKyuyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenBoeishoShokuinKyuyo'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoeishoShokuinKyuyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenChihoKomuinKyosaiKumiai() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChihoKomuinKyosaiKumiaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChihoKomuinKyosaiKumiaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenChihoKomuinKyosaiKumiai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChihoKomuinKyosaiKumiaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenChihoKomuinKyosaiKumiai"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChihoKomuinKyosaiKumiaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenShigakuKyoshokuinKyosai() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShigakuKyoshokuinKyosaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShigakuKyoshokuinKyosaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenShigakuKyoshokuinKyosai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShigakuKyoshokuinKyosaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenShigakuKyoshokuinKyo"& _ 
                            "sai' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShigakuKyoshokuinKyosaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenSenshobyoshaTokubetsu() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSenshobyoshaTokubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSenshobyoshaTokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenSenshobyoshaTokubetsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSenshobyoshaTokubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenSenshobyoshaTokubetsu'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSenshobyoshaTokubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenBoshiHogo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoshiHogoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoshiHogoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenBoshiHogo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoshiHogoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenBoshiHogo' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenBoshiHogoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenJidoFukushi() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenJidoFukushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenJidoFukushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenJidoFukushi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenJidoFukushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenJidoFukushi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenJidoFukushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenGenbakuHibakushaEngo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenGenbakuHibakushaEngoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenGenbakuHibakushaEngoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenGenbakuHibakushaEngo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenGenbakuHibakushaEngoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenGenbakuHibakushaEngo' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenGenbakuHibakushaEngoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenSeikatsuHogo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeikatsuHogoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeikatsuHogoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenSeikatsuHogo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeikatsuHogoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenSeikatsuHogo' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeikatsuHogoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenChugokuZanryuJiritsuShien() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChugokuZanryuJiritsuShienColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChugokuZanryuJiritsuShienColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenChugokuZanryuJiritsuShien() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChugokuZanryuJiritsuShienColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenChugokuZanryuJiritsuShi"& _ 
                            "en' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenChugokuZanryuJiritsuShienColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenSeishinHoken() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeishinHokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeishinHokenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenSeishinHoken() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeishinHokenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenSeishinHoken' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenSeishinHokenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenMayakuTorishimari() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenMayakuTorishimariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenMayakuTorishimariColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenMayakuTorishimari() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenMayakuTorishimariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenMayakuTorishimari' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenMayakuTorishimariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKansenYobo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKansenYoboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKansenYoboColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKansenYobo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKansenYoboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKansenYobo' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKansenYoboColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenShinshinSoshitsu() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShinshinSoshitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShinshinSoshitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenShinshinSoshitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShinshinSoshitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenShinshinSoshitsu' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShinshinSoshitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKaigoHoken() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKaigoHokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKaigoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKaigoHoken() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKaigoHokenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKaigoHoken' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKaigoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenShogaishaNichijoseikatsu() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShogaishaNichijoseikatsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShogaishaNichijoseikatsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenShogaishaNichijoseikatsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShogaishaNichijoseikatsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenShogaishaNichijoseikatsu"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenShogaishaNichijoseikatsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenNanbyoKanja() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenNanbyoKanjaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenNanbyoKanjaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenNanbyoKanja() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenNanbyoKanjaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenNanbyoKanja' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenNanbyoKanjaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKomokumei() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKomokumeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKomokumeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKomokumei() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKomokumeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKomokumei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKomokumeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKingaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShakaiHokenKei() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShakaiHokenKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'ShakaiHokenKei' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.ShakaiHokenKeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
