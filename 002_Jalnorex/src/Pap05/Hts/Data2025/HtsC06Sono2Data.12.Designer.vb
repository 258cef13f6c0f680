Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Sono2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Sono2Row
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoShumokuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.JigyoShumokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'JigyoShumokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.JigyoShumokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KazeiHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KazeiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHojinZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KazeiHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KazeiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KazeiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBunkatsuKazeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.BunkatsuKazeiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BunkatsuKazeiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.BunkatsuKazeiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'BunkatsuKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.BunkatsuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiwariRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HojinZeiwariRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinZeiwariRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiwariRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.HojinZeiwariRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HojinZeiwariRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinZeiwariRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiwariRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HojinZeiwariRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinZeiwariRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiwariRitsuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.HojinZeiwariRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HojinZeiwariRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinZeiwariRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.HojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.HojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'HojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.HojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.TokuteiKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKifuKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.TokuteiKifuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'TokuteiKifuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.TokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ForeignShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignShotokuKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ForeignShotokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ForeignShotokuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHojinKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignHojinKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ForeignHojinKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHojinKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignHojinKojoGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'ForeignHojinKojoGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.ForeignHojinKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasoKeiriHojinZeiwariKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasoKeiriHojinZeiwariKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KasoKeiriHojinZeiwariKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SashihikiHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SashihikiHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'SashihikiHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SashihikiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KakuteiToukiHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiHojinZeiwariChukanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariChukanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiHojinZeiwariChukanGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariChukanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KakuteiToukiHojinZeiwariChukanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KakuteiToukiHojinZeiwariChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiHojinZeiwariKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.SozeiHojinZeiwariKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SozeiHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SozeiHojinZeiwariKojoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.SozeiHojinZeiwariKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'SozeiHojinZeiwariKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.SozeiHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.NofuHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.NofuHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'NofuHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.NofuHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariJimushoTsuki() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KintowariJimushoTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariJimushoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariJimushoTsuki() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06Sono2.KintowariJimushoTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KintowariJimushoTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariJimushoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNenGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KintowariNenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariNenGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KintowariNenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KintowariNenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNenGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KintowariNenGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNenGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariNenGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KintowariNenGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KintowariNenGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNenGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNenKintowariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariNenKintowariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KintowariNenKintowariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNenKintowariGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariNenKintowariGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KintowariNenKintowariGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariNenKintowariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariKakuteiKintowariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintowariKakuteiKintowariGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06Sono2' にある列 'KintowariKakuteiKintowariGaku' の値は DBNull で" &
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06Sono2.KintowariKakuteiKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
