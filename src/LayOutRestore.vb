Imports System.IO

Module LayOutRestore

    ''' <summary>
    ''' The key names of saved layout layoutNr, one a line in LayoutN.txt; empty when there is none.
    ''' </summary>
    Public Function ReturnLayOut(window As MainWindow, layoutNr As String) As List(Of String)
        Dim path As String = "Layout" & layoutNr & ".txt"
        If Not File.Exists(path) Then
            Return New List(Of String)
        End If
        Return New List(Of String)(File.ReadAllLines(path))
    End Function
End Module
