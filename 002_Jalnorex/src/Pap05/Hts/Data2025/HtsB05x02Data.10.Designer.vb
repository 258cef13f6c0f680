Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKasanJutoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKasanJutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKasanJutoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKasanKaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKaribaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKasanKaribaraiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKasanKaribaraiGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKasanSonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKasanSonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKasanSonkinGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKasanSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKasanSonkinGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKasanKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKimatsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKasanKimatsuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKasanKimatsuGaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKasanKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiZeiKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKishuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiZeiKishuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiZeiKishuGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiZeiToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiToukiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiZeiToukiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiZeiToukiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiZeiJutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiJutoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiZeiJutoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiJutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiZeiJutoGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiZeiKaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKaribaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiZeiKaribaraiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiZeiKaribaraiGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiZeiSonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiSonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiZeiSonkinGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiZeiSonkinGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiZeiKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKimatsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiZeiKimatsuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiZeiKimatsuGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiZeiKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiKinKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKishuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiKinKishuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiKinKishuGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiKinToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinToukiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiKinToukiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiKinToukiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiKinJutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinJutoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiKinJutoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinJutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiKinJutoGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiKinKaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKaribaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiKinKaribaraiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiKinKaribaraiGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiKinSonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinSonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiKinSonkinGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiKinSonkinGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuEntaiKinKimatsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKimatsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuEntaiKinKimatsuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKimatsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuEntaiKinKimatsuGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuEntaiKinKimatsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKataiZeiKishuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKishuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKataiZeiKishuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKishuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKataiZeiKishuGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKishuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKataiZeiToukiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiToukiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKataiZeiToukiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiToukiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKataiZeiToukiGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiToukiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKataiZeiJutoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiJutoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKataiZeiJutoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiJutoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKataiZeiJutoGaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiJutoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKataiZeiKaribaraiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKaribaraiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKataiZeiKaribaraiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKaribaraiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKataiZeiKaribaraiGaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiKaribaraiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherFusannyuKataiZeiSonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiSonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''
        '''        用途：マスタ項目
        '''        桁数：9(17,2)
        '''        
        '''</summary>
        Public Property OtherFusannyuKataiZeiSonkinGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiSonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'OtherFusannyuKataiZeiSonkinGaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.OtherFusannyuKataiZeiSonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
