Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC07x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC07x02Row
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''「登税額_上段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property ToshoShinkokuZeiJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.ToshoShinkokuZeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'ToshoShinkokuZeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.ToshoShinkokuZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「登税額_下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToshoShinkokuZeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.ToshoShinkokuZeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.ToshoShinkokuZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「登税額_下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property ToshoShinkokuZeiGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.ToshoShinkokuZeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'ToshoShinkokuZeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.ToshoShinkokuZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「控除未済外国税額_上段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMisaiForeignZeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「控除未済外国税額_上段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property KojoMisaiForeignZeiJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoMisaiForeignZeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「控除未済外国税額_下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMisaiForeignZeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「控除未済外国税額_下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property KojoMisaiForeignZeiGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoMisaiForeignZeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特定同族会社の特別税額の計算_上段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeiWarigakuJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特定同族会社の特別税額の計算_上段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property TokiHojinzeiWarigakuJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiHojinzeiWarigakuJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特定同族会社の特別税額の計算_上段」（boolean）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeiWarigakuJodanKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuJodanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuJodanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特定同族会社の特別税額の計算_上段」（boolean）の値を取得または設定します。
        '''</summary>
        Public Property TokiHojinzeiWarigakuJodanKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuJodanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiHojinzeiWarigakuJodanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuJodanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特定同族会社の特別税額の計算_下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeiWarigakuGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特定同族会社の特別税額の計算_下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property TokiHojinzeiWarigakuGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiHojinzeiWarigakuGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特定同族会社の特別税額の計算_下段」（boolean）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiHojinzeiWarigakuGedanKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuGedanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuGedanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiHojinzeiWarigakuGedanKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuGedanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiHojinzeiWarigakuGedanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiHojinzeiWarigakuGedanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特例控除未済外国税額_上段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoForeignZeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKojoForeignZeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojoForeignZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特例控除未済外国税額_上段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property TokiKojoForeignZeiJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKojoForeignZeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKojoForeignZeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojoForeignZeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特例控除未済外国税額_下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojoForeignZeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKojoForeignZeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojoForeignZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特例控除未済外国税額_下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property TokiKojoForeignZeiGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKojoForeignZeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKojoForeignZeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojoForeignZeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「控除未済外国税額＿計_上段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMisaiForeignZeiKeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiKeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoMisaiForeignZeiKeiJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiKeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoMisaiForeignZeiKeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「控除未済外国税額＿計_下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoMisaiForeignZeiKeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiKeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「控除未済外国税額＿計_下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property KojoMisaiForeignZeiKeiGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiKeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'KojoMisaiForeignZeiKeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.KojoMisaiForeignZeiKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特別控除額または税額控除の満額額＿上段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojogakuKeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKojogakuKeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojogakuKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特別控除額または税額控除の満額額＿上段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property TokiKojogakuKeiJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKojogakuKeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKojogakuKeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojogakuKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特別控除額または税額控除の満額額＿下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKojogakuKeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.TokiKojogakuKeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojogakuKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「特別控除額または税額控除の満額額＿下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property TokiKojogakuKeiGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.TokiKojogakuKeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'TokiKojogakuKeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.TokiKojogakuKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_上段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai7go2YokukiKurikoshigakuKei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.Dai7go2YokukiKurikoshigakuKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.Dai7go2YokukiKurikoshigakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_上段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property Dai7go2YokukiKurikoshigakuKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.Dai7go2YokukiKurikoshigakuKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'Dai7go2YokukiKurikoshigakuKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.Dai7go2YokukiKurikoshigakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「（第四表）翌期繰越額（計）_下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDai20go4YokukiKurikoshigakuKei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.Dai20go4YokukiKurikoshigakuKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.Dai20go4YokukiKurikoshigakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「（第四表）翌期繰越額（計）_下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property Dai20go4YokukiKurikoshigakuKei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.Dai20go4YokukiKurikoshigakuKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'Dai20go4YokukiKurikoshigakuKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.Dai20go4YokukiKurikoshigakuKeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額（期）＿計_上段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshigakuKeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuKeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額（期）＿計_上段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property YokukiKurikoshigakuKeiJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuKeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'YokukiKurikoshigakuKeiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額（期）＿計_下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshigakuKeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuKeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額（期）＿計_下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property YokukiKurikoshigakuKeiGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuKeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'YokukiKurikoshigakuKeiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_上段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshigakuTokiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_上段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property YokukiKurikoshigakuTokiJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'YokukiKurikoshigakuTokiJodan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_上段」（boolean）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshigakuTokiJodanKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiJodanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiJodanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_上段」（boolean）の値を取得または設定します。
        '''</summary>
        Public Property YokukiKurikoshigakuTokiJodanKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiJodanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'YokukiKurikoshigakuTokiJodanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiJodanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_下段」（decimal）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshigakuTokiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_下段」（decimal）の値を取得または設定します。
        '''</summary>
        Public Property YokukiKurikoshigakuTokiGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'YokukiKurikoshigakuTokiGedan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''「翌期繰越額＿計_下段」（boolean）の値を取得または設定します。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshigakuTokiGedanKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiGedanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiGedanKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
