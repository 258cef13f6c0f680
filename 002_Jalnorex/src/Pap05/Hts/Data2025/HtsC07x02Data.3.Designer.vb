Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC07x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC07x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property YokukiKurikoshigakuTokiGedanKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiGedanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'YokukiKurikoshigakuTokiGedanKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuTokiGedanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshigakuYokukiKeiJodan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuYokukiKeiJodanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuYokukiKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiKurikoshigakuYokukiKeiJodan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuYokukiKeiJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'YokukiKurikoshigakuYokukiKeiJodan' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuYokukiKeiJodanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshigakuYokukiKeiGedan() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuYokukiKeiGedanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuYokukiKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiKurikoshigakuYokukiKeiGedan() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuYokukiKeiGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'YokukiKurikoshigakuYokukiKeiGedan' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.YokukiKurikoshigakuYokukiKeiGedanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialgaiShokeiTodofukenKojoSubekiForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenKojoSubekiForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialgaiShokeiTodofukenKojoSubekiForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenKojoSubekiForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialgaiShokeiTodofukenKojoSubekiForeignZei"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialgaiShokeiShichosonKojoSubekiForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonKojoSubekiForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialgaiShokeiShichosonKojoSubekiForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonKojoSubekiForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialgaiShokeiShichosonKojoSubekiForeignZei"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialgaiShokeiTodofukenHojinzeiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenHojinzeiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialgaiShokeiTodofukenHojinzeiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenHojinzeiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialgaiShokeiTodofukenHojinzeiWarigaku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialgaiShokeiShichosonHojinzeiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonHojinzeiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialgaiShokeiShichosonHojinzeiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonHojinzeiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialgaiShokeiShichosonHojinzeiWarigaku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialgaiShokeiTodofukenKojoForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenKojoForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialgaiShokeiTodofukenKojoForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenKojoForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialgaiShokeiTodofukenKojoForeignZei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiTodofukenKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialgaiShokeiShichosonKojoForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonKojoForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialgaiShokeiShichosonKojoForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonKojoForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialgaiShokeiShichosonKojoForeignZei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialgaiShokeiShichosonKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialName() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所用-(ヨコ･３)　名称
        '''</summary>
        Public Property SpecialName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC07x02.SpecialNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialNameKasho() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialNameKashoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialNameKashoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所用-(ヨコ･３)　名称－仮称
        '''</summary>
        Public Property SpecialNameKasho() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC07x02.SpecialNameKashoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialNameKasho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialNameKashoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialAddress() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialAddressColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所用-(ヨコ･７)　所在地
        '''</summary>
        Public Property SpecialAddress() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC07x02.SpecialAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialTodofukenJugyoshaSu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialTodofukenJugyoshaSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''行（付表１の４　都道府県分）　従業者数
        '''</summary>
        Public Property SpecialTodofukenJugyoshaSu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialTodofukenJugyoshaSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialTodofukenJugyoshaSu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShichosonJugyoshaSu() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialShichosonJugyoshaSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''行（付表２の４　市町村分）　従業者数
        '''</summary>
        Public Property SpecialShichosonJugyoshaSu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialShichosonJugyoshaSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialShichosonJugyoshaSu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonJugyoshaSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialTodofukenKojoSubekiForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialTodofukenKojoSubekiForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialTodofukenKojoSubekiForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialTodofukenKojoSubekiForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialTodofukenKojoSubekiForeignZei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShichosonKojoSubekiForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialShichosonKojoSubekiForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialShichosonKojoSubekiForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialShichosonKojoSubekiForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialShichosonKojoSubekiForeignZei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonKojoSubekiForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialTodofukenHojinzeiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialTodofukenHojinzeiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialTodofukenHojinzeiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialTodofukenHojinzeiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialTodofukenHojinzeiWarigaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialTodofukenHojinzeiWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialTodofukenHojinzeiWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenHojinzeiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialTodofukenHojinzeiWarigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02.SpecialTodofukenHojinzeiWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialTodofukenHojinzeiWarigakuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenHojinzeiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShichosonHojinzeiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialShichosonHojinzeiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialShichosonHojinzeiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialShichosonHojinzeiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialShichosonHojinzeiWarigaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShichosonHojinzeiWarigakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialShichosonHojinzeiWarigakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonHojinzeiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialShichosonHojinzeiWarigakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02.SpecialShichosonHojinzeiWarigakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialShichosonHojinzeiWarigakuKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialShichosonHojinzeiWarigakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialTodofukenKojoForeignZei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02.SpecialTodofukenKojoForeignZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''行（別表七（二）付表「七」「三の計」からの転記）　控除額（４－５）
        '''</summary>
        Public Property SpecialTodofukenKojoForeignZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02.SpecialTodofukenKojoForeignZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02' にある列 'SpecialTodofukenKojoForeignZei' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02.SpecialTodofukenKojoForeignZeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
