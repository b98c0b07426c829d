Imports System.IO
''' <summary>
''' All four season handlers copy the same source to the same destination, so the button clicked
''' does not change which file is written.
''' </summary>
Public Class Form1


    ''' <summary>
    ''' The paths are local literals rebuilt on each click, so changing the source or destination
    ''' means editing them in every handler.
    ''' </summary>
    Private Sub btnWinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWinter.Click
        ' Copy File Code'
        Dim src As String = "C:\test.txt"
        Dim dest As String = "C:\NewTest.txt"
        ' Only the source is checked; whether the destination already exists does not matter here.
        If File.Exists(src) = True Then
            ' The True overwrite flag replaces an existing destination file instead of raising an
            ' error.
            File.Copy(src, dest, True)
            MsgBox("File Copied")
        ElseIf File.Exists(src) = False Then
            ' This branch is reached when the first check found no source file; the ElseIf repeats
            ' the check rather than using Else.
            MsgBox("File to copy can't be found")
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the Winter handler line for line, so an edit to one handler must be repeated here.
    ''' </summary>
    Private Sub btnSpring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpring.Click
        Dim src As String = "C:\test.txt"
        Dim dest As String = "C:\NewTest.txt"
        If File.Exists(src) = True Then
            File.Copy(src, dest, True)
            MsgBox("File Copied")
        ElseIf File.Exists(src) = False Then
            MsgBox("File to copy can't be found")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the Winter handler.
    ''' </summary>
    Private Sub btnSummer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSummer.Click
        Dim src As String = "C:\test.txt"
        Dim dest As String = "C:\NewTest.txt"
        If File.Exists(src) = True Then
            File.Copy(src, dest, True)
            MsgBox("File Copied")
        ElseIf File.Exists(src) = False Then
            MsgBox("File to copy can't be found")
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the Winter handler.
    ''' </summary>
    Private Sub btnFall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFall.Click
        Dim src As String = "C:\test.txt"
        Dim dest As String = "C:\NewTest.txt"
        If File.Exists(src) = True Then
            File.Copy(src, dest, True)
            MsgBox("File Copied")
        ElseIf File.Exists(src) = False Then
            MsgBox("File to copy can't be found")
        End If
    End Sub

    ''' <summary>
    ''' Empty, so the form sets up nothing before the buttons are used.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
