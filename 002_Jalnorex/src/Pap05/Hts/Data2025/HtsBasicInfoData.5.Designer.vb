Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlTypes

Namespace Pap05.Hts.Data2025
Partial Public Class HtsBasicInfoData
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsBasicInfoRow
        Inherits Global.System.Data.DataRow

        Public Property NofuShinkokuKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsBasicInfo.NofuShinkokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NofuShinkokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.NofuShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShinkokuName() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NofuShinkokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.NofuShinkokuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NofuShinkokuName() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsBasicInfo.NofuShinkokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'NofuShinkokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.NofuShinkokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiriekiInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.TokiriekiInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.TokiriekiInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiriekiInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.TokiriekiInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'TokiriekiInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.TokiriekiInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreHikiateInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KashidaoreHikiateInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KashidaoreHikiateInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashidaoreHikiateInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.KashidaoreHikiateInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KashidaoreHikiateInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.KashidaoreHikiateInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHenpinInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.HenpinInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.HenpinInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property HenpinInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.HenpinInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'HenpinInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.HenpinInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KashidaoreInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KashidaoreInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashidaoreInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.KashidaoreInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KashidaoreInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.KashidaoreInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKosaihiInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KosaihiInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KosaihiInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KosaihiInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.KosaihiInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KosaihiInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.KosaihiInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZaiUriageKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZaiUriageKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ZaiUriageKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZaiUriageKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.ZaiUriageKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZaiUriageKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.ZaiUriageKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZaiNozeiJutoKinKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZaiNozeiJutoKinKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ZaiNozeiJutoKinKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZaiNozeiJutoKinKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.ZaiNozeiJutoKinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ZaiNozeiJutoKinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.ZaiNozeiJutoKinKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShogakuShisanInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShogakuShisanInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ShogakuShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShogakuShisanInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.ShogakuShisanInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShogakuShisanInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.ShogakuShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIkkatsuShisanInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.IkkatsuShisanInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.IkkatsuShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property IkkatsuShisanInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.IkkatsuShisanInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'IkkatsuShisanInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.IkkatsuShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLeaseShisanInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.LeaseShisanInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.LeaseShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property LeaseShisanInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.LeaseShisanInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'LeaseShisanInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.LeaseShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeigakuShisanInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.TeigakuShisanInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.TeigakuShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TeigakuShisanInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.TeigakuShisanInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'TeigakuShisanInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.TeigakuShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeiritsuShisanInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.TeiritsuShisanInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.TeiritsuShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TeiritsuShisanInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.TeiritsuShisanInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'TeiritsuShisanInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.TeiritsuShisanInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurinobeKintoInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KurinobeKintoInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KurinobeKintoInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KurinobeKintoInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.KurinobeKintoInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KurinobeKintoInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.KurinobeKintoInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKurinobeIchijiInyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KurinobeIchijiInyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KurinobeIchijiInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KurinobeIchijiInyoKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableM_HtsBasicInfo.KurinobeIchijiInyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KurinobeIchijiInyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.KurinobeIchijiInyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NB16InyoStyleKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.B16InyoStyleKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.B16InyoStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property B16InyoStyleKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsBasicInfo.B16InyoStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'B16InyoStyleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.B16InyoStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenKenkyuhiKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShikenKenkyuhiKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShikenKenkyuhiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenKenkyuhiChohyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiChohyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiChohyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShikenKenkyuhiChohyoKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiChohyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShikenKenkyuhiChohyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiChohyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoShikyugakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KyuyoShikyugakuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KyuyoShikyugakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyuyoShikyugakuKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsBasicInfo.KyuyoShikyugakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KyuyoShikyugakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.KyuyoShikyugakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoShikyugakuChohyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KyuyoShikyugakuChohyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KyuyoShikyugakuChohyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KyuyoShikyugakuChohyoKbn() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_HtsBasicInfo.KyuyoShikyugakuChohyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KyuyoShikyugakuChohyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.KyuyoShikyugakuChohyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShikenKenkyuhiKakuteiGaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiKakuteiGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiKakuteiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShikenKenkyuhiKakuteiGaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiKakuteiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShikenKenkyuhiKakuteiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsBasicInfo.ShikenKenkyuhiKakuteiGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NB06x08Kbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.B06x08KbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.B06x08KbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
