Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB010CommonData
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsB010CommonRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyosha() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Daihyosha() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.DaihyoshaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'Daihyosha' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.DaihyoshaKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaZipCode() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaZipCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaZipCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaZipCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.DaihyoshaZipCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaZipCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaZipCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaZipCodeKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaZipCodeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaZipCodeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaZipCodeKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.DaihyoshaZipCodeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaZipCodeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaZipCodeKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaAddress1() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaAddress1Column.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaAddress1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.DaihyoshaAddress1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaAddress1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaAddress1Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaAddress1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaAddress1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaAddress1KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaAddress1Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.DaihyoshaAddress1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaAddress1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaAddress1KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaAddress2() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaAddress2Column.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaAddress2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.DaihyoshaAddress2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaAddress2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaAddress2Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaihyoshaAddress2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.DaihyoshaAddress2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaAddress2KbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaihyoshaAddress2Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.DaihyoshaAddress2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'DaihyoshaAddress2Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.DaihyoshaAddress2KbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiShoriShokan() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeiShoriShokanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriShokanColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiShoriShokan() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ZeiShoriShokanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeiShoriShokan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriShokanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiShoriGyoshumoku() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeiShoriGyoshumokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriGyoshumokuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiShoriGyoshumoku() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ZeiShoriGyoshumokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeiShoriGyoshumoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriGyoshumokuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiShoriGaikyosho() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeiShoriGaikyoshoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriGaikyoshoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiShoriGaikyosho() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ZeiShoriGaikyoshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeiShoriGaikyosho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriGaikyoshoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiShoriYohi() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeiShoriYohiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriYohiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiShoriYohi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ZeiShoriYohiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeiShoriYohi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriYohiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiShoriBeppyo() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.ZeiShoriBeppyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriBeppyoColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZeiShoriBeppyo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.ZeiShoriBeppyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'ZeiShoriBeppyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.ZeiShoriBeppyoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumokuName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.JigyoShumokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.JigyoShumokuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoShumokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.JigyoShumokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'JigyoShumokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.JigyoShumokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoShumokuNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.JigyoShumokuNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.JigyoShumokuNameKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoShumokuNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.JigyoShumokuNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'JigyoShumokuNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.JigyoShumokuNameKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeiriSekininshaName() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.KeiriSekininshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeiriSekininshaName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.KeiriSekininshaNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'KeiriSekininshaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.KeiriSekininshaNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOldNozeichi() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.OldNozeichiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.OldNozeichiColumn.ColumnName) = value
            End Set
        End Property

        Public Property OldNozeichi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB010Common.OldNozeichiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'OldNozeichi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.OldNozeichiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTempuTaishakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TempuTaishakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuTaishakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TempuTaishakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.TempuTaishakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TempuTaishakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuTaishakuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTempuSonekiCalcKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TempuSonekiCalcKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuSonekiCalcKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TempuSonekiCalcKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.TempuSonekiCalcKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TempuSonekiCalcKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuSonekiCalcKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTempuSonekiShobunKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TempuSonekiShobunKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuSonekiShobunKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TempuSonekiShobunKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.TempuSonekiShobunKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TempuSonekiShobunKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuSonekiShobunKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTempuKamouKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TempuKamouKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuKamouKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TempuKamouKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.TempuKamouKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TempuKamouKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuKamouKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTempuJigyoGaikyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TempuJigyoGaikyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuJigyoGaikyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TempuJigyoGaikyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.TempuJigyoGaikyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TempuJigyoGaikyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuJigyoGaikyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTempuKeiyakushoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB010Common.TempuKeiyakushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuKeiyakushoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TempuKeiyakushoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB010Common.TempuKeiyakushoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB010Common' にある列 'TempuKeiyakushoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB010Common.TempuKeiyakushoKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
