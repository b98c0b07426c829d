Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives Form1 as a user does: shows it, clicks a season button and closes the message box that the
''' click opens. Each test runs in a fresh working folder, where "C:\test.txt" is a plain file name.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    Private ReadOnly form As New Form1()

    Public Sub New()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Dim folder As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = startFolder
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>Clicks the named button; returns whether a message box opened, after closing it.</summary>
    Private Function Click(ByVal buttonName As String) As Boolean
        Dim boxSeen As Boolean = False
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If openForm IsNot form Then
                            boxSeen = True
                            openForm.Close()
                        End If
                    Next
                End Sub
            closer.Start()
            CType(form.Controls(buttonName), Button).PerformClick()
        End Using
        Return boxSeen
    End Function

    <Theory>
    <InlineData("btnWinter")>
    <InlineData("btnSpring")>
    <InlineData("btnSummer")>
    <InlineData("btnFall")>
    Public Sub SeasonClickCopiesTestFileAndSaysSo(ByVal buttonName As String)
        For Each content As String In {"first " & buttonName, "second " & buttonName}
            File.WriteAllText("C:\test.txt", content)

            Assert.True(Click(buttonName))
            Assert.Equal(content, File.ReadAllText("C:\NewTest.txt"))
        Next
    End Sub

    <Theory>
    <InlineData("btnWinter")>
    <InlineData("btnSpring")>
    <InlineData("btnSummer")>
    <InlineData("btnFall")>
    Public Sub SeasonClickWithoutTestFileWritesNothingAndSaysSo(ByVal buttonName As String)
        Assert.True(Click(buttonName))
        Assert.False(File.Exists("C:\NewTest.txt"))

        File.WriteAllText("C:\NewTest.txt", "earlier copy")
        Assert.True(Click(buttonName))
        Assert.Equal("earlier copy", File.ReadAllText("C:\NewTest.txt"))
    End Sub
End Class
