Imports System.Diagnostics
Imports System.Text.RegularExpressions

Public Class StartTests

    ''' <summary>Starts FSX.exe as a user does and looks for a new FSX window on this display.</summary>
    <Fact>
    Public Sub TheProgramOpensItsWindow()
        ' Taken first, so that FSX windows already open from other runs are not counted as new.
        Dim before = FsxWindows()
        Dim exe = New Uri(GetType(FSX.FSXForm).Assembly.CodeBase).LocalPath
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Dim watch = Stopwatch.StartNew()
                Do Until FsxWindows().Except(before).Any() OrElse watch.Elapsed.TotalSeconds > 30
                    Threading.Thread.Sleep(500)
                Loop
                Assert.Single(FsxWindows().Except(before))
                ' The pause checks that the program keeps running after its window appears, rather
                ' than exiting straight after.
                Threading.Thread.Sleep(2000)
                Assert.False(program.HasExited)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    Private Function FsxWindows() As IEnumerable(Of String)
        Dim listing = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim tree = listing.StandardOutput.ReadToEnd()
        ' Output is read to the end before waiting, since a full pipe would otherwise stall
        ' xwininfo and the wait with it.
        listing.WaitForExit()
        ' In the tree, each window line gives its hex id, then its quoted name and a colon, so
        ' only windows named exactly FSX match.
        Return Regex.Matches(tree, "(0x[0-9a-f]+) ""FSX"":").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToList()
    End Function

End Class
