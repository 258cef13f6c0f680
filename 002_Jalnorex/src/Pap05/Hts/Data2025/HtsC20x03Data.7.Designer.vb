Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20x03Row
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinzeiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiHojinzeiGaku() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiHojinzeiGaku' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinzeiGakuKakko() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuKakkoColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuKakkoColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiHojinzeiGakuKakko() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuKakkoColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiHojinzeiGakuKakko' の値は DBNul" & _
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinzeiGakuKakkoColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinWarigakuColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinWarigakuColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiHojinWarigaku() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinWarigakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiHojinWarigaku' の値は DBNull で" & _
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiHojinWarigakuColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiShichosonTokuteiKifuKojo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiShichosonTokuteiKifuKojoColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiShichosonTokuteiKifuKojoColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiShichosonTokuteiKifuKojo() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiShichosonTokuteiKifuKojoColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiShichosonTokuteiKifuKojo' の値は " & _
							"DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiShichosonTokuteiKifuKojoColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiForeignShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiForeignShotokuKojoGaku() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiForeignShotokuKojoGaku' の値は D" & _
							"BNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiGaikokuKojo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiGaikokuKojoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiGaikokuKojoColumn.ColumnName) = value
            End Set
        End Property

		Public Property ZennenMeisaiGaikokuKojo() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiGaikokuKojoColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiGaikokuKojo' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiGaikokuKojoColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiKasouKeiriKojo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiKasouKeiriKojoColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiKasouKeiriKojoColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiKasouKeiriKojo() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiKasouKeiriKojoColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiKasouKeiriKojo' の値は DBNull です" & _
							"。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiKasouKeiriKojoColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiSozeiJouyaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiSozeiJouyakuColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiSozeiJouyakuColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiSozeiJouyaku() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiSozeiJouyakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiSozeiJouyaku' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiSozeiJouyakuColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiNoufuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiNoufuHojinzeiColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiNoufuHojinzeiColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiNoufuHojinzei() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiNoufuHojinzeiColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiNoufuHojinzei' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiNoufuHojinzeiColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiNoufuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiNoufuHojinzeiKbn() As Boolean
			Get
				Try
					Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiNoufuHojinzeiKbn' の値は DBNull " & _
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiShitoHitokukin() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiShitoHitokukinColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiShitoHitokukinColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiShitoHitokukin() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiShitoHitokukinColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiShitoHitokukin' の値は DBNull で" & _
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiShitoHitokukinColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiSashihikiHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenMeisaiSashihikiHojinzeiColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenMeisaiSashihikiHojinzeiColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenMeisaiSashihikiHojinzei() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ZennenMeisaiSashihikiHojinzeiColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenMeisaiSashihikiHojinzei' の値は DBNull " & _
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenMeisaiSashihikiHojinzeiColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenFrom() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenFromColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenFromColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenFrom() As Date
			Get
				Try
					Return CType(Me(Me.tableM_HtsC20x03.ZennenFromColumn.ColumnName),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenFrom' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenFromColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenTo() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ZennenToColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ZennenToColumn.ColumnName) = value
			End Set
        End Property

		Public Property ZennenTo() As Date
			Get
				Try
					Return CType(Me(Me.tableM_HtsC20x03.ZennenToColumn.ColumnName),Date)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ZennenTo' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ZennenToColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoushuYuyogaku() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.ChoushuYuyogakuColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.ChoushuYuyogakuColumn.ColumnName) = value
			End Set
        End Property

		Public Property ChoushuYuyogaku() As Decimal
			Get
				Try
					Return NullReplace.NDec(Me(Me.tableM_HtsC20x03.ChoushuYuyogakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'ChoushuYuyogaku' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.ChoushuYuyogakuColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HtsJimushoNameColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.HtsJimushoNameColumn.ColumnName) = value
			End Set
        End Property

		Public Property HtsJimushoName() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.HtsJimushoNameColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HtsJimushoName' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.HtsJimushoNameColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHtsJimushoNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.HtsJimushoNameKbnColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.HtsJimushoNameKbnColumn.ColumnName) = value
			End Set
        End Property

		Public Property HtsJimushoNameKbn() As Boolean
			Get
				Try
					Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.HtsJimushoNameKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'HtsJimushoNameKbn' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.HtsJimushoNameKbnColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiName() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KanyoZeirishiNameColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.KanyoZeirishiNameColumn.ColumnName) = value
			End Set
        End Property

		Public Property KanyoZeirishiName() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.KanyoZeirishiNameColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KanyoZeirishiName' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.KanyoZeirishiNameColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KanyoZeirishiNameKbnColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.KanyoZeirishiNameKbnColumn.ColumnName) = value
			End Set
        End Property

		Public Property KanyoZeirishiNameKbn() As Boolean
			Get
				Try
					Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.KanyoZeirishiNameKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KanyoZeirishiNameKbn' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.KanyoZeirishiNameKbnColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTel() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KanyoZeirishiTelColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.KanyoZeirishiTelColumn.ColumnName) = value
			End Set
        End Property

		Public Property KanyoZeirishiTel() As String
			Get
				Try
					Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.KanyoZeirishiTelColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KanyoZeirishiTel' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.KanyoZeirishiTelColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.KanyoZeirishiTelKbnColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.KanyoZeirishiTelKbnColumn.ColumnName) = value
			End Set
        End Property

		Public Property KanyoZeirishiTelKbn() As Boolean
			Get
				Try
					Return NullReplace.NBool(Me(Me.tableM_HtsC20x03.KanyoZeirishiTelKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'KanyoZeirishiTelKbn' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM_HtsC20x03.KanyoZeirishiTelKbnColumn.ColumnName) = Value
			End Set
		End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsC20x03.NofuKozaNumberColumn.ColumnName)
            End Get
			Set(value As Object)
                Me(Me.tableM_HtsC20x03.NofuKozaNumberColumn.ColumnName) = value
			End Set
        End Property

        Public Property NofuKozaNumber() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsC20x03.NofuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20x03' にある列 'NofuKozaNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20x03.NofuKozaNumberColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
