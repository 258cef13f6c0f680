Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsIryoHojinKeisanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsIryoHojinKeisanshoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaRodoshaSaigaiHoshoHoken() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRodoshaSaigaiHoshoHokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRodoshaSaigaiHoshoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaRodoshaSaigaiHoshoHoken() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRodoshaSaigaiHoshoHokenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaRodoshaSaigaiHoshoHoken' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRodoshaSaigaiHoshoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKaigoHoken() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKaigoHokenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKaigoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKaigoHoken() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKaigoHokenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKaigoHoken' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKaigoHokenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaJihiShinryo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJihiShinryoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJihiShinryoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaJihiShinryo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJihiShinryoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaJihiShinryo' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJihiShinryoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaNyuinryoSagaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaNyuinryoSagakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaNyuinryoSagakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaNyuinryoSagaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaNyuinryoSagakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaNyuinryoSagaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaNyuinryoSagakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKenkoShindanJutakuIryo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanJutakuIryoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanJutakuIryoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKenkoShindanJutakuIryo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanJutakuIryoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKenkoShindanJutakuIryo' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanJutakuIryoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaSonotaIryo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSonotaIryoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSonotaIryoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaSonotaIryo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSonotaIryoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaSonotaIryo' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSonotaIryoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaJimuToriatsukaiTesuryo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJimuToriatsukaiTesuryoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJimuToriatsukaiTesuryoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaJimuToriatsukaiTesuryo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJimuToriatsukaiTesuryoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaJimuToriatsukaiTesuryo' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJimuToriatsukaiTesuryoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKanjaShokujidai() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKanjaShokujidaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKanjaShokujidaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKanjaShokujidai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKanjaShokujidaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKanjaShokujidai' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKanjaShokujidaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKenkoShindanShomei() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanShomeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanShomeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKenkoShindanShomei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanShomeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKenkoShindanShomei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKenkoShindanShomeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaJutakuGiko() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJutakuGikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJutakuGikoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaJutakuGiko() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJutakuGikoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaJutakuGiko' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaJutakuGikoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaShokutaku() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShokutakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShokutakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaShokutaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShokutakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaShokutaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaShokutakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaRishi() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRishiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRishiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaRishi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRishiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaRishi' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaRishiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaDenwaShiyoryo() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaDenwaShiyoryoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaDenwaShiyoryoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaDenwaShiyoryo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaDenwaShiyoryoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaDenwaShiyoryo' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaDenwaShiyoryoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaSeisanhinHanbai() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSeisanhinHanbaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSeisanhinHanbaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaSeisanhinHanbai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSeisanhinHanbaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaSeisanhinHanbai' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaSeisanhinHanbaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKomokumei1() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKomokumei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKomokumei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKomokumei1() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKomokumei1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKomokumei1' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKomokumei1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKingaku1() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKingaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKingaku1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKomokumei2() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKomokumei2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKomokumei2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKomokumei2() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKomokumei2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKomokumei2' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKomokumei2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKingaku2() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKingaku2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaFuzuiShunyu() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaFuzuiShunyuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaFuzuiShunyuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaFuzuiShunyu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaFuzuiShunyuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaFuzuiShunyu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaFuzuiShunyuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKei() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaZigyoShohinHanbai() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoShohinHanbaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoShohinHanbaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaZigyoShohinHanbai() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoShohinHanbaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsIryoHojinKeisansho' にある列 'SonotaZigyoShohinHanbai' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoShohinHanbaiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaZigyoBuppinShisanKashitsuke() As Object
            Get
                Return Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoBuppinShisanKashitsukeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsIryoHojinKeisansho.SonotaZigyoBuppinShisanKashitsukeColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
