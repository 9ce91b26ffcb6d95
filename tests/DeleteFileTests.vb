Imports System.IO
Imports Xunit

Public Class DeleteFileTests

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
    Public Sub AnsweringNoKeepsTheFileAndReturnsToTheMenu()
        Using run As New Session()
            Dim target = run.MakeFile("secret.txt")
            run.Answer = DialogResult.No
            DeleteAFile(run, target)
            Assert.Equal("private data", File.ReadAllText(target))
            Assert.Contains("File Deletion Cancelled", run.Messages)
            Assert.False(run.Form.Button1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AMissingSourceFileStopsTheOverwriteAndKeepsTheFile()
        Using run As New Session()
            File.Delete(Session.InstallFolder & "\HD20.txt.txt")
            Dim target = run.MakeFile("secret.txt")
            DeleteAFile(run, target)
            Assert.Contains("HD Sercure Deletion Failed", run.Messages)
            Assert.Equal(File.ReadAllText(Session.InstallFolder & "\HD19.txt.txt"), File.ReadAllText(target))
        End Using
    End Sub
End Class
