Imports System.IO
Imports Xunit

Public Class CleanerTests

    <Fact>
    Public Sub WebHistoryListsTickedItemsAndSecurelyDeletesThem()
        Using run As New Session()
            Dim listed = {
                run.MakeFile("C:\Users/bob/AppData/Temporary Internet Files/Content/page.htm"),
                run.MakeFile("C:\Users/bob/AppData/Temporary Internet Files/top.gif"),
                run.MakeFile("C:\Documents and Settings/al/Mozilla/Places.sqlite"),
                run.MakeFile("C:\Users/bob/Mozilla/search.sqlite"),
                run.MakeFile("C:\Users/bob/Mozilla/Profiles/x.default/Cache/ABC123")}
            Dim unticked = {
                run.MakeFile("C:\Users/bob/Cookies/bob@site.txt"),
                run.MakeFile("C:\Users/bob/Mozilla/formhistory.sqlite")}
            run.ClickTile(run.Form.Panel3)
            run.Form.CheckBox1.Checked = True
            run.Form.CheckBox11.Checked = True
            run.Form.CheckBox13.Checked = True
            run.Form.Button4.PerformClick()
            Assert.Equal(listed.OrderBy(Function(p) p), run.Listed().Select(AddressOf Path.GetFullPath))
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
            run.Form.List1.SelectedIndex = run.Form.List1.Items.IndexOf("C:\Users/bob/Cookies/b.txt")
            Assert.False(File.Exists(second))
            Assert.True(File.Exists(first))
            Assert.Equal({"C:\Users/bob/Cookies/a.txt"}, run.Listed())
        End Using
    End Sub

    <Fact>
    Public Sub SystemListsTempLogAndRecentFilesAndSecurelyDeletesThem()
        Using run As New Session()
            Dim listed = {
                run.MakeFile("C:\/Windows/Temp/setup/x.dat"),
                run.MakeFile("C:\/Windows/Logs/setup.Log"),
                run.MakeFile("C:\Users/bob/Recent/report.lnk")}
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
