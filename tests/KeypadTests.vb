Imports System.Reflection

Public Class KeypadTests

    <Fact>
    Public Sub StartShowsMainWindowWithDefaultKeys()
        ' Builds the form the way the application start does, through the generated
        ' MyApplication's non-public OnCreateMainForm, without running a message loop.
        Dim app As New Global.WindowsApplication1.My.MyApplication
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim window As MainWindow = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        Assert.Equal("GameKeyPad", window.Text)
        Assert.Contains(window.PS4KB, window.Controls.Cast(Of Control))
        ' With no saved layout the keypad holds the sixteen default keys in their built-in order.
        Assert.Equal("driekhoekje,rondje,vierkantje,kruisje,Dup,Ddown,Dleft,Dright,l1,l2,r1,r2,L3,options,share,ps", window.PS4KB.ToString)
        window.Dispose()
    End Sub

    <Fact>
    Public Sub KeyPressesBeforeTheDeselectAreSentTogether()
        Dim window As MainWindow = ShownWindow()
        DirectCast(window.PS4KB.Controls("rondje"), Button).PerformClick()
        DirectCast(window.PS4KB.Controls("kruisje"), Button).PerformClick()
        ' Both clicks fall inside one deselect delay, so the window sends them as one message once
        ' Deselect fires; no port is open, so it is logged as not sent.
        PumpUntil(Function() window.tb.Text <> "")
        Assert.Equal("Not sent (not connected): T_A_BUTTONS_1#T_A_BUTTONS_3#", window.tb.Lines(0))
        ' The pending message is emptied after the send attempt.
        Assert.Equal("", window.Message)
        window.Dispose()
    End Sub

    <Fact>
    Public Sub RightClickMovesKeyOnePlaceEarlierAndChangesItsId()
        Dim window As MainWindow = ShownWindow()
        RightClick(window.PS4KB.Controls("rondje"))
        Assert.Equal(0, window.PS4KB.GetKeyIdFromName("rondje"))
        Assert.Equal(1, window.PS4KB.GetKeyIdFromName("driekhoekje"))
        ' Controls(0) confirms the button moved along with KeyOrder.
        Assert.Same(window.PS4KB.Controls("rondje"), window.PS4KB.Controls(0))
        ' The ContentChanged raised by the right-click puts the new key order at the start of the
        ' title.
        Assert.StartsWith("rondje,driekhoekje,vierkantje", window.Text)
        ' The first key stays first.
        RightClick(window.PS4KB.Controls("rondje"))
        Assert.Equal(0, window.PS4KB.GetKeyIdFromName("rondje"))
        window.Dispose()
    End Sub

    <Fact>
    Public Sub StartBluetoothReportsTheKeypadInTheTitle()
        Dim window As MainWindow = ShownWindow()
        window.StartBluetoothToolStripMenuItem.PerformClick()
        PumpUntil(Function() window.Text <> "GameKeyPad")
        ' ReportTimer ticks put the second keypad's order in the title, followed by a space.
        Assert.Equal(window.KL.ToString & " ", window.Text)
        window.Dispose()
    End Sub

    <Fact>
    Public Sub SwitchShowsTheSecondKeypadAndKeyboardTheFirst()
        Dim window As MainWindow = ShownWindow()
        Assert.True(window.PS4KB.Visible)
        window.SwitchToolStripMenuItem.PerformClick()
        Assert.False(window.PS4KB.Visible)
        Assert.True(window.KL.Visible)
        ' The second keypad is docked on the window itself, not nested in another control.
        Assert.Same(window, window.KL.Parent)
        window.StandardKeyboardToolStripMenuItem.PerformClick()
        Assert.True(window.PS4KB.Visible)
        Assert.False(window.KL.Visible)
        window.Dispose()
    End Sub

    <Fact>
    Public Sub AddTextAddsOnlyForAreasAAndB()
        Dim window As MainWindow = ShownWindow()
        window.AddText("", "A", "x")
        window.AddText("", "B", "y")
        window.AddText("", "C", "z")
        ' Area C is ignored; A and B each append T_, the area, an underscore and the text.
        Assert.Equal("T_A_xT_B_y", window.Message)
        window.Dispose()
    End Sub
End Class
