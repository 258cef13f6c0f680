Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Common
Imports Jalnorex.Pap05.Framework.Library.Log

Namespace Pap05.Hts.Data2025

    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class HtsChihoBasicInfoData
        Inherits Global.System.Data.DataSet

        Partial Public Class M_HtsChihoBasicInfoRow
            Inherits Global.System.Data.DataRow

            Public Property NofuShichosonKingaku() As Decimal
                Get
                    Try
                        Return NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonKingakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuShichosonKingaku' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonKingakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NNofuShichosonTotal() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonTotalColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonTotalColumn.ColumnName) = value
                End Set
            End Property

            Public Property NofuShichosonTotal() As Decimal
                Get
                    Try
                        Return NDec(Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuShichosonTotal' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuShichosonTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYoteiShichosonHojinzei() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonHojinzeiColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonHojinzeiColumn.ColumnName) = value
                End Set
            End Property

            Public Property YoteiShichosonHojinzei() As Decimal
                Get
                    Try
                        Return NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonHojinzeiColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiShichosonHojinzei' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonHojinzeiColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYoteiShichosonKintowari() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonKintowariColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonKintowariColumn.ColumnName) = value
                End Set
            End Property

            Public Property YoteiShichosonKintowari() As Decimal
                Get
                    Try
                        Return NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonKintowariColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiShichosonKintowari' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonKintowariColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYoteiShichosonEntaikin() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonEntaikinColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonEntaikinColumn.ColumnName) = value
                End Set
            End Property

            Public Property YoteiShichosonEntaikin() As Decimal
                Get
                    Try
                        Return NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonEntaikinColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiShichosonEntaikin' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonEntaikinColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYoteiShichosonKingaku() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonKingakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonKingakuColumn.ColumnName) = value
                End Set
            End Property

            Public Property YoteiShichosonKingaku() As Decimal
                Get
                    Try
                        Return NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonKingakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiShichosonKingaku' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonKingakuColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYoteiShichosonTotal() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonTotalColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonTotalColumn.ColumnName) = value
                End Set
            End Property

            Public Property YoteiShichosonTotal() As Decimal
                Get
                    Try
                        Return NDec(Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'YoteiShichosonTotal' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.YoteiShichosonTotalColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NAddressOutputKbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.AddressOutputKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.AddressOutputKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property AddressOutputKbn() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.AddressOutputKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'AddressOutputKbn' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.AddressOutputKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinNozeichiAddress1() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress1Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress1Column.ColumnName) = value
                End Set
            End Property

            Public Property HojinNozeichiAddress1() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress1Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinNozeichiAddress1' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress1Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinNozeichiAddress1Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress1KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress1KbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property HojinNozeichiAddress1Kbn() As Boolean
                Get
                    Try
                        Return NBool(Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress1KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinNozeichiAddress1Kbn' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress1KbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinNozeichiTel1() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel1Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel1Column.ColumnName) = value
                End Set
            End Property

            Public Property HojinNozeichiTel1() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel1Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinNozeichiTel1' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel1Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinNozeichiTel1Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel1KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel1KbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property HojinNozeichiTel1Kbn() As Boolean
                Get
                    Try
                        Return NBool(Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel1KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinNozeichiTel1Kbn' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel1KbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinNozeichiAddress2() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress2Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress2Column.ColumnName) = value
                End Set
            End Property

            Public Property HojinNozeichiAddress2() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress2Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinNozeichiAddress2' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress2Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinNozeichiAddress2Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress2KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress2KbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property HojinNozeichiAddress2Kbn() As Boolean
                Get
                    Try
                        Return NBool(Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress2KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinNozeichiAddress2Kbn' の値は DBNull で" & _ 
                                "す。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiAddress2KbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinNozeichiTel2() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel2Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel2Column.ColumnName) = value
                End Set
            End Property

            Public Property HojinNozeichiTel2() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel2Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinNozeichiTel2' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel2Column.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinNozeichiTel2Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel2KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel2KbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property HojinNozeichiTel2Kbn() As Boolean
                Get
                    Try
                        Return NBool(Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel2KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'HojinNozeichiTel2Kbn' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.HojinNozeichiTel2KbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NDaihyoshaNameOutputKbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.DaihyoshaNameOutputKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.DaihyoshaNameOutputKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property DaihyoshaNameOutputKbn() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.DaihyoshaNameOutputKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'DaihyoshaNameOutputKbn' の値は DBNull です" & _ 
                                "。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.DaihyoshaNameOutputKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKeiriSekininshaOutputKbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.KeiriSekininshaOutputKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.KeiriSekininshaOutputKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property KeiriSekininshaOutputKbn() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.KeiriSekininshaOutputKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'KeiriSekininshaOutputKbn' の値は DBNull で" & _ 
                                "す。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.KeiriSekininshaOutputKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NChihoForeignZeiChohyoKbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.ChihoForeignZeiChohyoKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.ChihoForeignZeiChohyoKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property ChihoForeignZeiChohyoKbn() As Boolean
                Get
                    Try
                        Return NBool(Me(Me.tableM_HtsChihoBasicInfo.ChihoForeignZeiChohyoKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'ChihoForeignZeiChohyoKbn' の値は DBNul" & _ 
                                "l です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.ChihoForeignZeiChohyoKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NNofuFormKbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.NofuFormKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuFormKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property NofuFormKbn() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.NofuFormKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuFormKbn' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuFormKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NNofuAddressKbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.NofuAddressKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuAddressKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property NofuAddressKbn() As String
                Get
                    Try
                        Return NStr(Me(Me.tableM_HtsChihoBasicInfo.NofuAddressKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuAddressKbn' の値は DBNull です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuAddressKbnColumn.ColumnName) = value
                End Set
            End Property

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NNofuNewYoshikiSelectKbn() As Object
                Get
                    Return Me(Me.tableM_HtsChihoBasicInfo.NofuNewYoshikiSelectKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuNewYoshikiSelectKbnColumn.ColumnName) = value
                End Set
            End Property

            Public Property NofuNewYoshikiSelectKbn() As Boolean
                Get
                    Try
                        Return NBool(Me(Me.tableM_HtsChihoBasicInfo.NofuNewYoshikiSelectKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChihoBasicInfo' にある列 'NofuNewYoshikiSelectKbn' の値は DBNull " & _ 
                                "です。",e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsChihoBasicInfo.NofuNewYoshikiSelectKbnColumn.ColumnName) = value
                End Set
            End Property

        End Class

    End Class

End Namespace
