Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06Row
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''分割基準法人税額 
        '''</summary>
        Public Property BunkatsuKazeiGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.BunkatsuKazeiGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'BunkatsuKazeiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.BunkatsuKazeiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額法人税額税率 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiwariRitsu() As Object
            Get
                Return Me(Me.tableM_HtsC06.HojinZeiwariRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.HojinZeiwariRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額法人税額税率 
        '''</summary>
        Public Property HojinZeiwariRitsu() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.HojinZeiwariRitsuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'HojinZeiwariRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.HojinZeiwariRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額法人税額税率区分 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiwariRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.HojinZeiwariRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.HojinZeiwariRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額法人税額税率区分 
        '''</summary>
        Public Property HojinZeiwariRitsuKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC06.HojinZeiwariRitsuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'HojinZeiwariRitsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.HojinZeiwariRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額法人税額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.HojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.HojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額法人税額 
        '''</summary>
        Public Property HojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.HojinZeiwariGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'HojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.HojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額特定寄附金控除額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.TokuteiKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.TokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額特定寄附金控除額 
        '''</summary>
        Public Property TokuteiKifuKojoGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.TokuteiKifuKojoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'TokuteiKifuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.TokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額外国税額控除額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ForeignShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額外国税額控除額 
        '''</summary>
        Public Property ForeignShotokuKojoGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.ForeignShotokuKojoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ForeignShotokuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額外国法人税額控除額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHojinKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.ForeignHojinKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ForeignHojinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額外国法人税額控除額 
        '''</summary>
        Public Property ForeignHojinKojoGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.ForeignHojinKojoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ForeignHojinKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ForeignHojinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額外国法人税額控除額区分 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHojinKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.ForeignHojinKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.ForeignHojinKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額外国法人税額控除額区分 
        '''</summary>
        Public Property ForeignHojinKojoGakuKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC06.ForeignHojinKojoGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'ForeignHojinKojoGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.ForeignHojinKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額仮装経理法人税額控除額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasoKeiriHojinZeiwariKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額仮装経理法人税額控除額 
        '''</summary>
        Public Property KasoKeiriHojinZeiwariKojoGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KasoKeiriHojinZeiwariKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額中間納付差引法人税額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.SashihikiHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額中間納付差引法人税額 
        '''</summary>
        Public Property SashihikiHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.SashihikiHojinZeiwariGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SashihikiHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SashihikiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額確定（欠損等）法人税額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額確定（欠損等）法人税額 
        '''</summary>
        Public Property KakuteiToukiHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KakuteiToukiHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額中間納付法人税額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiHojinZeiwariChukanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariChukanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額中間納付法人税額 
        '''</summary>
        Public Property KakuteiToukiHojinZeiwariChukanGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariChukanGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KakuteiToukiHojinZeiwariChukanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KakuteiToukiHojinZeiwariChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額租税回避控除額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiHojinZeiwariKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.SozeiHojinZeiwariKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.SozeiHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額租税回避防止控除額 
        '''</summary>
        Public Property SozeiHojinZeiwariKojoGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.SozeiHojinZeiwariKojoGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'SozeiHojinZeiwariKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.SozeiHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額納付法人税額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''法人税額納付法人税額 
        '''</summary>
        Public Property NofuHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.NofuHojinZeiwariGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額事務所月数 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariJimushoTsuki() As Object
            Get
                Return Me(Me.tableM_HtsC06.KintowariJimushoTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariJimushoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額事務所月数 
        '''</summary>
        Public Property KintowariJimushoTsuki() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableM_HtsC06.KintowariJimushoTsukiColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KintowariJimushoTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariJimushoTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額年額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNenGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KintowariNenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額年額 
        '''</summary>
        Public Property KintowariNenGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.KintowariNenGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KintowariNenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額年額区分 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNenGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KintowariNenGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNenGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額年額区分 
        '''</summary>
        Public Property KintowariNenGakuKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC06.KintowariNenGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KintowariNenGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNenGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額年均等割額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNenKintowariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KintowariNenKintowariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNenKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額年均等割額 
        '''</summary>
        Public Property KintowariNenKintowariGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.KintowariNenKintowariGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KintowariNenKintowariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNenKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額年均等割額区分 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNenKintowariGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06.KintowariNenKintowariGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNenKintowariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額年均等割額区分 
        '''</summary>
        Public Property KintowariNenKintowariGakuKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableM_HtsC06.KintowariNenKintowariGakuKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KintowariNenKintowariGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNenKintowariGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額確定・修正申告 均等割額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariKakuteiKintowariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KintowariKakuteiKintowariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariKakuteiKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額確定・修正申告 均等割額 
        '''</summary>
        Public Property KintowariKakuteiKintowariGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.KintowariKakuteiKintowariGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KintowariKakuteiKintowariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariKakuteiKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額確定・修正申告 均等割額中間額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariKakuteiKintowariChukanGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KintowariKakuteiKintowariChukanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariKakuteiKintowariChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額確定・修正申告 均等割額中間額 
        '''</summary>
        Public Property KintowariKakuteiKintowariChukanGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.KintowariKakuteiKintowariChukanGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KintowariKakuteiKintowariChukanGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariKakuteiKintowariChukanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額納付 均等割額 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintowariNofuKintowariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06.KintowariNofuKintowariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNofuKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額納付 均等割額 
        '''</summary>
        Public Property KintowariNofuKintowariGaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.KintowariNofuKintowariGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'KintowariNofuKintowariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.KintowariNofuKintowariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額納付道府県民税 
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuDofukenminZei() As Object
            Get
                Return Me(Me.tableM_HtsC06.NofuDofukenminZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuDofukenminZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''均等割額納付道府県民税 
        '''</summary>
        Public Property NofuDofukenminZei() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableM_HtsC06.NofuDofukenminZeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06' にある列 'NofuDofukenminZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06.NofuDofukenminZeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
