Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        Public Property ShichosonKakuteiToukiHasseiNoufuZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiNoufuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonKakuteiToukiHasseiNoufuZei' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonKakuteiToukiHasseiNoufuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonKakuteiKimatsuMinouKampuZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouKampuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonKakuteiKimatsuMinouKampuZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouKampuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonKakuteiKimatsuMinouKampuZei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouKampuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonKakuteiKimatsuMinouNoufuZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouNoufuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouNoufuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonKakuteiKimatsuMinouNoufuZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouNoufuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonKakuteiKimatsuMinouNoufuZei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonKakuteiKimatsuMinouNoufuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonTotalKishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonTotalKishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalKishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonTotalKishuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonTotalKishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonTotalKishuMinouZei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalKishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonTotalToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonTotalToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonTotalToukiHasseiZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonTotalToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonTotalToukiHasseiZei' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonTotalJutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonTotalJutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonTotalJutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonTotalJutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonTotalJutoTorikuzushiNofu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalJutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonTotalKaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonTotalKaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonTotalKaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonTotalKaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonTotalKaribaraiKeiriNofu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalKaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonTotalSonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonTotalSonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonTotalSonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonTotalSonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonTotalSonkinKeiriNofu' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalSonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonTotalKimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.ShichosonTotalKimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonTotalKimatsuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.ShichosonTotalKimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'ShichosonTotalKimatsuMinouZei' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.ShichosonTotalKimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo1JigyoNendoFrom' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo1JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1KishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo1KishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1KishuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo1KishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo1KishuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1ToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo1ToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1ToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1ToukiHasseiZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo1ToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo1ToukiHasseiZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1ToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1JutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo1JutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1JutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo1JutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo1JutoTorikuzushiNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1KaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo1KaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1KaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo1KaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo1KaribaraiKeiriNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1SonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo1SonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1SonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo1SonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo1SonkinKeiriNofu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo1KimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo1KimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo1KimatsuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo1KimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo1KimatsuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo1KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo2JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Jigyo2JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo2JigyoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo2JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Jigyo2JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo2JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2KishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo2KishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2KishuMinouZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo2KishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo2KishuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2ToukiHasseiZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo2ToukiHasseiZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2ToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2ToukiHasseiZei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo2ToukiHasseiZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo2ToukiHasseiZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2ToukiHasseiZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyo2JutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Jigyo2JutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jigyo2JutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.Jigyo2JutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Jigyo2JutoTorikuzushiNofu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Jigyo2JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
