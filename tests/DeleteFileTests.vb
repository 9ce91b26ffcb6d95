Imports System.IO
Imports Xunit

Public Class DeleteFileTests

    ''' <summary>
    ''' Clicks the Panel1 tile, leaves target in PickFile for Session's timer to place in the open
    ''' file dialog, then presses Button1; the Yes/No box takes whatever run.Answer holds.
    ''' </summary>
    Private Shared Sub DeleteAFile(ByVal run As Session, ByVal target As String)
        run.ClickTile(run.Form.Panel1)
        run.PickFile = target
        run.Form.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub ThePickedFileIsOverwrittenAndDeleted()
        Using run As New Session()
            Dim target = run.MakeFile("secret.txt")
            DeleteAFile(run, target)
            Assert.False(File.Exists(target))
            Assert.Contains("File Permanantly Deleted", run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub EveryByteOfTheFileIsOverwrittenInPlace()
        Using run As New Session()
            Dim target = run.MakeFile("secret.txt")
            File.WriteAllText(target, String.Concat(Enumerable.Repeat("private data", 100)))
            ' A second name for the same file shows what became of its old bytes.
            Dim other = target & ".link"
            ' ln makes a hard link, so once target's name is removed, other still shows the same
            ' data on disk.
            Process.Start("ln", """" & target & """ """ & other & """").WaitForExit()
            DeleteAFile(run, target)
            Assert.False(File.Exists(target))
            ' 1200 is the 12-character text written 100 times, so the old length must still be
            ' there, overwritten rather than truncated.
            Assert.True(New FileInfo(other).Length >= 1200)
            Assert.DoesNotContain("private data", File.ReadAllText(other))
        End Using
    End Sub

    <Fact>
    Public Sub AnsweringNoKeepsTheFileAndReturnsToTheMenu()
        Using run As New Session()
            Dim target = run.MakeFile("secret.txt")
            run.Answer = DialogResult.No
            DeleteAFile(run, target)
            Assert.Equal("private data", File.ReadAllText(target))
            Assert.Contains("File Deletion Cancelled", run.Messages)
            ' Button1 hidden means the screen closed and the main menu is back.
            Assert.False(run.Form.Button1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingSourceFileStopsTheOverwriteAndKeepsTheFile()
        Using run As New Session()
            ' Removing HD20.txt.txt makes the overwrite fail; the target is then expected to hold
            ' exactly HD19.txt.txt's text, so earlier passes ran and the file was not deleted.
            File.Delete(Session.InstallFolder & "\HD20.txt.txt")
            Dim target = run.MakeFile("secret.txt")
            DeleteAFile(run, target)
            Assert.Contains("HD Sercure Deletion Failed", run.Messages)
            Assert.Equal(File.ReadAllText(Session.InstallFolder & "\HD19.txt.txt"), File.ReadAllText(target))
        End Using
    End Sub
End Class
