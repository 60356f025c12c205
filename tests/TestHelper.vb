Imports System.Reflection

''' <summary>
''' テストの共通処理：設定の初期化、モーダル画面の操作、コントロールのイベントの発生
''' </summary>
Public Module TestHelper

    ''' <summary>
    ''' Same key as the program's settings.
    ''' </summary>
    Public Const csRegKey As String = "Software\CT2013E"
    ''' <summary>
    ''' First failure inside a timer action; UseOption rethrows it after the forms close.
    ''' </summary>
    Private pv_oError As Exception
    ''' <summary>
    ''' Kept so UseOption can dispose timers still waiting.
    ''' </summary>
    Private pv_oTimers As New List(Of Timer)

    '設定を消し、テンプレートフォルダの写しを使う設定にして読み込む。写しのフォルダを返す
    Public Function ResetSettings(ByVal sUserLevel As String) As String
        Dim sTempDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "CT2013E.Test", "Template")
        Dim oKey As RegistryKey

        ' False means a missing key raises no error.
        Registry.CurrentUser.DeleteSubKeyTree(csRegKey, False)
        If IO.Directory.Exists(sTempDir) Then IO.Directory.Delete(sTempDir, True)
        ' Each test gets a fresh copy, so added or deleted templates do not leak into other tests.
        My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "Template"), sTempDir)
        oKey = Registry.CurrentUser.CreateSubKey(csRegKey)
        oKey.SetValue("UserLevel", sUserLevel)
        oKey.SetValue("TempDir", sTempDir)
        oKey.Close()
        ' Reloads so pb_typSubject points at the copied folder.
        ReadRegistry()
        Return sTempDir
    End Function

    '表示名が sTitle の画面が開いたら oAction を実行する（モーダル画面を操作するため）。
    '失敗は pv_oError に残して画面を閉じ、UseOption が投げ直す
    Public Sub WhenShown(ByVal sTitle As String, ByVal oAction As Action(Of Form))
        ' Ticks every 50 ms; after 200 ticks, about ten seconds, it stops looking.
        Dim oTimer As New Timer With {.Interval = 50}
        Dim nCount As Integer = 0

        AddHandler oTimer.Tick, _
            Sub()
                nCount += 1
                If nCount > 200 Then oTimer.Stop()
                ' The open forms are copied first because the action may open or close forms.
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If f.Text = sTitle AndAlso f.Visible Then
                        oTimer.Stop()
                        Try
                            oAction(f)
                        Catch ex As Exception
                            If pv_oError Is Nothing Then pv_oError = ex
                            ' A failing dialog is closed so the blocked modal call returns;
                            ' frmOption is left for UseOption's Finally to cancel.
                            If f.Visible And Not TypeOf f Is frmOption Then f.Close()
                        End Try
                        Exit For
                    End If
                Next
            End Sub
        oTimer.Start()
        pv_oTimers.Add(oTimer)
    End Sub

    'メッセージボックス（Mono の MessageBoxForm）が開いたら、その文を sMessage に足してボタン sButton を押す
    Public Sub AnswerMessage(ByVal sTitle As String, ByVal sButton As String, ByVal sMessage As Text.StringBuilder)
        WhenShown(sTitle, Sub(f)
                              ' Reads the private field msgbox_text of Mono's message box by
                              ' reflection.
                              sMessage.Append(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                              Press(f, sButton)
                          End Sub)
    End Sub

    '画面のボタン（表示名 sText）を押す
    Public Sub Press(ByVal f As Control, ByVal sText As String)
        ' Only the form's direct child controls are searched.
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text = sText Then
                CType(c, Button).PerformClick()
                Exit Sub
            End If
        Next
        Assert.Fail("ボタン「" & sText & "」がありません")
    End Sub

    'ツール → オプションで開いたオプション画面に oAction を実行する（開いたままならキャンセルで閉じる）。
    'プログラムのエラー表示（Error）が出たら失敗にする
    Public Sub UseOption(ByVal oAction As Action(Of frmOption))
        Dim frm As New frmMain
        Dim bOpened As Boolean = False
        Dim sError As New Text.StringBuilder

        pv_oError = Nothing
        ' Any program error box is answered so it cannot block, and its text fails the test at the
        ' end.
        AnswerMessage("Error", "OK", sError)
        WhenShown("オプション", Sub(f)
                                  bOpened = True
                                  Try
                                      oAction(CType(f, frmOption))
                                  Finally
                                      ' Cancel closes the form if the action left it open, so the
                                      ' menu call can return.
                                      If f.Visible Then CType(f, frmOption).btnCan.PerformClick()
                                  End Try
                              End Sub)
        ' Blocks while the modal option form is open; the timers drive it.
        frm.MenuTOption.PerformClick()
        '残った予約は次のテストに持ち越さない
        pv_oTimers.ForEach(Sub(t) t.Dispose())
        pv_oTimers.Clear()
        frm.Dispose()
        ' Rethrown before the other checks so the real failure is reported.
        If pv_oError IsNot Nothing Then Throw pv_oError
        Assert.IsTrue(bOpened, "オプション画面が開きません")
        Assert.AreEqual("", sError.ToString())
    End Sub

    'コントロールの On… メソッドを呼んでイベントを起こす（マウスやドラッグ＆ドロップの代わり）
    Public Sub Raise(ByVal c As Control, ByVal sMethod As String, ByVal e As EventArgs)
        ' NonPublic Instance finds the protected On... methods.
        c.GetType().GetMethod(sMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    'テスト出力順序の見本の見出し（【】の中）を空白区切りで返す
    Public Function SampleOrder(ByVal rch As RichTextBox) As String
        ' Keeps only heading lines and strips the brackets, e.g. "【問題１】" becomes "問題１".
        Return String.Join(" ", rch.Lines.Where(Function(s) s.StartsWith("【")).Select(Function(s) s.Trim("【"c, "】"c)))
    End Function

End Module
