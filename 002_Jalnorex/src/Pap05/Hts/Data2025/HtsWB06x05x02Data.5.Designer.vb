Namespace Pap05.Hts.Data2025
    Partial Public Class HtsWB06x05x02Data
        Inherits Global.System.Data.DataSet
        
        Partial Public Class M_HtsWB06x05x02Row
            Inherits Global.System.Data.DataRow
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M4_No21() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No21Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No21Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M4_No21() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No21Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M4_No21' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No21Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M5_meigara() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M5_meigaraColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_meigaraColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M5_meigara() As String
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Kanben_M5_meigaraColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M5_meigara' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_meigaraColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M5_No15() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No15Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No15Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M5_No15() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No15Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M5_No15' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No15Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M5_No16() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No16Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No16Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M5_No16() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No16Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M5_No16' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No16Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M5_No17() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No17Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No17Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M5_No17() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No17Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M5_No17' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No17Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M5_No18() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No18Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No18Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M5_No18() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No18Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M5_No18' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No18Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M5_No19() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No19Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No19Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M5_No19() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No19Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M5_No19' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No19Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M5_No20() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No20Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No20Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M5_No20() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No20Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M5_No20' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No20Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NKanben_M5_No21() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No21Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No21Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Kanben_M5_No21() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No21Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M5_No21' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Kanben_M5_No21Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M1_HojinName() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M1_HojinNameColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_HojinNameColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M1_HojinName() As String
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M1_HojinNameColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M1_HojinName' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_HojinNameColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M1_Address() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M1_AddressColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_AddressColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M1_Address() As String
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M1_AddressColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M1_Address' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_AddressColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M1_ShiharaiYMD() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M1_ShiharaiYMDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_ShiharaiYMDColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M1_ShiharaiYMD() As Date
                Get
                    Try 
                        Return CDate(Me(Me.tableM_HtsWB06x05x02.Sonota_M1_ShiharaiYMDColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M1_ShiharaiYMD' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_ShiharaiYMDColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M1_No22() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M1_No22Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_No22Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M1_No22() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M1_No22Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M1_No22' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_No22Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M1_No23() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M1_No23Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_No23Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M1_No23() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M1_No23Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M1_No23' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_No23Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M1_Sanko() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M1_SankoColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_SankoColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M1_Sanko() As String
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M1_SankoColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M1_Sanko' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M1_SankoColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M2_HojinName() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M2_HojinNameColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_HojinNameColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M2_HojinName() As String
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M2_HojinNameColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M2_HojinName' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_HojinNameColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M2_Address() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M2_AddressColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_AddressColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M2_Address() As String
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M2_AddressColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M2_Address' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_AddressColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M2_ShiharaiYMD() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M2_ShiharaiYMDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_ShiharaiYMDColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M2_ShiharaiYMD() As Date
                Get
                    Try 
                        Return CDate(Me(Me.tableM_HtsWB06x05x02.Sonota_M2_ShiharaiYMDColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M2_ShiharaiYMD' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_ShiharaiYMDColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M2_No22() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M2_No22Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_No22Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M2_No22() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M2_No22Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M2_No22' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_No22Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M2_No23() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M2_No23Column.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_No23Column.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M2_No23() As Decimal
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Sonota_M2_No23Column.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M2_No23' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_No23Column.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M2_Sanko() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M2_SankoColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_SankoColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M2_Sanko() As String
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M2_SankoColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M2_Sanko' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M2_SankoColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M3_HojinName() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M3_HojinNameColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M3_HojinNameColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Sonota_M3_HojinName() As String
                Get
                    Try 
                        Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Sonota_M3_HojinNameColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Sonota_M3_HojinName' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M3_HojinNameColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSonota_M3_Address() As Object
                Get
                    Return Me(Me.tableM_HtsWB06x05x02.Sonota_M3_AddressColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsWB06x05x02.Sonota_M3_AddressColumn.ColumnName) = value
                End Set
            End Property
            
        End Class
        
    End Class
End Namespace
