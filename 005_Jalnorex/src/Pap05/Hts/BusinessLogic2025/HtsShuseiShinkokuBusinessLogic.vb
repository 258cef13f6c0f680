' Copies the current client to a new client ID and a new internal ID. GetKomonsakiID finds a free
' five-digit ID starting with 9. BackUpData takes the new ID as newKomonsakiID and works inside
' one SQL transaction: it copies each in-use subsystem's tables and the common tables under a
' freshly numbered internal ID, inserts the client-info row, runs a series of HTS updates, and
' then grants copy permission.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports System.Data.SqlClient
Namespace Pap05.Hts.BusinessLogic2025
    '１　１０．０．０　２０１４年度対応改正
    '　　　１．控除版への対応
    <ClassVersion("10.0.0")>
    Public Class HtsShuseiShinkokuBusinessLogic
        Inherits BusinessLogicBase

        Private userdata As UserContextData
        'サブシステム
        Private SubSystemIDALL() As String = {SubSystemIDList.Zai, SubSystemIDList.Hts, SubSystemIDList.Kus, SubSystemIDList.Jgs, _
                                                        SubSystemIDList.Gsk, SubSystemIDList.Shz, SubSystemIDList.Nen, SubSystemIDList.Hcs, SubSystemIDList.Htt, _
                                                        SubSystemIDList.Nky}

        ''' <summary>
        ''' コピー先顧問先IDを取得
        ''' </summary>
        ''' <param name="usercontext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetKomonsakiID(ByVal usercontext As UserContextData) As String
            Dim KomonsakiID As String = usercontext.Komonsaki.KomonsakiID
            Dim dac As CmmKomonsakiInfoDac = New CmmKomonsakiInfoDac
            Dim i As Integer
            ' Keeps characters 1 to 4 of the current ID and prefixes "9", so "12345" becomes
            ' "92345"; the ID needs at least five characters or Substring throws.
            Dim strNewKomonsakiID As String = "9" & KomonsakiID.Substring(1, 4)
            Dim nNewKomonsakiID As Integer = Integer.Parse(strNewKomonsakiID)

            Dim ds As DataSet = dac.GetKomonsakiId(usercontext.JimushoID, strNewKomonsakiID, Nothing, Nothing, usercontext.SubSystemVersion)
            Dim dt As DataTable = ds.Tables("M_CmmKomonsakiInfo")
            If dt.Rows.Count = 0 Then
                Return strNewKomonsakiID
            Else
                ' If the first candidate is taken, the scan goes upward to 99999 and then wraps
                ' from 90001 up through the starting number, so from 92345 the order is 92345,
                ' 92346 … 99999, 90001 … 92345. Each candidate is zero-padded to five digits and
                ' checked with its own query.
                For i = nNewKomonsakiID To 99999
                    strNewKomonsakiID = i.ToString("00000")
                    ds = dac.GetKomonsakiId(usercontext.JimushoID, strNewKomonsakiID, Nothing, Nothing, usercontext.SubSystemVersion)
                    dt = ds.Tables("M_CmmKomonsakiInfo")
                    If dt.Rows.Count = 0 Then
                        Return strNewKomonsakiID
                    End If
                Next

                For i = 90001 To nNewKomonsakiID
                    strNewKomonsakiID = i.ToString("00000")
                    ds = dac.GetKomonsakiId(usercontext.JimushoID, strNewKomonsakiID, Nothing, Nothing, usercontext.SubSystemVersion)
                    dt = ds.Tables("M_CmmKomonsakiInfo")
                    If dt.Rows.Count = 0 Then
                        Return strNewKomonsakiID
                    End If
                Next
            End If
            ' Reached only when every number from 90001 to 99999 is taken.
            Return "0"
        End Function

        ''' <summary>
        ''' 過去バックアップを取る処理
        ''' </summary>
        ''' <remarks></remarks>
        Public Function BackUpData(ByVal usercontext As UserContextData, ByVal newKomonsakiID As String) As Framework.Data.ResultData
            Dim senban As FwkSaibanLogic = New FwkSaibanLogic
            Dim ldl As New DataListLogic

            Dim shusei As New Jalnorex.Pap05.Hts.DataAccess2025.HtsShuseiShinkokuDac
            Dim dac As HtsB010CommonDac = New HtsB010CommonDac()

            Dim komonsakiID_New As Integer

            Dim i As Integer
            Dim tableNames() As String


            Dim naibuID As Integer = usercontext.Komonsaki.NaibuID
            Dim Connection As SqlClient.SqlConnection = Nothing

            Try

                '送信側が使用中のサブシステムの最新世代のデータをコピーする
                '------------------------------------
                '接続の確立とトランザクション開始
                '1.バックアップの中からHTS～ZAIの数件目を取得する。

                Connection = Framework.DataAccess.Connection.Create("Pap05DB")
                Connection.Open()
                Dim transaction As SqlClient.SqlTransaction = Connection.BeginTransaction

                Try

                    '顧問先ID取得関数
                    komonsakiID_New = senban.GetNumber(usercontext, "NaibuID")

                    'リストの存在するサブシステム分回す
                    For i = 0 To SubSystemIDALL.Length - 1
                        'サブシステムを使用しているか判定
                        If shusei.GetSubSystemUseFlg(SubSystemIDALL(i), _
                                                    usercontext.JimushoID, _
                                                    usercontext.Komonsaki.NaibuID, _
                                                    Nothing, Nothing) Then

                            Dim DataListVersion As Integer = shusei.GetSubSystemDataVersion(SubSystemIDALL(i), _
                                                                                            usercontext.JimushoID, _
                                                                                            usercontext.Komonsaki.NaibuID, _
                                                                                            Connection, transaction)


                            tableNames = ldl.GetDataList(usercontext, SubSystemIDALL(i), DataListVersion, "2")
                            If tableNames IsNot Nothing Then
                                ' Each table is copied with its own call, all through the shared
                                ' connection and transaction.
                                For ii = 0 To UBound(tableNames)
                                    shusei.CopyFwk_Datalist(komonsakiID_New, tableNames(ii), usercontext, Connection, transaction, 0)
                                Next
                            End If
                        End If
                    Next
                    '顧問先情報マスタのinsert
                    shusei.CmmKomonsakiInfoInsert(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, _
                                                  komonsakiID_New, newKomonsakiID, usercontext.User.UserID, Connection, transaction, 0)

                    '申告年度開始決算期間情報を作成
                    tableNames = ldl.GetDataList(usercontext, SubSystemIDList.Cmm, 0, "2")
                    If Not tableNames Is Nothing Then
                        For i = 0 To UBound(tableNames)
                            ' M_CmmKomonsakiInfo is left out of this common-table copy, because
                            ' the client row for the new ID is written by CmmKomonsakiInfoInsert
                            ' above.
                            If tableNames(i) = "M_CmmKomonsakiInfo" Then

                            Else
                                shusei.CopyFwk_Datalist(komonsakiID_New, tableNames(i), usercontext, Connection, transaction, 0)
                            End If

                        Next
                    End If

                    '処理区分更新
                    shusei.HtsBasicInfoUpadte(usercontext, Connection, transaction)

                    'HTS_B01更新
                    shusei.HtsB01Upadte(usercontext, Connection, transaction)

                    '共同事業組合等の情報更新
                    shusei.HtsB01KyodoKumiaiNadoUpadte(usercontext, Connection, transaction)

                    'C06の新規作成 追加 20111031
                    shusei.HtsC06Update(usercontext, Connection, transaction)

                    shusei.HtsC06Sono2Update(usercontext, Connection, transaction)

                    'C20の新規作成 追加 20111122
                    shusei.HtsC20MeisaiUpdate(usercontext, Connection, transaction)

                    '適用額明細（共通）の新規作成 追加 20111122
                    shusei.HtsTekiyogakuMeisaiKyotsuUpdate(usercontext, Connection, transaction)

                    dac.HtsB010CommonUpdate(usercontext, Connection, transaction)

                    '顧問先コピー権限情報作成
                    Dim fwkAccesser As New FwkAccessControllerLogic()
                    ' This call gets Nothing for its last two arguments instead of the connection
                    ' and transaction used above.
                    fwkAccesser.SetCopyKomonsakiPermission(usercontext, _
                                                                    usercontext.Komonsaki.KomonsakiID, _
                                                                    newKomonsakiID, _
                                                                    Nothing, Nothing)

                    ' The commit runs only after every step has succeeded; a throw anywhere before
                    ' it lands in the Catch below.
                    transaction.Commit()
                Catch ex As Exception
                    transaction.Rollback()
                    Throw
                End Try
            Catch ex As Exception
                Throw ex
            Finally
                If Not Connection Is Nothing Then
                    Connection.Dispose()
                End If
            End Try


        End Function

    End Class
End Namespace
