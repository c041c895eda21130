Imports System.IO

Public Class PS4KeyboardState
    Inherits FlowLayoutPanel

    Public Event KeyPressed(sender As Object, keypad As PS4KeyboardState)
    Public Event ContentChanged(sender As Object, keypad As PS4KeyboardState, path As String)
    Public Event Deselect()

    ''' <summary>
    ''' Layout number passed with ContentChanged; it stays empty until SaveLayout stores the number
    ''' it wrote.
    ''' </summary>
    Public Property HowToRestoreLayout As String = ""

    ''' <summary>
    ''' Key names in display order; a key's index here is its id from GetKeyIdFromName and is kept
    ''' in step with the order of Controls.
    ''' </summary>
    Private KeyOrder As List(Of String)
    Private WithEvents ReportTimer As New Timer
    Private WithEvents DeselectTimer As New Timer

    Public Sub New(reportInterval As Integer, keySize As Integer, deselectDelay As Integer, layout As List(Of String), Optional holdsLayout As Boolean = False)
        ReportTimer.Interval = reportInterval
        DeselectTimer.Interval = deselectDelay
        ' An empty list means the default PS4 keys.
        If layout.Count = 0 Then
            Me.KeyOrder = New List(Of String) From {"driekhoekje", "rondje", "vierkantje", "kruisje", "Dup", "Ddown", "Dleft", "Dright", "l1", "l2", "r1", "r2", "L3", "options", "share", "ps"}
        Else
            ' Copied, so reordering keys does not change the caller's list.
            Me.KeyOrder = New List(Of String)(layout)
        End If
        If holdsLayout Then
            Me.Name = "layout"
        End If
        Me.Dock = DockStyle.Fill
        Me.AutoScroll = True

        For Each keyName As String In Me.KeyOrder
            Dim key As New Button
            key.Name = keyName
            key.Size = New Size(keySize, keySize)
            key.BackgroundImage = My.Resources.ResourceManager.GetObject(keyName)
            key.BackgroundImageLayout = ImageLayout.Zoom
            AddHandler key.Click, AddressOf Key_Click
            AddHandler key.MouseUp, AddressOf Key_MouseUp
            Me.Controls.Add(key)
        Next
    End Sub

    Protected Overrides Sub OnParentChanged(e As EventArgs)
        MyBase.OnParentChanged(e)
        ' In front of the menu and the history box, so that docking fills only the room they leave.
        Me.BringToFront()
    End Sub

    Private Sub Key_Click(sender As Object, e As EventArgs)
        RaiseEvent KeyPressed(sender, Me)
        ' Restarting on every click means Deselect fires once, deselectDelay after the last click,
        ' so a quick burst of clicks ends in a single Deselect.
        DeselectTimer.Stop()
        DeselectTimer.Start()
    End Sub

    Private Sub DeselectTimer_Tick(sender As Object, e As EventArgs) Handles DeselectTimer.Tick
        DeselectTimer.Stop()
        RaiseEvent Deselect()
    End Sub

    ''' <summary>
    ''' A right-click moves the key one place earlier in the layout.
    ''' </summary>
    Private Sub Key_MouseUp(sender As Object, e As MouseEventArgs)
        If e.Button <> MouseButtons.Right Then
            Return
        End If
        ' Example: right-clicking rondje at place 1 moves it to 0 and driekhoekje to 1; the first
        ' key (place 0) stays put, but ContentChanged is still raised.
        Dim place As Integer = KeyOrder.IndexOf(sender.Name)
        If place > 0 Then
            KeyOrder.RemoveAt(place)
            KeyOrder.Insert(place - 1, sender.Name)
            ' Moves the button too, so the shown order matches KeyOrder; this holds while Controls
            ' contains only the keys, in the same order.
            Me.Controls.SetChildIndex(sender, place - 1)
        End If
        RaiseEvent ContentChanged(sender, Me, HowToRestoreLayout)
    End Sub

    Public Function GetKeyIdFromName(name As String) As Integer
        Return KeyOrder.IndexOf(name)
    End Function

    Public Overrides Function ToString() As String
        Return String.Join(",", KeyOrder)
    End Function

    Public Sub SaveLayout()
        ' Needs the panel to sit on a MainWindow; NrToWrite names the file, so 2 writes
        ' Layout2.txt, one key name a line, as ReturnLayOut reads it.
        Dim window As MainWindow = Me.FindForm()
        File.WriteAllLines("Layout" & window.NrToWrite & ".txt", KeyOrder)
        HowToRestoreLayout = window.NrToWrite
    End Sub

    Public Sub StartBluetooth()
        ReportTimer.Start()
    End Sub

    Private Sub ReportTimer_Tick(sender As Object, e As EventArgs) Handles ReportTimer.Tick
        ' Raised every reportInterval ms once StartBluetooth is called, with the panel itself as
        ' sender.
        RaiseEvent ContentChanged(Me, Me, HowToRestoreLayout)
    End Sub
End Class
