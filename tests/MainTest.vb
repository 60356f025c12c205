<Apartment(Threading.ApartmentState.STA)>
Public Class MainTest
    <Test()> Public Sub MainWindowOpens()
        ReadRegistry()
        Dim frm As New frmMain
        frm.Show()
        Application.DoEvents()
        Assert.AreEqual("ファイル(&F)", frm.MainMenu.MenuItems(0).Text)
        frm.Close()
    End Sub
End Class
