''' <summary>
''' 申告書入力登録でデータを受け渡す場合に使用するDataHolder
''' </summary>
''' <remarks></remarks>
Public Class HtsShinkokushoInputDataHolder
    Inherits Framework.UI.DataHolder


#Region "プロパティ"
    ''' <summary>
    ''' 申告書入力データ
    ''' </summary>
    Private m_ShinkokushoInputData As Hts.Data2025.HtsShinkokushoInputData
    ''' <summary>
    ''' Passes the input data between screens as one object; the property stores and returns it with
    ''' no validation.
    ''' </summary>
    Public Property ShinkokushoInputData() As Hts.Data2025.HtsShinkokushoInputData
        Get
            Return m_ShinkokushoInputData
        End Get
        Set(ByVal value As Hts.Data2025.HtsShinkokushoInputData)
            m_ShinkokushoInputData = value
        End Set
    End Property

    ''' <summary>
    ''' 返り値 列挙体プロパティ
    ''' </summary>
    Private m_formreturn As enumFormreturn
    ''' <summary>
    ''' Defaults to Yes, the first enum member with value 0, until a caller sets it.
    ''' </summary>
    Public Property formreturn() As enumFormreturn
        Get
            Return m_formreturn
        End Get
        Set(ByVal value As enumFormreturn)
            m_formreturn = value
        End Set
    End Property

    ''' <summary>
    ''' 引用元区分
    ''' </summary>
    Private m_InyoMotoKbn As Boolean = False
    ''' <summary>
    ''' Starts False; the holder only stores the flag and never acts on it, so its meaning rests
    ''' with the forms that read it.
    ''' </summary>
    Public Property InyoMotoKbn() As Boolean
        Get
            Return m_InyoMotoKbn
        End Get
        Set(ByVal value As Boolean)
            m_InyoMotoKbn = value
        End Set
    End Property

#End Region

#Region "列挙体"


    ''' <summary>
    ''' 返り値用 列挙体
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum enumFormreturn

        ''' <summary>
        ''' はい
        ''' </summary>
        Yes

        ''' <summary>
        ''' いいえ
        ''' </summary>
        No

    End Enum

#End Region

End Class
