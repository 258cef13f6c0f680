' Shows a tree of payment-slip (納付書) pages, loads their shared data, and saves that data back when
' the form closes. On load it takes an exclusion lock and fetches HtsNofushoOutputData through the
' business logic gateway. It then renames two tree nodes, builds and initializes the pages with
' that same data object, and checks either the definite or the provisional (予定) slip nodes
' depending on the first basic-info row. On closing it shows a progress dialog, writes the data
' back through the gateway, and releases the lock in Finally. setCheck lets callers tick or untick
' any node under "Nofusho" by its key.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinEditors

Imports System.ComponentModel


''' clsの作成について
''' 　・このファイルは改変しないで下さい。
<ClassVersion("11.4.1")> _
Public Class frmHtsNofushoOutput
    Inherits frmHtsTreeInputBase2

    Private Sub frmHtsNofushoOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '排他制御：登録処理
            ExclusionRegist()
            ' When the lock fails, loading stops here, and the Closing handler also returns early
            ' without saving or releasing.
            If IsExclusionError = True Then
                'ロックした事で次の処理をさせない場合にセット
                Return
            End If


            'フォームの初期表示。
            Dim clsBLGW As New HtsNofushoOutputBusinessLogicGW()
            ' This one object is later passed to every page and to SetData on close.
            HtsNofushoOutputData = clsBLGW.GetData(Me.UserContext)
            '納付書メニューの名前を変更する
            With treBase.Nodes(0).Nodes("frmHtsNofushoDofukenKakuteiInput")
                .Text = "法人道府県民税・事業税・特別法人事業税"
                ' Tag keeps the comma-separated layout with the node key as its first field.
                .Tag = "frmHtsNofushoDofukenKakuteiInput,,shtNofusho"
            End With

            With treBase.Nodes(0).Nodes("frmHtsYoteiNofushoDofukenKakuteiInput")
                .Text = "（予定）法人道府県民税・事業税・特別法人事業税"
                .Tag = "frmHtsYoteiNofushoDofukenKakuteiInput,,shtNofusho"
            End With

            'インスタンス作成処理
            CreateInstance()

            'ツリーの開閉を開く
            Me.treBase.ExpandAll()


            '各フォームに初期表示処理
            Dim page As frmHtsTreePageBase2
            ' Pages exist only after CreateInstance, so this loop must run after it.
            For Each page In Me.Pages
                page.Initialize(Me.UserContext, HtsNofushoOutputData)
            Next

            'ヘッダへの事業所の初期表示
            Me.UclHtsHeader1.Load_control(Me.UserContext.JimushoID, _
                                                   Me.UserContext.User.UserID, _
                                                   Me.UserContext.User.Password, _
                                                   Me.UserContext.SubSystemVersion, _
                                                   Me.UserContext.Komonsaki.NaibuID)


            '確定納付の情報登録されている場合
            If 0 < HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo.Count Then
                ' The null check must come before reading NofuShinkokuKbn, because a typed DataRow
                ' throws when a null column is read; a null value checks the definite nodes, the
                ' same result as the Else branch.
                If HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo(0).IsNofuShinkokuKbnNull = True Then
                    'ノードの表示を変更
                    treBase.Nodes("Nofusho").Nodes("frmHtsYoteiNofushoDofukenKakuteiInput").CheckedState = CheckState.Unchecked
                    ' This node's key ends with CR LF, and lookups must match it exactly.
                    treBase.Nodes("Nofusho").Nodes("frmHtsYoteiNofushoShichosonInput" & vbCr & vbLf).CheckedState = CheckState.Unchecked
                    treBase.Nodes("Nofusho").Nodes("frmHtsNofushoDofukenKakuteiInput").CheckedState = CheckState.Checked
                    treBase.Nodes("Nofusho").Nodes("frmHtsNofushoShichosonInput").CheckedState = CheckState.Checked
                    Exit Try
                End If


                ' For example, "1" checks the two provisional (予定) nodes, while any other value,
                ' such as "2", checks the two definite nodes.
                If HtsNofushoOutputData.HtsBasicInfoData.M_HtsBasicInfo(0).NofuShinkokuKbn = "1" Then
                    'ノードの表示を変更
                    treBase.Nodes("Nofusho").Nodes("frmHtsNofushoDofukenKakuteiInput").CheckedState = CheckState.Unchecked
                    treBase.Nodes("Nofusho").Nodes("frmHtsNofushoShichosonInput").CheckedState = CheckState.Unchecked
                    treBase.Nodes("Nofusho").Nodes("frmHtsYoteiNofushoDofukenKakuteiInput").CheckedState = CheckState.Checked
                    treBase.Nodes("Nofusho").Nodes("frmHtsYoteiNofushoShichosonInput" & vbCr & vbLf).CheckedState = CheckState.Checked
                Else
                    'ノードの表示を変更
                    treBase.Nodes("Nofusho").Nodes("frmHtsYoteiNofushoDofukenKakuteiInput").CheckedState = CheckState.Unchecked
                    treBase.Nodes("Nofusho").Nodes("frmHtsYoteiNofushoShichosonInput" & vbCr & vbLf).CheckedState = CheckState.Unchecked
                    treBase.Nodes("Nofusho").Nodes("frmHtsNofushoDofukenKakuteiInput").CheckedState = CheckState.Checked
                    treBase.Nodes("Nofusho").Nodes("frmHtsNofushoShichosonInput").CheckedState = CheckState.Checked
                End If


            End If


        Catch ex As Exception
            'エラーの場合には終了
            Call UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' If the lock failed on load, the handler returns before the Try block, so nothing is saved
    ''' and ExclusionRelease is not called.
    ''' </summary>
    Private Sub frmHtsNofushoOutput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        'エラーの場合には終了
        If IsExclusionError = True Then
            Return
        End If

        Dim prgDialog As New JalnorexProgressDialog


        Try
            prgDialog.Title = "処理中"
            prgDialog.Message = "ただ今、処理をおこなっています。　　　　しばらくお待ちください. . ."
            prgDialog.UseWaitMessage = True
            prgDialog.Show()

            '全フォーム終了
            If IsAllCloseFlag = True Then
                ' A Return inside Try still runs Finally, so the dialog is disposed and the lock
                ' is released, but SetData is skipped.
                Return
            End If

            '次画面(オンライン)に移るかチェックを行う
            If CType(Me.CurrentPage, frmHtsTreePageBase2).PageClose = True Then
                '次画面に続く時はすべて終了する
                e.Cancel = True
            End If

            ' The save runs whether or not the close was cancelled above.
            Dim clsBLGW As New HtsNofushoOutputBusinessLogicGW()
            clsBLGW.SetData(Me.UserContext, HtsNofushoOutputData)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            '排他制御
            prgDialog.Dispose()

            ' Being in Finally, the release runs even when SetData throws.
            ExclusionRelease()
        End Try

    End Sub

    Public Sub setCheck(ByVal mName As String, ByVal mValue As System.Windows.Forms.CheckState)
        ' mName must equal the node key exactly, including the trailing CR LF on the provisional
        ' Shichoson node.
        treBase.Nodes("Nofusho").Nodes(mName).CheckedState = mValue
    End Sub
End Class
