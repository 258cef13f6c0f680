Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB04Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuhoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuhoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho' の" & _
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuhoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuSogakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuSogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku' の値は" & _
                            " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuSogakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuhoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuhoColumn.ColumnName) = value
            End Set
        End Property

        Public Property KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho' の値は " & _
                            "DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuhoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialKanjokuriireSonkinSannyugakuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuSogakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuSogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialKanjokuriireSonkinSannyugakuSogaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SpecialKanjokuriireSonkinSannyugakuSogaku' の値は D" & _
                            "BNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuSogakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialKanjokuriireSonkinSannyugakuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuRyuhoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuRyuhoColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialKanjokuriireSonkinSannyugakuRyuho() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SpecialKanjokuriireSonkinSannyugakuRyuho' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuRyuhoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSpecialKanjokuriireSonkinSannyugakuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuShagaiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SpecialKanjokuriireSonkinSannyugakuShagaiKingaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SpecialKanjokuriireSonkinSannyugakuShagaiKingaku' の" & _
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.SpecialKanjokuriireSonkinSannyugakuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NPatentJotoSpecialKojoSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.PatentJotoSpecialKojoSogakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.PatentJotoSpecialKojoSogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property PatentJotoSpecialKojoSogaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.PatentJotoSpecialKojoSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'PatentJotoSpecialKojoSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.PatentJotoSpecialKojoSogakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NPatentJotoSpecialKojoShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.PatentJotoSpecialKojoShagaiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.PatentJotoSpecialKojoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property PatentJotoSpecialKojoShagaiKingaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.PatentJotoSpecialKojoShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'PatentJotoSpecialKojoShagaiKingaku' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.PatentJotoSpecialKojoShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonkinSannyuZanyoZaisanSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanSogakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanSogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property SonkinSannyuZanyoZaisanSogaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuZanyoZaisanSogaku' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanSogakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSonkinSannyuZanyoZaisanRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanRyuhoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanRyuhoColumn.ColumnName) = value
            End Set
        End Property

        Public Property SonkinSannyuZanyoZaisanRyuho() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SonkinSannyuZanyoZaisanRyuho' の値は DBNull です" & _
                            "。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.SonkinSannyuZanyoZaisanRyuhoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShotokuKingakuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShotokuKingakuSogakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.ShotokuKingakuSogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShotokuKingakuSogaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ShotokuKingakuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShotokuKingakuSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.ShotokuKingakuSogakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShotokuKingakuRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShotokuKingakuRyuhoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.ShotokuKingakuRyuhoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShotokuKingakuRyuho() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ShotokuKingakuRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShotokuKingakuRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.ShotokuKingakuRyuhoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShotokuKingakuShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShotokuKingakuShagaiKingakuSotogaki() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShotokuKingakuShagaiKingakuSotogaki' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShotokuKingakuShagaiKingakuSotogakiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShotokuKingakuShagaiKingakuSotogakiKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShotokuKingakuShagaiKingakuSotogakiKbn' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuSotogakiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShotokuKingakuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShotokuKingakuShagaiKingaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShotokuKingakuShagaiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShotokuKingakuShagaiKingakuiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShotokuKingakuShagaiKingakuiKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ShotokuKingakuShagaiKingakuiKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB04.ShotokuKingakuShagaiKingakuiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB04.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB04.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value() As Byte)
                Me(Me.tableM_HtsB04.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB04.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB04.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB04.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB04.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB04.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB04.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsB04.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiriekiSogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.TokiriekiSogakuColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiriekiSogakuNull()
            Me(Me.tableM_HtsB04.TokiriekiSogakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiriekiNozeiJutoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.TokiriekiNozeiJutoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiriekiNozeiJutoNull()
            Me(Me.tableM_HtsB04.TokiriekiNozeiJutoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiriekiRyuhoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.TokiriekiRyuhoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiriekiRyuhoNull()
            Me(Me.tableM_HtsB04.TokiriekiRyuhoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTokiriekiShagaiHaitoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB04.TokiriekiShagaiHaitoColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTokiriekiShagaiHaitoNull()
            Me(Me.tableM_HtsB04.TokiriekiShagaiHaitoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
End Namespace
