Imports System.IO

Public Class LayoutTests

    <Fact>
    Public Sub SavedLayoutIsRestoredAtTheNextStart()
        Dim window As MainWindow = ShownWindow()
        ' Opening the "Layout" menu arms nothing; its item "2" does.
        window.LayoutSaveMenuItem.PerformClick()
        window.LayoutSaveMenuItem2.PerformClick()
        ' The armed save happens on the next content change, here a right-click, which writes
        ' Layout2.txt and records 2 in Layout.txt.
        RightClick(window.PS4KB.Controls("rondje"))
        Assert.Equal("2", File.ReadAllText("Layout.txt"))
        Assert.Equal(window.PS4KB.ToString, String.Join(",", File.ReadAllLines("Layout2.txt")))
        Assert.Contains("New Layout Saved", window.tb.Text)
        ' One click saves once.
        RightClick(window.PS4KB.Controls("vierkantje"))
        ' The second move is missing from the file, so the armed save ran once.
        Assert.StartsWith("rondje,driekhoekje,vierkantje", String.Join(",", File.ReadAllLines("Layout2.txt")))
        window.Dispose()

        ' A new window reads the number from Layout.txt and builds both keypads from Layout2.txt.
        Dim restarted As New MainWindow
        Assert.StartsWith("rondje,driekhoekje,vierkantje", restarted.PS4KB.ToString)
        Assert.Equal(restarted.PS4KB.ToString, restarted.KL.ToString)
        restarted.Dispose()
    End Sub

    <Fact>
    Public Sub SelectorWritesThePickedLayoutOnly()
        ' Gives the test a fresh working folder, so only the two files written next are listed.
        ShownWindow().Dispose()
        File.WriteAllText("Layout1.txt", "rondje")
        File.WriteAllText("Layout2.txt", "kruisje")
        Dim selector As New LayOutSelector
        selector.Show()
        Assert.Equal(2, selector.lbLayouts.Items.Count)
        ' With nothing selected, OK writes no file and leaves the form open.
        selector.btnOK.PerformClick()
        Assert.False(File.Exists("Layout.txt"))
        selector.lbLayouts.SelectedItem = "2"
        selector.btnOK.PerformClick()
        Assert.Equal("2", File.ReadAllText("Layout.txt"))
        Assert.True(selector.IsDisposed)
    End Sub
End Class
