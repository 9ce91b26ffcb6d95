Imports System.IO
Imports Xunit

Public Class InstalledSoftwareTests

    ''' <summary>Answers No, then Yes, to the button's warning about the picked folder tree.</summary>
    Private Shared Sub NoKeepsThenYesRemoves(ByVal run As Session, ByVal dialog As FolderBrowserDialog, ByVal button As Button)
        ' folder is Picked/App/bin; two GetDirectoryName calls up, the dialog selects Picked
        ' itself, so the Yes case must remove a tree three levels deep.
        Dim folder = Path.GetDirectoryName(run.MakeFile("Picked/App/bin/app.exe"))
        dialog.SelectedPath = Path.GetDirectoryName(Path.GetDirectoryName(folder))
        run.ClickTile(run.Form.Panel4)
        run.Form.TabControl2.SelectedTab = run.Form.TabPage9
        run.Answer = DialogResult.No
        button.PerformClick()
        Assert.True(Directory.Exists(folder))
        ' After No, TabControl2 is hidden, meaning the button returned to the main menu; that is
        ' why the tile and tab are chosen again before Yes.
        Assert.False(run.Form.TabControl2.Visible)
        run.ClickTile(run.Form.Panel4)
        run.Form.TabControl2.SelectedTab = run.Form.TabPage9
        run.Answer = DialogResult.Yes
        button.PerformClick()
        Assert.False(Directory.Exists(dialog.SelectedPath))
    End Sub

    <Fact>
    Public Sub UninstallSoftwareRemovesThePickedFolderAndClearsTheList()
        Using run As New Session()
            ' A stale entry shows the list is emptied by the uninstall, not just left empty.
            run.Form.List1.Items.Add("stale")
            NoKeepsThenYesRemoves(run, run.Form.FolderBrowserDialog2, run.Form.Button9)
            Assert.Contains("Program Uninstalled", run.Messages)
            Assert.Empty(run.Form.List1.Items)
        End Using
    End Sub

    <Fact>
    Public Sub TheStartupEntryButtonRemovesThePickedFolder()
        Using run As New Session()
            ' Button13 goes through the same No-then-Yes path with FolderBrowserDialog3.
            NoKeepsThenYesRemoves(run, run.Form.FolderBrowserDialog3, run.Form.Button13)
            Assert.Contains("Folder was successfully deleted", run.Messages)
        End Using
    End Sub
End Class
