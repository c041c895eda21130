Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh working folder (the program reads and writes Layout.txt there),
''' a shown window, the message loop, and a right-click on a key.
''' </summary>
Module Ui

    Function ShownWindow() As MainWindow
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim window As New MainWindow
        window.Show()
        Return window
    End Function

    Sub PumpUntil(done As Func(Of Boolean))
        Dim giveUp As Date = Now.AddSeconds(10)
        While Not done() AndAlso Now < giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(done(), "timed out")
    End Sub

    Sub RightClick(key As Control)
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(key, {New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0)})
    End Sub
End Module
