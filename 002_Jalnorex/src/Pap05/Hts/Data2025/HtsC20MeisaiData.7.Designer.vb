Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20MeisaiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsC20MeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KanyoZeirishiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''代行納税者(税理士名漢字)<para/>
        '''DB項目名:KANYO_ZEIRISHI_NAME
        '''</summary>
        Public Property KanyoZeirishiName() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.KanyoZeirishiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KanyoZeirishiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KanyoZeirishiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KanyoZeirishiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''代行納税者(税理士名_有無)<para/>
        '''DB項目名:KANYO_ZEIRISHI_NAME_KBN
        '''</summary>
        Public Property KanyoZeirishiNameKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KanyoZeirishiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KanyoZeirishiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KanyoZeirishiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTel() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KanyoZeirishiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''代行納税者(税理士電話番号)<para/>
        '''DB項目名:KANYO_ZEIRISHI_TEL
        '''</summary>
        Public Property KanyoZeirishiTel() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.KanyoZeirishiTelColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KanyoZeirishiTel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanyoZeirishiTelKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KanyoZeirishiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''代行納税者(税理士電話番号_有無)<para/>
        '''DB項目名:KANYO_ZEIRISHI_TEL_KBN
        '''</summary>
        Public Property KanyoZeirishiTelKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KanyoZeirishiTelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KanyoZeirishiTelKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KanyoZeirishiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoShurui() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.InyoShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.InyoShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''委任区分<para/>
        '''DB項目名:INYO_SHURUI
        '''</summary>
        Public Property InyoShurui() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.InyoShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'InyoShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.InyoShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoJigyoshoName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.InyoJigyoshoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.InyoJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所(事業所名・屋号)<para/>
        '''DB項目名:INYO_JIGYOSHO_NAME
        '''</summary>
        Public Property InyoJigyoshoName() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.InyoJigyoshoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'InyoJigyoshoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.InyoJigyoshoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoAddress() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.InyoAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.InyoAddressColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所(事業所住所)<para/>
        '''DB項目名:INYO_ADDRESS
        '''</summary>
        Public Property InyoAddress() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.InyoAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'InyoAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.InyoAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInyoJugyoshaTotal() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.InyoJugyoshaTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.InyoJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事業所(事業所従事者数)<para/>
        '''DB項目名:INYO_JUGYOSHA_TOTAL
        '''</summary>
        Public Property InyoJugyoshaTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.InyoJugyoshaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'InyoJugyoshaTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.InyoJugyoshaTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKozaNumber() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuKozaNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(納付書の納付書番号)<para/>
        '''DB項目名:NOFU_KOZA_NUMBER
        '''</summary>
        Public Property NofuKozaNumber() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuKozaNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuKozaNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKozaNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanyusya() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuKanyusyaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKanyusyaColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(納付書の納付者)<para/>
        '''DB項目名:NOFU_KANYUSYA
        '''</summary>
        Public Property NofuKanyusya() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuKanyusyaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuKanyusya' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKanyusyaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuSyoriJiko() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuSyoriJikoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuSyoriJikoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(納付書の処理事項)<para/>
        '''DB項目名:NOFU_SYORI_JIKO
        '''</summary>
        Public Property NofuSyoriJiko() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuSyoriJikoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuSyoriJiko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuSyoriJikoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanriNumber() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuKanriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(管理番号)<para/>
        '''DB項目名:NOFU_KANRI_NUMBER
        '''</summary>
        Public Property NofuKanriNumber() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuKanriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuKanriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKanriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKanriNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuKanriNumberKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKanriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(管理番号_有無)<para/>
        '''DB項目名:NOFU_KANRI_NUMBER_KBN
        '''</summary>
        Public Property NofuKanriNumberKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.NofuKanriNumberKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuKanriNumberKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKanriNumberKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(法人税)<para/>
        '''DB項目名:NOFU_HOJINZEI
        '''</summary>
        Public Property NofuHojinzei() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.NofuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(法人税_有無)<para/>
        '''DB項目名:NOFU_HOJINZEI_KBN
        '''</summary>
        Public Property NofuHojinzeiKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.NofuHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuHojinzeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKintowari() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuKintowariColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(均等割)<para/>
        '''DB項目名:NOFU_KINTOWARI
        '''</summary>
        Public Property NofuKintowari() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.NofuKintowariColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuKintowari' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKintowariColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKintowariKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuKintowariKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKintowariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(均等割_有無)<para/>
        '''DB項目名:NOFU_KINTOWARI_KBN
        '''</summary>
        Public Property NofuKintowariKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.NofuKintowariKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuKintowariKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKintowariKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuChienkin() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuChienkinColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuChienkinColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(遅延利息)<para/>
        '''DB項目名:NOFU_CHIENKIN
        '''</summary>
        Public Property NofuChienkin() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.NofuChienkinColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuChienkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuChienkinColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuMei() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuMeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuMeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(銘)<para/>
        '''DB項目名:NOFU_MEI
        '''</summary>
        Public Property NofuMei() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuMeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuMei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuMeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKoban() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuKobanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKobanColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(枝番)<para/>
        '''DB項目名:NOFU_KOBAN
        '''</summary>
        Public Property NofuKoban() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuKobanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuKoban' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKobanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKingaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(金額)<para/>
        '''DB項目名:NOFU_KINGAKU
        '''</summary>
        Public Property NofuKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.NofuKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''納付書利用の場合(合計額)<para/>
        '''DB項目名:NOFU_TOTAL
        '''</summary>
        Public Property NofuTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.NofuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuBankName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuBankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''還付金受取口座(銀行名をカナで表示)<para/>
        '''DB項目名:NOFU_BANK_NAME
        '''</summary>
        Public Property NofuBankName() As String
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC20Meisai.NofuBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuBankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuBankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuShitenName() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
