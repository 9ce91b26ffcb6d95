Imports System.IO
Imports Xunit

Public Class DeleteFolderTests

    <Fact>
    Public Sub ThePickedFolderGoesButTickedCleanerMatchesStay()
        Using run As New Session()
            ' CheckBox11 is ticked before the folder is deleted, and the Places.sqlite file that
            ' matches it must survive, so Button7 removes only the picked folder.
            run.Form.CheckBox11.Checked = True
            Dim history = run.MakeFile("C:\Users/bob/Profiles/Places.sqlite")
            Dim nested = run.MakeFile("Photos/2020/a.jpg")
            run.MakeFile("Photos/b.jpg")
            run.ClickTile(run.Form.Panel2)
            ' Two levels up from a.jpg is Photos, so the whole tree, with the 2020 subfolder and
            ' b.jpg, must go.
            run.Form.FolderBrowserDialog1.SelectedPath = Path.GetDirectoryName(Path.GetDirectoryName(nested))
            run.Form.Button7.PerformClick()
            Assert.False(Directory.Exists(run.Form.FolderBrowserDialog1.SelectedPath))
            Assert.True(File.Exists(history))
            Assert.Contains("Folder Permanantly Deleted", run.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ADeclinedFolderIsLeftOutOfLaterCleanerScans()
        Using run As New Session()
            Dim kept = run.MakeFile("Photos/a.jpg")
            run.Answer = DialogResult.No
            run.ClickTile(run.Form.Panel2)
            run.Form.FolderBrowserDialog1.SelectedPath = Path.GetDirectoryName(kept)
            run.Form.Button7.PerformClick()
            ' After declining, a cleaner analysis and delete run must still leave Photos/a.jpg, so
            ' the declined folder does not enter later scans.
            run.Answer = DialogResult.Yes
            run.ClickTile(run.Form.Panel3)
            run.Form.Button4.PerformClick()
            run.Form.Button11.PerformClick()
            Assert.True(File.Exists(kept))
        End Using
    End Sub
End Class
