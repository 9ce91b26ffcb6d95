Imports System.IO
Imports Xunit

Public Class DeleteFolderTests

    <Fact>
    Public Sub ThePickedFolderGoesButTickedCleanerMatchesStay()
        Using run As New Session()
            run.Form.CheckBox11.Checked = True
            Dim history = run.MakeFile("C:\Users/bob/Profiles/Places.sqlite")
            Dim nested = run.MakeFile("Photos/2020/a.jpg")
            run.MakeFile("Photos/b.jpg")
            run.ClickTile(run.Form.Panel2)
            run.Form.FolderBrowserDialog1.SelectedPath = Path.GetDirectoryName(Path.GetDirectoryName(nested))
            run.Form.Button7.PerformClick()
            Assert.False(Directory.Exists(run.Form.FolderBrowserDialog1.SelectedPath))
            Assert.True(File.Exists(history))
            Assert.Contains("Folder Permanantly Deleted", run.Messages)
        End Using
    End Sub
End Class
