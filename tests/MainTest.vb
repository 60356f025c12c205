''' <summary>
''' Opens the main form after ResetSettings, pumps events once, then checks the four menu captions,
''' the first search tab, that both grids are visible, and the history root node.
''' </summary>
<Apartment(Threading.ApartmentState.STA)>
Public Class MainTest

    '起動と同じく設定を読み込んでメイン画面を開く
    <Test()> Public Sub MainWindowOpens()
        Dim frm As frmMain

        ResetSettings("normal")
        frm = New frmMain
        frm.Show()
        Application.DoEvents()
        Assert.AreEqual({"ファイル(&F)", "表示/編集(&E)", "ツール(&T)", "ヘルプ(&H)"}, _
                        frm.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text).ToArray())
        Assert.AreEqual("基本", frm.TabCtrKensakuJoken.TabPages(0).Text)
        Assert.IsTrue(frm.grdResult.Visible And frm.grdWel.Visible)
        Assert.AreEqual("履歴", frm.tvHistory.Nodes(0).Text)
        frm.Close()
    End Sub

End Class
