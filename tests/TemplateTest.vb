''' <summary>
''' オプション画面のテンプレート一覧（切り替え・追加・ドロップ・削除・プレビュー・ヒント・ドラッグ）と出力順序の見本
''' </summary>
<Apartment(Threading.ApartmentState.STA)>
Public Class TemplateTest

    ''' <summary>
    ''' Fresh copy of the template folder from ResetSettings for each test.
    ''' </summary>
    Private pv_sTempDir As String
    Private pv_sSourceDir As String

    <SetUp()> Public Sub SetUp()
        pv_sTempDir = ResetSettings("normal")
        ' Source files live outside the template folder so adding really copies between folders.
        pv_sSourceDir = IO.Path.Combine(IO.Path.GetTempPath(), "CT2013E.Test", "Source")
        If IO.Directory.Exists(pv_sSourceDir) Then IO.Directory.Delete(pv_sSourceDir, True)
        IO.Directory.CreateDirectory(pv_sSourceDir)
    End Sub

    '追加するテンプレートの元ファイルを作る
    Private Function NewSourceFile(ByVal sName As String) As String
        NewSourceFile = IO.Path.Combine(pv_sSourceDir, sName)
        ' Empty content is enough; only the name and extension matter to the list.
        IO.File.WriteAllText(NewSourceFile, "")
    End Function

    'Word / 一太郎 を切り替えると、そのフォルダのテンプレート（だけ）が並ぶ
    <Test()> Public Sub SwitchingWordProListsItsTemplates()
        ' A .txt file in the Ichitaro folder must not appear in the list.
        IO.File.WriteAllText(IO.Path.Combine(pv_sTempDir, "ICHITARO", "メモ.txt"), "")
        UseOption(Sub(f)
                      f.rdoIchitaro.PerformClick()
                      ' Nine .jtt/.jttc files in the copy, with the .txt excluded.
                      Assert.AreEqual(9, f.lstSelectFormat.Items.Count)
                      Assert.AreEqual("B5縦.jtt", f.lstSelectFormat.Items(8))
                      f.rdoWord.PerformClick()
                      Assert.AreEqual("B5縦.dot", f.lstSelectFormat.Items(8))
                  End Sub)
    End Sub

    'ﾃﾝﾌﾟﾚｰﾄ追加は選んだファイルをフォルダに写し、一覧を更新して既定のテンプレートを選び直す（拡張子の大文字小文字は問わない）
    <TestCase("自作.dot")>
    <TestCase("大文字.DOT")>
    Public Sub AddTemplateCopiesChosenFile(ByVal sName As String)
        Dim sFile As String = NewSourceFile(sName)

        UseOption(Sub(f)
                      f.TabControl1.SelectedIndex = 1
                      WhenShown("追加するテンプレートを選択してください", _
                                Sub(dlg)
                                    ' Mono's open dialog takes the typed path in its editable
                                    ' combo box; pressing Open accepts it.
                                    dlg.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = sFile
                                    Press(dlg, "Open")
                                End Sub)
                      f.btnAddTemplate.PerformClick()
                      ' Word is selected by default, so the copy lands in the word subfolder.
                      Assert.IsTrue(IO.File.Exists(IO.Path.Combine(pv_sTempDir, "word", sName)))
                      CollectionAssert.Contains(f.lstSelectFormat.Items, sName)
                      ' After the refresh the default template is reselected, not the added file.
                      Assert.AreEqual("A4縦.dot", f.lstSelectFormat.SelectedItem)
                  End Sub)
    End Sub

    'ドロップはファイルがすべてあり、選択中のワープロに合うときだけ受け付ける
    <TestCase("自作.dot", True, True)>
    <TestCase("自作.DOT", True, True)>
    <TestCase("自作.jtt", True, False)>
    <TestCase("自作.jtt", False, True)>
    <TestCase("自作.txt", True, False)>
    <TestCase(".dot", True, False)>
    Public Sub DropIsOfferedOnlyForSuitableFiles(ByVal sName As String, ByVal bWord As Boolean, ByVal bOffered As Boolean)
        Dim sFiles() As String = {NewSourceFile("A" & IO.Path.GetExtension(sName)), IO.Path.Combine(pv_sSourceDir, "ない.dot")}

        If sName <> ".dot" Then sFiles(1) = NewSourceFile(sName)
        UseOption(Sub(f)
                      ' The effect starts as None, so a Copy afterwards means the handler offered
                      ' the drop.
                      Dim e As New DragEventArgs(New DataObject(DataFormats.FileDrop, sFiles), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                      ' Switching to Ichitaro makes .jtt suitable and .dot unsuitable.
                      If Not bWord Then f.rdoIchitaro.PerformClick()
                      ' Raise calls the protected OnDragEnter, which fires the form's DragEnter
                      ' handler.
                      Raise(f.lstSelectFormat, "OnDragEnter", e)
                      Assert.AreEqual(If(bOffered, DragDropEffects.Copy, DragDropEffects.None), e.Effect)
                  End Sub)
    End Sub

    'ドロップしたファイルはフォルダに写され、一覧が更新される
    <Test()> Public Sub DropCopiesFiles()
        Dim sFiles() As String = {NewSourceFile("自作1.dot"), NewSourceFile("自作2.dotx")}

        UseOption(Sub(f)
                      Raise(f.lstSelectFormat, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, sFiles), 0, 0, 0, DragDropEffects.All, DragDropEffects.Copy))
                      ' The list also holds the built-in templates, so only inclusion is checked.
                      CollectionAssert.IsSubsetOf({"自作1.dot", "自作2.dotx"}, f.lstSelectFormat.Items)
                      Assert.IsTrue(IO.File.Exists(IO.Path.Combine(pv_sTempDir, "word", "自作2.dotx")))
                  End Sub)
    End Sub

    '右クリックの削除は、既定のテンプレートと組み込みのテンプレート（既定がなくても）と未選択では使えない
    <TestCase("A4縦.dot", True, False)>
    <TestCase("B5横.dot", False, False)>
    <TestCase("自作.dot", True, True)>
    <TestCase(Nothing, True, False)>
    Public Sub DeleteIsDisabledForDefaultAndBuiltIn(ByVal sTemplate As String, ByVal bDefault As Boolean, ByVal bEnabled As Boolean)
        ' A user-added template that is neither built-in nor default.
        IO.File.WriteAllText(IO.Path.Combine(pv_sTempDir, "word", "自作.dot"), "")
        ' With no default, B5横.dot must still be protected as built-in.
        If Not bDefault Then pb_typSubject.sDefaultTemplate = Nothing
        UseOption(Sub(f)
                      '未選択は、ワープロを選び直して一覧を作り直したとき
                      If sTemplate Is Nothing Then f.rdoWord.PerformClick() Else f.lstSelectFormat.SelectedItem = sTemplate
                      ' Showing the menu raises its opening event, where the delete item's state
                      ' is set.
                      f.ContextMenuStripPaperFormat.Show(f.lstSelectFormat, New Point(5, 5))
                      Assert.AreEqual(bEnabled, f.ToolStripMenuItemDelete.Enabled)
                      ' The menu is closed so it does not stay open after the test.
                      f.ContextMenuStripPaperFormat.Close()
                  End Sub)
    End Sub

    '削除は確かめてからファイルを消し、一覧を更新する
    <Test()> Public Sub DeleteRemovesTemplate()
        Dim sFile As String = IO.Path.Combine(pv_sTempDir, "word", "自作.dot")
        Dim sMessage As New Text.StringBuilder

        IO.File.WriteAllText(sFile, "")
        UseOption(Sub(f)
                      f.lstSelectFormat.SelectedItem = "自作.dot"
                      ' The confirmation is answered OK before the click because it is modal.
                      AnswerMessage("確認", "OK", sMessage)
                      f.ToolStripMenuItemDelete.PerformClick()
                      Assert.AreEqual("本当に「自作.dot」を削除しますか？", sMessage.ToString())
                      Assert.IsFalse(IO.File.Exists(sFile))
                      CollectionAssert.DoesNotContain(f.lstSelectFormat.Items, "自作.dot")
                  End Sub)
    End Sub

    'テンプレートを選ぶと <名前>.bmp を、なければカスタム設定.bmp をプレビューに表示する
    <Test()> Public Sub SelectingShowsPreview()
        Using bmp As New Bitmap(30, 20)
            ' The preview bitmap sits at the template folder root, not in word.
            bmp.Save(IO.Path.Combine(pv_sTempDir, "B5縦.bmp"), Imaging.ImageFormat.Bmp)
        End Using
        UseOption(Sub(f)
                      f.lstSelectFormat.SelectedItem = "B5縦.dot"
                      Dim oImage As Drawing.Image = f.pBoxFormat.Image
                      Assert.AreEqual(New Size(30, 20), oImage.Size)
                      f.lstSelectFormat.SelectedItem = "B5横.dot"
                      ' 100x100 is the size of the fallback image in the copied folder.
                      Assert.AreEqual(New Size(100, 100), f.pBoxFormat.Image.Size)
                      '前のプレビューは破棄されている（ファイルを開いたままにしない）
                      Assert.Throws(Of ArgumentException)(Function() oImage.Width)
                  End Sub)
    End Sub

    'リストの上ではテンプレート名をヒントに出し、項目をドラッグするとそのファイルを渡す（xdotool で実際にドラッグする）
    <Test()> Public Sub HoverShowsTipAndDragOffersFile()
        UseOption(Sub(f)
                      Dim lst As ListBox = f.lstSelectFormat
                      ' Item 1 of the sorted Word list is A4縦.dot, whose name the tooltip should
                      ' show.
                      Dim r As Rectangle = lst.GetItemRectangle(1)
                      Dim pt As Point
                      Dim sOffered As Object = Nothing
                      Dim oXdo As Process

                      f.TabControl1.SelectedIndex = 1
                      Raise(lst, "OnMouseEnter", EventArgs.Empty)
                      Raise(lst, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, r.X + 5, r.Y + 3, 0))
                      ' A second move at a slightly different point follows the first.
                      Raise(lst, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, r.X + 6, r.Y + 3, 0))
                      Assert.AreEqual("A4縦.dot", f.ToolTipPaperFormat.GetToolTip(lst))

                      ' Captures the file list the drag offers when it passes back over the list.
                      AddHandler lst.DragEnter, Sub(sender, e) sOffered = e.Data.GetData(DataFormats.FileDrop)
                      pt = lst.PointToScreen(New Point(r.X + 5, r.Y + 3))
                      ' xdotool presses on item 1, moves down 3 then 6 pixels to start a drag,
                      ' releases, then clicks; the sleeps give the form time to handle each step.
                      oXdo = Process.Start("xdotool", String.Format("mousemove {0} {1} sleep 0.3 mousedown 1 sleep 0.3 mousemove {0} {2} sleep 0.3 mousemove {0} {3} sleep 0.3 mouseup 1 sleep 0.5 click 1", pt.X, pt.Y, pt.Y + 3, pt.Y + 6))
                      ' The drag runs on this thread, so events are pumped until xdotool exits.
                      Do Until oXdo.HasExited
                          Application.DoEvents()
                          Threading.Thread.Sleep(20)
                      Loop
                      ' The offered path is built with "\" on sTempDir, as GetTemplateList builds
                      ' its folder.
                      Assert.AreEqual({pb_typSubject.sTempDir & "\word\A4縦.dot"}, sOffered)
                  End Sub)
    End Sub

    '交互・問題・その他・別々（ボタンか絵）を押すと、その順序の見本を表示する
    <Test()> Public Sub ClickingOrderShowsSample()
        UseOption(Sub(f)
                      f.TabControl1.SelectedIndex = 2
                      f.rdoToiSonota.PerformClick()
                      Assert.AreEqual("問題１ 問題２ 解答１ 解説１ 解答２ 解説２", SampleOrder(f.rchJunjoSample))
                      ' Clicking a picture selects the same order as its button.
                      Raise(f.picBetubetu, "OnClick", EventArgs.Empty)
                      Assert.AreEqual("問題１ 問題２ 解答１ 解答２ 解説１ 解説２", SampleOrder(f.rchJunjoSample))
                      Raise(f.picKougo, "OnClick", EventArgs.Empty)
                      Assert.AreEqual("問題１ 解答１ 解説１ 問題２ 解答２ 解説２", SampleOrder(f.rchJunjoSample))
                  End Sub)
    End Sub

End Class
