' Fills a header user control with three labels: corporation type, filing type and blue/white
' return status. Load_control builds a user context from the given office, user, version and
' internal ID. It then fetches the client's basic and client information through the gateway,
' takes values from the first row of each table, and hands them to SetHeaderData. SetHeaderData
' maps the codes to Japanese label text and back colours. The three values live in fields and are
' only overwritten when the data contains them, so a later load that lacks a row or column keeps
' the earlier values.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Public Class uclHtsHeader
    ''' <summary>
    ''' Holds the latest gateway result; it is replaced on each Load_control call.
    ''' </summary>
    Private uclHtsHeaderData As HtsKomonsakiInfoResultData
    Private HblHtsBase As HtsBasicInfoData
    ''' <summary>
    ''' These code strings are converted with CInt in SetHeaderData, so they must hold integer text.
    ''' </summary>
    Private HojinKbn As String
    Private ShinkokuKbn As String
    Private AoiroShinkokuKbn As Boolean

    Public Sub Load_control(ByVal head_JimushoID As String, ByVal head_userID As String, ByVal head_Password As String, ByVal head_Version As Integer, ByVal head_NaibuID As Integer)
        Try
            Dim uclHtsHeaderuserContext As New UserContextData

            ' Only these five context values are set here.
            uclHtsHeaderuserContext.JimushoID = head_JimushoID
            uclHtsHeaderuserContext.User.UserID = head_userID
            uclHtsHeaderuserContext.User.Password = head_Password
            uclHtsHeaderuserContext.SubSystemVersion = head_Version
            uclHtsHeaderuserContext.Komonsaki.NaibuID = head_NaibuID

            Dim uclHtsHeaderGw As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsKomonsakiInfoBusinessLogicGW
            uclHtsHeaderData = uclHtsHeaderGw.GetData(uclHtsHeaderuserContext)

            Dim uclHtsHeaderbase As HtsBasicInfoData = uclHtsHeaderData.HtsBasicInfoData
            Dim uclHtsHeadertantou As CmmKomonsakiInfoData = uclHtsHeaderData.CmmKomonsakiInfoData

            Dim uclHtsHeaderbaseDt As HtsBasicInfoData.M_HtsBasicInfoDataTable = uclHtsHeaderbase.M_HtsBasicInfo
            Dim uclHtsHeadertantouDt As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = uclHtsHeadertantou.M_CmmKomonsakiInfo

            ' Both tables need at least one row, and only row 0 of each is read.
            If (uclHtsHeaderbase.M_HtsBasicInfo.Count > 0 And uclHtsHeadertantou.M_CmmKomonsakiInfo.Count > 0) Then

                ' Each column is copied only when it is not null, so a null column leaves the
                ' field as it was.
                If (Not uclHtsHeaderbaseDt(0).IsHojinKbnNull()) Then
                    HojinKbn = uclHtsHeaderbaseDt(0).HojinKbn
                End If

                If (Not uclHtsHeaderbaseDt(0).IsShinkokuKbnNull()) Then
                    ShinkokuKbn = uclHtsHeaderbaseDt(0).ShinkokuKbn
                End If

                ' The blue-return flag comes from the client information table, not from the basic
                ' information table.
                If (Not uclHtsHeadertantouDt(0).IsAoiroShinkokuKbnNull()) Then
                    AoiroShinkokuKbn = uclHtsHeadertantouDt(0).AoiroShinkokuKbn
                End If

            End If

            ' Runs even when either table was empty; the header then shows the field values as
            ' they stood before this call.
            SetHeaderData(HojinKbn, ShinkokuKbn, AoiroShinkokuKbn)
        Catch ex As Exception
            ' Any failure in the block, including a gateway error, is rethrown as Pap05Exception
            ' with the original exception as the inner exception.
            Throw New Pap05Exception("法人ヘッダー情報取得時にエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Members match the integer codes held in HojinKbn. For example, "2" converts to 2, which is
    ''' Cooperate and is shown as 協同 on grey.
    ''' </summary>
    Public Enum Hojin
        Normal = 0
        Pubt = 1
        Cooperate = 2
        Specific = 3
        Medical = 4
    End Enum

    Public Enum Sinkoku
        Fix = 0
        Correct = 1
        Middle = 2
    End Enum
    ''' <summary>
    ''' shinkokuHouhou receives the corporation-type code and sinkoKuKbn the filing code. A code
    ''' outside the enum values matches no Case and leaves that label's text and colour unchanged.
    ''' </summary>
    Public Sub SetHeaderData(ByVal shinkokuHouhou As String, ByVal sinkoKuKbn As String, ByVal aoiroKbn As Boolean)

        '申告方法
        Select Case CInt(shinkokuHouhou)
            ' Only Normal and Pubt get their own colours, red and yellow; the other three types
            ' share grey.
            Case Hojin.Normal
                Me.lblHojin.Text = "普通"
                '20171128 チップ表示 Start
                Me.lblHojin.BackColor = System.Drawing.Color.Red
                '20171128 チップ表示 End
            Case Hojin.Pubt
                Me.lblHojin.Text = "公益"
                '20171128 チップ表示 Start
                Me.lblHojin.BackColor = System.Drawing.Color.Yellow
                '20171128 チップ表示 End
            Case Hojin.Cooperate
                Me.lblHojin.Text = "協同"
                '20171128 チップ表示 Start
                Me.lblHojin.BackColor = System.Drawing.Color.Gray
                '20171128 チップ表示 End
            Case Hojin.Specific
                Me.lblHojin.Text = "特定"
                '20171128 チップ表示 Start
                Me.lblHojin.BackColor = System.Drawing.Color.Gray
                '20171128 チップ表示 End
            Case Hojin.Medical
                Me.lblHojin.Text = "医療"
                '20171128 チップ表示 Start
                Me.lblHojin.BackColor = System.Drawing.Color.Gray
                '20171128 チップ表示 End
        End Select

        '申告区分
        Select Case CInt(sinkoKuKbn)
            ' The filing type sets text only; this method never changes that label's back colour.
            Case Sinkoku.Fix
                Me.lblShinkoku.Text = "確定"
            Case Sinkoku.Correct
                Me.lblShinkoku.Text = "修正"
            Case Sinkoku.Middle
                Me.lblShinkoku.Text = "中間"
        End Select

        '青色白色分離区分
        If aoiroKbn = True Then
            ' True shows 青色 on powder blue and False shows 白色 on white, so this label is set on
            ' every call.
            Me.lblAoShiro.Text = "青色"
            '20171128 チップ表示 Start
            Me.lblAoShiro.BackColor = System.Drawing.Color.PowderBlue
            '20171128 チップ表示 End
        Else
            Me.lblAoShiro.Text = "白色"
            '20171128 チップ表示 Start
            Me.lblAoShiro.BackColor = System.Drawing.Color.White
            '20171128 チップ表示 End
        End If

    End Sub
End Class
