''' <summary>
''' オプション画面（ツール → オプション）：設定の表示・保存、OK の確認、キャンセル、データフォルダの変更
''' </summary>
<Apartment(Threading.ApartmentState.STA)>
Public Class OptionTest

    '保存した値が表示され、normal ではデータフォルダを変更できない
    <TestCase("normal", False)>
    <TestCase("admin", True)>
    Public Sub OpenShowsSavedValues(ByVal sUserLevel As String, ByVal bDataDirEnabled As Boolean)
        Dim oKey As RegistryKey

        ' ResetSettings clears the key first, so the values written below are the only saved
        ' options apart from UserLevel and TempDir.
        ResetSettings(sUserLevel)
        oKey = Registry.CurrentUser.CreateSubKey(csRegKey)
        oKey.SetValue("DataDir", "/data/ct")
        oKey.SetValue("WordPro", "Ichitaro")
        ' 3 is the code WriteRegistry uses for rdoBetubetu, which also drives the sample shown on
        ' the order tab.
        oKey.SetValue("OutputOrder", 3)
        ' Info checkboxes are stored under their control names.
        oKey.SetValue("chkInfoMemo", True)
        oKey.SetValue("chkInfoToi", False)
        oKey.Close()

        UseOption(Sub(f)
                      Assert.AreEqual("/data/ct", f.txtDataDir.Text)
                      Assert.IsTrue(f.rdoIchitaro.Checked)
                      ' The Ichitaro list comes from the copied ICHITARO folder, sorted ordinally.
                      Assert.AreEqual("A4横段組.jtt", f.lstSelectFormat.Items(0))
                      Assert.IsTrue(f.rdoBetubetu.Checked)
                      Assert.AreEqual("問題１ 問題２ 解答１ 解答２ 解説１ 解説２", SampleOrder(f.rchJunjoSample))
                      Assert.IsTrue(f.chkInfoMemo.Checked)
                      Assert.IsFalse(f.chkInfoToi.Checked)
                      ' Only admin may edit the data folder, both in the text box and with its
                      ' button.
                      Assert.AreEqual(bDataDirEnabled, f.txtDataDir.Enabled)
                      Assert.AreEqual(bDataDirEnabled, f.btnDataDirEdit.Enabled)
                  End Sub)
    End Sub

    'OK で保存した設定は、開き直しても再起動しても残る
    <Test()> Public Sub OkSavesSettings()
        ResetSettings("normal")
        UseOption(Sub(f)
                      f.rdoManual.Checked = True
                      f.chkHistory.Checked = False
                      f.rdoUnitDai.Checked = True
                      f.rdoToiSonota.PerformClick()
                      f.chkInfoJoken.Checked = True
                      ' The selected item is what becomes DefaultTemplate when OK saves.
                      f.lstSelectFormat.SelectedItem = "B5縦.dot"
                      f.btnOK.PerformClick()
                      Assert.IsFalse(f.Visible)
                  End Sub)
        ' OK has already updated the in-memory default before any re-read.
        Assert.AreEqual("B5縦.dot", pb_typSubject.sDefaultTemplate)

        ' Reloading the settings stands in for a restart.
        ReadRegistry()
        UseOption(Sub(f)
                      Assert.IsTrue(f.rdoManual.Checked)
                      Assert.IsFalse(f.chkHistory.Checked)
                      Assert.IsTrue(f.rdoUnitDai.Checked)
                      Assert.IsTrue(f.rdoToiSonota.Checked)
                      Assert.IsTrue(f.chkInfoJoken.Checked)
                      Assert.AreEqual("B5縦.dot", f.lstSelectFormat.SelectedItem)
                  End Sub)
    End Sub

    'admin の OK はデータフォルダを確かめる：科目のフォルダが一つでもあるか空欄なら受け付ける（normal は確かめない）
    <TestCase("admin", "", True)>
    <TestCase("admin", "PDF", True)>
    <TestCase("admin", "XYZ", False)>
    <TestCase("normal", "XYZ", True)>
    Public Sub OkChecksDataFolder(ByVal sUserLevel As String, ByVal sSubFolder As String, ByVal bAccepted As Boolean)
        Dim sDataDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "CT2013E.Test", "Data")
        Dim sMessage As New Text.StringBuilder

        ResetSettings(sUserLevel)
        If IO.Directory.Exists(sDataDir) Then IO.Directory.Delete(sDataDir, True)
        ' The subject folder E matches the default SubjectCode; with sSubFolder "" the path has an
        ' empty segment, so E sits directly under Data.
        IO.Directory.CreateDirectory(sDataDir & "\" & sSubFolder & "\E\P000")
        ' For the blank case the text box gets a single space, which admin OK accepts as empty.
        If sSubFolder = "" Then sDataDir = " "

        UseOption(Sub(f)
                      f.txtDataDir.Text = sDataDir
                      ' Another tab is selected first so that a rejection can be seen switching
                      ' back to tab 0.
                      f.TabControl1.SelectedIndex = 1
                      ' The handler is registered before the click because the message box is
                      ' modal and PerformClick returns only after it closes.
                      AnswerMessage("エラー", "OK", sMessage)
                      f.btnOK.PerformClick()
                      ' A hidden form means OK closed it, so the value was accepted.
                      Assert.AreEqual(bAccepted, Not f.Visible)
                      If Not bAccepted Then
                          Assert.AreEqual("設定したデータフォルダは存在しません", sMessage.ToString())
                          Assert.AreEqual(0, f.TabControl1.SelectedIndex)
                      End If
                  End Sub)
    End Sub

    '問題・解答・解説のどれにもチェックがなければ OK を受け付けず、詳細のタブを開く
    <Test()> Public Sub OkNeedsToiAnsOrExp()
        Dim sMessage As New Text.StringBuilder

        ResetSettings("normal")
        UseOption(Sub(f)
                      f.chkInfoToi.Checked = False
                      f.chkInfoAns.Checked = False
                      f.chkInfoExp.Checked = False
                      AnswerMessage("エラー", "OK", sMessage)
                      f.btnOK.PerformClick()
                      Assert.IsTrue(f.Visible)
                      StringAssert.StartsWith("テスト出力情報が選択されていません。", sMessage.ToString())
                      ' Tab 2 is the detail tab holding the info checkboxes.
                      Assert.AreEqual(2, f.TabControl1.SelectedIndex)
                  End Sub)
    End Sub

    'キャンセルは保存せずに閉じ、閉じるボタン（Alt+F4）では閉じない
    <Test()> Public Sub CancelClosesWithoutSaving()
        ResetSettings("normal")
        UseOption(Sub(f)
                      f.rdoManual.Checked = True
                      ' Close stands in for the close box and is refused, so the form stays open.
                      f.Close()
                      Assert.IsTrue(f.Visible)
                      f.btnCan.PerformClick()
                      Assert.IsFalse(f.Visible)
                  End Sub)
        ' A freshly opened form still shows auto, proving Cancel saved nothing.
        UseOption(Sub(f) Assert.IsTrue(f.rdoAuto.Checked))
    End Sub

    '変更はフォルダ選択を今のパスで開き、選んだフォルダを入れる
    <Test()> Public Sub ChangeBrowsesFromCurrentFolder()
        'Mono のフォルダ選択は、デスクトップの下のフォルダだけを選んだ状態で開く
        Dim sDataDir As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "CT2013E.Test")

        ' Admin is needed because the change button is disabled for normal users.
        ResetSettings("admin")
        IO.Directory.CreateDirectory(IO.Path.Combine(sDataDir, "sub"))
        UseOption(Sub(f)
                      f.txtDataDir.Text = sDataDir
                      WhenShown("Browse For Folder", _
                                Sub(dlg)
                                    ' The dialog opens with the current folder selected, so its
                                    ' child "sub" is found under SelectedNode.
                                    Dim tv As TreeView = dlg.Controls.OfType(Of TreeView).First()
                                    tv.SelectedNode.Expand()
                                    tv.SelectedNode = tv.SelectedNode.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "sub")
                                    Press(dlg, "OK")
                                End Sub)
                      ' This click blocks on the modal folder dialog while the timer action above
                      ' drives it.
                      f.btnDataDirEdit.PerformClick()
                      Assert.AreEqual(IO.Path.Combine(sDataDir, "sub"), f.txtDataDir.Text)
                  End Sub)
        IO.Directory.Delete(sDataDir, True)
    End Sub

End Class
