' Hosts two on-screen keypads built from a layout list restored from Layout.txt, and turns their
' key presses into text commands for a microcontroller. Each press appends a command to Message.
' When a keypad raises Deselect, the batch is copied, cleared and sent. Saving a layout takes two
' steps: a save menu item picks the number and sets WriteToFile, then the next ContentChanged from
' a keypad named "layout" writes that number and resets the flag. Menu items switch which keypad
' is visible and start the connection.
Imports System.IO

Public Class MainWindow
    Public WithEvents PS4KB As PS4KeyboardState
    Public WithEvents KL As PS4KeyboardState
    Public Property Message As String

    Public Property kaas As TextBox
    Sub Tempmsg(msg As String)
        ' Each key press adds one "T_A" command, so "_BUTTONS_3#" gives "T_A_BUTTONS_3#", and a
        ' second key before the send follows it, as in "T_A_BUTTONS_3#T_A_BUTTONS_4#".
        Message += "T_A" + msg


    End Sub

    Public Property WriteToFile As Boolean
    Public Property NrToWrite As Integer
    Public Property FileName As String
    Public Property HowToRestoreLayout As String


    ''' <summary>
    ''' Area "A" text is appended as "T_A_" plus text, and area "B" text as "T_B_" plus text. Any
    ''' other area adds nothing, and fileName is not read.
    ''' </summary>
    Public Sub AddText(fileName As String, area As String, text As String)
        If area = "A" Then
            Message += "T_A_" + text
        ElseIf area = "B" Then
            Message += "T_B_" + text
        End If
    End Sub


    Public Sub New()
        InitializeComponent()
        Me.CenterToScreen()
        Dim layoutList As New List(Of String)

        ' Layout.txt holds only the saved layout number. Without the file, both keypads get an
        ' empty layout list.
        If File.Exists("Layout.txt") Then
            Dim layoutNr As String = File.ReadAllText("Layout.txt")
            layoutList = LayOutRestore.ReturnLayOut(Me, layoutNr)
            HowToRestoreLayout = layoutNr


        End If
        ' Both keypads receive the same restored list. Only PS4KB gets the extra True argument.
        KL = New PS4KeyboardState(200, 100, 1000, layoutList)
        PS4KB = New PS4KeyboardState(2000, 200, 1000, layoutList, True)

        Me.Controls.Add(KL)
        Me.Controls.Add(PS4KB)

        Me.FilePath = ""

    End Sub
    Private Property Content As String
    Private Property FilePath As String

    Private Sub ContentChangedHandler(sender As Object, keypad As PS4KeyboardState, path As String) Handles KL.ContentChanged, PS4KB.ContentChanged
        Content = keypad.ToString
        FilePath = path

        Me.Text = Content & " " + path
        ' The body runs only after a save menu item has set WriteToFile, and resetting the flag
        ' inside means each click saves once.
        If keypad.Name = "layout" And WriteToFile Then
            ' Passing False overwrites the file, so the file keeps only the last saved number,
            ' which the constructor reads on the next start.
            Using writer As New StreamWriter("Layout.txt", False)
                writer.Write(NrToWrite)
                keypad.SaveLayout()
                TellMicrocontroller.SendMessage("New Layout Saved", pb, tb)
                WriteToFile = False


            End Using
            KL.HowToRestoreLayout = path
        End If
    End Sub
    Private Sub detectKeyPress(sender As Object, keypad As PS4KeyboardState) Handles PS4KB.KeyPressed, KL.KeyPressed
        Tempmsg("_BUTTONS_" + keypad.GetKeyIdFromName(sender.Name).ToString + "#")

    End Sub

    Private Sub StandardKeyboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StandardKeyboardToolStripMenuItem.Click

        Me.PS4KB.Visible = True

        Me.KL.Visible = False

    End Sub
    ''' <summary>
    ''' Send a message to the microcontroller throught bluetooth
    ''' </summary>
    Private Sub DoSendText()

        Dim content As String = Message
        ' The pending text is copied and cleared before sending, so the next key press starts a
        ' new batch.
        Message = "" 'put this message on the historybox list
        TellMicrocontroller.SendMessage(content, pb, tb)


    End Sub

    Private Sub DeSelect() Handles PS4KB.Deselect, KL.Deselect


        ' The send is skipped when nothing was pressed since the last one.
        If Message <> "" Then

            DoSendText()
        End If

    End Sub
    Private Sub ConnectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConnectToolStripMenuItem.Click
        TellMicrocontroller.connect(pb, tb)

    End Sub

    Private Sub SwitchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SwitchToolStripMenuItem.Click
        PS4KB.Visible = False
        KL.Visible = True
        Me.KL.StartBluetooth()
        ' DoSendText is called here without the empty check, so switching sends whatever is
        ' pending, even an empty string.
        DoSendText()

    End Sub

    Private Sub LayoutSaveMenuItem_Click(sender As Object, e As EventArgs) Handles LayoutSaveMenuItem1.Click, LayoutSaveMenuItem2.Click
        ' The layout number is the last character of the menu item's text. For example, text
        ' ending in "2" gives NrToWrite 2.
        NrToWrite = sender.ToString.Substring(sender.ToString.Length - 1)
        WriteToFile = True
    End Sub


    Private Sub StartBluetoothToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StartBluetoothToolStripMenuItem.Click

        Me.KL.StartBluetooth()


    End Sub

    Private Sub LayoutSelectorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LayoutSelectorToolStripMenuItem.Click
        Dim selector As New LayOutSelector
        selector.Show()



    End Sub
End Class
