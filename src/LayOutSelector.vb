Imports System.IO

Public Class LayOutSelector

    Private Sub LayOutSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each saved LayoutN.txt is shown as N.
        For Each fileName As String In Directory.GetFiles(".", "Layout*.txt")
            ' Strips the "Layout" prefix, so Layout2.txt is listed as 2; Layout.txt itself gives
            ' an empty number and is skipped below.
            Dim layoutNr As String = Path.GetFileNameWithoutExtension(fileName).Substring("Layout".Length)
            If layoutNr <> "" Then
                lbLayouts.Items.Add(layoutNr)
            End If
        Next
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If lbLayouts.SelectedItem IsNot Nothing Then
            ' Layout.txt holds only the chosen number; nothing is written when no item is
            ' selected.
            File.WriteAllText("Layout.txt", lbLayouts.SelectedItem)
            Me.Close()
        End If
    End Sub
End Class
