Imports System.IO
Imports System.Runtime.InteropServices
Imports Xunit

Public Class CleanerTests

    <Fact>
    Public Sub WebHistoryListsTickedItemsAndSecurelyDeletesThem()
        Using run As New Session()
            ' Five files over Users and Documents and Settings roots and several depths, all
            ' expected in the list once CheckBox1, CheckBox11 and CheckBox13 are ticked.
            Dim listed = {
                run.MakeFile("C:\Users/bob/AppData/Temporary Internet Files/Content/page.htm"),
                run.MakeFile("C:\Users/bob/AppData/Temporary Internet Files/top.gif"),
                run.MakeFile("C:\Documents and Settings/al/Mozilla/Places.sqlite"),
                run.MakeFile("C:\Users/bob/Mozilla/search.sqlite"),
                run.MakeFile("C:\Users/bob/Mozilla/Profiles/x.default/Cache/ABC123")}
            ' Neither matches a ticked box, so both must stay off the list and on disk.
            Dim unticked = {
                run.MakeFile("C:\Users/bob/Cookies/bob@site.txt"),
                run.MakeFile("C:\Users/bob/Mozilla/formhistory.sqlite")}
            ' ClickTile raises the protected OnClick, because a Panel has no PerformClick.
            run.ClickTile(run.Form.Panel3)
            run.Form.CheckBox1.Checked = True
            run.Form.CheckBox11.Checked = True
            run.Form.CheckBox13.Checked = True
            run.Form.Button4.PerformClick()
            ' Form1 lists relative strings such as C:\Users/bob/Cookies/a.txt; GetFullPath
            ' resolves them against Session's working folder to match MakeFile's paths, and
            ' sorting both sides ignores listing order.
            Assert.Equal(listed.OrderBy(Function(p) p), run.Listed().Select(AddressOf Path.GetFullPath))
            ' Button11 is expected to empty the list as well as delete each listed file.
            run.Form.Button11.PerformClick()
            Assert.Empty(run.Form.List1.Items)
            Assert.All(listed, Sub(p) Assert.False(File.Exists(p)))
            Assert.All(unticked, Sub(p) Assert.True(File.Exists(p)))
        End Using
    End Sub

    <Fact>
    Public Sub AClickOnAListedFileDeletesThatFileAlone()
        Using run As New Session()
            Dim first = run.MakeFile("C:\Users/bob/Cookies/a.txt")
            Dim second = run.MakeFile("C:\Users/bob/Cookies/b.txt")
            run.ClickTile(run.Form.Panel3)
            run.Form.CheckBox2.Checked = True
            run.Form.Button4.PerformClick()
            ' Selecting an entry is itself expected to delete that file and drop it from the list,
            ' leaving a.txt alone.
            run.Form.List1.SelectedIndex = run.Form.List1.Items.IndexOf("C:\Users/bob/Cookies/b.txt")
            Assert.False(File.Exists(second))
            Assert.True(File.Exists(first))
            Assert.Equal({"C:\Users/bob/Cookies/a.txt"}, run.Listed())
        End Using
    End Sub

    <Fact>
    Public Sub AFileOpenInAnotherProgramIsKeptAndReportedOncePerClickOrRun()
        Using run As New Session()
            Dim locked = run.MakeFile("C:\Users/bob/History/Index.DAT")
            Dim others = {run.MakeFile("C:\Users/bob/Cookies/b.txt"), run.MakeFile("C:\Users/bob/Cookies/c.txt")}
            ' Holding Index.DAT open with only read sharing is expected to make Form1's write to
            ' it fail, both on the click and in the Button11 run.
            Using holder As New FileStream(locked, FileMode.Open, FileAccess.Read, FileShare.Read)
                run.ClickTile(run.Form.Panel3)
                run.Form.CheckBox2.Checked = True
                run.Form.CheckBox5.Checked = True
                run.Form.Button4.PerformClick()
                run.Form.List1.SelectedIndex = run.Form.List1.Items.IndexOf("C:\Users/bob/History/Index.DAT")
                ' The click on one locked file must produce exactly one failure message.
                Assert.Equal(1, run.Messages.Where(Function(m) m = "HD Sercure Deletion Failed").Count())
                run.Form.Button11.PerformClick()
                ' Button11 adds exactly one more for the whole run, making two, while b.txt and
                ' c.txt still go.
                Assert.Equal(2, run.Messages.Where(Function(m) m = "HD Sercure Deletion Failed").Count())
            End Using
            Assert.All(others, Sub(p) Assert.False(File.Exists(p)))
            ' With the holder closed, the file still has its original text, so nothing was written
            ' into it.
            Assert.Equal("private data", File.ReadAllText(locked))
        End Using
    End Sub

    <DllImport("libc")>
    Private Shared Function seteuid(ByVal uid As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function chmod(ByVal path As String, ByVal mode As Integer) As Integer
    End Function

    <Fact>
    Public Sub FoldersTheUserMayNotReadAreSkippedAndTheRestIsListed()
        Using run As New Session()
            Dim listed = {run.MakeFile("C:\Users/bob/Cookies/a.txt"), run.MakeFile("C:\/Windows/setup.Log")}
            ' Each denied folder is the parent of a file x that must not be listed.
            Dim denied = {Path.GetDirectoryName(run.MakeFile("C:\Users/Default User/x")),
                Path.GetDirectoryName(run.MakeFile("C:\/System Volume Information/x"))}
            run.ClickTile(run.Form.Panel4)
            run.Form.CheckBox2.Checked = True
            run.Form.CheckBox31.Checked = True
            ' Analyze as an ordinary user (nobody) where the tests run as root, who may read any folder.
            Array.ForEach(denied, Sub(folder) chmod(folder, 0))
            seteuid(65534)
            Try
                run.Form.Button5.PerformClick()
            Finally
                ' Root is restored before chmod, since nobody cannot change root's folders;
                ' Finally does both even if Button5 throws, so later tests and Dispose run as
                ' root.
                seteuid(0)
                Array.ForEach(denied, Sub(folder) chmod(folder, &O755))
            End Try
            Assert.Equal(listed.OrderBy(Function(p) p), run.Listed().Select(AddressOf Path.GetFullPath))
        End Using
    End Sub

    <Fact>
    Public Sub SystemListsTempLogAndRecentFilesAndSecurelyDeletesThem()
        Using run As New Session()
            ' One file each under Windows/Temp, Windows/Logs and Recent, covered by the three
            ' ticked boxes.
            Dim listed = {
                run.MakeFile("C:\/Windows/Temp/setup/x.dat"),
                run.MakeFile("C:\/Windows/Logs/setup.Log"),
                run.MakeFile("C:\Users/bob/Recent/report.lnk")}
            ' notes.txt sits directly in Windows, outside Temp and Logs, so no ticked box should
            ' pick it up.
            Dim kept = run.MakeFile("C:\/Windows/notes.txt")
            run.ClickTile(run.Form.Panel4)
            run.Form.CheckBox26.Checked = True
            run.Form.CheckBox31.Checked = True
            run.Form.CheckBox24.Checked = True
            run.Form.Button5.PerformClick()
            Assert.Equal(listed.OrderBy(Function(p) p), run.Listed().Select(AddressOf Path.GetFullPath))
            run.Form.Button11.PerformClick()
            Assert.All(listed, Sub(p) Assert.False(File.Exists(p)))
            Assert.True(File.Exists(kept))
        End Using
    End Sub
End Class
