''' <summary>
''' Starts the program against the test data folder and checks that the database file exists, that
''' the main window shows its menu and status bars, and that Exit disposes the window.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowOpensWithItsMenusAndExitCloses()
        TestData.Prepare()
        psbillingX.Startup()
        Assert.True(IO.File.Exists(ShareClass.DBfileName))
        Dim main As New PSBmain
        main.Show()
        Application.DoEvents()
        Assert.True(main.MenuBar.Visible)
        Assert.Contains(main.MenuItem_XiTong, main.MenuBar.Items)
        Assert.Contains(main.MenuIten_XiTong_Exit, main.MenuItem_XiTong.SubItems)
        Assert.True(main.StatusBar.Visible)
        main.MenuIten_XiTong_Exit.PerformClick()
        Application.DoEvents()
        Assert.True(main.IsDisposed)
    End Sub
End Class
