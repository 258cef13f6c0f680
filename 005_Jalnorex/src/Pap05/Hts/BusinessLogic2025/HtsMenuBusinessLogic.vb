' Reads and writes menu data through HtsMenuDac, and checks for and runs a data conversion through
' a class loaded by name from the Hts.Convert.BusinessLogic.dll assembly at run time. GetData and
' SetData pass straight to the data access class. CheckUpdateVersion and ExecConvert both reload
' the menu data and read UpdateVersion from its first basic-info row, so that row must exist.
' ExecConvert reads table data, passes it to the loaded class for conversion, and writes the
' converted data back inside a single transaction.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025

  ''' <summary>
  ''' メニュー情報のビジネスロジッククラス
  ''' </summary>
  <ClassVersion("10.1.0")> Public Class HtsMenuBusinessLogic : Inherits BusinessLogicBase
    ' 2025年度パッケージ適用のため、Convertロジックは2025年度のものを使用
    Private Const ConvertVersion As Integer = 2025
    Private m_MenuResultData As HtsMenuResultData

    ' コンバートクラス名(リフレクション関数に渡す値)を作成 
    Private convertClassName As String = String.Format("HtsConvert{0}Logic", ConvertVersion)

    ''' <summary>
    ''' メニュー情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>メニュー情報結果クラス</returns>
    Public Function GetData(ByVal userContext As UserContextData) As HtsMenuResultData
      Dim htsMenuDac As New HtsMenuDac
      Dim resultData As HtsMenuResultData

      ' Returns the data access result unchanged, with no checks or error handling of its own.
      resultData = htsMenuDac.SelectData(userContext)
      Return resultData

    End Function

    ''' <summary>
    ''' メニュー情報をＤＢへ出力する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="resultData">メニュー情報結果クラス</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsMenuResultData)
      Dim htsMenuDac As New HtsMenuDac

      ' The write runs without a transaction or try block here, so any failure reaches the caller.
      htsMenuDac.DeleteInsertData(userContext, resultData)

    End Sub

    ''' <summary>
    ''' 更新バージョンチェック処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>Boolean</returns>
    Public Function CheckUpdateVersion(ByVal userContext As UserContextData) As Boolean
      Dim htsMenuDac As New HtsMenuDac
      Dim knsDac As New KomonsakiUtilDac
      Dim convertLogic As Object
      Dim prms() As Object
      Dim result As Boolean
      Dim m_HtsMenuResultData As HtsMenuResultData

      ' The data is fetched fresh from the database for each check, not taken from a cached field.
      m_HtsMenuResultData = htsMenuDac.SelectData(userContext)

      ' Convertがアプリケーション上どのバージョンかを指定
      convertLogic = InstanceUtil.CreateInstance("Hts.Convert.BusinessLogic.dll", convertClassName, Nothing)

      ' コンバートが必要かをチェック
      prms = New Object(0) {}
      ' NStr turns the stored version into a string before it is passed to the convert class.
      prms(0) = NullReplace.NStr(m_HtsMenuResultData.HtsBasicInfoData.M_HtsBasicInfo(0).UpdateVersion)
      ' The method's answer is just RequireConvert's return value converted with CBool.
      result = CBool(InstanceUtil.ExcuteInstanceMethod(convertLogic, "RequireConvert", prms))

      If result = True Then
        Return True
      Else
        Return False
      End If

    End Function

    ''' <summary>
    ''' コンバート処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Sub ExecConvert(ByVal userContext As UserContextData)
      Dim convertLogic As Object
      Dim prms() As Object
      Dim convertDs As DataSet
      Dim m_HtsMenuDac As New HtsMenuDac
      Dim m_HtsMenuResultData As HtsMenuResultData
      Dim knsDac As New KomonsakiUtilDac
      Dim tableData As DataSet
      Dim con As SqlClient.SqlConnection = Nothing
      Dim tran As SqlClient.SqlTransaction = Nothing

      m_HtsMenuResultData = m_HtsMenuDac.SelectData(userContext)

      ' Convertがアプリケーション上どのバージョンかを指定
      convertLogic = InstanceUtil.CreateInstance("Hts.Convert.BusinessLogic.dll", convertClassName, Nothing)

      prms = New Object(0) {}
      prms(0) = NullReplace.NStr(m_HtsMenuResultData.HtsBasicInfoData.M_HtsBasicInfo(0).UpdateVersion)

      Try
        ' One connection and transaction are shared by GetTableData, MenuConvertController and
        ' PutTableData, so they read and write as one unit.
        con = Connection.Create("Pap05DB")
        con.Open()
        tran = con.BeginTransaction()

        tableData = knsDac.GetTableData(userContext, False, con, tran)

        convertDs = CType(InstanceUtil.ExcuteInstanceMethod(convertLogic, "MenuConvertController", _
                      New Object() {userContext, False, tableData, NullReplace.NStr(m_HtsMenuResultData.HtsBasicInfoData.M_HtsBasicInfo(0).UpdateVersion), con, tran}), DataSet)

        ' The flag is read from the first row of the table "M_HtsBasicInfo2025". AndAlso means
        ' PutTableData runs only when that flag is True. The commit happens only when both are
        ' True; otherwise nothing is committed and no rollback is called here.
        If NullReplace.NBool(convertDs.Tables(String.Format("M_HtsBasicInfo{0}", ConvertVersion)).Rows(0)("ConvertFlg")) _
                  AndAlso knsDac.PutTableData(userContext, convertDs, ConvertVersion, con, tran) Then
          tran.Commit()
        End If
      Catch ex As Exception
        ' Rollback is only possible once BeginTransaction has succeeded. The original error is
        ' kept as the inner exception.
        If Not tran Is Nothing Then tran.Rollback()
        Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
      Finally
        ' The connection is closed whether the conversion succeeded, was skipped, or failed.
        If Not con Is Nothing Then
          con.Close()
          con.Dispose()
        End If
      End Try

    End Sub

  End Class
  
End Namespace
